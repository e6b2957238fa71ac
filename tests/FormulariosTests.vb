' The options, about, update and messenger windows, opened as frmmain opens them where that does not wait on a modal dialog.
Public Class FormulariosTests
    Inherits Prueba

    ''' <summary>
    ''' Each call creates a new options window, and showing it runs frmoptions_Load against the
    ''' registry as it stands at that moment.
    ''' </summary>
    Function Opciones() As Global.LorveLio.frmoptions
        Opciones = New Global.LorveLio.frmoptions
        Opciones.Show()
    End Function

    <Fact>
    Sub OpcionesGuardaElIdiomaYElAutoOcultarYLosVuelveAMostrar()
        Dim dialogo = Opciones()
        ' Prueba deleted the key, so loading falls back to index 0 and leaves the box unticked.
        Assert.Equal(0, dialogo.cmbidioma.SelectedIndex)
        Assert.False(dialogo.chkautoclose.Checked)
        dialogo.cmbidioma.SelectedIndex = 1
        dialogo.chkautoclose.Checked = True
        ' Index 1 maps to "CAT" through frmoptions' idiomas array, and Button1 writes both values
        ' before closing.
        dialogo.Button1.PerformClick()
        Dim regkey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SOFTWARE\LorveLio")
        Assert.Equal("CAT", regkey.GetValue("idioma"))
        Assert.Equal("True", regkey.GetValue("autoclose"))
        ' A second window reloads what the first one saved, which proves the round trip.
        dialogo = Opciones()
        Assert.Equal(1, dialogo.cmbidioma.SelectedIndex)
        Assert.True(dialogo.chkautoclose.Checked)
        ' frmmain reads the same autoclose value and arms Timer3 when it is "True".
        Dim principal As New Global.LorveLio.frmmain
        principal.Show()
        Assert.True(principal.Timer3.Enabled)
    End Sub

    <Fact>
    Sub CancelarNoEscribeNada()
        Registro("True", "GALL")
        Dim dialogo = Opciones()
        ' "GALL" is the fourth code, so it loads as index 3.
        Assert.Equal(3, dialogo.cmbidioma.SelectedIndex)
        dialogo.cmbidioma.SelectedIndex = 0
        dialogo.chkautoclose.Checked = False
        ' Button2 closes without saving, so the values written by Registro must survive.
        dialogo.Button2.PerformClick()
        Dim regkey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SOFTWARE\LorveLio")
        Assert.Equal("GALL", regkey.GetValue("idioma"))
        Assert.Equal("True", regkey.GetValue("autoclose"))
    End Sub

    <Fact>
    Sub AcercaDeMuestraElUsuarioYSeCierra()
        Dim acerca As New Global.LorveLio.frmabout
        acerca.Show()
        Assert.Contains("Usuario: " & SystemInformation.UserName, acerca.lblinfo.Text)
        acerca.Button1.PerformClick()
        Assert.False(acerca.Visible)
    End Sub

    ''' <summary>
    ''' Opens the update window the way the user does, through the main window's menu item, and
    ''' expects exactly one frmupdate among the open forms.
    ''' </summary>
    Function Actualizar() As Global.LorveLio.frmupdate
        Dim principal As New Global.LorveLio.frmmain
        principal.Show()
        principal.buscaract.PerformClick()
        Return Application.OpenForms.OfType(Of Global.LorveLio.frmupdate)().Single()
    End Function

    <Fact>
    Sub ActualizarAvisaDeUnaVersionNueva()
        ' The trailing line feed checks that the downloaded text is trimmed before it is parsed as
        ' a Version.
        Using New Servidor("1.1.3" & vbLf)
            Dim ventana = Actualizar()
            Assert.Contains("1.1.3", ventana.lblestado.Text)
            Assert.True(ventana.LinkLabel1.Visible)
        End Using
    End Sub

    <Fact>
    Sub ActualizarDiceQueEstaAlDia()
        ' The test expects 1.1.2 not to be newer than the program's own version, which gives the
        ' up-to-date message.
        Using New Servidor("1.1.2")
            Dim ventana = Actualizar()
            Assert.Equal("LorveLio está actualizado.", ventana.lblestado.Text)
            Assert.False(ventana.LinkLabel1.Visible)
        End Using
    End Sub

    <Fact>
    Sub ActualizarSinServidorNoPuedeComprobar()
        ' Prueba's proxy points at a closed port, so IsConnected fails and the initial message
        ' remains.
        Dim ventana = Actualizar()
        Assert.Contains("No se ha podido comprobar", ventana.lblestado.Text)
        Assert.False(ventana.LinkLabel1.Visible)
    End Sub

    <Fact>
    Sub ElMensajeroSeAbreDesdeElMenuYElBoton()
        ' frmchat's browser loads its page through the proxy, so a server has to answer.
        Using New Servidor
            Dim principal As New Global.LorveLio.frmmain
            principal.Show()
            principal.ToolStripMenuItem2.PerformClick()
            Dim chat = Application.OpenForms.OfType(Of Global.LorveLio.frmchat)().Single()
            chat.Close()
            ' The second opening, through butmsg's protected OnClick, must again leave a single
            ' frmchat, and it must be visible.
            Evento(principal.butmsg, "OnClick")
            Assert.True(Application.OpenForms.OfType(Of Global.LorveLio.frmchat)().Single().Visible)
        End Using
    End Sub
End Class
