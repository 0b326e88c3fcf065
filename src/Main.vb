' Fetches today's astronomy picture-of-the-day page, parses it with HtmlAgilityPack and shows its
' text and photo or video. Work runs as staged steps: each step writes a stage code into LblQueue
' and re-enables TimerWait, whose tick handler runs the matching step on the UI thread. Form
' controls hold the shared state: TextBox2 keeps the fetched fragment, and LblPorV records photo
' or video so PictureBox1's load-completed handler can pick the save routine. After load, a
' background worker compares a downloaded version number with the application's major version and
' reveals a link when it is higher.
Imports System.Net
Imports System.Net.Sockets
Imports System.Text.RegularExpressions
Imports HtmlAgilityPack

Public Class Main


    ' URL link to texts with newversion number
    Private ReadOnly newversiontxtURL As String = My.Settings.NewVersionTxtURL

    ' URL link to my specific website
    Private ReadOnly devwebsiteURL As String = "http://www.devsite.example"

    'Date
    Private regDate As DateTime = DateTime.Now
    Dim TodayInEnglish As String
    ''' <summary>
    ''' Set on the worker thread and read in RunWorkerCompleted. It stays Nothing when the download
    ''' or CInt fails, and the comparison is then skipped.
    ''' </summary>
    Private latestversion As String

    Private Sub NASA_Apod_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        '   sets the main window's global forecolor to WhiteSmoke
        Me.ForeColor = Color.WhiteSmoke

        ' CURRENT YEAR MONTH and DAY IN ENGLISH
        ' en-GB gives English month names on any system locale, e.g. 15 Dec 2020 gives "2020
        ' December 15".
        TodayInEnglish = (regDate.ToString("yyyy MMMM dd", New System.Globalization.CultureInfo("en-GB")))
        LblTodayDate.Text = TodayInEnglish

        Text = Text & "  (" & TodayInEnglish & ")"

        ' once the date is confirmed as today we can build the todaylink string
        TxtBxURL.Text = My.Settings.ApodURL & "ap" & regDate.ToString("yyMMdd") & ".html"

        ToolTipCredit.SetToolTip(Me.RichTxtBxAltInfo, "Image Credit & Copyright")
        ToolTipExplanation.SetToolTip(Me.RichTxtBxExplanation, "Explanation")

        ' The version check is started from a timer tick rather than from Load itself.
        TimerUpdate.Enabled = True

    End Sub


    ''' <summary>
    ''' Start only queues stage "1". The fetch runs on a later timer tick, so "Connecting..." is
    ''' added to the list before the blocking request begins.
    ''' </summary>
    Private Sub BtnStart_Click(sender As Object, e As EventArgs) Handles BtnStart.Click

        ListBox1.Items.Clear()
        ListBox1.Items.Add("Connecting...")
        LblQueue.Text = "1"
        TimerWait.Enabled = True

    End Sub

    Private Sub Connect()

        ' Forces TLS 1.2 process-wide before the request. AllText and DoWork set it too, so each
        ' entry point works whichever runs first.
        System.Net.ServicePointManager.Expect100Continue = True
        System.Net.ServicePointManager.SecurityProtocol = System.Net.SecurityProtocolType.Tls12

        ClearAll()


        Try
            Dim pageURL As String = TxtBxURL.Text
            Dim htmlWeb As New HtmlAgilityPack.HtmlWeb
            ' The XPath takes the second paragraph of the first center element. Its inner HTML is
            ' the text PhotoOrVideo scans.
            Dim pageNode As HtmlAgilityPack.HtmlNode
            ' somehow 'body' has two 'center's
            pageNode = htmlWeb.Load(pageURL).DocumentNode.SelectSingleNode("/html/body/center[1]/p[2]")


            ' If the node is missing, pageNode is Nothing and this line throws into Catch. Stage
            ' "2" is then never queued and the chain stops.
            TextBox2.Text = pageNode.InnerHtml


            If TextBox2.Text Is "" Then
                ListBox1.Items.Add("No info received.")
            Else
                ListBox1.Items.Add("Info receive OK")
            End If

            LblQueue.Text = "2"
            TimerWait.Enabled = True

        Catch ex As Exception

            MsgBox("Something happened unexpectedly. Would you mind trying later?")
        End Try

    End Sub

    Private Sub PhotoOrVideo()

        Dim ImageCheck As String = "image/"
        Dim VideoCheck As String = "youtube"


        ' Both patterns contain no regex metacharacters, so these are plain substring tests. Image
        ' is tested first, so a fragment holding both counts as a photo. If neither matches,
        ' nothing is queued and the chain ends silently.
        If Regex.IsMatch(TextBox2.Text, ImageCheck) Then
            ListBox1.Items.Add("It's PHOTO DAY!")

            LblPorV.Text = "photo"

            LblQueue.Text = "p"
            TimerWait.Enabled = True

        ElseIf Regex.IsMatch(TextBox2.Text, VideoCheck) Then
            ListBox1.Items.Add("It's VIDEO DAY!")

            LblPorV.Text = "video"

            LblQueue.Text = "v"
            TimerWait.Enabled = True

        End If

    End Sub

    Private Sub TimerWait_Tick(sender As Object, e As EventArgs) Handles TimerWait.Tick

        ' Disabling the timer first makes each stage run once per tick. Any step that needs a
        ' follow-up must set LblQueue and re-enable the timer itself, as Connect and PhotoOrVideo
        ' do.
        TimerWait.Enabled = False


        If LblQueue.Text = "1" Then
            Connect()

        ElseIf LblQueue.Text = "2" Then
            PhotoOrVideo()

        ElseIf LblQueue.Text = "p" Then
            ' Photo and video stages both load the page texts before the media-specific call.
            AllText()
            md_photo.GetPhoto()

        ElseIf LblQueue.Text = "p1" Then
            md_photo.SaveTextPhoto()

        ElseIf LblQueue.Text = "v" Then
            AllText()
            md_video.GetVideo()

        ElseIf LblQueue.Text = "v1" Then
            md_video.PlayVideo()

        ElseIf LblQueue.Text = "v2" Then
            md_video.SaveTextVideo()

        ElseIf LblQueue.Text = "v3" Then
            md_video.GetVideoThumbnail()
        End If

    End Sub

    ''' <summary>
    ''' Resets text, picture and progress, but leaves ListBox1 and LblPorV unchanged.
    ''' </summary>
    Private Sub ClearAll()

        RichTxtBxAltInfo.Clear()
        RichTxtBxExplanation.Clear()

        TextBox2.Clear()

        PictureBox1.Image = Nothing

        ProgressBar1.Value = 0


    End Sub


    Private Sub BtnClear_Click(sender As Object, e As EventArgs) Handles BtnClear.Click
        ClearAll()

    End Sub

    Private Sub BtnScale_Click(sender As Object, e As EventArgs) Handles BtnScale.Click

        ' Filling Panel2 in Zoom mode scales the image to the panel while keeping its aspect
        ' ratio.
        PictureBox1.Location = New Point(0, 0)
        PictureBox1.Width = Panel2.Width
        PictureBox1.Height = Panel2.Height
        PictureBox1.SizeMode = PictureBoxSizeMode.Zoom

    End Sub

    Private Sub BtnAuto_Click(sender As Object, e As EventArgs) Handles BtnAuto.Click
        ' AutoSize resizes the box to the loaded image, so these 100-pixel values hold only while
        ' no image is shown.
        PictureBox1.Width = 100
        PictureBox1.Height = 100
        PictureBox1.SizeMode = PictureBoxSizeMode.AutoSize

    End Sub

    Private Sub BtnAPOD_Click(sender As Object, e As EventArgs) Handles BtnAPOD.Click


        System.Diagnostics.Process.Start("https://apod.nasa.gov/apod/astropix.html")

    End Sub

    Private Sub PictureBox1_LoadProgressChanged(sender As Object, e As System.ComponentModel.ProgressChangedEventArgs) Handles PictureBox1.LoadProgressChanged

        ' PictureBox raises this event only during asynchronous loads.
        ProgressBar1.Value = e.ProgressPercentage

    End Sub

    Private Sub BtnOpenFolder_Click(sender As Object, e As EventArgs) Handles BtnOpenFolder.Click

        System.Diagnostics.Process.Start(My.Application.Info.DirectoryPath & "\APODs")

    End Sub

    Private Sub BtnAbout_Click(sender As Object, e As EventArgs) Handles BtnAbout.Click

        About.ShowDialog()

    End Sub

    Private Sub PictureBox1_LoadCompleted(sender As Object, e As System.ComponentModel.AsyncCompletedEventArgs) Handles PictureBox1.LoadCompleted


        ' LblPorV is set by PhotoOrVideo. Saving starts only after PictureBox1 has finished
        ' loading, and only when the image arrived.
        If e.Error IsNot Nothing OrElse e.Cancelled Then
            ListBox1.Items.Add("Image load failed")
            ' Scrolls the list so the newest line is visible.
            ListBox1.TopIndex = ListBox1.Items.Count - 1

        ElseIf LblPorV.Text = "photo" Then
            md_photo.DownloadAPOD()


        ElseIf LblPorV.Text = "video" Then
            md_video.DownloadAPODThumb()

        End If

    End Sub


    Private Sub NASA_Apod_SizeChanged(sender As Object, e As EventArgs) Handles Me.SizeChanged

        ' Re-running the scale step keeps a zoomed image filling the panel after a resize.
        ' AutoSize mode is left as it is.
        If PictureBox1.SizeMode = PictureBoxSizeMode.Zoom Then
            BtnScale.PerformClick()
        End If

    End Sub

    ''' <summary>
    ''' Loads the page a second time, independently of Connect. Errors are caught here, so the media
    ''' call queued after AllText still runs.
    ''' </summary>
    Private Sub AllText()

        System.Net.ServicePointManager.Expect100Continue = True
        System.Net.ServicePointManager.SecurityProtocol = System.Net.SecurityProtocolType.Tls12


        ListBox1.Items.Add("Getting texts...")
        ListBox1.TopIndex = ListBox1.Items.Count - 1

        Try

            Dim pageURL As String = TxtBxURL.Text
            Dim htmlWeb As New HtmlAgilityPack.HtmlWeb
            Dim pageDoc As HtmlAgilityPack.HtmlDocument = htmlWeb.Load(pageURL)
            Dim pageNode As HtmlAgilityPack.HtmlNode

            'This section is responsible for the Alt info
            pageNode = pageDoc.DocumentNode.SelectSingleNode("/html/body/center[2]")
            ' The second center element holds the credit text.
            RichTxtBxAltInfo.Text = pageNode.InnerText

            'This section is responsible for the Explanation
            pageNode = pageDoc.DocumentNode.SelectSingleNode("/html/body/p[1]")
            RichTxtBxExplanation.Text = pageNode.InnerText


        Catch ex As Exception

            MsgBox("Something happened unexpectedly. Would you mind trying later?")

        End Try
    End Sub

    Private Sub PictureBox1_MouseClick(sender As Object, e As MouseEventArgs) Handles PictureBox1.MouseClick

    End Sub


    Private Sub PictureBox1_MouseHover(sender As Object, e As EventArgs) Handles PictureBox1.MouseHover

        Panel2.Focus()

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        ' The zoom is set to a fixed value, so repeated clicks do not enlarge the text further.
        RichTxtBxExplanation.ZoomFactor = 1.5
    End Sub

    Private Sub TimerUpdate_Tick(sender As Object, e As EventArgs) Handles TimerUpdate.Tick

        TimerUpdate.Enabled = False

        ' Must be True before ReportProgress is called, or BackgroundWorker throws
        ' InvalidOperationException.
        BackgroundWorker1.WorkerReportsProgress = True
        BackgroundWorker1.RunWorkerAsync()
    End Sub

    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork

        System.Net.ServicePointManager.Expect100Continue = True
        System.Net.ServicePointManager.SecurityProtocol = System.Net.SecurityProtocolType.Tls12


        Try
            Using client As New Net.WebClient
                ' Runs on the worker thread, so it touches no controls directly.
                Dim DownloadVersion As String = client.DownloadString(newversiontxtURL)

                ' Non-numeric text makes CInt throw before latestversion is assigned, so the
                ' completed handler sees Nothing.
                BackgroundWorker1.ReportProgress(CInt(DownloadVersion))
                latestversion = DownloadVersion
            End Using

        Catch ex As Exception

            If BackgroundWorker1.WorkerSupportsCancellation Then
                BackgroundWorker1.CancelAsync()
            End If
        End Try

    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted

        If latestversion IsNot Nothing Then
            ' For example, a downloaded "3" against application major version 2 shows the link; a
            ' value of 2 or lower keeps it hidden.
            If CInt(latestversion) > My.Application.Info.Version.Major Then

                LinkLabel1.Visible = True

            End If
        End If


    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked

        ' Opens the fixed site in the default browser.
        System.Diagnostics.Process.Start(devwebsiteURL)

    End Sub
End Class
