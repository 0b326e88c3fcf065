''' <summary>
''' Pulls an image path out of the HTML in Main.TextBox2, loads it into Main.PictureBox1 from the
''' base address in My.Settings.ApodURL, and saves the image and page texts into an APODs folder
''' beside the executable. Each step is logged in Main.ListBox1. GetPhoto ends by writing the stage
''' marker "p1" to Main.LblQueue and enabling Main.TimerWait, and SaveTextPhoto resets the marker to
''' "0".
''' </summary>
Module md_photo
    Private TodayInEnglish As String
    Private regDate As DateTime = DateTime.Now

    Public Sub GetPhoto()

        Dim soup As String
        soup = Main.TextBox2.Text

        Dim photo As String
        photo = ""

        ' extract 
        Dim mStart As Int32 = soup.IndexOf("href") + 6
        Dim mStop As Int32 = soup.IndexOf(".jpg")

        ' A missing href makes IndexOf return -1, leaving mStart at 5, so Contains is checked too;
        ' otherwise photo stays empty.
        If soup.Contains("href") AndAlso (mStop > mStart) Then
            photo = soup.Substring(mStart, mStop - mStart + 4)
        End If

        Main.ExtractedLink.Text = photo
        Main.ListBox1.Items.Add("Link create OK")
        Main.ListBox1.TopIndex = (Main.ListBox1.Items.Count - 1)

        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ' load
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

        Main.ListBox1.Items.Add("Getting photo...")
        Main.ListBox1.TopIndex = (Main.ListBox1.Items.Count - 1)

        Main.PictureBox1.LoadAsync(My.Settings.ApodURL & photo)
        Main.ExtractedLink.Text = My.Settings.ApodURL & photo

        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ' LOGIC PHOTO
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

        Main.LblQueue.Text = "p1"
        Main.TimerWait.Enabled = True
    End Sub
    Public Sub DownloadAPOD()

        ' regDate is fixed when the module is first used, so this name keeps that day's date past
        ' midnight, while SaveTextPhoto reads DateTime.Now.
        Main.PictureBox1.Image.Save(IO.Path.Combine(My.Application.Info.DirectoryPath, "APODs", "APOD_" & regDate.ToString("yyyy-MM-dd") & ".jpg"))
        Main.ListBox1.Items.Add("Photo save OK")
        Main.ListBox1.TopIndex = (Main.ListBox1.Items.Count - 1)

    End Sub
    Public Sub SaveTextPhoto()

        Try

            Dim directory As String = My.Application.Info.DirectoryPath & "\APODs"
            Dim targetFilename As String = "APOD_" & DateTime.Now.ToString("yyyy-MM-dd") & ".txt"
            Dim fullPath As String = IO.Path.Combine(directory, targetFilename)

            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            If Not My.Computer.FileSystem.FileExists(fullPath) Then
                ' Create or open the file.
                Dim fileWriter As System.IO.StreamWriter

                fileWriter = My.Computer.FileSystem.OpenTextFileWriter(
                             fullPath, True)
                fileWriter.WriteLine(Main.RichTxtBxAltInfo.Text)
                fileWriter.WriteLine("")
                fileWriter.WriteLine(Main.RichTxtBxExplanation.Text)
                fileWriter.WriteLine("")
                fileWriter.WriteLine(Main.TxtBxURL.Text)
                fileWriter.WriteLine(Main.ExtractedLink.Text)
                fileWriter.Close()

                Main.ListBox1.Items.Add("Texts save OK")
                Main.ListBox1.TopIndex = (Main.ListBox1.Items.Count - 1)

            End If
            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

        Catch ex As Exception
            Main.ListBox1.Items.Add("Texts save failed")
            Main.ListBox1.TopIndex = (Main.ListBox1.Items.Count - 1)
        End Try

        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        Main.LblQueue.Text = "0"

    End Sub


End Module
