''' <summary>
''' Loads the messenger web page from the program's server into WebBrowser1 when the window opens.
''' </summary>
Public Class frmchat

    Private Sub frmchat_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        WebBrowser1.Url = New Uri("http://www.vinetas-diarias.example/escritorio/jrmessenger.html")
    End Sub
End Class
