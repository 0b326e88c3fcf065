Namespace My

    'The addresses of the outside servers; App.config can point them elsewhere.
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("https://apod.nasa.gov/apod/")>
        Public ReadOnly Property ApodURL() As String
            Get
                Return CType(Me("ApodURL"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("https://img.youtube.com/vi/")>
        Public ReadOnly Property ThumbnailURL() As String
            Get
                Return CType(Me("ThumbnailURL"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("http://www.devsite.example/files/dAPODv_latest_version.txt")>
        Public ReadOnly Property NewVersionTxtURL() As String
            Get
                Return CType(Me("NewVersionTxtURL"), String)
            End Get
        End Property

    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.NASA_AstronomyPictureOfTheDay.My.MySettings
            Get
                Return Global.NASA_AstronomyPictureOfTheDay.My.MySettings.Default
            End Get
        End Property

    End Module

End Namespace
