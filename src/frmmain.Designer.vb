<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmmain
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmmain))
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.menu1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mostrar = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.refreshvin = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator
        Me.opciones = New System.Windows.Forms.ToolStripMenuItem
        Me.acercade = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.buscaract = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.salir = New System.Windows.Forms.ToolStripMenuItem
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.vinyeta = New System.Windows.Forms.WebBrowser
        Me.banner = New System.Windows.Forms.WebBrowser
        Me.closebutton = New System.Windows.Forms.PictureBox
        Me.minbutton = New System.Windows.Forms.PictureBox
        Me.progressbar = New System.Windows.Forms.PictureBox
        Me.lblerr = New System.Windows.Forms.Label
        Me.picxdown = New System.Windows.Forms.PictureBox
        Me.picxup = New System.Windows.Forms.PictureBox
        Me.picxmove = New System.Windows.Forms.PictureBox
        Me.picmdown = New System.Windows.Forms.PictureBox
        Me.picmup = New System.Windows.Forms.PictureBox
        Me.picmmove = New System.Windows.Forms.PictureBox
        Me.butmenu = New System.Windows.Forms.PictureBox
        Me.butadown = New System.Windows.Forms.PictureBox
        Me.butaup = New System.Windows.Forms.PictureBox
        Me.butamove = New System.Windows.Forms.PictureBox
        Me.butmsg = New System.Windows.Forms.PictureBox
        Me.butmsgmove = New System.Windows.Forms.PictureBox
        Me.butmsgn = New System.Windows.Forms.PictureBox
        Me.butmsgdown = New System.Windows.Forms.PictureBox
        Me.menu1.SuspendLayout()
        CType(Me.closebutton, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.minbutton, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.progressbar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picxdown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picxup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picxmove, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picmdown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picmup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picmmove, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.butmenu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.butadown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.butaup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.butamove, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.butmsg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.butmsgmove, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.butmsgn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.butmsgdown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.BalloonTipText = Nothing
        Me.NotifyIcon1.BalloonTipTitle = Nothing
        Me.NotifyIcon1.ContextMenuStrip = Me.menu1
        resources.ApplyResources(Me.NotifyIcon1, "NotifyIcon1")
        '
        'menu1
        '
        Me.menu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mostrar, Me.ToolStripMenuItem2, Me.refreshvin, Me.ToolStripMenuItem1, Me.opciones, Me.acercade, Me.ToolStripSeparator1, Me.buscaract, Me.ToolStripSeparator2, Me.salir})
        Me.menu1.Name = "menu1"
        resources.ApplyResources(Me.menu1, "menu1")
        '
        'mostrar
        '
        resources.ApplyResources(Me.mostrar, "mostrar")
        Me.mostrar.Name = "mostrar"
        '
        'ToolStripMenuItem2
        '
        resources.ApplyResources(Me.ToolStripMenuItem2, "ToolStripMenuItem2")
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        '
        'refreshvin
        '
        resources.ApplyResources(Me.refreshvin, "refreshvin")
        Me.refreshvin.Name = "refreshvin"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        resources.ApplyResources(Me.ToolStripMenuItem1, "ToolStripMenuItem1")
        '
        'opciones
        '
        resources.ApplyResources(Me.opciones, "opciones")
        Me.opciones.Name = "opciones"
        '
        'acercade
        '
        resources.ApplyResources(Me.acercade, "acercade")
        Me.acercade.Name = "acercade"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        resources.ApplyResources(Me.ToolStripSeparator1, "ToolStripSeparator1")
        '
        'buscaract
        '
        resources.ApplyResources(Me.buscaract, "buscaract")
        Me.buscaract.Name = "buscaract"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        resources.ApplyResources(Me.ToolStripSeparator2, "ToolStripSeparator2")
        '
        'salir
        '
        resources.ApplyResources(Me.salir, "salir")
        Me.salir.Name = "salir"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 120000
        '
        'Timer2
        '
        Me.Timer2.Interval = 10
        '
        'Timer3
        '
        Me.Timer3.Enabled = True
        Me.Timer3.Interval = 30000
        '
        'vinyeta
        '
        resources.ApplyResources(Me.vinyeta, "vinyeta")
        Me.vinyeta.MinimumSize = New System.Drawing.Size(20, 20)
        Me.vinyeta.Name = "vinyeta"
        Me.vinyeta.ScrollBarsEnabled = False
        '
        'banner
        '
        resources.ApplyResources(Me.banner, "banner")
        Me.banner.MinimumSize = New System.Drawing.Size(20, 20)
        Me.banner.Name = "banner"
        Me.banner.ScrollBarsEnabled = False
        '
        'closebutton
        '
        Me.closebutton.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.closebutton, "closebutton")
        Me.closebutton.Name = "closebutton"
        Me.closebutton.TabStop = False
        '
        'minbutton
        '
        Me.minbutton.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.minbutton, "minbutton")
        Me.minbutton.Name = "minbutton"
        Me.minbutton.TabStop = False
        '
        'progressbar
        '
        Me.progressbar.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.progressbar, "progressbar")
        Me.progressbar.Name = "progressbar"
        Me.progressbar.TabStop = False
        '
        'lblerr
        '
        Me.lblerr.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        resources.ApplyResources(Me.lblerr, "lblerr")
        Me.lblerr.Name = "lblerr"
        '
        'picxdown
        '
        Me.picxdown.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.picxdown, "picxdown")
        Me.picxdown.Name = "picxdown"
        Me.picxdown.TabStop = False
        '
        'picxup
        '
        Me.picxup.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.picxup, "picxup")
        Me.picxup.Name = "picxup"
        Me.picxup.TabStop = False
        '
        'picxmove
        '
        Me.picxmove.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.picxmove, "picxmove")
        Me.picxmove.Name = "picxmove"
        Me.picxmove.TabStop = False
        '
        'picmdown
        '
        Me.picmdown.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.picmdown, "picmdown")
        Me.picmdown.Name = "picmdown"
        Me.picmdown.TabStop = False
        '
        'picmup
        '
        Me.picmup.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.picmup, "picmup")
        Me.picmup.Name = "picmup"
        Me.picmup.TabStop = False
        '
        'picmmove
        '
        Me.picmmove.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.picmmove, "picmmove")
        Me.picmmove.Name = "picmmove"
        Me.picmmove.TabStop = False
        '
        'butmenu
        '
        Me.butmenu.BackColor = System.Drawing.Color.Transparent
        Me.butmenu.ContextMenuStrip = Me.menu1
        resources.ApplyResources(Me.butmenu, "butmenu")
        Me.butmenu.Name = "butmenu"
        Me.butmenu.TabStop = False
        '
        'butadown
        '
        Me.butadown.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.butadown, "butadown")
        Me.butadown.Name = "butadown"
        Me.butadown.TabStop = False
        '
        'butaup
        '
        Me.butaup.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.butaup, "butaup")
        Me.butaup.Name = "butaup"
        Me.butaup.TabStop = False
        '
        'butamove
        '
        Me.butamove.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.butamove, "butamove")
        Me.butamove.Name = "butamove"
        Me.butamove.TabStop = False
        '
        'butmsg
        '
        Me.butmsg.BackColor = System.Drawing.Color.Transparent
        Me.butmsg.ContextMenuStrip = Me.menu1
        resources.ApplyResources(Me.butmsg, "butmsg")
        Me.butmsg.Name = "butmsg"
        Me.butmsg.TabStop = False
        '
        'butmsgmove
        '
        Me.butmsgmove.BackColor = System.Drawing.Color.Transparent
        Me.butmsgmove.ContextMenuStrip = Me.menu1
        resources.ApplyResources(Me.butmsgmove, "butmsgmove")
        Me.butmsgmove.Name = "butmsgmove"
        Me.butmsgmove.TabStop = False
        '
        'butmsgn
        '
        Me.butmsgn.BackColor = System.Drawing.Color.Transparent
        Me.butmsgn.ContextMenuStrip = Me.menu1
        resources.ApplyResources(Me.butmsgn, "butmsgn")
        Me.butmsgn.Name = "butmsgn"
        Me.butmsgn.TabStop = False
        '
        'butmsgdown
        '
        Me.butmsgdown.BackColor = System.Drawing.Color.Transparent
        Me.butmsgdown.ContextMenuStrip = Me.menu1
        resources.ApplyResources(Me.butmsgdown, "butmsgdown")
        Me.butmsgdown.Name = "butmsgdown"
        Me.butmsgdown.TabStop = False
        '
        'frmmain
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Controls.Add(Me.butmsgdown)
        Me.Controls.Add(Me.butmsgn)
        Me.Controls.Add(Me.butmsgmove)
        Me.Controls.Add(Me.butmsg)
        Me.Controls.Add(Me.butamove)
        Me.Controls.Add(Me.butaup)
        Me.Controls.Add(Me.butadown)
        Me.Controls.Add(Me.butmenu)
        Me.Controls.Add(Me.picmmove)
        Me.Controls.Add(Me.picmup)
        Me.Controls.Add(Me.picmdown)
        Me.Controls.Add(Me.picxmove)
        Me.Controls.Add(Me.picxup)
        Me.Controls.Add(Me.picxdown)
        Me.Controls.Add(Me.lblerr)
        Me.Controls.Add(Me.closebutton)
        Me.Controls.Add(Me.minbutton)
        Me.Controls.Add(Me.progressbar)
        Me.Controls.Add(Me.banner)
        Me.Controls.Add(Me.vinyeta)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmmain"
        Me.TransparencyKey = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.menu1.ResumeLayout(False)
        CType(Me.closebutton, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.minbutton, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.progressbar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picxdown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picxup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picxmove, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picmdown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picmup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picmmove, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.butmenu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.butadown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.butaup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.butamove, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.butmsg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.butmsgmove, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.butmsgn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.butmsgdown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon
    Friend WithEvents menu1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents mostrar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents opciones As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents acercade As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents salir As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents buscaract As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents refreshvin As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents vinyeta As System.Windows.Forms.WebBrowser
    Friend WithEvents banner As System.Windows.Forms.WebBrowser
    Friend WithEvents closebutton As System.Windows.Forms.PictureBox
    Friend WithEvents minbutton As System.Windows.Forms.PictureBox
    Friend WithEvents progressbar As System.Windows.Forms.PictureBox
    Friend WithEvents lblerr As System.Windows.Forms.Label
    Friend WithEvents picxdown As System.Windows.Forms.PictureBox
    Friend WithEvents picxup As System.Windows.Forms.PictureBox
    Friend WithEvents picxmove As System.Windows.Forms.PictureBox
    Friend WithEvents picmdown As System.Windows.Forms.PictureBox
    Friend WithEvents picmup As System.Windows.Forms.PictureBox
    Friend WithEvents picmmove As System.Windows.Forms.PictureBox
    Friend WithEvents butmenu As System.Windows.Forms.PictureBox
    Friend WithEvents butadown As System.Windows.Forms.PictureBox
    Friend WithEvents butaup As System.Windows.Forms.PictureBox
    Friend WithEvents butamove As System.Windows.Forms.PictureBox
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents butmsg As System.Windows.Forms.PictureBox
    Friend WithEvents butmsgmove As System.Windows.Forms.PictureBox
    Friend WithEvents butmsgn As System.Windows.Forms.PictureBox
    Friend WithEvents butmsgdown As System.Windows.Forms.PictureBox

End Class
