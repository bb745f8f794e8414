<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ChecarEnvios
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
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.nombre_usuario = New System.Windows.Forms.TextBox()
        Me.contraseña_usuario = New System.Windows.Forms.TextBox()
        Me.Label_usuario = New System.Windows.Forms.Label()
        Me.Label_contraseña = New System.Windows.Forms.Label()
        Me.Tabla = New System.Windows.Forms.DataGridView()
        Me.Fecha = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Existencias = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Recibos = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Ventas = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Tanques = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Dispensarios = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Alarma = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Alarma_Dispensario = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Estado = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.Fecha_Ini = New System.Windows.Forms.DateTimePicker()
        Me.Fecha_Fin = New System.Windows.Forms.DateTimePicker()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Etiqueta_Dias = New System.Windows.Forms.Label()
        Me.Etiqueta_estado = New System.Windows.Forms.Label()
        Me.Boton_Actualizar = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        CType(Me.Tabla, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Location = New System.Drawing.Point(606, 43)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(458, 345)
        Me.WebBrowser1.TabIndex = 0
        Me.WebBrowser1.Visible = False
        '
        'nombre_usuario
        '
        Me.nombre_usuario.Location = New System.Drawing.Point(489, 46)
        Me.nombre_usuario.Name = "nombre_usuario"
        Me.nombre_usuario.Size = New System.Drawing.Size(100, 20)
        Me.nombre_usuario.TabIndex = 2
        Me.nombre_usuario.Visible = False
        '
        'contraseña_usuario
        '
        Me.contraseña_usuario.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.contraseña_usuario.Location = New System.Drawing.Point(489, 72)
        Me.contraseña_usuario.Name = "contraseña_usuario"
        Me.contraseña_usuario.Size = New System.Drawing.Size(100, 20)
        Me.contraseña_usuario.TabIndex = 3
        Me.contraseña_usuario.UseSystemPasswordChar = True
        Me.contraseña_usuario.Visible = False
        '
        'Label_usuario
        '
        Me.Label_usuario.AutoSize = True
        Me.Label_usuario.BackColor = System.Drawing.Color.Transparent
        Me.Label_usuario.Location = New System.Drawing.Point(423, 50)
        Me.Label_usuario.Name = "Label_usuario"
        Me.Label_usuario.Size = New System.Drawing.Size(43, 13)
        Me.Label_usuario.TabIndex = 4
        Me.Label_usuario.Text = "Usuario"
        Me.Label_usuario.Visible = False
        '
        'Label_contraseña
        '
        Me.Label_contraseña.AutoSize = True
        Me.Label_contraseña.BackColor = System.Drawing.Color.Transparent
        Me.Label_contraseña.Location = New System.Drawing.Point(422, 75)
        Me.Label_contraseña.Name = "Label_contraseña"
        Me.Label_contraseña.Size = New System.Drawing.Size(61, 13)
        Me.Label_contraseña.TabIndex = 5
        Me.Label_contraseña.Text = "Contraseña"
        Me.Label_contraseña.Visible = False
        '
        'Tabla
        '
        Me.Tabla.AllowUserToAddRows = False
        Me.Tabla.AllowUserToDeleteRows = False
        Me.Tabla.BackgroundColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Tabla.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Tabla.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Fecha, Me.Existencias, Me.Recibos, Me.Ventas, Me.Tanques, Me.Dispensarios, Me.Alarma, Me.Alarma_Dispensario, Me.Estado})
        Me.Tabla.Location = New System.Drawing.Point(12, 112)
        Me.Tabla.Name = "Tabla"
        Me.Tabla.ReadOnly = True
        Me.Tabla.RowHeadersVisible = False
        Me.Tabla.Size = New System.Drawing.Size(578, 261)
        Me.Tabla.TabIndex = 9
        '
        'Fecha
        '
        Me.Fecha.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.Fecha.HeaderText = "Fecha de generación"
        Me.Fecha.Name = "Fecha"
        Me.Fecha.ReadOnly = True
        Me.Fecha.Width = 122
        '
        'Existencias
        '
        Me.Existencias.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.Existencias.HeaderText = "Existencias"
        Me.Existencias.Name = "Existencias"
        Me.Existencias.ReadOnly = True
        Me.Existencias.Width = 85
        '
        'Recibos
        '
        Me.Recibos.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.Recibos.HeaderText = "Recibos"
        Me.Recibos.Name = "Recibos"
        Me.Recibos.ReadOnly = True
        Me.Recibos.Width = 71
        '
        'Ventas
        '
        Me.Ventas.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.Ventas.HeaderText = "Ventas"
        Me.Ventas.Name = "Ventas"
        Me.Ventas.ReadOnly = True
        Me.Ventas.Width = 65
        '
        'Tanques
        '
        Me.Tanques.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.Tanques.HeaderText = "Tanques"
        Me.Tanques.Name = "Tanques"
        Me.Tanques.ReadOnly = True
        Me.Tanques.Width = 74
        '
        'Dispensarios
        '
        Me.Dispensarios.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.Dispensarios.HeaderText = "Dispensarios"
        Me.Dispensarios.Name = "Dispensarios"
        Me.Dispensarios.ReadOnly = True
        Me.Dispensarios.Width = 92
        '
        'Alarma
        '
        Me.Alarma.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.Alarma.HeaderText = "Alarma en Tanques"
        Me.Alarma.Name = "Alarma"
        Me.Alarma.ReadOnly = True
        Me.Alarma.Width = 114
        '
        'Alarma_Dispensario
        '
        Me.Alarma_Dispensario.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.Alarma_Dispensario.HeaderText = "AlarmaDispensarios"
        Me.Alarma_Dispensario.Name = "Alarma_Dispensario"
        Me.Alarma_Dispensario.ReadOnly = True
        Me.Alarma_Dispensario.Width = 124
        '
        'Estado
        '
        Me.Estado.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.Estado.HeaderText = "Estado"
        Me.Estado.Name = "Estado"
        Me.Estado.ReadOnly = True
        Me.Estado.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Estado.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Estado.Width = 46
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(285, 79)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(120, 30)
        Me.ListBox1.TabIndex = 18
        Me.ListBox1.Visible = False
        '
        'Fecha_Ini
        '
        Me.Fecha_Ini.Location = New System.Drawing.Point(79, 61)
        Me.Fecha_Ini.Name = "Fecha_Ini"
        Me.Fecha_Ini.Size = New System.Drawing.Size(200, 20)
        Me.Fecha_Ini.TabIndex = 19
        '
        'Fecha_Fin
        '
        Me.Fecha_Fin.Location = New System.Drawing.Point(79, 85)
        Me.Fecha_Fin.Name = "Fecha_Fin"
        Me.Fecha_Fin.Size = New System.Drawing.Size(200, 20)
        Me.Fecha_Fin.TabIndex = 20
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(12, 66)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(65, 13)
        Me.Label3.TabIndex = 21
        Me.Label3.Text = "Fecha Inicio"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(13, 88)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(62, 13)
        Me.Label4.TabIndex = 22
        Me.Label4.Text = "Fecha Final"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(12, 43)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(46, 13)
        Me.Label5.TabIndex = 23
        Me.Label5.Text = "Estado: "
        '
        'Etiqueta_Dias
        '
        Me.Etiqueta_Dias.AutoSize = True
        Me.Etiqueta_Dias.BackColor = System.Drawing.Color.Transparent
        Me.Etiqueta_Dias.Location = New System.Drawing.Point(64, 43)
        Me.Etiqueta_Dias.Name = "Etiqueta_Dias"
        Me.Etiqueta_Dias.Size = New System.Drawing.Size(236, 13)
        Me.Etiqueta_Dias.TabIndex = 24
        Me.Etiqueta_Dias.Text = "Porfavor Ingrese un campo de dias no mayor a 7"
        Me.Etiqueta_Dias.Visible = False
        '
        'Etiqueta_estado
        '
        Me.Etiqueta_estado.AutoSize = True
        Me.Etiqueta_estado.BackColor = System.Drawing.Color.Transparent
        Me.Etiqueta_estado.Location = New System.Drawing.Point(135, 43)
        Me.Etiqueta_estado.Name = "Etiqueta_estado"
        Me.Etiqueta_estado.Size = New System.Drawing.Size(62, 13)
        Me.Etiqueta_estado.TabIndex = 25
        Me.Etiqueta_estado.Text = "Cargando..."
        Me.Etiqueta_estado.Visible = False
        '
        'Boton_Actualizar
        '
        Me.Boton_Actualizar.BackColor = System.Drawing.SystemColors.Control
        Me.Boton_Actualizar.Location = New System.Drawing.Point(298, 67)
        Me.Boton_Actualizar.Name = "Boton_Actualizar"
        Me.Boton_Actualizar.Size = New System.Drawing.Size(87, 28)
        Me.Boton_Actualizar.TabIndex = 26
        Me.Boton_Actualizar.Text = "Actualizar"
        Me.Boton_Actualizar.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.Control
        Me.Button1.Location = New System.Drawing.Point(504, 379)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(72, 18)
        Me.Button1.TabIndex = 27
        Me.Button1.Text = "---->"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'ChecarEnvios
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.Dialogo
        Me.ClientSize = New System.Drawing.Size(599, 400)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Tabla)
        Me.Controls.Add(Me.Boton_Actualizar)
        Me.Controls.Add(Me.Etiqueta_estado)
        Me.Controls.Add(Me.Etiqueta_Dias)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Fecha_Fin)
        Me.Controls.Add(Me.Fecha_Ini)
        Me.Controls.Add(Me.contraseña_usuario)
        Me.Controls.Add(Me.Label_contraseña)
        Me.Controls.Add(Me.Label_usuario)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.nombre_usuario)
        Me.Controls.Add(Me.ListBox1)
        Me.Name = "ChecarEnvios"
        Me.Text = "Form1"
        Me.Controls.SetChildIndex(Me.ListBox1, 0)
        Me.Controls.SetChildIndex(Me.nombre_usuario, 0)
        Me.Controls.SetChildIndex(Me.WebBrowser1, 0)
        Me.Controls.SetChildIndex(Me.Label_usuario, 0)
        Me.Controls.SetChildIndex(Me.Label_contraseña, 0)
        Me.Controls.SetChildIndex(Me.contraseña_usuario, 0)
        Me.Controls.SetChildIndex(Me.Fecha_Ini, 0)
        Me.Controls.SetChildIndex(Me.Fecha_Fin, 0)
        Me.Controls.SetChildIndex(Me.Label3, 0)
        Me.Controls.SetChildIndex(Me.Label5, 0)
        Me.Controls.SetChildIndex(Me.Label4, 0)
        Me.Controls.SetChildIndex(Me.Etiqueta_Dias, 0)
        Me.Controls.SetChildIndex(Me.Etiqueta_estado, 0)
        Me.Controls.SetChildIndex(Me.Boton_Actualizar, 0)
        Me.Controls.SetChildIndex(Me.Tabla, 0)
        Me.Controls.SetChildIndex(Me.Button1, 0)
        CType(Me.Tabla, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents nombre_usuario As System.Windows.Forms.TextBox
    Friend WithEvents contraseña_usuario As System.Windows.Forms.TextBox
    Friend WithEvents Label_usuario As System.Windows.Forms.Label
    Friend WithEvents Label_contraseña As System.Windows.Forms.Label
    Friend WithEvents Tabla As System.Windows.Forms.DataGridView
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Fecha_Ini As System.Windows.Forms.DateTimePicker
    Friend WithEvents Fecha_Fin As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Fecha As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Existencias As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Recibos As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Ventas As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Tanques As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Dispensarios As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Alarma As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Alarma_Dispensario As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Estado As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Etiqueta_Dias As System.Windows.Forms.Label
    Friend WithEvents Etiqueta_estado As System.Windows.Forms.Label
    Friend WithEvents Boton_Actualizar As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
