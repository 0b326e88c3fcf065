''' <summary>
''' Drives the program's own default instance of Main, the one My.Application opens, against the
''' stand-in site that tests/run serves from stubs/site.
''' </summary>
Public Class MainWindowTests
    Implements IDisposable

    ''' <summary>
    ''' Loopback address that the constructor points the picture, thumbnail and version settings at,
    ''' so every download in these tests comes from the local site.
    ''' </summary>
    Const Site As String = "http://127.0.0.1:8642/"
    ''' <summary>
    ''' Folder beside the program's executable where the tests look for saved pictures and texts,
    ''' each named with Today.
    ''' </summary>
    ReadOnly APODs As String = IO.Path.Combine(Program.Application.Info.DirectoryPath, "APODs")
    ReadOnly Today As String = Date.Now.ToString("yyyy-MM-dd")
    Dim Form As Main

    Public Sub New()
        ' Lets the update check report back to this thread, as it does in the program.
        Threading.SynchronizationContext.SetSynchronizationContext(New WindowsFormsSynchronizationContext())
        ' These settings must be in place before Open reads Program.Forms.Main, because
        ' StartShowsTodaysDateAndPage expects the freshly built form to already show a page under
        ' Site.
        Program.Settings("ApodURL") = Site
        Program.Settings("ThumbnailURL") = Site & "vi/"
        IO.Directory.CreateDirectory(APODs)
        ' xUnit builds a new instance for each test, so every test starts with an empty folder;
        ' the file-exists waits and the write-once check depend on that.
        For Each saved In IO.Directory.GetFiles(APODs)
            IO.File.Delete(saved)
        Next
        Open("version.txt")
    End Sub

    Private Sub Open(versionFile As String)
        ' Set before the default instance is created, so its update check reads this file.
        Program.Settings("NewVersionTxtURL") = Site & versionFile
        Form = Program.Forms.Main
        Form.Show()
        ' Lets the form's load and show handlers run before a test touches its controls.
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Clearing the default instance disposes the form, so the next access builds a new one.
        Program.Forms.Main = Nothing
    End Sub

    ' Pumps the window's messages until the condition holds or the seconds run out.
    Private Function WaitFor(condition As Func(Of Boolean), Optional seconds As Double = 15) As Boolean
        ' With the default 15 seconds and a 20 ms sleep, the loop pumps messages about 750 times
        ' at most.
        Dim stopAt = Date.Now.AddSeconds(seconds)
        Do Until condition() OrElse Date.Now > stopAt
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        ' The condition is checked again so a timeout returns False, which fails the caller's
        ' Assert.True.
        Return condition()
    End Function

    Private Function Log() As String()
        ' The cast assumes every log entry is a String.
        Return Form.ListBox1.Items.Cast(Of String)().ToArray()
    End Function

    <Fact>
    Sub StartShowsTodaysDateAndPage()
        ' Invariant culture keeps the month name in English whatever the machine's culture is.
        Assert.EndsWith("(" & Date.Now.ToString("yyyy MMMM dd", Globalization.CultureInfo.InvariantCulture) & ")", Form.Text)
        Assert.Equal(Site & "ap" & Date.Now.ToString("yyMMdd") & ".html", Form.TxtBxURL.Text)
    End Sub

    <Fact>
    Sub PhotoDayShowsAndSavesPictureAndTexts()
        Form.TxtBxURL.Text = Site & "photo.html"
        Form.BtnStart.PerformClick()
        Dim picture = IO.Path.Combine(APODs, "APOD_" & Today & ".jpg")
        ' Both must hold, because the file can appear before the queue label drops to "0".
        Assert.True(WaitFor(Function() IO.File.Exists(picture) AndAlso Form.LblQueue.Text = "0"))

        ' Only the first six entries have a fixed order; later entries are only checked for
        ' presence.
        Assert.Equal({"Connecting...", "Info receive OK", "It's PHOTO DAY!", "Getting texts...", "Link create OK", "Getting photo..."}, Log().Take(6))
        Assert.Contains("Photo save OK", Log())
        Assert.Contains("Texts save OK", Log())
        Assert.Contains("Stub Observatory", Form.RichTxtBxAltInfo.Text)
        Assert.Contains("a faint star", Form.RichTxtBxExplanation.Text)
        Assert.Equal(New Drawing.Size(640, 400), Form.PictureBox1.Image.Size)
        Assert.Equal(100, Form.ProgressBar1.Value)
        Dim texts = IO.File.ReadAllText(IO.Path.Combine(APODs, "APOD_" & Today & ".txt"))
        Assert.Contains("a faint star", texts)
        Assert.Contains(Site & "image/2612/StubNebula.jpg", texts)
    End Sub

    <Fact>
    Sub PhotoThatFailsToLoadIsNotSaved()
        ' Sets the fields GetPhoto reads, so the photo step runs without fetching a page.
        Form.LblPorV.Text = "photo"
        Form.TextBox2.Text = "<a href=""image/2612/Missing.jpg"">"
        md_photo.GetPhoto()
        Assert.True(WaitFor(Function() Log().Contains("Image load failed") AndAlso Form.LblQueue.Text = "0"))

        Assert.DoesNotContain("Photo save OK", Log())
        Assert.False(IO.File.Exists(IO.Path.Combine(APODs, "APOD_" & Today & ".jpg")))
    End Sub

    <Fact>
    Sub PhotoTextsOfTheDayAreWrittenOnce()
        Dim texts = IO.Path.Combine(APODs, "APOD_" & Today & ".txt")
        ' The texts file already exists, so SaveTextPhoto must leave it untouched and log nothing.
        IO.File.WriteAllText(texts, "earlier run")
        md_photo.SaveTextPhoto()
        Assert.Equal("earlier run", IO.File.ReadAllText(texts))
        Assert.DoesNotContain("Texts save OK", Log())
    End Sub

    <Fact>
    Sub VideoDayHandsVideoToVlcAndSavesThumbnail()
        Dim vlcRecord = Environment.GetEnvironmentVariable("VLC_RECORD")
        ' Deleting first means any record file found later was written during this run.
        IO.File.Delete(vlcRecord)
        Form.TxtBxURL.Text = Site & "video.html"
        Form.BtnStart.PerformClick()
        Dim thumbnail = IO.Path.Combine(APODs, "APOD_vt_" & Today & ".jpg")
        Assert.True(WaitFor(Function() IO.File.Exists(thumbnail)))

        ' Exactly one line is expected, so VLC received the embed link once.
        Assert.Equal({"https://www.youtube.com/embed/StubVideo01"}, IO.File.ReadAllLines(vlcRecord))
        Assert.Contains("It's VIDEO DAY!", Log())
        Assert.Contains("Stub Studio", Form.RichTxtBxAltInfo.Text)
        Assert.Contains("hands its video", IO.File.ReadAllText(IO.Path.Combine(APODs, "APOD_vt_" & Today & ".txt")))
        Assert.Equal("StubVideo01", Form.TxtBxThumbnail.Text)
        Assert.Equal(PictureBoxSizeMode.Zoom, Form.PictureBox1.SizeMode)
        Assert.Equal(New Drawing.Size(480, 360), Form.PictureBox1.Image.Size)
    End Sub

    <Fact>
    Sub VideoLinkThatIsNotWebIsNotPlayed()
        Dim vlcRecord = Environment.GetEnvironmentVariable("VLC_RECORD")
        IO.File.Delete(vlcRecord)
        ' A non-web scheme must be rejected before anything is handed to VLC.
        Form.ExtractedLink.Text = "file:///etc/passwd"
        md_video.PlayVideo()
        Assert.Contains("Video link not valid", Log())
        Assert.False(IO.File.Exists(vlcRecord))
        ' The queue label is expected to stay at "v2" after the rejected link.
        Assert.Equal("v2", Form.LblQueue.Text)
    End Sub

    <Fact>
    Sub PageNeitherPhotoNorVideoStopsTheChain()
        Form.TxtBxURL.Text = Site & "neither.html"
        Form.BtnStart.PerformClick()
        Assert.True(WaitFor(Function() Log().Contains("Info receive OK")))
        ' Waits a fixed 1.5 seconds so that any further chain steps would have had time to log.
        WaitFor(Function() False, 1.5)
        Assert.Equal({"Connecting...", "Info receive OK"}, Log())
        Assert.Equal("2", Form.LblQueue.Text)
    End Sub

    <Fact>
    Sub ClearAllEmptiesTextsPictureAndProgress()
        ' Fills each area that BtnClear must empty.
        Form.TextBox2.Text = "<a href=""image/x.jpg"">"
        Form.PictureBox1.Image = New Drawing.Bitmap(20, 20)
        Form.ProgressBar1.Value = 60
        Form.BtnClear.PerformClick()
        Assert.Equal("", Form.RichTxtBxAltInfo.Text)
        Assert.Equal("", Form.RichTxtBxExplanation.Text)
        Assert.Equal("", Form.TextBox2.Text)
        Assert.Null(Form.PictureBox1.Image)
        Assert.Equal(0, Form.ProgressBar1.Value)
    End Sub

    <Fact>
    Sub ScaleFillsThePanelAndFollowsAResize()
        ' 2000 by 1500 is larger than the panel, so Scale must shrink the picture to the panel's
        ' size.
        Form.PictureBox1.Image = New Drawing.Bitmap(2000, 1500)
        Form.BtnScale.PerformClick()
        Assert.Equal(PictureBoxSizeMode.Zoom, Form.PictureBox1.SizeMode)
        Assert.Equal(Form.Panel2.Size, Form.PictureBox1.Size)
        ' After the window grows by 120 by 80, the picture box must follow the panel again.
        Form.Size = New Drawing.Size(Form.Width + 120, Form.Height + 80)
        Application.DoEvents()
        Assert.Equal(Form.Panel2.Size, Form.PictureBox1.Size)
    End Sub

    <Fact>
    Sub OriginalShowsThePictureAtItsOwnSizeThroughAResize()
        ' 300 by 200 is smaller than the panel, so AutoSize must give a size that differs from the
        ' panel's.
        Form.PictureBox1.Image = New Drawing.Bitmap(300, 200)
        Form.BtnScale.PerformClick()
        Form.BtnAuto.PerformClick()
        Assert.Equal(PictureBoxSizeMode.AutoSize, Form.PictureBox1.SizeMode)
        Dim own = Form.PictureBox1.Size
        Assert.Equal(Form.PictureBox1.PreferredSize, own)
        Assert.NotEqual(Form.Panel2.Size, own)
        Form.Size = New Drawing.Size(Form.Width + 120, Form.Height + 80)
        Application.DoEvents()
        ' In AutoSize mode a resize of the window must not change the picture box.
        Assert.Equal(own, Form.PictureBox1.Size)
    End Sub

    <Fact>
    Sub AboutShowsPlainVersionAndTerms()
        Dim about = Program.Forms.About
        Try
            about.Show()
            Assert.Equal("v1.0.0", about.LblVersion.Text)
            Assert.Contains("Terms", about.RichTextBox1.Text)
            Assert.Contains("Website: http://", about.RichTextBox1.Text)
        Finally
            ' Clears the About default instance even when an assertion fails, so later tests get a
            ' new one.
            Program.Forms.About = Nothing
        End Try
    End Sub

    <Fact>
    Sub UpdateCheckShowsNewerVersionOnly()
        ' The version file opened by the constructor is expected to report a newer version and
        ' show the link.
        Assert.True(WaitFor(Function() Form.LinkLabel1.Visible, 10))

        ' Disposes the first form so that Open builds a new one that reads version_text.txt.
        Program.Forms.Main = Nothing
        Open("version_text.txt")
        ' Waits until the update check has finished, then pumps messages for half a second more so
        ' that a late update would have shown.
        Assert.True(WaitFor(Function() Not Form.TimerUpdate.Enabled AndAlso Not Form.BackgroundWorker1.IsBusy, 10))
        WaitFor(Function() False, 0.5)
        Assert.False(Form.LinkLabel1.Visible)
    End Sub

End Class
