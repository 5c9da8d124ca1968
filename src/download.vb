''' <summary>
''' Fills three browser controls with the download portal page and its images when the form loads,
''' and hands addresses to the system to open elsewhere. The link label opens the author's home
''' page, and the search button builds a tag page address from the search box text.
''' </summary>
Public Class download

    Private Sub download_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        WebBrowser1.Navigate("http://download.tubeportal.example/en/")
        WebBrowser3.Navigate("http://download.tubeportal.example/images/download/site_logo.jpg")
        WebBrowser4.Navigate("http://download.tubeportal.example/images/download/download_sidebar.jpg")
    End Sub

    Private Sub lnk_lanvirix_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnk_lanvirix.LinkClicked
        ' Process.Start with an address lets the system open it in the default handler instead of
        ' inside this form.
        System.Diagnostics.Process.Start("http://author-home.example/")
    End Sub

    Private Sub Btn_search_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_search.Click
        ' Spaces change to "+": "funny cats" gives tag/funny+cats.html. Characters with a meaning
        ' in an address, such as "#", "&" or "+", are %-encoded.
        Dim SearchTxtReplace = Uri.EscapeDataString(Txt_search.Text).Replace("%20", "+")
        ' Only a truly empty box is refused: a box of spaces becomes "+" and is still searched.
        If SearchTxtReplace = "" Then
            MessageBox.Show("Oops!!!We Can't Search this way.Please Type something to search videos on web", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Else
            System.Diagnostics.Process.Start("http://guest.tubeportal.example/4/tag/" + SearchTxtReplace + ".html")
        End If
    End Sub
End Class
