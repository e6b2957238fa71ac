''' <summary>
''' An about box that lists the current user and OS version on load, closes from a button and opens
''' a web page from the link.
''' </summary>
Public Class frmabout

    Private Sub frmabout_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A CRLF puts the OS version on its own line.
        lblinfo.Text = "Usuario: " + SystemInformation.UserName + vbCrLf + "S.O.: " + Environment.OSVersion.VersionString
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Set first, so the link shows visited even if the launch fails.
        LinkLabel1.LinkVisited = True
        System.Diagnostics.Process.Start("http://www.ixnetia.com")
    End Sub
End Class
