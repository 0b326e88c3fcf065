<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Main
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.LblPorV = New System.Windows.Forms.Label()
        Me.BtnOpenFolder = New System.Windows.Forms.Button()
        Me.BtnAbout = New System.Windows.Forms.Button()
        Me.LblTodayDate = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.BtnAPOD = New System.Windows.Forms.Button()
        Me.RichTxtBxAltInfo = New System.Windows.Forms.RichTextBox()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.BtnScale = New System.Windows.Forms.Button()
        Me.BtnAuto = New System.Windows.Forms.Button()
        Me.RichTxtBxExplanation = New System.Windows.Forms.RichTextBox()
        Me.BtnClear = New System.Windows.Forms.Button()
        Me.BtnStart = New System.Windows.Forms.Button()
        Me.LblQueue = New System.Windows.Forms.Label()
        Me.Sizer = New System.Windows.Forms.Panel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.ExtractedLink = New System.Windows.Forms.TextBox()
        Me.TxtBxURL = New System.Windows.Forms.TextBox()
        Me.TimerWait = New System.Windows.Forms.Timer(Me.components)
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.TxtBxFullImageLink = New System.Windows.Forms.TextBox()
        Me.TxtBxThumbnail = New System.Windows.Forms.TextBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.ToolTipCredit = New System.Windows.Forms.ToolTip(Me.components)
        Me.ToolTipExplanation = New System.Windows.Forms.ToolTip(Me.components)
        Me.TimerUpdate = New System.Windows.Forms.Timer(Me.components)
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(27, -309)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(29, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "URL"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Panel1.Controls.Add(Me.LinkLabel1)
        Me.Panel1.Controls.Add(Me.LblPorV)
        Me.Panel1.Controls.Add(Me.BtnOpenFolder)
        Me.Panel1.Controls.Add(Me.BtnAbout)
        Me.Panel1.Controls.Add(Me.LblTodayDate)
        Me.Panel1.Controls.Add(Me.ProgressBar1)
        Me.Panel1.Controls.Add(Me.BtnAPOD)
        Me.Panel1.Controls.Add(Me.RichTxtBxAltInfo)
        Me.Panel1.Controls.Add(Me.ListBox1)
        Me.Panel1.Controls.Add(Me.BtnScale)
        Me.Panel1.Controls.Add(Me.BtnAuto)
        Me.Panel1.Controls.Add(Me.RichTxtBxExplanation)
        Me.Panel1.Controls.Add(Me.BtnClear)
        Me.Panel1.Controls.Add(Me.BtnStart)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.LblQueue)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 477)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(900, 123)
        Me.Panel1.TabIndex = 2
        '
        'LinkLabel1
        '
        Me.LinkLabel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.LinkLabel1.LinkColor = System.Drawing.Color.Chartreuse
        Me.LinkLabel1.Location = New System.Drawing.Point(696, 96)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(102, 15)
        Me.LinkLabel1.TabIndex = 23
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Update available!"
        Me.LinkLabel1.Visible = False
        '
        'LblPorV
        '
        Me.LblPorV.AutoSize = True
        Me.LblPorV.Location = New System.Drawing.Point(97, 53)
        Me.LblPorV.Name = "LblPorV"
        Me.LblPorV.Size = New System.Drawing.Size(30, 13)
        Me.LblPorV.TabIndex = 15
        Me.LblPorV.Text = "PorV"
        Me.LblPorV.Visible = False
        '
        'BtnOpenFolder
        '
        Me.BtnOpenFolder.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnOpenFolder.Image = My.Resources.Resources.icons8_opened_folder_24px
        Me.BtnOpenFolder.Location = New System.Drawing.Point(55, 81)
        Me.BtnOpenFolder.Name = "BtnOpenFolder"
        Me.BtnOpenFolder.Size = New System.Drawing.Size(40, 32)
        Me.BtnOpenFolder.TabIndex = 22
        Me.BtnOpenFolder.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BtnOpenFolder.UseVisualStyleBackColor = True
        '
        'BtnAbout
        '
        Me.BtnAbout.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnAbout.Image = My.Resources.Resources.icons8_info_24px
        Me.BtnAbout.Location = New System.Drawing.Point(12, 81)
        Me.BtnAbout.Name = "BtnAbout"
        Me.BtnAbout.Size = New System.Drawing.Size(40, 32)
        Me.BtnAbout.TabIndex = 21
        Me.BtnAbout.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BtnAbout.UseVisualStyleBackColor = True
        '
        'LblTodayDate
        '
        Me.LblTodayDate.AutoSize = True
        Me.LblTodayDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.LblTodayDate.Location = New System.Drawing.Point(201, 62)
        Me.LblTodayDate.Name = "LblTodayDate"
        Me.LblTodayDate.Size = New System.Drawing.Size(74, 13)
        Me.LblTodayDate.TabIndex = 13
        Me.LblTodayDate.Text = "LblTodayDate"
        Me.LblTodayDate.Visible = False
        '
        'ProgressBar1
        '
        Me.ProgressBar1.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(58, Byte), Integer))
        Me.ProgressBar1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(93, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ProgressBar1.Location = New System.Drawing.Point(112, 105)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(290, 8)
        Me.ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar1.TabIndex = 11
        '
        'BtnAPOD
        '
        Me.BtnAPOD.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnAPOD.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnAPOD.Image = My.Resources.Resources.icons8_website_24px
        Me.BtnAPOD.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnAPOD.Location = New System.Drawing.Point(813, 81)
        Me.BtnAPOD.Name = "BtnAPOD"
        Me.BtnAPOD.Size = New System.Drawing.Size(83, 32)
        Me.BtnAPOD.TabIndex = 20
        Me.BtnAPOD.Text = "APOD"
        Me.BtnAPOD.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnAPOD.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BtnAPOD.UseVisualStyleBackColor = True
        '
        'RichTxtBxAltInfo
        '
        Me.RichTxtBxAltInfo.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(58, Byte), Integer))
        Me.RichTxtBxAltInfo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTxtBxAltInfo.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.RichTxtBxAltInfo.Location = New System.Drawing.Point(250, 6)
        Me.RichTxtBxAltInfo.Name = "RichTxtBxAltInfo"
        Me.RichTxtBxAltInfo.Size = New System.Drawing.Size(152, 95)
        Me.RichTxtBxAltInfo.TabIndex = 19
        Me.RichTxtBxAltInfo.Text = "Image Credit & Copyright"
        '
        'ListBox1
        '
        Me.ListBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(58, Byte), Integer))
        Me.ListBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListBox1.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(112, 6)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(132, 91)
        Me.ListBox1.TabIndex = 14
        '
        'BtnScale
        '
        Me.BtnScale.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnScale.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnScale.ForeColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.BtnScale.Image = My.Resources.Resources.icons8_compress_24px_1
        Me.BtnScale.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnScale.Location = New System.Drawing.Point(813, 6)
        Me.BtnScale.Name = "BtnScale"
        Me.BtnScale.Size = New System.Drawing.Size(83, 32)
        Me.BtnScale.TabIndex = 10
        Me.BtnScale.Text = "Scale"
        Me.BtnScale.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BtnScale.UseVisualStyleBackColor = True
        '
        'BtnAuto
        '
        Me.BtnAuto.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnAuto.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnAuto.Image = My.Resources.Resources.icons8_enlarge_24px_1
        Me.BtnAuto.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnAuto.Location = New System.Drawing.Point(813, 43)
        Me.BtnAuto.Name = "BtnAuto"
        Me.BtnAuto.Size = New System.Drawing.Size(83, 32)
        Me.BtnAuto.TabIndex = 16
        Me.BtnAuto.Text = "Original"
        Me.BtnAuto.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnAuto.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BtnAuto.UseVisualStyleBackColor = True
        '
        'RichTxtBxExplanation
        '
        Me.RichTxtBxExplanation.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RichTxtBxExplanation.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(58, Byte), Integer))
        Me.RichTxtBxExplanation.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTxtBxExplanation.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.RichTxtBxExplanation.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.RichTxtBxExplanation.Location = New System.Drawing.Point(408, 6)
        Me.RichTxtBxExplanation.Name = "RichTxtBxExplanation"
        Me.RichTxtBxExplanation.Size = New System.Drawing.Size(399, 107)
        Me.RichTxtBxExplanation.TabIndex = 17
        Me.RichTxtBxExplanation.Text = "Explanation"
        '
        'BtnClear
        '
        Me.BtnClear.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnClear.Image = My.Resources.Resources.icons8_erase_24px
        Me.BtnClear.Location = New System.Drawing.Point(12, 43)
        Me.BtnClear.Name = "BtnClear"
        Me.BtnClear.Size = New System.Drawing.Size(83, 32)
        Me.BtnClear.TabIndex = 15
        Me.BtnClear.Text = "Clear all"
        Me.BtnClear.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BtnClear.UseVisualStyleBackColor = True
        '
        'BtnStart
        '
        Me.BtnStart.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnStart.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.BtnStart.Image = My.Resources.Resources.icons8_play_24px
        Me.BtnStart.Location = New System.Drawing.Point(12, 6)
        Me.BtnStart.Name = "BtnStart"
        Me.BtnStart.Size = New System.Drawing.Size(83, 32)
        Me.BtnStart.TabIndex = 2
        Me.BtnStart.Text = "Start"
        Me.BtnStart.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BtnStart.UseVisualStyleBackColor = True
        '
        'LblQueue
        '
        Me.LblQueue.AutoSize = True
        Me.LblQueue.Location = New System.Drawing.Point(97, 100)
        Me.LblQueue.Name = "LblQueue"
        Me.LblQueue.Size = New System.Drawing.Size(13, 13)
        Me.LblQueue.TabIndex = 18
        Me.LblQueue.Text = "0"
        '
        'Sizer
        '
        Me.Sizer.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Sizer.BackColor = System.Drawing.Color.DarkTurquoise
        Me.Sizer.Location = New System.Drawing.Point(824, 410)
        Me.Sizer.Name = "Sizer"
        Me.Sizer.Size = New System.Drawing.Size(25, 28)
        Me.Sizer.TabIndex = 18
        Me.Sizer.Visible = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(699, 410)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 23
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'TextBox2
        '
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox2.Location = New System.Drawing.Point(3, 107)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox2.Size = New System.Drawing.Size(384, 39)
        Me.TextBox2.TabIndex = 7
        Me.TextBox2.Text = resources.GetString("TextBox2.Text")
        '
        'ExtractedLink
        '
        Me.ExtractedLink.Location = New System.Drawing.Point(3, 29)
        Me.ExtractedLink.Name = "ExtractedLink"
        Me.ExtractedLink.Size = New System.Drawing.Size(384, 20)
        Me.ExtractedLink.TabIndex = 9
        Me.ExtractedLink.Text = "https://www.youtube.com/watch?v=jft3BVoxqjo"
        '
        'TxtBxURL
        '
        Me.TxtBxURL.Location = New System.Drawing.Point(3, 3)
        Me.TxtBxURL.Name = "TxtBxURL"
        Me.TxtBxURL.Size = New System.Drawing.Size(384, 20)
        Me.TxtBxURL.TabIndex = 4
        Me.TxtBxURL.Text = "https://apod.nasa.gov/apod/ap201215.html"
        '
        'TimerWait
        '
        Me.TimerWait.Interval = 500
        '
        'Panel2
        '
        Me.Panel2.AutoScroll = True
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(58, Byte), Integer))
        Me.Panel2.Controls.Add(Me.Button1)
        Me.Panel2.Controls.Add(Me.Sizer)
        Me.Panel2.Controls.Add(Me.Panel3)
        Me.Panel2.Controls.Add(Me.PictureBox1)
        Me.Panel2.Controls.Add(Me.PictureBox2)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(900, 477)
        Me.Panel2.TabIndex = 10
        '
        'Panel3
        '
        Me.Panel3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel3.BackColor = System.Drawing.Color.DimGray
        Me.Panel3.Controls.Add(Me.TxtBxFullImageLink)
        Me.Panel3.Controls.Add(Me.TxtBxThumbnail)
        Me.Panel3.Controls.Add(Me.TxtBxURL)
        Me.Panel3.Controls.Add(Me.ExtractedLink)
        Me.Panel3.Controls.Add(Me.TextBox2)
        Me.Panel3.Location = New System.Drawing.Point(12, 316)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(399, 155)
        Me.Panel3.TabIndex = 14
        Me.Panel3.Visible = False
        '
        'TxtBxFullImageLink
        '
        Me.TxtBxFullImageLink.Location = New System.Drawing.Point(3, 81)
        Me.TxtBxFullImageLink.Name = "TxtBxFullImageLink"
        Me.TxtBxFullImageLink.Size = New System.Drawing.Size(384, 20)
        Me.TxtBxFullImageLink.TabIndex = 11
        '
        'TxtBxThumbnail
        '
        Me.TxtBxThumbnail.Location = New System.Drawing.Point(3, 55)
        Me.TxtBxThumbnail.Name = "TxtBxThumbnail"
        Me.TxtBxThumbnail.Size = New System.Drawing.Size(384, 20)
        Me.TxtBxThumbnail.TabIndex = 10
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Padding = New System.Windows.Forms.Padding(10)
        Me.PictureBox1.Size = New System.Drawing.Size(100, 50)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(235, 16)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(404, 400)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 16
        Me.PictureBox2.TabStop = False
        '
        'TimerUpdate
        '
        Me.TimerUpdate.Interval = 4000
        '
        'BackgroundWorker1
        '
        Me.BackgroundWorker1.WorkerReportsProgress = True
        Me.BackgroundWorker1.WorkerSupportsCancellation = True
        '
        'Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(900, 600)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(916, 639)
        Me.Name = "Main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Desktop APOD Viewer"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TxtBxURL As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents BtnStart As System.Windows.Forms.Button
    Friend WithEvents BtnScale As System.Windows.Forms.Button
    Friend WithEvents ExtractedLink As System.Windows.Forms.TextBox
    Friend WithEvents LblTodayDate As System.Windows.Forms.Label
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents BtnClear As System.Windows.Forms.Button
    Friend WithEvents BtnAuto As System.Windows.Forms.Button
    Friend WithEvents RichTxtBxExplanation As System.Windows.Forms.RichTextBox
    Friend WithEvents TimerWait As System.Windows.Forms.Timer
    Friend WithEvents LblQueue As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents RichTxtBxAltInfo As System.Windows.Forms.RichTextBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents BtnAPOD As System.Windows.Forms.Button
    Friend WithEvents BtnOpenFolder As System.Windows.Forms.Button
    Friend WithEvents BtnAbout As System.Windows.Forms.Button
    Friend WithEvents ToolTipCredit As System.Windows.Forms.ToolTip
    Friend WithEvents ToolTipExplanation As System.Windows.Forms.ToolTip
    Friend WithEvents TxtBxThumbnail As System.Windows.Forms.TextBox
    Friend WithEvents TxtBxFullImageLink As System.Windows.Forms.TextBox
    Friend WithEvents LblPorV As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Sizer As System.Windows.Forms.Panel
    Friend WithEvents TimerUpdate As System.Windows.Forms.Timer
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel

End Class
