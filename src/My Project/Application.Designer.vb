Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.NASA_AstronomyPictureOfTheDay.Main
        End Sub

    End Class

End Namespace
