<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SeleccionDescargas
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
        Me.components = New System.ComponentModel.Container()
        Me.PS2DataSet = New EvdaRa.PS2DataSet()
        Me.RecepcionEnTanqueBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RecepcionEnTanqueTableAdapter = New EvdaRa.PS2DataSetTableAdapters.RecepcionEnTanqueTableAdapter()
        Me.RecepcionEnTanqueDataGridView = New System.Windows.Forms.DataGridView()
        Me.SelectBox = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Fechallegada = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NoTanque = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ClaveProducto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VolumenRecepcion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FolioUnicoColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CapturarButton = New System.Windows.Forms.Button()
        Me.CancelarButton = New System.Windows.Forms.Button()
        CType(Me.PS2DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RecepcionEnTanqueBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RecepcionEnTanqueDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PS2DataSet
        '
        Me.PS2DataSet.DataSetName = "PS2DataSet"
        Me.PS2DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RecepcionEnTanqueBindingSource
        '
        Me.RecepcionEnTanqueBindingSource.DataMember = "RecepcionEnTanque"
        Me.RecepcionEnTanqueBindingSource.DataSource = Me.PS2DataSet
        '
        'RecepcionEnTanqueTableAdapter
        '
        Me.RecepcionEnTanqueTableAdapter.ClearBeforeFill = True
        '
        'RecepcionEnTanqueDataGridView
        '
        Me.RecepcionEnTanqueDataGridView.AllowUserToAddRows = False
        Me.RecepcionEnTanqueDataGridView.AllowUserToDeleteRows = False
        Me.RecepcionEnTanqueDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SelectBox, Me.Fechallegada, Me.NoTanque, Me.ClaveProducto, Me.VolumenRecepcion, Me.FolioUnicoColumn})
        Me.RecepcionEnTanqueDataGridView.Location = New System.Drawing.Point(12, 49)
        Me.RecepcionEnTanqueDataGridView.Name = "RecepcionEnTanqueDataGridView"
        Me.RecepcionEnTanqueDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.RecepcionEnTanqueDataGridView.Size = New System.Drawing.Size(577, 298)
        Me.RecepcionEnTanqueDataGridView.TabIndex = 1
        '
        'SelectBox
        '
        Me.SelectBox.HeaderText = ""
        Me.SelectBox.Name = "SelectBox"
        Me.SelectBox.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SelectBox.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.SelectBox.Width = 40
        '
        'Fechallegada
        '
        Me.Fechallegada.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Fechallegada.HeaderText = "Fecha"
        Me.Fechallegada.Name = "Fechallegada"
        Me.Fechallegada.Width = 60
        '
        'NoTanque
        '
        Me.NoTanque.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.NoTanque.HeaderText = "Tanque"
        Me.NoTanque.Name = "NoTanque"
        Me.NoTanque.Width = 67
        '
        'ClaveProducto
        '
        Me.ClaveProducto.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.ClaveProducto.HeaderText = "Clave de Producto"
        Me.ClaveProducto.Name = "ClaveProducto"
        Me.ClaveProducto.Width = 118
        '
        'VolumenRecepcion
        '
        Me.VolumenRecepcion.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.VolumenRecepcion.HeaderText = "Volumen"
        Me.VolumenRecepcion.Name = "VolumenRecepcion"
        Me.VolumenRecepcion.Width = 71
        '
        'FolioUnicoColumn
        '
        Me.FolioUnicoColumn.HeaderText = "foliounico"
        Me.FolioUnicoColumn.Name = "FolioUnicoColumn"
        Me.FolioUnicoColumn.Visible = False
        '
        'CapturarButton
        '
        Me.CapturarButton.BackColor = System.Drawing.SystemColors.Control
        Me.CapturarButton.Location = New System.Drawing.Point(408, 353)
        Me.CapturarButton.Name = "CapturarButton"
        Me.CapturarButton.Size = New System.Drawing.Size(87, 28)
        Me.CapturarButton.TabIndex = 2
        Me.CapturarButton.Text = "Capturar"
        Me.CapturarButton.UseVisualStyleBackColor = False
        '
        'CancelarButton
        '
        Me.CancelarButton.BackColor = System.Drawing.SystemColors.Control
        Me.CancelarButton.Location = New System.Drawing.Point(501, 353)
        Me.CancelarButton.Name = "CancelarButton"
        Me.CancelarButton.Size = New System.Drawing.Size(87, 28)
        Me.CancelarButton.TabIndex = 2
        Me.CancelarButton.Text = "Cancelar"
        Me.CancelarButton.UseVisualStyleBackColor = False
        '
        'SeleccionDescargas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.fondoChido
        Me.ClientSize = New System.Drawing.Size(600, 388)
        Me.Controls.Add(Me.CancelarButton)
        Me.Controls.Add(Me.CapturarButton)
        Me.Controls.Add(Me.RecepcionEnTanqueDataGridView)
        Me.Name = "SeleccionDescargas"
        Me.Text = "Seleccion de Descargas"
        Me.Controls.SetChildIndex(Me.RecepcionEnTanqueDataGridView, 0)
        Me.Controls.SetChildIndex(Me.CapturarButton, 0)
        Me.Controls.SetChildIndex(Me.CancelarButton, 0)
        CType(Me.PS2DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RecepcionEnTanqueBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RecepcionEnTanqueDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PS2DataSet As EvdaRa.PS2DataSet
    Friend WithEvents RecepcionEnTanqueBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RecepcionEnTanqueTableAdapter As EvdaRa.PS2DataSetTableAdapters.RecepcionEnTanqueTableAdapter
    Friend WithEvents RecepcionEnTanqueDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents CapturarButton As System.Windows.Forms.Button
    Friend WithEvents CancelarButton As System.Windows.Forms.Button
    Friend WithEvents SelectBox As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Fechallegada As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NoTanque As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ClaveProducto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VolumenRecepcion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FolioUnicoColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
