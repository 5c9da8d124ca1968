''' <summary>
''' When the form loads, one browser control shows the license page and another shows the site logo.
''' </summary>
Public Class License

    Private Sub License_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        WebBrowser_License.Navigate("http://download.tubeportal.example/en/License.php")
        WebBrowser2.Navigate("http://download.tubeportal.example/images/site_logo.jpg")
    End Sub
End Class
