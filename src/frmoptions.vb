''' <summary>
''' Edits two settings kept under HKLM\SOFTWARE\LorveLio: the strip language and whether the main
''' window auto-hides. On load, the combo index is the position of the stored idioma code in
''' idiomas; if the key or the value is missing, IndexOf gives -1 and Math.Max turns it into 0. The
''' check box is ticked only for the exact text "True". Button1 creates the key if it is absent,
''' writes the code at the selected index and the check state as "True" or "False", then closes.
''' Button2 closes without writing, so cmbidioma's items must stay in the same order as idiomas.
''' </summary>
Public Class frmoptions
    ' The idioma values that frmmain.setvineta reads, in the order of cmbidioma's items.
    Dim idiomas() As String = {"CAST", "CAT", "EUSK", "GALL"}

    Private Sub frmoptions_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim regkey As Microsoft.Win32.RegistryKey
        regkey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SOFTWARE\LorveLio")
        cmbidioma.SelectedIndex = 0
        If regkey IsNot Nothing Then
            cmbidioma.SelectedIndex = Math.Max(0, Array.IndexOf(idiomas, regkey.GetValue("idioma")))
            chkautoclose.Checked = regkey.GetValue("autoclose") = "True"
            regkey.Close()
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim regkey As Microsoft.Win32.RegistryKey
        regkey = Microsoft.Win32.Registry.LocalMachine.CreateSubKey("SOFTWARE\LorveLio")
        regkey.SetValue("idioma", idiomas(cmbidioma.SelectedIndex))
        regkey.SetValue("autoclose", chkautoclose.Checked.ToString())
        regkey.Close()
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
