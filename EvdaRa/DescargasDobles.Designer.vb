<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DescargasDobles
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ImporteTextBox = New System.Windows.Forms.TextBox()
        Me.TADTextBox = New System.Windows.Forms.TextBox()
        Me.ClaveVehiculoTextBox = New System.Windows.Forms.TextBox()
        Me.VolumenPemexTextBox = New System.Windows.Forms.TextBox()
        Me.FechaDocumentoDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.FolioTextBox = New System.Windows.Forms.TextBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Dim ImporteLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim TADLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label2 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim ClaveVehiculoLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim VolumenPemexLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim FolioLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim FechaDocumentoLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label1 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(ImporteLabel)
        Me.GroupBox1.Controls.Add(Me.ImporteTextBox)
        Me.GroupBox1.Controls.Add(TADLabel)
        Me.GroupBox1.Controls.Add(Me.TADTextBox)
        Me.GroupBox1.Controls.Add(Label2)
        Me.GroupBox1.Controls.Add(ClaveVehiculoLabel)
        Me.GroupBox1.Controls.Add(Me.ClaveVehiculoTextBox)
        Me.GroupBox1.Controls.Add(VolumenPemexLabel)
        Me.GroupBox1.Controls.Add(Me.VolumenPemexTextBox)
        Me.GroupBox1.Controls.Add(Me.FechaDocumentoDateTimePicker)
        Me.GroupBox1.Controls.Add(FolioLabel)
        Me.GroupBox1.Controls.Add(FechaDocumentoLabel)
        Me.GroupBox1.Controls.Add(Me.FolioTextBox)
        Me.GroupBox1.Controls.Add(Label1)
        Me.GroupBox1.Controls.Add(Me.ComboBox1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(576, 128)
        Me.GroupBox1.TabIndex = 7
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Detalles del Documento"
        '
        'ImporteLabel
        '
        ImporteLabel.AutoSize = True
        ImporteLabel.Location = New System.Drawing.Point(398, 73)
        ImporteLabel.Name = "ImporteLabel"
        ImporteLabel.Size = New System.Drawing.Size(45, 13)
        ImporteLabel.TabIndex = 15
        ImporteLabel.Text = "Importe:"
        '
        'ImporteTextBox
        '
        Me.ImporteTextBox.Location = New System.Drawing.Point(449, 70)
        Me.ImporteTextBox.Name = "ImporteTextBox"
        Me.ImporteTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ImporteTextBox.TabIndex = 11
        '
        'TADLabel
        '
        TADLabel.AutoSize = True
        TADLabel.Location = New System.Drawing.Point(31, 99)
        TADLabel.Name = "TADLabel"
        TADLabel.Size = New System.Drawing.Size(32, 13)
        TADLabel.TabIndex = 12
        TADLabel.Text = "TAD:"
        '
        'TADTextBox
        '
        Me.TADTextBox.Location = New System.Drawing.Point(69, 96)
        Me.TADTextBox.Name = "TADTextBox"
        Me.TADTextBox.Size = New System.Drawing.Size(100, 20)
        Me.TADTextBox.TabIndex = 13
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label2.Location = New System.Drawing.Point(173, 68)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(111, 26)
        Label2.TabIndex = 10
        Label2.Text = "Número económico o " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Número de placa"
        '
        'ClaveVehiculoLabel
        '
        ClaveVehiculoLabel.AutoSize = True
        ClaveVehiculoLabel.Location = New System.Drawing.Point(12, 73)
        ClaveVehiculoLabel.Name = "ClaveVehiculoLabel"
        ClaveVehiculoLabel.Size = New System.Drawing.Size(51, 13)
        ClaveVehiculoLabel.TabIndex = 8
        ClaveVehiculoLabel.Text = "Vehiculo:"
        '
        'ClaveVehiculoTextBox
        '
        Me.ClaveVehiculoTextBox.Location = New System.Drawing.Point(69, 70)
        Me.ClaveVehiculoTextBox.Name = "ClaveVehiculoTextBox"
        Me.ClaveVehiculoTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ClaveVehiculoTextBox.TabIndex = 9
        '
        'VolumenPemexLabel
        '
        VolumenPemexLabel.AutoSize = True
        VolumenPemexLabel.Location = New System.Drawing.Point(392, 46)
        VolumenPemexLabel.Name = "VolumenPemexLabel"
        VolumenPemexLabel.Size = New System.Drawing.Size(51, 13)
        VolumenPemexLabel.TabIndex = 6
        VolumenPemexLabel.Text = "Volumen:"
        '
        'VolumenPemexTextBox
        '
        Me.VolumenPemexTextBox.Location = New System.Drawing.Point(449, 43)
        Me.VolumenPemexTextBox.Name = "VolumenPemexTextBox"
        Me.VolumenPemexTextBox.Size = New System.Drawing.Size(100, 20)
        Me.VolumenPemexTextBox.TabIndex = 7
        '
        'FechaDocumentoDateTimePicker
        '
        Me.FechaDocumentoDateTimePicker.Location = New System.Drawing.Point(69, 17)
        Me.FechaDocumentoDateTimePicker.Name = "FechaDocumentoDateTimePicker"
        Me.FechaDocumentoDateTimePicker.Size = New System.Drawing.Size(266, 20)
        Me.FechaDocumentoDateTimePicker.TabIndex = 1
        '
        'FolioLabel
        '
        FolioLabel.AutoSize = True
        FolioLabel.Location = New System.Drawing.Point(411, 20)
        FolioLabel.Name = "FolioLabel"
        FolioLabel.Size = New System.Drawing.Size(32, 13)
        FolioLabel.TabIndex = 1
        FolioLabel.Text = "Folio:"
        '
        'FechaDocumentoLabel
        '
        FechaDocumentoLabel.AutoSize = True
        FechaDocumentoLabel.Location = New System.Drawing.Point(23, 21)
        FechaDocumentoLabel.Name = "FechaDocumentoLabel"
        FechaDocumentoLabel.Size = New System.Drawing.Size(40, 13)
        FechaDocumentoLabel.TabIndex = 4
        FechaDocumentoLabel.Text = "Fecha:"
        '
        'FolioTextBox
        '
        Me.FolioTextBox.Location = New System.Drawing.Point(449, 17)
        Me.FolioTextBox.Name = "FolioTextBox"
        Me.FolioTextBox.Size = New System.Drawing.Size(100, 20)
        Me.FolioTextBox.TabIndex = 2
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(32, 46)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(31, 13)
        Label1.TabIndex = 1
        Label1.Text = "Tipo:"
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"CP - Comprobante o Factura de la recepción del producto", "RP - Remisión de Producto"})
        Me.ComboBox1.Location = New System.Drawing.Point(69, 43)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(266, 21)
        Me.ComboBox1.TabIndex = 3
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(461, 147)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(100, 23)
        Me.Button1.TabIndex = 8
        Me.Button1.Text = "Capturar"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'DescargasDobles
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(597, 176)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "DescargasDobles"
        Me.Text = "DescargasDobles"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ImporteTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TADTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ClaveVehiculoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VolumenPemexTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FechaDocumentoDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents FolioTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
