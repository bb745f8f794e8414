<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CapturaDescargas
    Inherits PS2Dialog.PS3SmallFormDialog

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
        Me.components = New System.ComponentModel.Container
        Dim FolioLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim FechaDocumentoLabel As System.Windows.Forms.Label
        Dim VolumenPemexLabel As System.Windows.Forms.Label
        Dim ClaveVehiculoLabel As System.Windows.Forms.Label
        Dim TotalDocumentosLabel As System.Windows.Forms.Label
        Dim TADLabel As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim VolumenRecepcionLabel As System.Windows.Forms.Label
        Dim TotalRecepcionesLabel As System.Windows.Forms.Label
        Dim ImporteLabel As System.Windows.Forms.Label
        Me.FolioTextBox = New System.Windows.Forms.TextBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.FechaDocumentoDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.cBoxTAD = New System.Windows.Forms.ComboBox()
        Me.ImporteTextBox = New System.Windows.Forms.TextBox()
        Me.RecepcionEnTanqueBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PS2DataSet = New EvdaRa.PS2DataSet()
        Me.TADTextBox = New System.Windows.Forms.TextBox()
        Me.TotalDocumentosTextBox = New System.Windows.Forms.TextBox()
        Me.ClaveVehiculoTextBox = New System.Windows.Forms.TextBox()
        Me.VolumenPemexTextBox = New System.Windows.Forms.TextBox()
        Me.VolumenRecepcionTextBox = New System.Windows.Forms.TextBox()
        Me.TotalRecepcionesTextBox = New System.Windows.Forms.TextBox()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.NoTanqueDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ClaveProductoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VolumenInicialDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VolumenFinalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TemperaturaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VolumenRecepcion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RecepcionEnTanqueTableAdapter = New EvdaRa.PS2DataSetTableAdapters.RecepcionEnTanqueTableAdapter()
        Me.Documentos_Button = New System.Windows.Forms.Button()
        FolioLabel = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        FechaDocumentoLabel = New System.Windows.Forms.Label()
        VolumenPemexLabel = New System.Windows.Forms.Label()
        ClaveVehiculoLabel = New System.Windows.Forms.Label()
        TotalDocumentosLabel = New System.Windows.Forms.Label()
        TADLabel = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        VolumenRecepcionLabel = New System.Windows.Forms.Label()
        TotalRecepcionesLabel = New System.Windows.Forms.Label()
        ImporteLabel = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        CType(Me.RecepcionEnTanqueBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PS2DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(32, 46)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(31, 13)
        Label1.TabIndex = 1
        Label1.Text = "Tipo:"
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
        'VolumenPemexLabel
        '
        VolumenPemexLabel.AutoSize = True
        VolumenPemexLabel.Location = New System.Drawing.Point(392, 46)
        VolumenPemexLabel.Name = "VolumenPemexLabel"
        VolumenPemexLabel.Size = New System.Drawing.Size(51, 13)
        VolumenPemexLabel.TabIndex = 6
        VolumenPemexLabel.Text = "Volumen:"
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
        'TotalDocumentosLabel
        '
        TotalDocumentosLabel.AutoSize = True
        TotalDocumentosLabel.Location = New System.Drawing.Point(331, 99)
        TotalDocumentosLabel.Name = "TotalDocumentosLabel"
        TotalDocumentosLabel.Size = New System.Drawing.Size(112, 13)
        TotalDocumentosLabel.TabIndex = 10
        TotalDocumentosLabel.Text = "Total de Documentos:"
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
        'VolumenRecepcionLabel
        '
        VolumenRecepcionLabel.AutoSize = True
        VolumenRecepcionLabel.BackColor = System.Drawing.Color.Transparent
        VolumenRecepcionLabel.Location = New System.Drawing.Point(12, 352)
        VolumenRecepcionLabel.Name = "VolumenRecepcionLabel"
        VolumenRecepcionLabel.Size = New System.Drawing.Size(106, 13)
        VolumenRecepcionLabel.TabIndex = 10
        VolumenRecepcionLabel.Text = "Volumen Recepcion:"
        '
        'TotalRecepcionesLabel
        '
        TotalRecepcionesLabel.AutoSize = True
        TotalRecepcionesLabel.BackColor = System.Drawing.Color.Transparent
        TotalRecepcionesLabel.Location = New System.Drawing.Point(18, 326)
        TotalRecepcionesLabel.Name = "TotalRecepcionesLabel"
        TotalRecepcionesLabel.Size = New System.Drawing.Size(100, 13)
        TotalRecepcionesLabel.TabIndex = 13
        TotalRecepcionesLabel.Text = "Total Recepciones:"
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
        'FolioTextBox
        '
        Me.FolioTextBox.Location = New System.Drawing.Point(449, 17)
        Me.FolioTextBox.Name = "FolioTextBox"
        Me.FolioTextBox.Size = New System.Drawing.Size(100, 20)
        Me.FolioTextBox.TabIndex = 2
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
        'FechaDocumentoDateTimePicker
        '
        Me.FechaDocumentoDateTimePicker.Location = New System.Drawing.Point(69, 17)
        Me.FechaDocumentoDateTimePicker.Name = "FechaDocumentoDateTimePicker"
        Me.FechaDocumentoDateTimePicker.Size = New System.Drawing.Size(266, 20)
        Me.FechaDocumentoDateTimePicker.TabIndex = 1
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.cBoxTAD)
        Me.GroupBox1.Controls.Add(ImporteLabel)
        Me.GroupBox1.Controls.Add(Me.ImporteTextBox)
        Me.GroupBox1.Controls.Add(TADLabel)
        Me.GroupBox1.Controls.Add(Me.TADTextBox)
        Me.GroupBox1.Controls.Add(Label2)
        Me.GroupBox1.Controls.Add(TotalDocumentosLabel)
        Me.GroupBox1.Controls.Add(Me.TotalDocumentosTextBox)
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
        Me.GroupBox1.Location = New System.Drawing.Point(12, 46)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(576, 128)
        Me.GroupBox1.TabIndex = 6
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Detalles del Documento"
        '
        'cBoxTAD
        '
        Me.cBoxTAD.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cBoxTAD.FormattingEnabled = True
        Me.cBoxTAD.Location = New System.Drawing.Point(70, 97)
        Me.cBoxTAD.Name = "cBoxTAD"
        Me.cBoxTAD.Size = New System.Drawing.Size(99, 21)
        Me.cBoxTAD.TabIndex = 16
        '
        'ImporteTextBox
        '
        Me.ImporteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RecepcionEnTanqueBindingSource, "Importe", True))
        Me.ImporteTextBox.Location = New System.Drawing.Point(449, 70)
        Me.ImporteTextBox.Name = "ImporteTextBox"
        Me.ImporteTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ImporteTextBox.TabIndex = 11
        '
        'RecepcionEnTanqueBindingSource
        '
        Me.RecepcionEnTanqueBindingSource.DataMember = "RecepcionEnTanque"
        Me.RecepcionEnTanqueBindingSource.DataSource = Me.PS2DataSet
        '
        'PS2DataSet
        '
        Me.PS2DataSet.DataSetName = "PS2DataSet"
        Me.PS2DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TADTextBox
        '
        Me.TADTextBox.Location = New System.Drawing.Point(69, 96)
        Me.TADTextBox.Name = "TADTextBox"
        Me.TADTextBox.Size = New System.Drawing.Size(100, 20)
        Me.TADTextBox.TabIndex = 13
        '
        'TotalDocumentosTextBox
        '
        Me.TotalDocumentosTextBox.Location = New System.Drawing.Point(449, 96)
        Me.TotalDocumentosTextBox.Name = "TotalDocumentosTextBox"
        Me.TotalDocumentosTextBox.Size = New System.Drawing.Size(100, 20)
        Me.TotalDocumentosTextBox.TabIndex = 14
        '
        'ClaveVehiculoTextBox
        '
        Me.ClaveVehiculoTextBox.Location = New System.Drawing.Point(69, 70)
        Me.ClaveVehiculoTextBox.Name = "ClaveVehiculoTextBox"
        Me.ClaveVehiculoTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ClaveVehiculoTextBox.TabIndex = 9
        '
        'VolumenPemexTextBox
        '
        Me.VolumenPemexTextBox.Location = New System.Drawing.Point(449, 43)
        Me.VolumenPemexTextBox.Name = "VolumenPemexTextBox"
        Me.VolumenPemexTextBox.Size = New System.Drawing.Size(100, 20)
        Me.VolumenPemexTextBox.TabIndex = 7
        '
        'VolumenRecepcionTextBox
        '
        Me.VolumenRecepcionTextBox.Location = New System.Drawing.Point(124, 349)
        Me.VolumenRecepcionTextBox.Name = "VolumenRecepcionTextBox"
        Me.VolumenRecepcionTextBox.ReadOnly = True
        Me.VolumenRecepcionTextBox.Size = New System.Drawing.Size(99, 20)
        Me.VolumenRecepcionTextBox.TabIndex = 19
        '
        'TotalRecepcionesTextBox
        '
        Me.TotalRecepcionesTextBox.Location = New System.Drawing.Point(124, 323)
        Me.TotalRecepcionesTextBox.Name = "TotalRecepcionesTextBox"
        Me.TotalRecepcionesTextBox.ReadOnly = True
        Me.TotalRecepcionesTextBox.Size = New System.Drawing.Size(99, 20)
        Me.TotalRecepcionesTextBox.TabIndex = 18
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.BackColor = System.Drawing.SystemColors.Control
        Me.OK_Button.Location = New System.Drawing.Point(336, 344)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(80, 28)
        Me.OK_Button.TabIndex = 20
        Me.OK_Button.Text = "Guardar"
        Me.OK_Button.UseVisualStyleBackColor = False
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.BackColor = System.Drawing.SystemColors.Control
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(508, 344)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(80, 28)
        Me.Cancel_Button.TabIndex = 21
        Me.Cancel_Button.Text = "Cancel"
        Me.Cancel_Button.UseVisualStyleBackColor = False
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NoTanqueDataGridViewTextBoxColumn, Me.ClaveProductoDataGridViewTextBoxColumn, Me.VolumenInicialDataGridViewTextBoxColumn, Me.VolumenFinalDataGridViewTextBoxColumn, Me.TemperaturaDataGridViewTextBoxColumn, Me.VolumenRecepcion})
        Me.DataGridView1.Location = New System.Drawing.Point(12, 180)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.Size = New System.Drawing.Size(576, 134)
        Me.DataGridView1.TabIndex = 17
        '
        'NoTanqueDataGridViewTextBoxColumn
        '
        Me.NoTanqueDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.NoTanqueDataGridViewTextBoxColumn.HeaderText = "Tanque"
        Me.NoTanqueDataGridViewTextBoxColumn.Name = "NoTanqueDataGridViewTextBoxColumn"
        Me.NoTanqueDataGridViewTextBoxColumn.ReadOnly = True
        Me.NoTanqueDataGridViewTextBoxColumn.Width = 69
        '
        'ClaveProductoDataGridViewTextBoxColumn
        '
        Me.ClaveProductoDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.ClaveProductoDataGridViewTextBoxColumn.HeaderText = "Clave Producto"
        Me.ClaveProductoDataGridViewTextBoxColumn.Name = "ClaveProductoDataGridViewTextBoxColumn"
        Me.ClaveProductoDataGridViewTextBoxColumn.ReadOnly = True
        Me.ClaveProductoDataGridViewTextBoxColumn.Width = 96
        '
        'VolumenInicialDataGridViewTextBoxColumn
        '
        Me.VolumenInicialDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.VolumenInicialDataGridViewTextBoxColumn.HeaderText = "Volumen Inicial"
        Me.VolumenInicialDataGridViewTextBoxColumn.Name = "VolumenInicialDataGridViewTextBoxColumn"
        Me.VolumenInicialDataGridViewTextBoxColumn.ReadOnly = True
        Me.VolumenInicialDataGridViewTextBoxColumn.Width = 95
        '
        'VolumenFinalDataGridViewTextBoxColumn
        '
        Me.VolumenFinalDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.VolumenFinalDataGridViewTextBoxColumn.HeaderText = "Volumen Final"
        Me.VolumenFinalDataGridViewTextBoxColumn.Name = "VolumenFinalDataGridViewTextBoxColumn"
        Me.VolumenFinalDataGridViewTextBoxColumn.ReadOnly = True
        Me.VolumenFinalDataGridViewTextBoxColumn.Width = 90
        '
        'TemperaturaDataGridViewTextBoxColumn
        '
        Me.TemperaturaDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.TemperaturaDataGridViewTextBoxColumn.HeaderText = "Temperatura"
        Me.TemperaturaDataGridViewTextBoxColumn.Name = "TemperaturaDataGridViewTextBoxColumn"
        Me.TemperaturaDataGridViewTextBoxColumn.ReadOnly = True
        Me.TemperaturaDataGridViewTextBoxColumn.Width = 92
        '
        'VolumenRecepcion
        '
        Me.VolumenRecepcion.HeaderText = "VolumenRecepcion"
        Me.VolumenRecepcion.Name = "VolumenRecepcion"
        Me.VolumenRecepcion.ReadOnly = True
        Me.VolumenRecepcion.Visible = False
        '
        'RecepcionEnTanqueTableAdapter
        '
        Me.RecepcionEnTanqueTableAdapter.ClearBeforeFill = True
        '
        'Documentos_Button
        '
        Me.Documentos_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Documentos_Button.BackColor = System.Drawing.SystemColors.Control
        Me.Documentos_Button.Location = New System.Drawing.Point(422, 344)
        Me.Documentos_Button.Name = "Documentos_Button"
        Me.Documentos_Button.Size = New System.Drawing.Size(80, 28)
        Me.Documentos_Button.TabIndex = 22
        Me.Documentos_Button.Text = "Documentos"
        Me.Documentos_Button.UseVisualStyleBackColor = False
        '
        'CapturaDescargas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.fondoChido
        Me.ClientSize = New System.Drawing.Size(600, 388)
        Me.Controls.Add(Me.Documentos_Button)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(TotalRecepcionesLabel)
        Me.Controls.Add(Me.OK_Button)
        Me.Controls.Add(Me.Cancel_Button)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.TotalRecepcionesTextBox)
        Me.Controls.Add(VolumenRecepcionLabel)
        Me.Controls.Add(Me.VolumenRecepcionTextBox)
        Me.Name = "CapturaDescargas"
        Me.Text = "Captura de Descargas"
        Me.Controls.SetChildIndex(Me.VolumenRecepcionTextBox, 0)
        Me.Controls.SetChildIndex(VolumenRecepcionLabel, 0)
        Me.Controls.SetChildIndex(Me.TotalRecepcionesTextBox, 0)
        Me.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.Controls.SetChildIndex(Me.Cancel_Button, 0)
        Me.Controls.SetChildIndex(Me.OK_Button, 0)
        Me.Controls.SetChildIndex(TotalRecepcionesLabel, 0)
        Me.Controls.SetChildIndex(Me.DataGridView1, 0)
        Me.Controls.SetChildIndex(Me.Documentos_Button, 0)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.RecepcionEnTanqueBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PS2DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PS2DataSet As EvdaRa.PS2DataSet
    Friend WithEvents RecepcionEnTanqueBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RecepcionEnTanqueTableAdapter As EvdaRa.PS2DataSetTableAdapters.RecepcionEnTanqueTableAdapter
    Friend WithEvents FolioTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents FechaDocumentoDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents VolumenPemexTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ClaveVehiculoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TotalDocumentosTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TADTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VolumenRecepcionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TotalRecepcionesTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents ImporteTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NoTanqueDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ClaveProductoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VolumenInicialDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VolumenFinalDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TemperaturaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VolumenRecepcion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cBoxTAD As System.Windows.Forms.ComboBox
    Friend WithEvents Documentos_Button As System.Windows.Forms.Button
End Class
