<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TanqueDetalles
    Inherits PS2Dialog.PS3SmallFormDialog

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TanqueDetalles))
        Me.TanquePictureBox = New System.Windows.Forms.PictureBox()
        Me.NameLabel = New System.Windows.Forms.Label()
        Me.VolDisponibleLabel = New System.Windows.Forms.Label()
        Me.VolDisponibleDataLabel = New System.Windows.Forms.Label()
        Me.PainterTimer = New System.Windows.Forms.Timer(Me.components)
        Me.ProductoDataLabel = New System.Windows.Forms.Label()
        Me.ProductoLabel = New System.Windows.Forms.Label()
        Me.ClaveDataLabel = New System.Windows.Forms.Label()
        Me.ClaveLabel = New System.Windows.Forms.Label()
        Me.CapacidadLabel = New System.Windows.Forms.Label()
        Me.CapacidadDataLabel = New System.Windows.Forms.Label()
        Me.FondajeDataLabel = New System.Windows.Forms.Label()
        Me.FondajeLabel = New System.Windows.Forms.Label()
        Me.AguaDataLabel = New System.Windows.Forms.Label()
        Me.AguaLabel = New System.Windows.Forms.Label()
        Me.TemperaturaDataLabel = New System.Windows.Forms.Label()
        Me.TemperaturaLabel = New System.Windows.Forms.Label()
        Me.FuncionesNormalesLabel = New System.Windows.Forms.Label()
        Me.Alarma1Label = New System.Windows.Forms.Label()
        Me.AlarmasLabel = New System.Windows.Forms.Label()
        Me.AlarmasPanel = New System.Windows.Forms.Panel()
        CType(Me.TanquePictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.AlarmasPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'TanquePictureBox
        '
        Me.TanquePictureBox.BackColor = System.Drawing.Color.Transparent
        Me.TanquePictureBox.Location = New System.Drawing.Point(22, 54)
        Me.TanquePictureBox.Name = "TanquePictureBox"
        Me.TanquePictureBox.Size = New System.Drawing.Size(286, 300)
        Me.TanquePictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.TanquePictureBox.TabIndex = 5
        Me.TanquePictureBox.TabStop = False
        '
        'NameLabel
        '
        Me.NameLabel.BackColor = System.Drawing.Color.Transparent
        Me.NameLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NameLabel.ForeColor = System.Drawing.Color.Bisque
        Me.NameLabel.Location = New System.Drawing.Point(13, 353)
        Me.NameLabel.Name = "NameLabel"
        Me.NameLabel.Size = New System.Drawing.Size(300, 29)
        Me.NameLabel.TabIndex = 6
        Me.NameLabel.Text = "01 MAGNA 32011"
        Me.NameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'VolDisponibleLabel
        '
        Me.VolDisponibleLabel.AutoSize = True
        Me.VolDisponibleLabel.BackColor = System.Drawing.Color.Transparent
        Me.VolDisponibleLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VolDisponibleLabel.ForeColor = System.Drawing.Color.DarkGreen
        Me.VolDisponibleLabel.Location = New System.Drawing.Point(346, 176)
        Me.VolDisponibleLabel.Name = "VolDisponibleLabel"
        Me.VolDisponibleLabel.Size = New System.Drawing.Size(89, 17)
        Me.VolDisponibleLabel.TabIndex = 6
        Me.VolDisponibleLabel.Text = "Disponible:"
        '
        'VolDisponibleDataLabel
        '
        Me.VolDisponibleDataLabel.AutoSize = True
        Me.VolDisponibleDataLabel.BackColor = System.Drawing.Color.Transparent
        Me.VolDisponibleDataLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VolDisponibleDataLabel.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.VolDisponibleDataLabel.Location = New System.Drawing.Point(436, 176)
        Me.VolDisponibleDataLabel.Name = "VolDisponibleDataLabel"
        Me.VolDisponibleDataLabel.Size = New System.Drawing.Size(90, 18)
        Me.VolDisponibleDataLabel.TabIndex = 6
        Me.VolDisponibleDataLabel.Text = "20,000.456"
        '
        'PainterTimer
        '
        Me.PainterTimer.Enabled = True
        Me.PainterTimer.Interval = 250
        '
        'ProductoDataLabel
        '
        Me.ProductoDataLabel.AutoSize = True
        Me.ProductoDataLabel.BackColor = System.Drawing.Color.Transparent
        Me.ProductoDataLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProductoDataLabel.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.ProductoDataLabel.Location = New System.Drawing.Point(436, 78)
        Me.ProductoDataLabel.Name = "ProductoDataLabel"
        Me.ProductoDataLabel.Size = New System.Drawing.Size(136, 18)
        Me.ProductoDataLabel.TabIndex = 6
        Me.ProductoDataLabel.Text = "PREMIUM 32011"
        '
        'ProductoLabel
        '
        Me.ProductoLabel.AutoSize = True
        Me.ProductoLabel.BackColor = System.Drawing.Color.Transparent
        Me.ProductoLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProductoLabel.ForeColor = System.Drawing.Color.DarkGreen
        Me.ProductoLabel.Location = New System.Drawing.Point(356, 78)
        Me.ProductoLabel.Name = "ProductoLabel"
        Me.ProductoLabel.Size = New System.Drawing.Size(78, 17)
        Me.ProductoLabel.TabIndex = 6
        Me.ProductoLabel.Text = "Producto:"
        '
        'ClaveDataLabel
        '
        Me.ClaveDataLabel.AutoSize = True
        Me.ClaveDataLabel.BackColor = System.Drawing.Color.Transparent
        Me.ClaveDataLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClaveDataLabel.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.ClaveDataLabel.Location = New System.Drawing.Point(436, 102)
        Me.ClaveDataLabel.Name = "ClaveDataLabel"
        Me.ClaveDataLabel.Size = New System.Drawing.Size(53, 18)
        Me.ClaveDataLabel.TabIndex = 6
        Me.ClaveDataLabel.Text = "32011"
        '
        'ClaveLabel
        '
        Me.ClaveLabel.AutoSize = True
        Me.ClaveLabel.BackColor = System.Drawing.Color.Transparent
        Me.ClaveLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClaveLabel.ForeColor = System.Drawing.Color.DarkGreen
        Me.ClaveLabel.Location = New System.Drawing.Point(383, 102)
        Me.ClaveLabel.Name = "ClaveLabel"
        Me.ClaveLabel.Size = New System.Drawing.Size(53, 17)
        Me.ClaveLabel.TabIndex = 6
        Me.ClaveLabel.Text = "Clave:"
        '
        'CapacidadLabel
        '
        Me.CapacidadLabel.AutoSize = True
        Me.CapacidadLabel.BackColor = System.Drawing.Color.Transparent
        Me.CapacidadLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CapacidadLabel.ForeColor = System.Drawing.Color.DarkGreen
        Me.CapacidadLabel.Location = New System.Drawing.Point(346, 125)
        Me.CapacidadLabel.Name = "CapacidadLabel"
        Me.CapacidadLabel.Size = New System.Drawing.Size(89, 17)
        Me.CapacidadLabel.TabIndex = 6
        Me.CapacidadLabel.Text = "Capacidad:"
        '
        'CapacidadDataLabel
        '
        Me.CapacidadDataLabel.AutoSize = True
        Me.CapacidadDataLabel.BackColor = System.Drawing.Color.Transparent
        Me.CapacidadDataLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CapacidadDataLabel.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.CapacidadDataLabel.Location = New System.Drawing.Point(436, 125)
        Me.CapacidadDataLabel.Name = "CapacidadDataLabel"
        Me.CapacidadDataLabel.Size = New System.Drawing.Size(58, 18)
        Me.CapacidadDataLabel.TabIndex = 6
        Me.CapacidadDataLabel.Text = "50,000"
        '
        'FondajeDataLabel
        '
        Me.FondajeDataLabel.AutoSize = True
        Me.FondajeDataLabel.BackColor = System.Drawing.Color.Transparent
        Me.FondajeDataLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FondajeDataLabel.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.FondajeDataLabel.Location = New System.Drawing.Point(436, 150)
        Me.FondajeDataLabel.Name = "FondajeDataLabel"
        Me.FondajeDataLabel.Size = New System.Drawing.Size(44, 18)
        Me.FondajeDataLabel.TabIndex = 6
        Me.FondajeDataLabel.Text = "2000"
        '
        'FondajeLabel
        '
        Me.FondajeLabel.AutoSize = True
        Me.FondajeLabel.BackColor = System.Drawing.Color.Transparent
        Me.FondajeLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FondajeLabel.ForeColor = System.Drawing.Color.DarkGreen
        Me.FondajeLabel.Location = New System.Drawing.Point(365, 150)
        Me.FondajeLabel.Name = "FondajeLabel"
        Me.FondajeLabel.Size = New System.Drawing.Size(71, 17)
        Me.FondajeLabel.TabIndex = 6
        Me.FondajeLabel.Text = "Fondaje:"
        '
        'AguaDataLabel
        '
        Me.AguaDataLabel.AutoSize = True
        Me.AguaDataLabel.BackColor = System.Drawing.Color.Transparent
        Me.AguaDataLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AguaDataLabel.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.AguaDataLabel.Location = New System.Drawing.Point(436, 201)
        Me.AguaDataLabel.Name = "AguaDataLabel"
        Me.AguaDataLabel.Size = New System.Drawing.Size(17, 18)
        Me.AguaDataLabel.TabIndex = 6
        Me.AguaDataLabel.Text = "0"
        '
        'AguaLabel
        '
        Me.AguaLabel.AutoSize = True
        Me.AguaLabel.BackColor = System.Drawing.Color.Transparent
        Me.AguaLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AguaLabel.ForeColor = System.Drawing.Color.DarkGreen
        Me.AguaLabel.Location = New System.Drawing.Point(388, 201)
        Me.AguaLabel.Name = "AguaLabel"
        Me.AguaLabel.Size = New System.Drawing.Size(50, 17)
        Me.AguaLabel.TabIndex = 6
        Me.AguaLabel.Text = "Agua:"
        '
        'TemperaturaDataLabel
        '
        Me.TemperaturaDataLabel.AutoSize = True
        Me.TemperaturaDataLabel.BackColor = System.Drawing.Color.Transparent
        Me.TemperaturaDataLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TemperaturaDataLabel.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.TemperaturaDataLabel.Location = New System.Drawing.Point(436, 227)
        Me.TemperaturaDataLabel.Name = "TemperaturaDataLabel"
        Me.TemperaturaDataLabel.Size = New System.Drawing.Size(54, 18)
        Me.TemperaturaDataLabel.TabIndex = 6
        Me.TemperaturaDataLabel.Text = "25.3 c"
        '
        'TemperaturaLabel
        '
        Me.TemperaturaLabel.AutoSize = True
        Me.TemperaturaLabel.BackColor = System.Drawing.Color.Transparent
        Me.TemperaturaLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TemperaturaLabel.ForeColor = System.Drawing.Color.DarkGreen
        Me.TemperaturaLabel.Location = New System.Drawing.Point(330, 227)
        Me.TemperaturaLabel.Name = "TemperaturaLabel"
        Me.TemperaturaLabel.Size = New System.Drawing.Size(106, 17)
        Me.TemperaturaLabel.TabIndex = 6
        Me.TemperaturaLabel.Text = "Temperatura:"
        '
        'FuncionesNormalesLabel
        '
        Me.FuncionesNormalesLabel.AutoSize = True
        Me.FuncionesNormalesLabel.BackColor = System.Drawing.Color.Transparent
        Me.FuncionesNormalesLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FuncionesNormalesLabel.ForeColor = System.Drawing.Color.White
        Me.FuncionesNormalesLabel.Image = My.Resources.Resources.BotonVerde
        Me.FuncionesNormalesLabel.Location = New System.Drawing.Point(371, 322)
        Me.FuncionesNormalesLabel.Name = "FuncionesNormalesLabel"
        Me.FuncionesNormalesLabel.Padding = New System.Windows.Forms.Padding(3)
        Me.FuncionesNormalesLabel.Size = New System.Drawing.Size(174, 36)
        Me.FuncionesNormalesLabel.TabIndex = 8
        Me.FuncionesNormalesLabel.Text = "TODAS LAS FUNCIONES " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "NORMALES"
        Me.FuncionesNormalesLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Alarma1Label
        '
        Me.Alarma1Label.AutoSize = True
        Me.Alarma1Label.BackColor = System.Drawing.Color.Transparent
        Me.Alarma1Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Alarma1Label.ForeColor = System.Drawing.Color.DarkRed
        Me.Alarma1Label.Location = New System.Drawing.Point(89, 9)
        Me.Alarma1Label.Name = "Alarma1Label"
        Me.Alarma1Label.Size = New System.Drawing.Size(135, 16)
        Me.Alarma1Label.TabIndex = 6
        Me.Alarma1Label.Text = "Sensor Inoperante"
        '
        'AlarmasLabel
        '
        Me.AlarmasLabel.AutoSize = True
        Me.AlarmasLabel.BackColor = System.Drawing.Color.Transparent
        Me.AlarmasLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlarmasLabel.ForeColor = System.Drawing.Color.DarkGreen
        Me.AlarmasLabel.Location = New System.Drawing.Point(9, 7)
        Me.AlarmasLabel.Name = "AlarmasLabel"
        Me.AlarmasLabel.Size = New System.Drawing.Size(74, 18)
        Me.AlarmasLabel.TabIndex = 6
        Me.AlarmasLabel.Text = "Alarmas:"
        '
        'AlarmasPanel
        '
        Me.AlarmasPanel.BackColor = System.Drawing.Color.Transparent
        Me.AlarmasPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.AlarmasPanel.Controls.Add(Me.AlarmasLabel)
        Me.AlarmasPanel.Controls.Add(Me.Alarma1Label)
        Me.AlarmasPanel.Location = New System.Drawing.Point(339, 286)
        Me.AlarmasPanel.Name = "AlarmasPanel"
        Me.AlarmasPanel.Size = New System.Drawing.Size(236, 106)
        Me.AlarmasPanel.TabIndex = 7
        Me.AlarmasPanel.Visible = False
        '
        'TanqueDetalles
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(600, 400)
        Me.Controls.Add(Me.FuncionesNormalesLabel)
        Me.Controls.Add(Me.NameLabel)
        Me.Controls.Add(Me.VolDisponibleLabel)
        Me.Controls.Add(Me.TanquePictureBox)
        Me.Controls.Add(Me.ProductoLabel)
        Me.Controls.Add(Me.AlarmasPanel)
        Me.Controls.Add(Me.ProductoDataLabel)
        Me.Controls.Add(Me.FondajeLabel)
        Me.Controls.Add(Me.CapacidadDataLabel)
        Me.Controls.Add(Me.AguaLabel)
        Me.Controls.Add(Me.ClaveLabel)
        Me.Controls.Add(Me.TemperaturaLabel)
        Me.Controls.Add(Me.ClaveDataLabel)
        Me.Controls.Add(Me.CapacidadLabel)
        Me.Controls.Add(Me.FondajeDataLabel)
        Me.Controls.Add(Me.AguaDataLabel)
        Me.Controls.Add(Me.TemperaturaDataLabel)
        Me.Controls.Add(Me.VolDisponibleDataLabel)
        Me.Name = "TanqueDetalles"
        Me.Text = "TanqueDetalles"
        Me.Controls.SetChildIndex(Me.VolDisponibleDataLabel, 0)
        Me.Controls.SetChildIndex(Me.TemperaturaDataLabel, 0)
        Me.Controls.SetChildIndex(Me.AguaDataLabel, 0)
        Me.Controls.SetChildIndex(Me.FondajeDataLabel, 0)
        Me.Controls.SetChildIndex(Me.CapacidadLabel, 0)
        Me.Controls.SetChildIndex(Me.ClaveDataLabel, 0)
        Me.Controls.SetChildIndex(Me.TemperaturaLabel, 0)
        Me.Controls.SetChildIndex(Me.ClaveLabel, 0)
        Me.Controls.SetChildIndex(Me.AguaLabel, 0)
        Me.Controls.SetChildIndex(Me.CapacidadDataLabel, 0)
        Me.Controls.SetChildIndex(Me.FondajeLabel, 0)
        Me.Controls.SetChildIndex(Me.ProductoDataLabel, 0)
        Me.Controls.SetChildIndex(Me.AlarmasPanel, 0)
        Me.Controls.SetChildIndex(Me.ProductoLabel, 0)
        Me.Controls.SetChildIndex(Me.TanquePictureBox, 0)
        Me.Controls.SetChildIndex(Me.VolDisponibleLabel, 0)
        Me.Controls.SetChildIndex(Me.NameLabel, 0)
        Me.Controls.SetChildIndex(Me.FuncionesNormalesLabel, 0)
        CType(Me.TanquePictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AlarmasPanel.ResumeLayout(False)
        Me.AlarmasPanel.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TanquePictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents NameLabel As System.Windows.Forms.Label
    Friend WithEvents VolDisponibleLabel As System.Windows.Forms.Label
    Friend WithEvents VolDisponibleDataLabel As System.Windows.Forms.Label
    Friend WithEvents PainterTimer As System.Windows.Forms.Timer
    Friend WithEvents ProductoDataLabel As System.Windows.Forms.Label
    Friend WithEvents ProductoLabel As System.Windows.Forms.Label
    Friend WithEvents ClaveDataLabel As System.Windows.Forms.Label
    Friend WithEvents ClaveLabel As System.Windows.Forms.Label
    Friend WithEvents CapacidadLabel As System.Windows.Forms.Label
    Friend WithEvents CapacidadDataLabel As System.Windows.Forms.Label
    Friend WithEvents FondajeDataLabel As System.Windows.Forms.Label
    Friend WithEvents FondajeLabel As System.Windows.Forms.Label
    Friend WithEvents AguaDataLabel As System.Windows.Forms.Label
    Friend WithEvents AguaLabel As System.Windows.Forms.Label
    Friend WithEvents TemperaturaDataLabel As System.Windows.Forms.Label
    Friend WithEvents TemperaturaLabel As System.Windows.Forms.Label
    Friend WithEvents FuncionesNormalesLabel As System.Windows.Forms.Label
    Friend WithEvents Alarma1Label As System.Windows.Forms.Label
    Friend WithEvents AlarmasLabel As System.Windows.Forms.Label
    Friend WithEvents AlarmasPanel As System.Windows.Forms.Panel
End Class
