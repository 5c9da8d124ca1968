''' <summary>
''' On form load, two embedded browser controls fetch a remote about page and logo image.
''' </summary>
Public Class About

    Private Sub About_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        WebBrowser_About.Navigate("http://download.drarara.example/en/About.php")
        WebBrowser2.Navigate("http://download.drarara.example/images/drarara_logo.jpg")

    End Sub
End Class
