Public Class UpdateVersion

    Private Sub Update_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Load in index of Update.php version
        Me.WebBrowser2.Navigate("http://download.example/images/product_logo.jpg")

        ' Navigate returns at once, so both pages load side by side.
        Me.WebBrowser_Update.Navigate("http://download.example/en/Update.php")

    End Sub
End Class
