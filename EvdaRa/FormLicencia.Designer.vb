<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormLicencia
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormLicencia))
        Me.LockPictureBox = New System.Windows.Forms.PictureBox()
        Me.AceptarButton = New System.Windows.Forms.Button()
        Me.LicenciaLabel = New System.Windows.Forms.Label()
        Me.LicenciaTextBox = New System.Windows.Forms.TextBox()
        Me.CancelarButton = New System.Windows.Forms.Button()
        Me.LicIncorrectaLabel = New System.Windows.Forms.Label()
        Me.NumSerieLabel = New System.Windows.Forms.Label()
        Me.NumLicLabel = New System.Windows.Forms.Label()
        Me.SerialLabel = New System.Windows.Forms.Label()
        CType(Me.LockPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LockPictureBox
        '
        Me.LockPictureBox.BackColor = System.Drawing.Color.Transparent
        Me.LockPictureBox.Image = CType(resources.GetObject("LockPictureBox.Image"), System.Drawing.Image)
        Me.LockPictureBox.Location = New System.Drawing.Point(30, 125)
        Me.LockPictureBox.Name = "LockPictureBox"
        Me.LockPictureBox.Size = New System.Drawing.Size(119, 127)
        Me.LockPictureBox.TabIndex = 5
        Me.LockPictureBox.TabStop = False
        '
        'AceptarButton
        '
        Me.AceptarButton.Location = New System.Drawing.Point(394, 341)
        Me.AceptarButton.Name = "AceptarButton"
        Me.AceptarButton.Size = New System.Drawing.Size(93, 29)
        Me.AceptarButton.TabIndex = 6
        Me.AceptarButton.Text = "Aceptar"
        Me.AceptarButton.UseVisualStyleBackColor = True
        '
        'LicenciaLabel
        '
        Me.LicenciaLabel.AutoSize = True
        Me.LicenciaLabel.BackColor = System.Drawing.Color.Transparent
        Me.LicenciaLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LicenciaLabel.ForeColor = System.Drawing.Color.White
        Me.LicenciaLabel.Location = New System.Drawing.Point(450, 3)
        Me.LicenciaLabel.Name = "LicenciaLabel"
        Me.LicenciaLabel.Size = New System.Drawing.Size(88, 24)
        Me.LicenciaLabel.TabIndex = 7
        Me.LicenciaLabel.Text = "Licencia"
        '
        'LicenciaTextBox
        '
        Me.LicenciaTextBox.BackColor = System.Drawing.Color.Ivory
        Me.LicenciaTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LicenciaTextBox.Location = New System.Drawing.Point(337, 188)
        Me.LicenciaTextBox.Name = "LicenciaTextBox"
        Me.LicenciaTextBox.Size = New System.Drawing.Size(160, 26)
        Me.LicenciaTextBox.TabIndex = 8
        '
        'CancelarButton
        '
        Me.CancelarButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CancelarButton.Location = New System.Drawing.Point(493, 341)
        Me.CancelarButton.Name = "CancelarButton"
        Me.CancelarButton.Size = New System.Drawing.Size(93, 29)
        Me.CancelarButton.TabIndex = 6
        Me.CancelarButton.Text = "Cancelar"
        Me.CancelarButton.UseVisualStyleBackColor = True
        '
        'LicIncorrectaLabel
        '
        Me.LicIncorrectaLabel.AutoSize = True
        Me.LicIncorrectaLabel.BackColor = System.Drawing.Color.Transparent
        Me.LicIncorrectaLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LicIncorrectaLabel.ForeColor = System.Drawing.Color.DarkRed
        Me.LicIncorrectaLabel.Location = New System.Drawing.Point(12, 345)
        Me.LicIncorrectaLabel.Name = "LicIncorrectaLabel"
        Me.LicIncorrectaLabel.Size = New System.Drawing.Size(151, 18)
        Me.LicIncorrectaLabel.TabIndex = 7
        Me.LicIncorrectaLabel.Text = "Licencia Incorrecta"
        Me.LicIncorrectaLabel.Visible = False
        '
        'NumSerieLabel
        '
        Me.NumSerieLabel.AutoSize = True
        Me.NumSerieLabel.BackColor = System.Drawing.Color.Transparent
        Me.NumSerieLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumSerieLabel.ForeColor = System.Drawing.Color.Black
        Me.NumSerieLabel.Location = New System.Drawing.Point(214, 154)
        Me.NumSerieLabel.Name = "NumSerieLabel"
        Me.NumSerieLabel.Size = New System.Drawing.Size(117, 18)
        Me.NumSerieLabel.TabIndex = 7
        Me.NumSerieLabel.Text = "Numero Serie:"
        '
        'NumLicLabel
        '
        Me.NumLicLabel.AutoSize = True
        Me.NumLicLabel.BackColor = System.Drawing.Color.Transparent
        Me.NumLicLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumLicLabel.ForeColor = System.Drawing.Color.Black
        Me.NumLicLabel.Location = New System.Drawing.Point(191, 195)
        Me.NumLicLabel.Name = "NumLicLabel"
        Me.NumLicLabel.Size = New System.Drawing.Size(140, 18)
        Me.NumLicLabel.TabIndex = 7
        Me.NumLicLabel.Text = "Numero Licencia:"
        '
        'SerialLabel
        '
        Me.SerialLabel.AutoSize = True
        Me.SerialLabel.BackColor = System.Drawing.Color.Transparent
        Me.SerialLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SerialLabel.ForeColor = System.Drawing.Color.Black
        Me.SerialLabel.Location = New System.Drawing.Point(334, 154)
        Me.SerialLabel.Name = "SerialLabel"
        Me.SerialLabel.Size = New System.Drawing.Size(80, 18)
        Me.SerialLabel.TabIndex = 7
        Me.SerialLabel.Text = "31493884"
        '
        'FormLicencia
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.BackgroundImage = My.Resources.fondoChido
        Me.ClientSize = New System.Drawing.Size(600, 385)
        Me.Controls.Add(Me.LockPictureBox)
        Me.Controls.Add(Me.LicenciaTextBox)
        Me.Controls.Add(Me.AceptarButton)
        Me.Controls.Add(Me.CancelarButton)
        Me.Controls.Add(Me.SerialLabel)
        Me.Controls.Add(Me.NumLicLabel)
        Me.Controls.Add(Me.NumSerieLabel)
        Me.Controls.Add(Me.LicIncorrectaLabel)
        Me.Controls.Add(Me.LicenciaLabel)
        Me.Name = "FormLicencia"
        Me.Text = "FormLicencia"
        Me.TopMost = True
        Me.Controls.SetChildIndex(Me.LicenciaLabel, 0)
        Me.Controls.SetChildIndex(Me.LicIncorrectaLabel, 0)
        Me.Controls.SetChildIndex(Me.NumSerieLabel, 0)
        Me.Controls.SetChildIndex(Me.NumLicLabel, 0)
        Me.Controls.SetChildIndex(Me.SerialLabel, 0)
        Me.Controls.SetChildIndex(Me.CancelarButton, 0)
        Me.Controls.SetChildIndex(Me.AceptarButton, 0)
        Me.Controls.SetChildIndex(Me.LicenciaTextBox, 0)
        Me.Controls.SetChildIndex(Me.LockPictureBox, 0)
        CType(Me.LockPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LockPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents AceptarButton As System.Windows.Forms.Button
    Friend WithEvents LicenciaLabel As System.Windows.Forms.Label
    Friend WithEvents LicenciaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CancelarButton As System.Windows.Forms.Button
    Friend WithEvents LicIncorrectaLabel As System.Windows.Forms.Label
    Friend WithEvents NumSerieLabel As System.Windows.Forms.Label
    Friend WithEvents NumLicLabel As System.Windows.Forms.Label
    Friend WithEvents SerialLabel As System.Windows.Forms.Label

End Class
