<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class About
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(About))
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.LblVersion = New System.Windows.Forms.Label()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.ShareEmail = New System.Windows.Forms.Button()
        Me.ShareLinkedin = New System.Windows.Forms.Button()
        Me.ShareTumblr = New System.Windows.Forms.Button()
        Me.ShareTelegram = New System.Windows.Forms.Button()
        Me.SharePinterest = New System.Windows.Forms.Button()
        Me.ShareFacebook = New System.Windows.Forms.Button()
        Me.ShareReddit = New System.Windows.Forms.Button()
        Me.ShareTwitter = New System.Windows.Forms.Button()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox7.SuspendLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RichTextBox1.BackColor = System.Drawing.Color.DarkGray
        Me.RichTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.RichTextBox1.Location = New System.Drawing.Point(12, 109)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.Size = New System.Drawing.Size(586, 516)
        Me.RichTextBox1.TabIndex = 1
        Me.RichTextBox1.Text = resources.GetString("RichTextBox1.Text")
        '
        'LblVersion
        '
        Me.LblVersion.AutoSize = True
        Me.LblVersion.Location = New System.Drawing.Point(325, 41)
        Me.LblVersion.Name = "LblVersion"
        Me.LblVersion.Size = New System.Drawing.Size(42, 13)
        Me.LblVersion.TabIndex = 2
        Me.LblVersion.Text = "Version"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.LinkLabel1.Location = New System.Drawing.Point(325, 82)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(134, 17)
        Me.LinkLabel1.TabIndex = 3
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "www.pelmetec.com"
        '
        'GroupBox7
        '
        Me.GroupBox7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox7.Controls.Add(Me.ShareEmail)
        Me.GroupBox7.Controls.Add(Me.ShareLinkedin)
        Me.GroupBox7.Controls.Add(Me.ShareTumblr)
        Me.GroupBox7.Controls.Add(Me.ShareTelegram)
        Me.GroupBox7.Controls.Add(Me.SharePinterest)
        Me.GroupBox7.Controls.Add(Me.ShareFacebook)
        Me.GroupBox7.Controls.Add(Me.ShareReddit)
        Me.GroupBox7.Controls.Add(Me.ShareTwitter)
        Me.GroupBox7.Controls.Add(Me.Label15)
        Me.GroupBox7.Controls.Add(Me.PictureBox8)
        Me.GroupBox7.Font = New System.Drawing.Font("Mangal", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GroupBox7.Location = New System.Drawing.Point(12, 616)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(369, 62)
        Me.GroupBox7.TabIndex = 25
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "SHARE"
        '
        'ShareEmail
        '
        Me.ShareEmail.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ShareEmail.FlatAppearance.BorderSize = 0
        Me.ShareEmail.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ShareEmail.Image = My.Resources.Resources.icons8_circled_envelope_24px_1
        Me.ShareEmail.Location = New System.Drawing.Point(284, 31)
        Me.ShareEmail.Name = "ShareEmail"
        Me.ShareEmail.Size = New System.Drawing.Size(24, 24)
        Me.ShareEmail.TabIndex = 41
        Me.ShareEmail.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ShareEmail.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ShareEmail.UseVisualStyleBackColor = True
        '
        'ShareLinkedin
        '
        Me.ShareLinkedin.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ShareLinkedin.FlatAppearance.BorderSize = 0
        Me.ShareLinkedin.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ShareLinkedin.Image = My.Resources.Resources.icons8_linkedin_circled_24px
        Me.ShareLinkedin.Location = New System.Drawing.Point(254, 31)
        Me.ShareLinkedin.Name = "ShareLinkedin"
        Me.ShareLinkedin.Size = New System.Drawing.Size(24, 24)
        Me.ShareLinkedin.TabIndex = 40
        Me.ShareLinkedin.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ShareLinkedin.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ShareLinkedin.UseVisualStyleBackColor = True
        '
        'ShareTumblr
        '
        Me.ShareTumblr.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ShareTumblr.FlatAppearance.BorderSize = 0
        Me.ShareTumblr.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ShareTumblr.Image = My.Resources.Resources.icons8_tumblr_24px
        Me.ShareTumblr.Location = New System.Drawing.Point(224, 31)
        Me.ShareTumblr.Name = "ShareTumblr"
        Me.ShareTumblr.Size = New System.Drawing.Size(24, 24)
        Me.ShareTumblr.TabIndex = 39
        Me.ShareTumblr.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ShareTumblr.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ShareTumblr.UseVisualStyleBackColor = True
        '
        'ShareTelegram
        '
        Me.ShareTelegram.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ShareTelegram.FlatAppearance.BorderSize = 0
        Me.ShareTelegram.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ShareTelegram.Image = My.Resources.Resources.icons8_telegram_app_24px
        Me.ShareTelegram.Location = New System.Drawing.Point(194, 31)
        Me.ShareTelegram.Name = "ShareTelegram"
        Me.ShareTelegram.Size = New System.Drawing.Size(24, 24)
        Me.ShareTelegram.TabIndex = 38
        Me.ShareTelegram.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ShareTelegram.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ShareTelegram.UseVisualStyleBackColor = True
        '
        'SharePinterest
        '
        Me.SharePinterest.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SharePinterest.FlatAppearance.BorderSize = 0
        Me.SharePinterest.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SharePinterest.Image = My.Resources.Resources.icons8_pinterest_24px
        Me.SharePinterest.Location = New System.Drawing.Point(164, 31)
        Me.SharePinterest.Name = "SharePinterest"
        Me.SharePinterest.Size = New System.Drawing.Size(24, 24)
        Me.SharePinterest.TabIndex = 37
        Me.SharePinterest.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.SharePinterest.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.SharePinterest.UseVisualStyleBackColor = True
        '
        'ShareFacebook
        '
        Me.ShareFacebook.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ShareFacebook.FlatAppearance.BorderSize = 0
        Me.ShareFacebook.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ShareFacebook.Image = My.Resources.Resources.icons8_facebook_24px
        Me.ShareFacebook.Location = New System.Drawing.Point(132, 31)
        Me.ShareFacebook.Name = "ShareFacebook"
        Me.ShareFacebook.Size = New System.Drawing.Size(24, 24)
        Me.ShareFacebook.TabIndex = 36
        Me.ShareFacebook.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ShareFacebook.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ShareFacebook.UseVisualStyleBackColor = True
        '
        'ShareReddit
        '
        Me.ShareReddit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ShareReddit.FlatAppearance.BorderSize = 0
        Me.ShareReddit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ShareReddit.Image = My.Resources.Resources.icons8_reddit_24px
        Me.ShareReddit.Location = New System.Drawing.Point(102, 31)
        Me.ShareReddit.Name = "ShareReddit"
        Me.ShareReddit.Size = New System.Drawing.Size(24, 24)
        Me.ShareReddit.TabIndex = 35
        Me.ShareReddit.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ShareReddit.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ShareReddit.UseVisualStyleBackColor = True
        '
        'ShareTwitter
        '
        Me.ShareTwitter.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ShareTwitter.FlatAppearance.BorderSize = 0
        Me.ShareTwitter.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ShareTwitter.Image = My.Resources.Resources.icons8_twitter_24px
        Me.ShareTwitter.Location = New System.Drawing.Point(72, 31)
        Me.ShareTwitter.Name = "ShareTwitter"
        Me.ShareTwitter.Size = New System.Drawing.Size(24, 24)
        Me.ShareTwitter.TabIndex = 34
        Me.ShareTwitter.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ShareTwitter.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ShareTwitter.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Mangal", 9.0!)
        Me.Label15.Location = New System.Drawing.Point(65, 15)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(284, 17)
        Me.Label15.TabIndex = 27
        Me.Label15.Text = "Would you like to share with other enthusiasts?"
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = My.Resources.Resources.icons8_share_36px
        Me.PictureBox8.Location = New System.Drawing.Point(9, 19)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(36, 36)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox8.TabIndex = 42
        Me.PictureBox8.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.cover_midi
        Me.PictureBox2.Location = New System.Drawing.Point(12, 12)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(300, 87)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 26
        Me.PictureBox2.TabStop = False
        '
        'Button2
        '
        Me.Button2.BackgroundImage = CType(resources.GetObject("Button2.BackgroundImage"), System.Drawing.Image)
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Location = New System.Drawing.Point(529, 640)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(64, 31)
        Me.Button2.TabIndex = 6
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.BackgroundImage = CType(resources.GetObject("Button1.BackgroundImage"), System.Drawing.Image)
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Location = New System.Drawing.Point(387, 640)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(136, 31)
        Me.Button1.TabIndex = 5
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button1.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(479, 72)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(100, 27)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 4
        Me.PictureBox1.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label1.Location = New System.Drawing.Point(323, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(256, 29)
        Me.Label1.TabIndex = 27
        Me.Label1.Text = "Desktop APOD Viewer"
        '
        'About
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.DarkGray
        Me.ClientSize = New System.Drawing.Size(610, 689)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.LblVersion)
        Me.Controls.Add(Me.RichTextBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(10, 10)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "About"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "About & Terms & Disclaimer"
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents LblVersion As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents ShareEmail As System.Windows.Forms.Button
    Friend WithEvents ShareLinkedin As System.Windows.Forms.Button
    Friend WithEvents ShareTumblr As System.Windows.Forms.Button
    Friend WithEvents ShareTelegram As System.Windows.Forms.Button
    Friend WithEvents SharePinterest As System.Windows.Forms.Button
    Friend WithEvents ShareFacebook As System.Windows.Forms.Button
    Friend WithEvents ShareReddit As System.Windows.Forms.Button
    Friend WithEvents ShareTwitter As System.Windows.Forms.Button
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
