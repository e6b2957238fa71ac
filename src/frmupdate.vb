''' <summary>
''' Tells the user whether the program's server offers a newer version. The label starts with the
''' "could not check" message, and it stays there when IsConnected fails or when any download or
''' parse error is swallowed by the empty Catch. Otherwise the text of version.txt is trimmed, so
''' "1.1.3" followed by a line feed parses, and it is compared with the running assembly's Version.
''' A newer version is named and LinkLabel1 is revealed, which opens the download page in the
''' default browser.
''' </summary>
Public Class frmupdate

    Private Sub frmupdate_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblestado.Text = "No se ha podido comprobar si hay una versión nueva."
        If IsConnected() = True Then
            Try
                Dim cliente As New System.Net.WebClient
                Dim ultima As New Version(cliente.DownloadString("http://www.vinetas-diarias.example/escritorio/version.txt").Trim())
                If ultima > My.Application.Info.Version Then
                    lblestado.Text = "Está disponible la versión " & ultima.ToString() & " de LorveLio."
                    LinkLabel1.Visible = True
                Else
                    lblestado.Text = "LorveLio está actualizado."
                End If
            Catch
            End Try
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        LinkLabel1.LinkVisited = True
        System.Diagnostics.Process.Start("http://www.vinetas-diarias.example/escritorio/")
    End Sub
End Class
