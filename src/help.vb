Public Class help

    ''' <summary>
    ''' On load, two browser controls show the site logo and the help page.
    ''' </summary>
    Private Sub help_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        WebBrowser2.Navigate("http://download.tubeportal.example/images/site_logo.jpg")
        WebBrowser_help.Navigate("http://download.tubeportal.example/en/help.php")
    End Sub
End Class
