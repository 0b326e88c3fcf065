''' <summary>
''' Extracts a video link and a video id from the HTML in Main.TextBox2, opens the link in VLC,
''' saves the page texts, and loads and saves a thumbnail image. GetVideo, PlayVideo and
''' SaveTextVideo each end by writing a stage marker (v1, v2, v3) to Main.LblQueue and enabling
''' Main.TimerWait, while GetVideoThumbnail sets the marker to "0" and clicks Main.BtnScale.
''' PlayVideo and SaveTextVideo read the link GetVideo leaves in Main.ExtractedLink, and saved files
''' go to an APODs folder beside the executable with an APOD_vt_ prefix.
''' </summary>
Module md_video
    Private TodayInEnglish As String
    Private regDate As DateTime = DateTime.Now

    Public Sub GetVideo()

        Dim soup As String
        soup = Main.TextBox2.Text

        Dim video As String
        video = ""

        ' The +5 skips src=" and the link ends at the first ? in the whole text, so
        ' src="//host/embed/abc?rel=0" gives //host/embed/abc.
        Dim mStart As Int32 = soup.IndexOf("src=") + 5
        Dim mStop As Int32 = soup.IndexOf("?")

        ' A ? that comes before src=, or no src= at all, leaves the link empty.
        If soup.Contains("src=") AndAlso (mStop > mStart) Then
            video = soup.Substring(mStart, mStop - mStart)
        End If

        Main.ExtractedLink.Text = video
        Main.ListBox1.Items.Add("Link create OK")
        Main.ListBox1.TopIndex = (Main.ListBox1.Items.Count - 1)

        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ' load
        Main.ListBox1.Items.Add("Getting video...")
        Main.ListBox1.TopIndex = (Main.ListBox1.Items.Count - 1)


        Main.LblQueue.Text = "v1"
        Main.TimerWait.Enabled = True

    End Sub
    Public Sub PlayVideo()
        Main.ListBox1.Items.Add("Opening with VLC...")
        Main.ListBox1.TopIndex = (Main.ListBox1.Items.Count - 1)

        Dim videoUri As Uri = Nothing
        ' Only an absolute http or https address is passed on; anything else, including an empty
        ' link, is logged as not valid and no process starts.
        If Uri.TryCreate(Main.ExtractedLink.Text.Trim(), UriKind.Absolute, videoUri) AndAlso
           (videoUri.Scheme = Uri.UriSchemeHttp OrElse videoUri.Scheme = Uri.UriSchemeHttps) Then

            Dim myProcess As System.Diagnostics.Process = New System.Diagnostics.Process()
            Dim myProcessStartInfo As System.Diagnostics.ProcessStartInfo = New System.Diagnostics.ProcessStartInfo()

            ' With UseShellExecute the shell resolves the bare name vlc, so the player must be
            ' findable by the system.
            myProcessStartInfo.UseShellExecute = True
            myProcessStartInfo.FileName = "vlc"
            ' A double quote inside the address is percent-encoded as %22 so the whole URL stays
            ' one quoted argument.
            myProcessStartInfo.Arguments = """" & videoUri.AbsoluteUri.Replace("""", "%22") & """"
            myProcess.StartInfo = myProcessStartInfo
            myProcess.Start()
        Else
            Main.ListBox1.Items.Add("Video link not valid")
            Main.ListBox1.TopIndex = (Main.ListBox1.Items.Count - 1)
        End If

        ' Set on both branches, so the sequence moves on whether or not the player was started.
        Main.LblQueue.Text = "v2"
        Main.TimerWait.Enabled = True
    End Sub
    Public Sub SaveTextVideo()
        Try
            Dim directory As String = My.Application.Info.DirectoryPath & "\APODs"
            Dim targetFilename As String = "APOD_vt_" & DateTime.Now.ToString("yyyy-MM-dd") & ".txt"
            Dim fullPath As String = IO.Path.Combine(directory, targetFilename)

            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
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
        Catch ex As Exception
            Main.ListBox1.Items.Add("Texts save failed")
            Main.ListBox1.TopIndex = (Main.ListBox1.Items.Count - 1)
        End Try

        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        Main.LblQueue.Text = "v3"
        Main.TimerWait.Enabled = True

    End Sub
    Public Sub GetVideoThumbnail()

        Main.ListBox1.Items.Add("Getting video thumbnail...")
        Main.ListBox1.TopIndex = (Main.ListBox1.Items.Count - 1)

        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ' extract link  https://img.youtube.com/vi/9V5jb3QiEXo/maxresdefault.jpg"
        Dim soup As String
        soup = Main.TextBox2.Text

        Dim video As String
        video = ""

        ' Here the slice between embed/ and the first ? is the video id, so //host/embed/abc?rel=0
        ' gives abc; with no match the id is empty, yet a URL ending /maxresdefault.jpg is still
        ' requested from My.Settings.ThumbnailURL.
        Dim mStart As Int32 = soup.IndexOf("embed/") + 6
        Dim mStop As Int32 = soup.IndexOf("?")

        If soup.Contains("embed/") AndAlso (mStop > mStart) Then
            video = soup.Substring(mStart, mStop - mStart)
        End If

        Main.TxtBxThumbnail.Text = video
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''' 


        Main.PictureBox1.LoadAsync(My.Settings.ThumbnailURL & video & "/maxresdefault.jpg")


        Main.LblQueue.Text = "0"
        ' PerformClick raises BtnScale's Click event at once.
        Main.BtnScale.PerformClick()
    End Sub 'Download THUMBNAILS
    Public Sub DownloadAPODThumb()
        ' This regDate is md_video's own, fixed at this module's first use, apart from md_photo's.
        Main.PictureBox1.Image.Save(IO.Path.Combine(My.Application.Info.DirectoryPath, "APODs", "APOD_vt_" & regDate.ToString("yyyy-MM-dd") & ".jpg"))
        Main.ListBox1.Items.Add("Video thumbnail save OK")
        Main.ListBox1.TopIndex = (Main.ListBox1.Items.Count - 1)

    End Sub

End Module
