<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainWindow
    Inherits System.Windows.Forms.Form

    'Form esta sobrecargando a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainWindow))
        Me.TanquesPanel = New System.Windows.Forms.Panel()
        Me.ConfigurarButton = New System.Windows.Forms.Button()
        Me.CorteLabel = New System.Windows.Forms.Label()
        Me.EnvioLabel = New System.Windows.Forms.Label()
        Me.CorteTimeLabel = New System.Windows.Forms.Label()
        Me.EnvioTimeLabel = New System.Windows.Forms.Label()
        Me.TiempoRestanteCorteLabel = New System.Windows.Forms.Label()
        Me.TiempoRestanteEnvioLabel = New System.Windows.Forms.Label()
        Me.CorteRestanteLabel = New System.Windows.Forms.Label()
        Me.EnvioRestanteLabel = New System.Windows.Forms.Label()
        Me.PoleoTimer = New System.Windows.Forms.Timer(Me.components)
        Me.StatusLabel = New System.Windows.Forms.Label()
        Me.RalsavikNotifyIcon = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.RecTimer = New System.Windows.Forms.Timer(Me.components)
        Me.TanquePremium = New System.Windows.Forms.ImageList(Me.components)
        Me.PainterTimer = New System.Windows.Forms.Timer(Me.components)
        Me.ReportesButton = New System.Windows.Forms.Button()
        Me.BitacoraButton = New System.Windows.Forms.Button()
        Me.ESLabel = New System.Windows.Forms.Label()
        Me.EnvioProgressBar = New System.Windows.Forms.ProgressBar()
        Me.DescargasButton = New System.Windows.Forms.Button()
        Me.VerFacturas_Boton = New System.Windows.Forms.Button()
        Me.Checar_Envios = New System.Windows.Forms.Button()
        Me.MenuPB = New System.Windows.Forms.PictureBox()
        Me.BarraMover = New System.Windows.Forms.PictureBox()
        Me.Title = New System.Windows.Forms.Label()
        Me.ClosePictureBox = New System.Windows.Forms.PictureBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.VersionLabel = New System.Windows.Forms.Label()
        Me.otroTimer = New System.Windows.Forms.Timer(Me.components)
        Me.TimerCheck = New System.Windows.Forms.Timer(Me.components)
        CType(Me.MenuPB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarraMover, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClosePictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TanquesPanel
        '
        Me.TanquesPanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TanquesPanel.AutoScroll = True
        Me.TanquesPanel.BackColor = System.Drawing.Color.Transparent
        Me.TanquesPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.[Center]
        Me.TanquesPanel.Cursor = System.Windows.Forms.Cursors.Cross
        Me.TanquesPanel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TanquesPanel.Location = New System.Drawing.Point(12, 58)
        Me.TanquesPanel.Name = "TanquesPanel"
        Me.TanquesPanel.Size = New System.Drawing.Size(851, 385)
        Me.TanquesPanel.TabIndex = 0
        '
        'ConfigurarButton
        '
        Me.ConfigurarButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ConfigurarButton.BackColor = System.Drawing.SystemColors.Control
        Me.ConfigurarButton.Location = New System.Drawing.Point(881, 424)
        Me.ConfigurarButton.Name = "ConfigurarButton"
        Me.ConfigurarButton.Size = New System.Drawing.Size(89, 28)
        Me.ConfigurarButton.TabIndex = 3
        Me.ConfigurarButton.Text = "Opciones"
        Me.ConfigurarButton.UseVisualStyleBackColor = False
        '
        'CorteLabel
        '
        Me.CorteLabel.AutoSize = True
        Me.CorteLabel.BackColor = System.Drawing.Color.Transparent
        Me.CorteLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CorteLabel.Location = New System.Drawing.Point(21, 456)
        Me.CorteLabel.Name = "CorteLabel"
        Me.CorteLabel.Size = New System.Drawing.Size(98, 13)
        Me.CorteLabel.TabIndex = 2
        Me.CorteLabel.Text = "Siguiente Corte:"
        '
        'EnvioLabel
        '
        Me.EnvioLabel.AutoSize = True
        Me.EnvioLabel.BackColor = System.Drawing.Color.Transparent
        Me.EnvioLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EnvioLabel.Location = New System.Drawing.Point(21, 475)
        Me.EnvioLabel.Name = "EnvioLabel"
        Me.EnvioLabel.Size = New System.Drawing.Size(100, 13)
        Me.EnvioLabel.TabIndex = 2
        Me.EnvioLabel.Text = "Siguiente Envio:"
        '
        'CorteTimeLabel
        '
        Me.CorteTimeLabel.AutoSize = True
        Me.CorteTimeLabel.BackColor = System.Drawing.Color.Transparent
        Me.CorteTimeLabel.Location = New System.Drawing.Point(124, 456)
        Me.CorteTimeLabel.Name = "CorteTimeLabel"
        Me.CorteTimeLabel.Size = New System.Drawing.Size(0, 13)
        Me.CorteTimeLabel.TabIndex = 3
        '
        'EnvioTimeLabel
        '
        Me.EnvioTimeLabel.AutoSize = True
        Me.EnvioTimeLabel.BackColor = System.Drawing.Color.Transparent
        Me.EnvioTimeLabel.Location = New System.Drawing.Point(124, 475)
        Me.EnvioTimeLabel.Name = "EnvioTimeLabel"
        Me.EnvioTimeLabel.Size = New System.Drawing.Size(0, 13)
        Me.EnvioTimeLabel.TabIndex = 3
        '
        'TiempoRestanteCorteLabel
        '
        Me.TiempoRestanteCorteLabel.AutoSize = True
        Me.TiempoRestanteCorteLabel.BackColor = System.Drawing.Color.Transparent
        Me.TiempoRestanteCorteLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TiempoRestanteCorteLabel.Location = New System.Drawing.Point(255, 456)
        Me.TiempoRestanteCorteLabel.Name = "TiempoRestanteCorteLabel"
        Me.TiempoRestanteCorteLabel.Size = New System.Drawing.Size(107, 13)
        Me.TiempoRestanteCorteLabel.TabIndex = 3
        Me.TiempoRestanteCorteLabel.Text = "Tiempo Restante:"
        '
        'TiempoRestanteEnvioLabel
        '
        Me.TiempoRestanteEnvioLabel.AutoSize = True
        Me.TiempoRestanteEnvioLabel.BackColor = System.Drawing.Color.Transparent
        Me.TiempoRestanteEnvioLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TiempoRestanteEnvioLabel.Location = New System.Drawing.Point(255, 475)
        Me.TiempoRestanteEnvioLabel.Name = "TiempoRestanteEnvioLabel"
        Me.TiempoRestanteEnvioLabel.Size = New System.Drawing.Size(107, 13)
        Me.TiempoRestanteEnvioLabel.TabIndex = 3
        Me.TiempoRestanteEnvioLabel.Text = "Tiempo Restante:"
        '
        'CorteRestanteLabel
        '
        Me.CorteRestanteLabel.AutoSize = True
        Me.CorteRestanteLabel.BackColor = System.Drawing.Color.Transparent
        Me.CorteRestanteLabel.Location = New System.Drawing.Point(368, 456)
        Me.CorteRestanteLabel.Name = "CorteRestanteLabel"
        Me.CorteRestanteLabel.Size = New System.Drawing.Size(49, 13)
        Me.CorteRestanteLabel.TabIndex = 3
        Me.CorteRestanteLabel.Text = "00:00:00"
        '
        'EnvioRestanteLabel
        '
        Me.EnvioRestanteLabel.AutoSize = True
        Me.EnvioRestanteLabel.BackColor = System.Drawing.Color.Transparent
        Me.EnvioRestanteLabel.Location = New System.Drawing.Point(368, 475)
        Me.EnvioRestanteLabel.Name = "EnvioRestanteLabel"
        Me.EnvioRestanteLabel.Size = New System.Drawing.Size(49, 13)
        Me.EnvioRestanteLabel.TabIndex = 3
        Me.EnvioRestanteLabel.Text = "00:00:00"
        '
        'PoleoTimer
        '
        Me.PoleoTimer.Interval = 1000
        '
        'StatusLabel
        '
        Me.StatusLabel.AutoSize = True
        Me.StatusLabel.BackColor = System.Drawing.Color.Transparent
        Me.StatusLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusLabel.Location = New System.Drawing.Point(21, 475)
        Me.StatusLabel.Name = "StatusLabel"
        Me.StatusLabel.Size = New System.Drawing.Size(116, 13)
        Me.StatusLabel.TabIndex = 4
        Me.StatusLabel.Text = "Realizando Corte..."
        Me.StatusLabel.Visible = False
        '
        'RalsavikNotifyIcon
        '
        Me.RalsavikNotifyIcon.BalloonTipIcon = System.Windows.Forms.ToolTipIcon.Warning
        Me.RalsavikNotifyIcon.BalloonTipText = "       Existen descargas por capturar.  Haga click aqui        "
        Me.RalsavikNotifyIcon.BalloonTipTitle = "RECEPCION EN TANQUES"
        Me.RalsavikNotifyIcon.Icon = CType(resources.GetObject("RalsavikNotifyIcon.Icon"), System.Drawing.Icon)
        Me.RalsavikNotifyIcon.Text = "RalsaVik"
        Me.RalsavikNotifyIcon.Visible = True
        '
        'RecTimer
        '
        Me.RecTimer.Interval = 10000
        '
        'TanquePremium
        '
        Me.TanquePremium.ImageStream = CType(resources.GetObject("TanquePremium.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.TanquePremium.TransparentColor = System.Drawing.Color.Transparent
        Me.TanquePremium.Images.SetKeyName(0, "premium0001.png")
        Me.TanquePremium.Images.SetKeyName(1, "premium0002.png")
        Me.TanquePremium.Images.SetKeyName(2, "premium0003.png")
        Me.TanquePremium.Images.SetKeyName(3, "premium0004.png")
        '
        'PainterTimer
        '
        Me.PainterTimer.Interval = 250
        '
        'ReportesButton
        '
        Me.ReportesButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ReportesButton.BackColor = System.Drawing.SystemColors.Control
        Me.ReportesButton.Location = New System.Drawing.Point(881, 297)
        Me.ReportesButton.Name = "ReportesButton"
        Me.ReportesButton.Size = New System.Drawing.Size(89, 28)
        Me.ReportesButton.TabIndex = 6
        Me.ReportesButton.Text = "Reportes"
        Me.ReportesButton.UseVisualStyleBackColor = False
        Me.ReportesButton.Visible = False
        '
        'BitacoraButton
        '
        Me.BitacoraButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BitacoraButton.BackColor = System.Drawing.SystemColors.Control
        Me.BitacoraButton.Location = New System.Drawing.Point(881, 120)
        Me.BitacoraButton.Name = "BitacoraButton"
        Me.BitacoraButton.Size = New System.Drawing.Size(89, 28)
        Me.BitacoraButton.TabIndex = 1
        Me.BitacoraButton.Text = "Bitacora"
        Me.BitacoraButton.UseVisualStyleBackColor = False
        '
        'ESLabel
        '
        Me.ESLabel.AutoSize = True
        Me.ESLabel.BackColor = System.Drawing.Color.Transparent
        Me.ESLabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ESLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ESLabel.ForeColor = System.Drawing.Color.Black
        Me.ESLabel.Location = New System.Drawing.Point(24, 45)
        Me.ESLabel.Name = "ESLabel"
        Me.ESLabel.Size = New System.Drawing.Size(36, 16)
        Me.ESLabel.TabIndex = 5
        Me.ESLabel.Text = "E.S."
        '
        'EnvioProgressBar
        '
        Me.EnvioProgressBar.Location = New System.Drawing.Point(217, 473)
        Me.EnvioProgressBar.Name = "EnvioProgressBar"
        Me.EnvioProgressBar.Size = New System.Drawing.Size(200, 15)
        Me.EnvioProgressBar.Style = System.Windows.Forms.ProgressBarStyle.Marquee
        Me.EnvioProgressBar.TabIndex = 6
        Me.EnvioProgressBar.Visible = False
        '
        'DescargasButton
        '
        Me.DescargasButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DescargasButton.BackColor = System.Drawing.SystemColors.Control
        Me.DescargasButton.Location = New System.Drawing.Point(881, 163)
        Me.DescargasButton.Name = "DescargasButton"
        Me.DescargasButton.Size = New System.Drawing.Size(89, 28)
        Me.DescargasButton.TabIndex = 7
        Me.DescargasButton.Text = "Descargas"
        Me.DescargasButton.UseVisualStyleBackColor = False
        '
        'VerFacturas_Boton
        '
        Me.VerFacturas_Boton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.VerFacturas_Boton.BackColor = System.Drawing.SystemColors.Control
        Me.VerFacturas_Boton.Location = New System.Drawing.Point(881, 250)
        Me.VerFacturas_Boton.Name = "VerFacturas_Boton"
        Me.VerFacturas_Boton.Size = New System.Drawing.Size(89, 28)
        Me.VerFacturas_Boton.TabIndex = 9
        Me.VerFacturas_Boton.Text = "Ver Facturas"
        Me.VerFacturas_Boton.UseVisualStyleBackColor = False
        Me.VerFacturas_Boton.Visible = False
        '
        'Checar_Envios
        '
        Me.Checar_Envios.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Checar_Envios.BackColor = System.Drawing.SystemColors.Control
        Me.Checar_Envios.Location = New System.Drawing.Point(881, 206)
        Me.Checar_Envios.Name = "Checar_Envios"
        Me.Checar_Envios.Size = New System.Drawing.Size(89, 28)
        Me.Checar_Envios.TabIndex = 10
        Me.Checar_Envios.Text = "Checar Envios"
        Me.Checar_Envios.UseVisualStyleBackColor = False
        Me.Checar_Envios.Visible = False
        '
        'MenuPB
        '
        Me.MenuPB.BackColor = System.Drawing.Color.Transparent
        Me.MenuPB.Location = New System.Drawing.Point(883, 76)
        Me.MenuPB.Name = "MenuPB"
        Me.MenuPB.Size = New System.Drawing.Size(86, 30)
        Me.MenuPB.TabIndex = 49
        Me.MenuPB.TabStop = False
        '
        'BarraMover
        '
        Me.BarraMover.BackColor = System.Drawing.Color.Transparent
        Me.BarraMover.Location = New System.Drawing.Point(1, 1)
        Me.BarraMover.Name = "BarraMover"
        Me.BarraMover.Size = New System.Drawing.Size(671, 28)
        Me.BarraMover.TabIndex = 51
        Me.BarraMover.TabStop = False
        '
        'Title
        '
        Me.Title.BackColor = System.Drawing.Color.Transparent
        Me.Title.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Title.ForeColor = System.Drawing.SystemColors.Control
        Me.Title.Location = New System.Drawing.Point(685, 1)
        Me.Title.Name = "Title"
        Me.Title.Size = New System.Drawing.Size(297, 39)
        Me.Title.TabIndex = 52
        Me.Title.Text = "EvdaRa 4.0"
        Me.Title.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ClosePictureBox
        '
        Me.ClosePictureBox.BackColor = System.Drawing.Color.Transparent
        Me.ClosePictureBox.BackgroundImage = My.Resources.Resources.cancel
        Me.ClosePictureBox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ClosePictureBox.Image = My.Resources.Resources.cancel
        Me.ClosePictureBox.Location = New System.Drawing.Point(956, 1)
        Me.ClosePictureBox.Name = "ClosePictureBox"
        Me.ClosePictureBox.Size = New System.Drawing.Size(40, 40)
        Me.ClosePictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ClosePictureBox.TabIndex = 53
        Me.ClosePictureBox.TabStop = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 300000
        '
        'VersionLabel
        '
        Me.VersionLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.VersionLabel.AutoSize = True
        Me.VersionLabel.BackColor = System.Drawing.Color.Transparent
        Me.VersionLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VersionLabel.ForeColor = System.Drawing.Color.White
        Me.VersionLabel.Location = New System.Drawing.Point(930, 511)
        Me.VersionLabel.Name = "VersionLabel"
        Me.VersionLabel.Size = New System.Drawing.Size(54, 13)
        Me.VersionLabel.TabIndex = 54
        Me.VersionLabel.Text = "0.0.0.00"
        '
        'otroTimer
        '
        Me.otroTimer.Interval = 300000
        '
        'TimerCheck
        '
        Me.TimerCheck.Enabled = True
        Me.TimerCheck.Interval = 900000
        '
        'MainWindow
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.RalsavikIniNvoPNG
        Me.ClientSize = New System.Drawing.Size(1000, 533)
        Me.Controls.Add(Me.ClosePictureBox)
        Me.Controls.Add(Me.VersionLabel)
        Me.Controls.Add(Me.Title)
        Me.Controls.Add(Me.BarraMover)
        Me.Controls.Add(Me.MenuPB)
        Me.Controls.Add(Me.ReportesButton)
        Me.Controls.Add(Me.ESLabel)
        Me.Controls.Add(Me.EnvioRestanteLabel)
        Me.Controls.Add(Me.EnvioTimeLabel)
        Me.Controls.Add(Me.TiempoRestanteEnvioLabel)
        Me.Controls.Add(Me.CorteRestanteLabel)
        Me.Controls.Add(Me.TiempoRestanteCorteLabel)
        Me.Controls.Add(Me.Checar_Envios)
        Me.Controls.Add(Me.CorteTimeLabel)
        Me.Controls.Add(Me.EnvioLabel)
        Me.Controls.Add(Me.CorteLabel)
        Me.Controls.Add(Me.VerFacturas_Boton)
        Me.Controls.Add(Me.TanquesPanel)
        Me.Controls.Add(Me.StatusLabel)
        Me.Controls.Add(Me.BitacoraButton)
        Me.Controls.Add(Me.ConfigurarButton)
        Me.Controls.Add(Me.EnvioProgressBar)
        Me.Controls.Add(Me.DescargasButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "MainWindow"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = ""
        Me.Text = "Ralsavik"
        CType(Me.MenuPB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarraMover, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClosePictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TanquesPanel As System.Windows.Forms.Panel
    Friend WithEvents ConfigurarButton As System.Windows.Forms.Button
    Friend WithEvents CorteLabel As System.Windows.Forms.Label
    Friend WithEvents EnvioLabel As System.Windows.Forms.Label
    Friend WithEvents CorteTimeLabel As System.Windows.Forms.Label
    Friend WithEvents EnvioTimeLabel As System.Windows.Forms.Label
    Friend WithEvents TiempoRestanteCorteLabel As System.Windows.Forms.Label
    Friend WithEvents TiempoRestanteEnvioLabel As System.Windows.Forms.Label
    Friend WithEvents CorteRestanteLabel As System.Windows.Forms.Label
    Friend WithEvents EnvioRestanteLabel As System.Windows.Forms.Label
    Friend WithEvents PoleoTimer As System.Windows.Forms.Timer
    Friend WithEvents StatusLabel As System.Windows.Forms.Label
    Friend WithEvents RalsavikNotifyIcon As System.Windows.Forms.NotifyIcon
    Friend WithEvents RecTimer As System.Windows.Forms.Timer
    Friend WithEvents TanquePremium As System.Windows.Forms.ImageList
    Friend WithEvents PainterTimer As System.Windows.Forms.Timer
    Friend WithEvents ReportesButton As System.Windows.Forms.Button
    Friend WithEvents BitacoraButton As System.Windows.Forms.Button
    Friend WithEvents ESLabel As System.Windows.Forms.Label
    Friend WithEvents EnvioProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents DescargasButton As System.Windows.Forms.Button
    Friend WithEvents VerFacturas_Boton As System.Windows.Forms.Button
    Friend WithEvents Checar_Envios As System.Windows.Forms.Button
    Friend WithEvents MenuPB As System.Windows.Forms.PictureBox
    Friend WithEvents BarraMover As System.Windows.Forms.PictureBox
    Friend WithEvents Title As System.Windows.Forms.Label
    Friend WithEvents ClosePictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents VersionLabel As System.Windows.Forms.Label
    Friend WithEvents otroTimer As System.Windows.Forms.Timer
    Friend WithEvents TimerCheck As System.Windows.Forms.Timer

End Class
