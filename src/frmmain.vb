' Shows a small window near the lower-right corner of the primary screen, with a browser control
' that loads a web page chosen by a language value in the registry, and can slide the window off
' the bottom of the screen after a delay. Load, the Timer1 tick and the refresh item all run the
' same steps: set domain, call setvineta, then call autoclose. When the registry flag allows it,
' autoclose arms Timer3, which fires once and hands over to Timer2. Timer2 then moves the window
' down until it leaves the screen, hides it and puts it back at the position saved on load. The
' remaining handlers open other forms, drag the window, and swap button images for pressed, hover
' and normal states.
Imports Microsoft.Win32
Public Class frmmain
    Dim Desktop As System.Windows.Forms.Screen
    Dim newPoint As New Point
    ''' <summary>
    ''' Distance from the form's corner to the cursor at mouse down, so the grab point stays under
    ''' the cursor while dragging.
    ''' </summary>
    Dim offsetx, offsety As Integer
    ''' <summary>
    ''' Position saved after Load places the form; Timer2 restores it after the slide-out, so the
    ''' next show appears in the same place.
    ''' </summary>
    Dim topposition, leftposition As Integer
    
    ''' <summary>
    ''' Timer3 is enabled only when the key exists and its "autoclose" value equals "True". A
    ''' missing key or any other value disables it, which also cancels a countdown already running.
    ''' </summary>
    Private Sub autoclose()
        Dim regkey As Microsoft.Win32.RegistryKey
        regkey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SOFTWARE\LorveLio")
        If regkey IsNot Nothing AndAlso regkey.GetValue("autoclose") = "True" Then
            Timer3.Enabled = True
        Else
            Timer3.Enabled = False
        End If
        If regkey IsNot Nothing Then regkey.Close()
    End Sub
    Private Sub setvineta()

        ' Any runtime error jumps to the Err label at the end, so a failure ends the sub silently
        ' and leaves the controls as they were.
        On Error GoTo Err
        If IsConnected() = True Then
            Dim regkey As Microsoft.Win32.RegistryKey
            regkey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SOFTWARE\LorveLio")
            If Not regkey Is Nothing Then
                ' Maps the registry language code to a page under domain. An unrecognised value
                ' falls back to cast.html. If the key is missing, vinyeta keeps its current Url,
                ' but the banner still loads and the error label is still hidden.
                If regkey.GetValue("idioma") = "CAST" Then
                    vinyeta.Url = New Uri(domain & "cast.html")
                ElseIf regkey.GetValue("idioma") = "CAT" Then
                    vinyeta.Url = New Uri(domain & "cat.html")
                ElseIf regkey.GetValue("idioma") = "EUSK" Then
                    vinyeta.Url = New Uri(domain & "vasco.html")
                ElseIf regkey.GetValue("idioma") = "GALL" Then
                    vinyeta.Url = New Uri(domain & "gallego.html")
                Else
                    vinyeta.Url = New Uri(domain & "cast.html")
                End If
                regkey.Close()
            End If
            banner.Url = New Uri("http://www.vinetas-diarias.example/publicidad.htm")
            lblerr.Visible = False
            Exit Sub
        Else
            ' Offline case: shows the error label and stops any navigation in progress.
            lblerr.Visible = True
            vinyeta.Stop()
            Exit Sub
        End If
Err:
    End Sub
    Private Sub frmmain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load


        On Error GoTo ErrNoConnect
        Dim rect As Rectangle = Screen.PrimaryScreen.Bounds

        ' Puts the form flush right and 30 pixels above the bottom of the full screen bounds. For
        ' example, a 1080-high screen and a 200-high form give Top = 850.
        Me.Top = rect.Height - Me.Height - 30
        Me.Left = rect.Width - Me.Width

        ' Must be set before setvineta, which builds its page URLs from domain.
        domain = "http://www.vinetas-diarias.example/escritorio/vinetas/"

        setvineta()
        autoclose()
        ' Recorded only after the form has been positioned. If an earlier step raises an error,
        ' control jumps to ErrNoConnect and these stay at 0.
        topposition = Me.Top
        leftposition = Me.Left
        
        Exit Sub
ErrNoConnect:
        lblerr.Visible = True
        vinyeta.Stop()
    End Sub

    ''' <summary>
    ''' Periodic reload; it repeats the Load sequence except for positioning.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        domain = "http://www.vinetas-diarias.example/escritorio/vinetas/"
        setvineta()
        autoclose()
    End Sub
    ''' <summary>
    ''' Runs once per arming: it starts the slide and switches itself off, so autoclose or Timer2
    ''' must enable it again.
    ''' </summary>
    Private Sub Timer3_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        'TIMER3 ES EL QUE SE USA PARA DARLE TIEMPOS DE RESPIRO A LA APLICACION
        'SE ACTIVA A LOS 30 SEGUNDOS DE ESTAR EN SEGUNDO PLANO
        'LO PONGO EN TRUE PARA QUE PASADO EL TIEMPO SALTE EL TIMER2
        Timer2.Enabled = True
        Timer3.Enabled = False
    End Sub
    Private Sub Timer2_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        ' While minimized, sliding stops and the Timer3 delay restarts, so the slide resumes only
        ' after a later delay.
        If Me.WindowState = FormWindowState.Minimized Then
            Timer3.Enabled = True
            Timer2.Enabled = False
        Else
            ' Moves 2 pixels per tick until Top passes the screen height. From Top 850 on a 1080
            ' screen, 116 ticks reach 1082, and the form is then hidden and moved back.
            If Me.Top > Screen.PrimaryScreen.Bounds.Height Then
                Me.Visible = False
                Me.Top = topposition
                Me.Left = leftposition
                Timer2.Enabled = False
            Else
                Me.Top = Me.Top + 2
            End If
        End If
    End Sub
    Private Sub salir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles salir.Click
        Application.Exit()
    End Sub

    Private Sub opciones_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles opciones.Click
        Dim opciones As New frmoptions
        ' Modal, then disposed. A changed autoclose flag takes effect at the next autoclose call
        ' (Timer1 tick, refresh or show).
        opciones.ShowDialog()
        opciones.Dispose()
    End Sub
    Private Sub acercade_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles acercade.Click
        frmabout.ShowDialog()
    End Sub
    Private Sub mostrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mostrar.Click
        ' Hiding cancels the pending Timer3 countdown; showing re-reads the flag and may start it
        ' again.
        If Me.Visible Then
            Me.Visible = False
            Timer3.Enabled = False
        Else
            Me.Visible = True
            autoclose()
        End If
    End Sub

    Private Sub closebutton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles closebutton.Click
        Me.Visible = False
        Timer3.Enabled = False
    End Sub
    Private Sub minbutton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles minbutton.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub frmmain_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        ' Example: cursor (500,300) and form (400,250) give offsets (100,50); a later cursor at
        ' (600,320) moves the form to (500,270).
        offsetx = MousePosition.X - Me.Location.X
        offsety = MousePosition.Y - Me.Location.Y
    End Sub
    Private Sub frmmain_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        ' Follows the cursor only while the left button is held, using the offsets captured on
        ' mouse down.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            newPoint = MousePosition
            newPoint.X = newPoint.X - offsetx
            newPoint.Y = newPoint.Y - offsety
            Me.Location = newPoint
        End If
    End Sub

    Private Sub buscaract_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buscaract.Click
        Dim update As New frmupdate
        update.Show()
    End Sub

    Private Sub refreshvin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles refreshvin.Click
        domain = "http://www.vinetas-diarias.example/escritorio/vinetas/"

        setvineta()
        autoclose()

    End Sub

    Private Sub NotifyIcon1_BalloonTipClicked(ByVal sender As Object, ByVal e As System.EventArgs) Handles NotifyIcon1.BalloonTipClicked
        ' A new update form is shown modally for each click and disposed afterwards.
        Dim actualizar As New frmupdate

        actualizar.ShowDialog()
        actualizar.Dispose()
    End Sub
    Private Sub NotifyIcon1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles NotifyIcon1.DoubleClick
        ' Same toggle as mostrar_Click, but hiding here leaves Timer3 as it was.
        If Me.Visible Then
            Me.Visible = False
        Else
            Me.Visible = True
            autoclose()
        End If
    End Sub
    ' *************************************************************
    ' ****NOTACION DEL HIGTLIGHTING, CUANDO PASES EL RATON POR ****
    ' ********************ENCIMA DEL BOTON ************************
    ' *************************************************************
    Private Sub vinyeta_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles vinyeta.DocumentCompleted
        ' Hides the progress bar once the page finishes loading.
        progressbar.Visible = False

    End Sub
    Private Sub closebutton_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles closebutton.MouseDown
        ' Each image button takes its pressed, hover and normal images from separate picture
        ' controls; both MouseUp and MouseLeave restore the normal image.
        closebutton.Image = picxdown.Image
    End Sub

    Private Sub closebutton_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles closebutton.MouseEnter
        closebutton.Image = picxmove.Image
    End Sub

    Private Sub closebutton_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles closebutton.MouseLeave
        closebutton.Image = picxup.Image
    End Sub

    Private Sub closebutton_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles closebutton.MouseUp
        closebutton.Image = picxup.Image
    End Sub

    Private Sub minbutton_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles minbutton.MouseDown
        minbutton.Image = picmdown.Image
    End Sub

    Private Sub minbutton_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles minbutton.MouseEnter
        minbutton.Image = picmmove.Image
    End Sub

    Private Sub minbutton_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles minbutton.MouseLeave
        minbutton.Image = picmup.Image
    End Sub

    Private Sub minbutton_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles minbutton.MouseUp
        minbutton.Image = picmup.Image
    End Sub

    Private Sub butmenu_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles butmenu.MouseDown
        butmenu.Image = butadown.Image
    End Sub

    Private Sub butmenu_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butmenu.MouseEnter
        butmenu.Image = butamove.Image
    End Sub

    Private Sub butmenu_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butmenu.MouseLeave
        butmenu.Image = butaup.Image
    End Sub

    Private Sub butmenu_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles butmenu.MouseUp
        ' The image is reset first; a left click then opens the button's context menu at the click
        ' point, in the button's own coordinates.
        butmenu.Image = butaup.Image
        If e.Button = Windows.Forms.MouseButtons.Left Then
            butmenu.ContextMenuStrip.Show(butmenu, New Point(e.X, e.Y))
        End If

    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        ' The menu item and butmsg_Click share this check, so the chat form opens only when
        ' IsConnected returns True.
        If IsConnected() = True Then
            frmchat.Show()
        Else
            MsgBox("¡Necesitas estar conectado a internet para poder acceder al JRMessenger!", MsgBoxStyle.Exclamation, "Error")
        End If
    End Sub

    Private Sub butmsg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butmsg.Click
        If IsConnected() = True Then
            frmchat.Show()
        Else
            MsgBox("¡Necesitas estar conectado a internet para poder acceder al JRMessenger!", MsgBoxStyle.Exclamation, "Error")
        End If
    End Sub
 
    Private Sub butmsg_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles butmsg.MouseDown
        butmsg.Image = butmsgdown.Image
    End Sub

    Private Sub butmsg_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butmsg.MouseEnter
        butmsg.Image = butmsgmove.Image
    End Sub

    Private Sub butmsg_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butmsg.MouseLeave
        butmsg.Image = butmsgn.Image
    End Sub

    Private Sub butmsg_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles butmsg.MouseUp
        butmsg.Image = butmsgn.Image
    End Sub

End Class
