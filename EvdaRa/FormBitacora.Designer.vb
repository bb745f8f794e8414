<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormBitacora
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
        Dim FechaLabel As System.Windows.Forms.Label
        Dim FechaFinalLabel As System.Windows.Forms.Label
        Dim MsjEnvioDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormBitacora))
        Me.FechaInicialPicker = New System.Windows.Forms.DateTimePicker()
        Me.HoraIncialCombo = New System.Windows.Forms.ComboBox()
        Me.VolBitacoraEnvioDataGridView = New System.Windows.Forms.DataGridView()
        Me.MsjEnvio = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VolBitacoraEnvioBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PS2DataSet = New EvdaRa.PS2DataSet()
        Me.RegenerarButton = New System.Windows.Forms.Button()
        Me.ReenviarButton = New System.Windows.Forms.Button()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.FechaFinalPicker = New System.Windows.Forms.DateTimePicker()
        Me.HoraFinalCombo = New System.Windows.Forms.ComboBox()
        Me.VolBitacoraEnvioTableAdapter = New EvdaRa.PS2DataSetTableAdapters.VolBitacoraEnvioTableAdapter()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.EnviarPDFButton = New System.Windows.Forms.Button()
        Me.btnArchivoMensual = New System.Windows.Forms.Button()
        FechaLabel = New System.Windows.Forms.Label()
        FechaFinalLabel = New System.Windows.Forms.Label()
        CType(Me.VolBitacoraEnvioDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VolBitacoraEnvioBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PS2DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'FechaLabel
        '
        FechaLabel.AutoSize = True
        FechaLabel.BackColor = System.Drawing.Color.Transparent
        FechaLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        FechaLabel.Location = New System.Drawing.Point(10, 43)
        FechaLabel.Name = "FechaLabel"
        FechaLabel.Size = New System.Drawing.Size(84, 13)
        FechaLabel.TabIndex = 5
        FechaLabel.Text = "Fecha Inicial:"
        '
        'FechaFinalLabel
        '
        FechaFinalLabel.AutoSize = True
        FechaFinalLabel.BackColor = System.Drawing.Color.Transparent
        FechaFinalLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        FechaFinalLabel.Location = New System.Drawing.Point(10, 75)
        FechaFinalLabel.Name = "FechaFinalLabel"
        FechaFinalLabel.Size = New System.Drawing.Size(77, 13)
        FechaFinalLabel.TabIndex = 5
        FechaFinalLabel.Text = "Fecha Final:"
        '
        'FechaInicialPicker
        '
        Me.FechaInicialPicker.CustomFormat = ""
        Me.FechaInicialPicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.FechaInicialPicker.Location = New System.Drawing.Point(98, 39)
        Me.FechaInicialPicker.Name = "FechaInicialPicker"
        Me.FechaInicialPicker.Size = New System.Drawing.Size(86, 20)
        Me.FechaInicialPicker.TabIndex = 6
        '
        'HoraIncialCombo
        '
        Me.HoraIncialCombo.FormattingEnabled = True
        Me.HoraIncialCombo.Items.AddRange(New Object() {"00:00:00", "04:00:00", "08:00:00", "12:00:00", "16:00:00", "20:00:00"})
        Me.HoraIncialCombo.Location = New System.Drawing.Point(190, 39)
        Me.HoraIncialCombo.Name = "HoraIncialCombo"
        Me.HoraIncialCombo.Size = New System.Drawing.Size(72, 21)
        Me.HoraIncialCombo.TabIndex = 7
        Me.HoraIncialCombo.Text = "00:00:00"
        Me.HoraIncialCombo.Visible = False
        '
        'VolBitacoraEnvioDataGridView
        '
        Me.VolBitacoraEnvioDataGridView.AllowUserToAddRows = False
        Me.VolBitacoraEnvioDataGridView.AllowUserToDeleteRows = False
        Me.VolBitacoraEnvioDataGridView.AutoGenerateColumns = False
        Me.VolBitacoraEnvioDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.MsjEnvio, Me.DataGridViewCheckBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn7})
        Me.VolBitacoraEnvioDataGridView.DataSource = Me.VolBitacoraEnvioBindingSource
        Me.VolBitacoraEnvioDataGridView.Location = New System.Drawing.Point(5, 123)
        Me.VolBitacoraEnvioDataGridView.Name = "VolBitacoraEnvioDataGridView"
        Me.VolBitacoraEnvioDataGridView.ReadOnly = True
        Me.VolBitacoraEnvioDataGridView.Size = New System.Drawing.Size(589, 262)
        Me.VolBitacoraEnvioDataGridView.TabIndex = 7
        '
        'MsjEnvio
        '
        Me.MsjEnvio.DataPropertyName = "MsjEnvio"
        MsjEnvioDataGridViewTextBoxColumn.Format = "000"
        MsjEnvioDataGridViewTextBoxColumn.NullValue = "NA"
        Me.MsjEnvio.DefaultCellStyle = MsjEnvioDataGridViewTextBoxColumn
        Me.MsjEnvio.HeaderText = "Código"
        Me.MsjEnvio.Name = "MsjEnvio"
        Me.MsjEnvio.ReadOnly = True
        Me.MsjEnvio.Width = 50
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "Enviado"
        Me.DataGridViewCheckBoxColumn1.HeaderText = "Enviado"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        Me.DataGridViewCheckBoxColumn1.ReadOnly = True
        Me.DataGridViewCheckBoxColumn1.Width = 50
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "NombreArchivo"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Nombre del Archivo"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 230
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "Respuesta"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Respuesta"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Width = 190
        '
        'VolBitacoraEnvioBindingSource
        '
        Me.VolBitacoraEnvioBindingSource.DataMember = "VolBitacoraEnvio"
        Me.VolBitacoraEnvioBindingSource.DataSource = Me.PS2DataSet
        '
        'PS2DataSet
        '
        Me.PS2DataSet.DataSetName = "PS2DataSet"
        Me.PS2DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RegenerarButton
        '
        Me.RegenerarButton.Location = New System.Drawing.Point(269, 37)
        Me.RegenerarButton.Name = "RegenerarButton"
        Me.RegenerarButton.Size = New System.Drawing.Size(83, 25)
        Me.RegenerarButton.TabIndex = 8
        Me.RegenerarButton.Text = "Regenerar"
        Me.RegenerarButton.UseVisualStyleBackColor = True
        '
        'ReenviarButton
        '
        Me.ReenviarButton.Location = New System.Drawing.Point(269, 68)
        Me.ReenviarButton.Name = "ReenviarButton"
        Me.ReenviarButton.Size = New System.Drawing.Size(83, 25)
        Me.ReenviarButton.TabIndex = 8
        Me.ReenviarButton.Text = "Reenviar"
        Me.ReenviarButton.UseVisualStyleBackColor = True
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(13, 97)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(339, 20)
        Me.ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Marquee
        Me.ProgressBar1.TabIndex = 9
        Me.ProgressBar1.Visible = False
        '
        'FechaFinalPicker
        '
        Me.FechaFinalPicker.CustomFormat = ""
        Me.FechaFinalPicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.FechaFinalPicker.Location = New System.Drawing.Point(98, 71)
        Me.FechaFinalPicker.Name = "FechaFinalPicker"
        Me.FechaFinalPicker.Size = New System.Drawing.Size(86, 20)
        Me.FechaFinalPicker.TabIndex = 6
        '
        'HoraFinalCombo
        '
        Me.HoraFinalCombo.FormattingEnabled = True
        Me.HoraFinalCombo.Items.AddRange(New Object() {"00:00:00", "04:00:00", "08:00:00", "12:00:00", "16:00:00", "20:00:00"})
        Me.HoraFinalCombo.Location = New System.Drawing.Point(190, 71)
        Me.HoraFinalCombo.Name = "HoraFinalCombo"
        Me.HoraFinalCombo.Size = New System.Drawing.Size(72, 21)
        Me.HoraFinalCombo.TabIndex = 7
        Me.HoraFinalCombo.Text = "23:59:59"
        Me.HoraFinalCombo.Visible = False
        '
        'VolBitacoraEnvioTableAdapter
        '
        Me.VolBitacoraEnvioTableAdapter.ClearBeforeFill = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(447, 37)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(110, 25)
        Me.Button1.TabIndex = 10
        Me.Button1.Text = "Reenviar Todos!"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'EnviarPDFButton
        '
        Me.EnviarPDFButton.Location = New System.Drawing.Point(358, 37)
        Me.EnviarPDFButton.Name = "EnviarPDFButton"
        Me.EnviarPDFButton.Size = New System.Drawing.Size(83, 25)
        Me.EnviarPDFButton.TabIndex = 11
        Me.EnviarPDFButton.Text = "Enviar PDF"
        Me.EnviarPDFButton.UseVisualStyleBackColor = True
        '
        'btnArchivoMensual
        '
        Me.btnArchivoMensual.Location = New System.Drawing.Point(358, 68)
        Me.btnArchivoMensual.Name = "btnArchivoMensual"
        Me.btnArchivoMensual.Size = New System.Drawing.Size(83, 25)
        Me.btnArchivoMensual.TabIndex = 12
        Me.btnArchivoMensual.Text = "FIni - FFin"
        Me.btnArchivoMensual.UseVisualStyleBackColor = True
        '
        'FormBitacora
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.BackgroundImage = My.Resources.Resources.fondoChido
        Me.ClientSize = New System.Drawing.Size(600, 389)
        Me.Controls.Add(Me.btnArchivoMensual)
        Me.Controls.Add(Me.EnviarPDFButton)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.ReenviarButton)
        Me.Controls.Add(Me.RegenerarButton)
        Me.Controls.Add(Me.VolBitacoraEnvioDataGridView)
        Me.Controls.Add(Me.HoraFinalCombo)
        Me.Controls.Add(Me.HoraIncialCombo)
        Me.Controls.Add(FechaFinalLabel)
        Me.Controls.Add(Me.FechaFinalPicker)
        Me.Controls.Add(FechaLabel)
        Me.Controls.Add(Me.FechaInicialPicker)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormBitacora"
        Me.Text = "note"
        Me.Controls.SetChildIndex(Me.FechaInicialPicker, 0)
        Me.Controls.SetChildIndex(FechaLabel, 0)
        Me.Controls.SetChildIndex(Me.FechaFinalPicker, 0)
        Me.Controls.SetChildIndex(FechaFinalLabel, 0)
        Me.Controls.SetChildIndex(Me.HoraIncialCombo, 0)
        Me.Controls.SetChildIndex(Me.HoraFinalCombo, 0)
        Me.Controls.SetChildIndex(Me.VolBitacoraEnvioDataGridView, 0)
        Me.Controls.SetChildIndex(Me.RegenerarButton, 0)
        Me.Controls.SetChildIndex(Me.ReenviarButton, 0)
        Me.Controls.SetChildIndex(Me.ProgressBar1, 0)
        Me.Controls.SetChildIndex(Me.Button1, 0)
        Me.Controls.SetChildIndex(Me.EnviarPDFButton, 0)
        Me.Controls.SetChildIndex(Me.btnArchivoMensual, 0)
        CType(Me.VolBitacoraEnvioDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VolBitacoraEnvioBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PS2DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents PS2DataSet As EvdaRa.PS2DataSet
    Friend WithEvents VolBitacoraEnvioBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VolBitacoraEnvioTableAdapter As EvdaRa.PS2DataSetTableAdapters.VolBitacoraEnvioTableAdapter
    Friend WithEvents FechaInicialPicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents HoraIncialCombo As System.Windows.Forms.ComboBox
    Friend WithEvents VolBitacoraEnvioDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents RegenerarButton As System.Windows.Forms.Button
    Friend WithEvents ReenviarButton As System.Windows.Forms.Button
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents FechaFinalPicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents HoraFinalCombo As System.Windows.Forms.ComboBox
    Friend WithEvents MsjEnvio As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents EnviarPDFButton As System.Windows.Forms.Button
    Friend WithEvents btnArchivoMensual As System.Windows.Forms.Button
End Class
