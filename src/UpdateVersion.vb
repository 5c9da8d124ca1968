''' <summary>
''' When the form loads, its two embedded browsers start loading a remote logo image and an update
''' page.
''' </summary>
Public Class UpdateVersion

    Private Sub UpdateVersion_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.WebBrowser2.Navigate("http://download.example/images/product_logo.jpg")

        Me.WebBrowser_Update.Navigate("http://download.example/en/Update.php")

    End Sub
End Class
