' One test a job of the main window, through frmmain as the program creates and joins it.
Public Class frmmainTests
    Inherits Prueba

    <Fact>
    Sub ArrancaEnLaEsquinaConElMenuEnLaBandeja()
        Dim app As New Global.LorveLio.My.MyApplication
        ' OnCreateMainForm and MainForm are protected, so reflection is used to get the form the
        ' program itself would run.
        Evento(app, "OnCreateMainForm")
        Dim principal As Global.LorveLio.frmmain = app.GetType().GetProperty("MainForm", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(app)
        principal.Show()
        ' The window must sit flush with the right edge and 30 pixels above the bottom, e.g. a
        ' 1024x768 screen and a 300x200 form give Left 724 and Top 538.
        Assert.Equal(Screen.PrimaryScreen.Bounds.Width - principal.Width, principal.Left)
        Assert.Equal(Screen.PrimaryScreen.Bounds.Height - principal.Height - 30, principal.Top)
        Assert.Same(principal.menu1, principal.NotifyIcon1.ContextMenuStrip)
    End Sub

    <Fact>
    Sub LaVinetaSeCargaConServidorYAvisaSinEl()
        ' No server answers yet, so loading the strip fails and lblerr is shown.
        Registro("False", "EUSK")
        Dim principal As New Global.LorveLio.frmmain
        principal.Show()
        Assert.True(principal.lblerr.Visible)
        Using New Servidor
            ' A Timer1 tick with a server present retries the load and hides the error.
            Evento(principal.Timer1, "OnTick")
            Assert.False(principal.lblerr.Visible)
        End Using
        ' Completing the browser document hides the progress bar.
        Evento(principal.vinyeta, "OnDocumentCompleted", New WebBrowserDocumentCompletedEventArgs(Nothing))
        Assert.False(principal.progressbar.Visible)
    End Sub

    <Fact>
    Sub SoloTrueArmaElAutoOcultar()
        ' The comparison is case-sensitive: "true" leaves Timer3 off until "True" is written and
        ' refreshvin rereads the setting.
        Registro("true")
        Dim principal As New Global.LorveLio.frmmain
        principal.Show()
        Assert.False(principal.Timer3.Enabled)
        Registro("True")
        principal.refreshvin.PerformClick()
        Assert.True(principal.Timer3.Enabled)
    End Sub

    <Fact>
    Sub ElAutoOcultarDeslizaLaVentanaYLaDevuelveASuSitio()
        Registro("True")
        Dim principal As New Global.LorveLio.frmmain
        principal.Show()
        Dim sitio = principal.Location
        ' An idle Timer3 tick stops itself and starts Timer2, which slides the window away.
        Evento(principal.Timer3, "OnTick")
        Assert.False(principal.Timer3.Enabled)
        Assert.True(principal.Timer2.Enabled)
        ' The loop is capped at 2000 ticks, so a slide that never ends fails the test instead of
        ' hanging it.
        For i = 1 To 2000
            If Not principal.Visible Then Exit For
            Evento(principal.Timer2, "OnTick")
        Next
        Assert.False(principal.Visible)
        Assert.False(principal.Timer2.Enabled)
        ' After hiding, the window is put back where it started, so showing it again restores its
        ' place.
        Assert.Equal(sitio, principal.Location)
    End Sub

    <Fact>
    Sub MinimizadaNoSeDeslizaYSeVuelveAEsperar()
        ' Not shown: with no window manager on Xvfb, X would report a shown window as never minimized.
        Dim principal As New Global.LorveLio.frmmain
        ' The form is not shown; see the comment above.
        Evento(principal.minbutton, "OnClick")
        Assert.Equal(FormWindowState.Minimized, principal.WindowState)
        Dim arriba = principal.Top
        ' Timer2 is started by hand, as Timer3 would start it. For a minimized window, a tick
        ' moves nothing, stops Timer2 and re-arms Timer3 to wait again.
        principal.Timer2.Enabled = True
        Evento(principal.Timer2, "OnTick")
        Assert.True(principal.Timer3.Enabled)
        Assert.False(principal.Timer2.Enabled)
        Assert.Equal(arriba, principal.Top)
    End Sub

    <Fact>
    Sub MostrarYOcultarDesdeElMenuLaBandejaYElBotonCerrar()
        Registro("True")
        Dim principal As New Global.LorveLio.frmmain
        principal.Show()
        ' mostrar toggles the window: hiding also disarms Timer3, and showing arms it again, as
        ' the close button and the tray double-click do.
        principal.mostrar.PerformClick()
        Assert.False(principal.Visible)
        Assert.False(principal.Timer3.Enabled)
        principal.mostrar.PerformClick()
        Assert.True(principal.Visible)
        Assert.True(principal.Timer3.Enabled)
        Evento(principal.closebutton, "OnClick")
        Assert.False(principal.Visible)
        Assert.False(principal.Timer3.Enabled)
        Evento(principal.NotifyIcon1, "OnDoubleClick")
        Assert.True(principal.Visible)
        Assert.True(principal.Timer3.Enabled)
    End Sub

    <Fact>
    Sub SeArrastraConElBotonIzquierdo()
        Dim principal As New Global.LorveLio.frmmain
        principal.Show()
        principal.Location = New Point(100, 200)
        Cursor.Position = New Point(130, 210)
        ' With the form at (100,200) and the cursor at (130,210), the grab offset is (30,10).
        Evento(principal, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 30, 10, 0))
        Cursor.Position = New Point(300, 400)
        Evento(principal, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, 200, 200, 0))
        ' Cursor (300,400) minus the offset (30,10) gives (270,390); the event's own coordinates
        ' play no part.
        Assert.Equal(New Point(270, 390), principal.Location)
    End Sub

    <Fact>
    Sub LosBotonesCambianDeImagenYElMenuSeAbreConClicIzquierdo()
        Dim principal As New Global.LorveLio.frmmain
        principal.Show()
        ' Each row holds the button, then its normal, hover and pressed images.
        For Each boton In {({principal.closebutton, principal.picxup, principal.picxmove, principal.picxdown}),
                           ({principal.minbutton, principal.picmup, principal.picmmove, principal.picmdown}),
                           ({principal.butmenu, principal.butaup, principal.butamove, principal.butadown}),
                           ({principal.butmsg, principal.butmsgn, principal.butmsgmove, principal.butmsgdown})}
            Evento(boton(0), "OnMouseEnter")
            Assert.Same(boton(2).Image, boton(0).Image)
            ' The right button is used so that butmenu's left-click menu stays closed during the
            ' image checks.
            Evento(boton(0), "OnMouseDown", New MouseEventArgs(MouseButtons.Right, 1, 5, 5, 0))
            Assert.Same(boton(3).Image, boton(0).Image)
            Evento(boton(0), "OnMouseUp", New MouseEventArgs(MouseButtons.Right, 1, 5, 5, 0))
            Assert.Same(boton(1).Image, boton(0).Image)
            Evento(boton(0), "OnMouseEnter")
            ' Leaving after hovering must restore the normal image.
            Evento(boton(0), "OnMouseLeave")
            Assert.Same(boton(1).Image, boton(0).Image)
        Next
        Assert.False(principal.menu1.Visible)
        ' Releasing the left button on butmenu opens menu1.
        Evento(principal.butmenu, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
        Assert.True(principal.menu1.Visible)
    End Sub

    <Fact>
    Sub SalirCierraElPrograma()
        Dim principal As New Global.LorveLio.frmmain
        principal.Show()
        ' salir closes the program, so the window is no longer visible.
        principal.salir.PerformClick()
        Assert.False(principal.Visible)
    End Sub
End Class
