''' <summary>
''' Front window of the app: on load it points two WebBrowser controls at remote logo images, and
''' each link label or menu item either opens a fixed web address in the system's default browser or
''' shows another form. The About, Help, License and Update menu items show their own form and close
''' some of the others through Visual Basic default form instances. The search button turns the
''' typed text into a tag address on the guest site.
''' </summary>
Public Class Start

    Private Sub Start_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        WebBrowser1.Navigate("http://download.drarara.example/images/home-logo2.jpg")
        WebBrowser2.Navigate("http://download.drarara.example/images/drarara_logo.jpg")
    End Sub

    Private Sub Login_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Login.LinkClicked
        ' Process.Start with an http address hands it to the shell, which opens the default
        ' browser; the call does not wait for the page.
        System.Diagnostics.Process.Start("http://drarara.example/Login/")
    End Sub

  
    Private Sub Join_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Join.LinkClicked
        System.Diagnostics.Process.Start("http://drarara.example/CreateAccount/")
    End Sub

    Private Sub AsGuest_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles AsGuest.LinkClicked
        System.Diagnostics.Process.Start("http://guest.drarara.example/")
    End Sub

    Private Sub DownloadToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DownloadToolStripMenuItem.Click
        download.Show()
    End Sub

    Private Sub DraraRaGuestToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DraraRaGuestToolStripMenuItem.Click
        System.Diagnostics.Process.Start("http://guest.drarara.example/")
    End Sub

    Private Sub lnk_lanvirix_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnk_lanvirix.LinkClicked
        System.Diagnostics.Process.Start("http://shakakhtar.example/")
    End Sub

    Private Sub lnk_youtube_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnk_youtube.LinkClicked
        System.Diagnostics.Process.Start("http://youtube.com/")
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        ' Closing a default instance disposes it, and the next access through the same name
        ' creates a fresh form, so Help and License reopen later without error.
        About.Show()
        help.Close()
        License.Close()
    End Sub

    Private Sub HelpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem.Click
        help.Show()
        License.Close()
        About.Close()
    End Sub

    Private Sub LicenseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LicenseToolStripMenuItem.Click
        About.Close()
        help.Close()
        License.Show()
    End Sub

    Private Sub Btn_search_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_search.Click
        ' Escaping runs before the replace, so a typed "+" is already "%2B" and stays apart from
        ' the spaces, e.g. "a+b c" gives "a%2Bb+c".
        Dim SearchTxtReplace = Uri.EscapeDataString(Txt_search.Text).Replace("%20", "+")
        ' Only empty text is caught; a space-only entry such as " " becomes "+" and is still
        ' searched.
        If SearchTxtReplace = "" Then
            MessageBox.Show("Oops!!!We Can't Search this way.Please Type something to search videos on web", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Else
            ' Spaces become "+" so the query fits in one URL path segment, e.g. "cat video" gives
            ' ".../4/tag/cat+video.html". Characters with a meaning in an address, such as "#", "/"
            ' or "+", are %-encoded.
            Process.Start("http://guest.drarara.example/4/tag/" + SearchTxtReplace + ".html")
        End If
    End Sub

    Private Sub UpdateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateToolStripMenuItem.Click
        ' Unlike the About and Help items, this leaves License open.
        UpdateVersion.Show()
        About.Close()
        help.Close()
    End Sub
End Class
