''' <summary>
''' Shows an about dialog that puts the application's product version in a label when it loads and
''' opens a fixed URL string for every share button, donation button and website link. Each click
''' handler passes one read-only field straight to Process.Start, so the form keeps no state beyond
''' those strings. The rich text box feels read-only because its selection is collapsed at once and
''' focus is pushed away from it when it is entered.
''' </summary>
Public Class About
    ''' <summary>
    ''' These targets are opened by the website link and the two donation buttons. They are plain
    ''' strings, so changing a destination needs no other code change.
    ''' </summary>
    ReadOnly WebSite_URL As String = "http://www.pelmetec.com"
    ReadOnly Patreon_URL As String = "https://www.patreon.com/pelmetec"
    ReadOnly Crypto_URL As String = "http://www.pelmetec.com/cryptodonate.html"

    ''' <summary>
    ''' The share links carry their message already percent-encoded in the query string (%20 for a
    ''' space, %23 for #, %3A%2F%2F for ://). Any edit to the wording must keep that encoding, or
    ''' the query reaching the site will be malformed.
    ''' </summary>
    ReadOnly ShareWithTwitter As String = "https://twitter.com/intent/tweet/?text=Hey!%20Check%20this%20Desktop%20APOD%20Viewer%20for%20NASA%20Astronomy%20Picture%20Of%20The%20Day!%20https://pelmetec.com%20%23NASA%20%23APOD%20%23desktop"
    ReadOnly ShareWithReddit As String = "https://www.reddit.com/submit?url=https%3A%2F%2Fpelmetec.com&title=Hey!%20Check%20this%20Desktop%20APOD%20Viewer%20for%20NASA%20Astronomy%20Picture%20Of%20The%20Day!"
    ReadOnly ShareWithFacebook As String = "https://www.facebook.com/sharer/sharer.php?u=https%3A%2F%2Fpelmetec.com%2F&t=Hey!%20Check%20this%20Desktop%20APOD%20Viewer%20for%20NASA%20Astronomy%20Picture%20Of%20The%20Day!"
    ReadOnly ShareWithPinterest As String = "https://pinterest.com/pin/create/button/?url=https%3A%2F%2Fpelmetec.com%20%23NASA%20%23astronomy%20%23picture&media=https%3A%2F%2Fpelmetec.com%20%23norlarex%20%23music%20%23spotify&description=Hey!%20Check%20this%20Desktop%20APOD%20Viewer%20for%20NASA%20Astronomy%20Picture%20Of%20The%20Day!"
    ReadOnly ShareWithTelegram As String = "https://telegram.me/share/url?text=Hey!%20Check%20this%20Desktop%20APOD%20Viewer%20for%20NASA%20Astronomy%20Picture%20Of%20The%20Day!&url=https%3A%2F%2Fpelmetec.com%20%23NASA%20%23APOD%20%23Astronomy%20%23desktop"
    ReadOnly ShareWithTumblr As String = "https://www.tumblr.com/widgets/share/tool?posttype=link&title=Hey!%20Check%20this%20Desktop%20APOD%20Viewer%20for%20NASA%20Astronomy%20Picture%20Of%20The%20Day!&caption=Hey!%20Check%20this%20Desktop%20APOD%20Viewer%20for%20NASA%20Astronomy%20Picture%20Of%20The%20Day!&content=https%3A%2F%2Fpelmetec.com%20%23NASA%20%23APOD%20%23astronomy&canonicalUrl=https%3A%2F%2Fpelmetec.com%20%23NASA%20%23APOD%20%23desktop&shareSource=tumblr_share_button"
    ReadOnly ShareWithLinkedin As String = "https://www.linkedin.com/shareArticle?mini=true&url=https%3A%2F%2Fpelmetec.com%20%23NASA%20%23APOD%20%23desktop&title=Hey!%20Check%20this%20Desktop%20APOD%20Viewer%20for%20NASA%20Astronomy%20Picture%20Of%20The%20Day!&summary=Hey!%20Check%20this%20Desktop%20APOD%20Viewer%20for%20NASA%20Astronomy%20Picture%20Of%20The%20Day!&source=https%3A%2F%2Fpelmetec.com%20%23NASA%20%23aAPOD%20%23desktop"
    ''' <summary>
    ''' This uses the mailto scheme with no recipient, so only the subject and body are prefilled.
    ''' </summary>
    ReadOnly ShareWithEmail As String = "mailto:?subject=Hey!%20Check%20this%20Desktop%20APOD%20Viewer%20for%20NASA%20Astronomy%20Picture%20Of%20The%20Day!&body=https%3A%2F%2Fpelmetec.com"


    Private Sub About_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' ProductVersion comes from the assembly's version attributes. A product version of 1.2.0
        ' shows as "v1.2.0".
        LblVersion.Text = "v" & System.Windows.Forms.Application.ProductVersion
    End Sub

    Private Sub RichTextBox1_LinkClicked(sender As Object, e As LinkClickedEventArgs) Handles RichTextBox1.LinkClicked
        ' LinkText is the text of the detected link and is passed on unchanged, so the URL written
        ' in the box's content is exactly what gets opened.
        System.Diagnostics.Process.Start(e.LinkText)
    End Sub

    Private Sub RichTextBox1_SelectionChanged(sender As Object, e As EventArgs) Handles RichTextBox1.SelectionChanged
        ' Any selection collapses back to a caret as soon as it changes, so dragging or
        ' shift-clicking never leaves text highlighted.
        RichTextBox1.SelectionLength = 0
    End Sub

    Private Sub ShareTwitter_Click(sender As Object, e As EventArgs) Handles ShareTwitter.Click
        ' Each share handler passes its field to Process.Start with no escaping here, so the field
        ' must already be a complete URL.
        System.Diagnostics.Process.Start(ShareWithTwitter)
    End Sub

    Private Sub ShareReddit_Click(sender As Object, e As EventArgs) Handles ShareReddit.Click
        System.Diagnostics.Process.Start(ShareWithReddit)
    End Sub

    Private Sub ShareFacebook_Click(sender As Object, e As EventArgs) Handles ShareFacebook.Click
        System.Diagnostics.Process.Start(ShareWithFacebook)
    End Sub

    Private Sub SharePinterest_Click(sender As Object, e As EventArgs) Handles SharePinterest.Click
        System.Diagnostics.Process.Start(ShareWithPinterest)
    End Sub

    Private Sub ShareTelegram_Click(sender As Object, e As EventArgs) Handles ShareTelegram.Click
        System.Diagnostics.Process.Start(ShareWithTelegram)
    End Sub

    Private Sub ShareTumblr_Click(sender As Object, e As EventArgs) Handles ShareTumblr.Click
        System.Diagnostics.Process.Start(ShareWithTumblr)
    End Sub

    Private Sub ShareLinkedin_Click(sender As Object, e As EventArgs) Handles ShareLinkedin.Click
        System.Diagnostics.Process.Start(ShareWithLinkedin)
    End Sub

    Private Sub ShareEmail_Click(sender As Object, e As EventArgs) Handles ShareEmail.Click
        System.Diagnostics.Process.Start(ShareWithEmail)
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        System.Diagnostics.Process.Start(WebSite_URL)
    End Sub

    Private Sub RichTextBox1_Enter(sender As Object, e As EventArgs) Handles RichTextBox1.Enter
        ' Focus is sent elsewhere whenever the box is entered, so tabbing into the about text does
        ' not leave a caret in it.
        LblVersion.Focus()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' The names Button1 and Button2 don't show which donation page each one opens. The mapping
        ' exists only in these two handlers.
        System.Diagnostics.Process.Start(Patreon_URL)
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' This opens the second donation page, kept in Crypto_URL.
        System.Diagnostics.Process.Start(Crypto_URL)
    End Sub

End Class
