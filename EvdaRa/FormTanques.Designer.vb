<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormTanques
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
        Dim NumeroLabel As System.Windows.Forms.Label
        Dim ProductoLabel As System.Windows.Forms.Label
        Dim FondajeLabel As System.Windows.Forms.Label
        Dim CapacidadLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormTanques))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TanquesBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.TanquesBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.NumeroTextBox = New System.Windows.Forms.TextBox()
        Me.FondajeTextBox = New System.Windows.Forms.TextBox()
        Me.CapacidadTextBox = New System.Windows.Forms.TextBox()
        Me.ProductoComboBox = New System.Windows.Forms.ComboBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.TanquesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PS2DataSet = New EvdaRa.PS2DataSet()
        Me.TanquesTableAdapter = New EvdaRa.PS2DataSetTableAdapters.TanquesTableAdapter()
        Me.ProductosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProductosTableAdapter = New EvdaRa.PS2DataSetTableAdapters.ProductosTableAdapter()
        NumeroLabel = New System.Windows.Forms.Label()
        ProductoLabel = New System.Windows.Forms.Label()
        FondajeLabel = New System.Windows.Forms.Label()
        CapacidadLabel = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TanquesBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TanquesBindingNavigator.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TanquesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PS2DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NumeroLabel
        '
        NumeroLabel.AutoSize = True
        NumeroLabel.BackColor = System.Drawing.Color.Transparent
        NumeroLabel.Location = New System.Drawing.Point(43, 116)
        NumeroLabel.Name = "NumeroLabel"
        NumeroLabel.Size = New System.Drawing.Size(47, 13)
        NumeroLabel.TabIndex = 3
        NumeroLabel.Text = "Numero:"
        '
        'ProductoLabel
        '
        ProductoLabel.AutoSize = True
        ProductoLabel.BackColor = System.Drawing.Color.Transparent
        ProductoLabel.Location = New System.Drawing.Point(43, 142)
        ProductoLabel.Name = "ProductoLabel"
        ProductoLabel.Size = New System.Drawing.Size(53, 13)
        ProductoLabel.TabIndex = 5
        ProductoLabel.Text = "Producto:"
        '
        'FondajeLabel
        '
        FondajeLabel.AutoSize = True
        FondajeLabel.BackColor = System.Drawing.Color.Transparent
        FondajeLabel.Location = New System.Drawing.Point(43, 195)
        FondajeLabel.Name = "FondajeLabel"
        FondajeLabel.Size = New System.Drawing.Size(48, 13)
        FondajeLabel.TabIndex = 7
        FondajeLabel.Text = "Fondaje:"
        '
        'CapacidadLabel
        '
        CapacidadLabel.AutoSize = True
        CapacidadLabel.BackColor = System.Drawing.Color.Transparent
        CapacidadLabel.Location = New System.Drawing.Point(43, 169)
        CapacidadLabel.Name = "CapacidadLabel"
        CapacidadLabel.Size = New System.Drawing.Size(61, 13)
        CapacidadLabel.TabIndex = 9
        CapacidadLabel.Text = "Capacidad:"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(345, 257)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(157, 31)
        Me.TableLayoutPanel1.TabIndex = 20
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.BackColor = System.Drawing.SystemColors.Control
        Me.OK_Button.Location = New System.Drawing.Point(4, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(70, 25)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        Me.OK_Button.UseVisualStyleBackColor = False
        Me.OK_Button.Visible = False
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.BackColor = System.Drawing.SystemColors.Control
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(82, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(70, 25)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Cerrar"
        Me.Cancel_Button.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(310, 78)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(192, 173)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'TanquesBindingNavigator
        '
        Me.TanquesBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.TanquesBindingNavigator.BindingSource = Me.TanquesBindingSource
        Me.TanquesBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.TanquesBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.TanquesBindingNavigator.Dock = System.Windows.Forms.DockStyle.None
        Me.TanquesBindingNavigator.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.TanquesBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.TanquesBindingNavigatorSaveItem})
        Me.TanquesBindingNavigator.Location = New System.Drawing.Point(1, 33)
        Me.TanquesBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.TanquesBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.TanquesBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.TanquesBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.TanquesBindingNavigator.Name = "TanquesBindingNavigator"
        Me.TanquesBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.TanquesBindingNavigator.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.TanquesBindingNavigator.Size = New System.Drawing.Size(269, 25)
        Me.TanquesBindingNavigator.TabIndex = 2
        Me.TanquesBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.BackColor = System.Drawing.Color.Transparent
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 21)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'TanquesBindingNavigatorSaveItem
        '
        Me.TanquesBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TanquesBindingNavigatorSaveItem.Image = CType(resources.GetObject("TanquesBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.TanquesBindingNavigatorSaveItem.Name = "TanquesBindingNavigatorSaveItem"
        Me.TanquesBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.TanquesBindingNavigatorSaveItem.Text = "Save Data"
        '
        'NumeroTextBox
        '
        Me.NumeroTextBox.BackColor = System.Drawing.Color.Ivory
        Me.NumeroTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TanquesBindingSource, "Numero", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "0", "0#"))
        Me.NumeroTextBox.Location = New System.Drawing.Point(110, 113)
        Me.NumeroTextBox.Name = "NumeroTextBox"
        Me.NumeroTextBox.Size = New System.Drawing.Size(37, 20)
        Me.NumeroTextBox.TabIndex = 4
        '
        'FondajeTextBox
        '
        Me.FondajeTextBox.BackColor = System.Drawing.Color.Ivory
        Me.FondajeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TanquesBindingSource, "Fondaje", True))
        Me.FondajeTextBox.Location = New System.Drawing.Point(110, 192)
        Me.FondajeTextBox.Name = "FondajeTextBox"
        Me.FondajeTextBox.Size = New System.Drawing.Size(121, 20)
        Me.FondajeTextBox.TabIndex = 11
        '
        'CapacidadTextBox
        '
        Me.CapacidadTextBox.BackColor = System.Drawing.Color.Ivory
        Me.CapacidadTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TanquesBindingSource, "Capacidad", True))
        Me.CapacidadTextBox.Location = New System.Drawing.Point(110, 166)
        Me.CapacidadTextBox.Name = "CapacidadTextBox"
        Me.CapacidadTextBox.Size = New System.Drawing.Size(121, 20)
        Me.CapacidadTextBox.TabIndex = 10
        '
        'ProductoComboBox
        '
        Me.ProductoComboBox.BackColor = System.Drawing.Color.Ivory
        Me.ProductoComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TanquesBindingSource, "Producto", True))
        Me.ProductoComboBox.FormattingEnabled = True
        Me.ProductoComboBox.Location = New System.Drawing.Point(110, 139)
        Me.ProductoComboBox.Name = "ProductoComboBox"
        Me.ProductoComboBox.Size = New System.Drawing.Size(121, 21)
        Me.ProductoComboBox.TabIndex = 9
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(482, 8)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 21
        Me.PictureBox2.TabStop = False
        '
        'TanquesBindingSource
        '
        Me.TanquesBindingSource.DataMember = "Tanques"
        Me.TanquesBindingSource.DataSource = Me.PS2DataSet
        '
        'PS2DataSet
        '
        Me.PS2DataSet.DataSetName = "PS2DataSet"
        Me.PS2DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TanquesTableAdapter
        '
        Me.TanquesTableAdapter.ClearBeforeFill = True
        '
        'ProductosBindingSource
        '
        Me.ProductosBindingSource.DataMember = "Productos"
        Me.ProductosBindingSource.DataSource = Me.PS2DataSet
        '
        'ProductosTableAdapter
        '
        Me.ProductosTableAdapter.ClearBeforeFill = True
        '
        'FormTanques
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.fondoChido
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(514, 300)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.TanquesBindingNavigator)
        Me.Controls.Add(Me.ProductoComboBox)
        Me.Controls.Add(NumeroLabel)
        Me.Controls.Add(Me.NumeroTextBox)
        Me.Controls.Add(ProductoLabel)
        Me.Controls.Add(FondajeLabel)
        Me.Controls.Add(Me.FondajeTextBox)
        Me.Controls.Add(CapacidadLabel)
        Me.Controls.Add(Me.CapacidadTextBox)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormTanques"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Tanques"
        Me.Controls.SetChildIndex(Me.TableLayoutPanel1, 0)
        Me.Controls.SetChildIndex(Me.PictureBox1, 0)
        Me.Controls.SetChildIndex(Me.CapacidadTextBox, 0)
        Me.Controls.SetChildIndex(CapacidadLabel, 0)
        Me.Controls.SetChildIndex(Me.FondajeTextBox, 0)
        Me.Controls.SetChildIndex(FondajeLabel, 0)
        Me.Controls.SetChildIndex(ProductoLabel, 0)
        Me.Controls.SetChildIndex(Me.NumeroTextBox, 0)
        Me.Controls.SetChildIndex(NumeroLabel, 0)
        Me.Controls.SetChildIndex(Me.ProductoComboBox, 0)
        Me.Controls.SetChildIndex(Me.TanquesBindingNavigator, 0)
        Me.Controls.SetChildIndex(Me.PictureBox2, 0)
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TanquesBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TanquesBindingNavigator.ResumeLayout(False)
        Me.TanquesBindingNavigator.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TanquesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PS2DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PS2DataSet As EvdaRa.PS2DataSet
    Friend WithEvents TanquesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TanquesTableAdapter As EvdaRa.PS2DataSetTableAdapters.TanquesTableAdapter
    Friend WithEvents TanquesBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TanquesBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents NumeroTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FondajeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CapacidadTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ProductoComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ProductosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ProductosTableAdapter As EvdaRa.PS2DataSetTableAdapters.ProductosTableAdapter
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
End Class
