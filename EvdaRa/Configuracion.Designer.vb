<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Configuracion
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
        Dim NoTanqueLabel1 As System.Windows.Forms.Label
        Dim ClaveProductoLabel As System.Windows.Forms.Label
        Dim VolumenInicialLabel As System.Windows.Forms.Label
        Dim VolumenFinalLabel As System.Windows.Forms.Label
        Dim TemperaturaLabel As System.Windows.Forms.Label
        Dim FechaLlegadaLabel As System.Windows.Forms.Label
        Dim TotalRecepcionesLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Configuracion))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.ProgressBarUpdate = New System.Windows.Forms.ProgressBar()
        Me.btnActualizar = New System.Windows.Forms.Button()
        Me.ActivarEnvioCheckBox = New System.Windows.Forms.CheckBox()
        Me.RedCheckBox = New System.Windows.Forms.CheckBox()
        Me.EecoCheckBox = New System.Windows.Forms.CheckBox()
        Me.PuertoGroupBox = New System.Windows.Forms.GroupBox()
        Me.PortNameComboBox = New System.Windows.Forms.ComboBox()
        Me.BaudRateLabel = New System.Windows.Forms.Label()
        Me.PortNameLabel = New System.Windows.Forms.Label()
        Me.DataBitsLabel = New System.Windows.Forms.Label()
        Me.StopBitsComboBox = New System.Windows.Forms.ComboBox()
        Me.BaudRateComboBox = New System.Windows.Forms.ComboBox()
        Me.StopBitsLabel = New System.Windows.Forms.Label()
        Me.DataBitsComboBox = New System.Windows.Forms.ComboBox()
        Me.ParityComboBox = New System.Windows.Forms.ComboBox()
        Me.ParityLabel = New System.Windows.Forms.Label()
        Me.VeederRootCheckBox = New System.Windows.Forms.CheckBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.txtClavePrivada = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.txtRutaKEY = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BriromexPictureBox = New System.Windows.Forms.PictureBox()
        Me.PEMEXPictureBox = New System.Windows.Forms.PictureBox()
        Me.OpenFolderButton = New System.Windows.Forms.Button()
        Me.txtRutaCER = New System.Windows.Forms.TextBox()
        Me.ClavePortalTextBox = New System.Windows.Forms.TextBox()
        Me.PasswordTextBox = New System.Windows.Forms.TextBox()
        Me.ClaveClienteTextBox = New System.Windows.Forms.TextBox()
        Me.VolOpcionesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PS2DataSet = New PS2DataSet()
        Me.PasswordLabel = New System.Windows.Forms.Label()
        Me.RutaGPGLabel = New System.Windows.Forms.Label()
        Me.ClavePortalLabel = New System.Windows.Forms.Label()
        Me.ClaveClienteLabel = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.TotalRecepcionesTextBox = New System.Windows.Forms.TextBox()
        Me.RecepcionEnTanqueBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FechaLlegadaDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.TemperaturaTextBox = New System.Windows.Forms.TextBox()
        Me.VolumenFinalTextBox = New System.Windows.Forms.TextBox()
        Me.VolumenInicialTextBox = New System.Windows.Forms.TextBox()
        Me.ClaveProductoTextBox = New System.Windows.Forms.TextBox()
        Me.NoTanqueTextBox = New System.Windows.Forms.TextBox()
        Me.InsertDescargaButton = New System.Windows.Forms.Button()
        Me.DepArchivosButton = New System.Windows.Forms.Button()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.chBoxChecarArchivos = New System.Windows.Forms.CheckBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtSegundos = New System.Windows.Forms.TextBox()
        Me.CheckBoxE = New System.Windows.Forms.CheckBox()
        Me.BuscarDescargas = New System.Windows.Forms.CheckBox()
        Me.ChecadorEnvios = New System.Windows.Forms.CheckBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.OKButton = New System.Windows.Forms.Button()
        Me.CancelarButton = New System.Windows.Forms.Button()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.PasswdTextBox = New System.Windows.Forms.TextBox()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.VolOpcionesTableAdapter = New EvdaRa.PS2DataSetTableAdapters.volOpcionesTableAdapter()
        Me.RecepcionEnTanqueTableAdapter = New EvdaRa.PS2DataSetTableAdapters.RecepcionEnTanqueTableAdapter()
        Me.chkBoxActualizarIEPS = New System.Windows.Forms.CheckBox()
        NoTanqueLabel1 = New System.Windows.Forms.Label()
        ClaveProductoLabel = New System.Windows.Forms.Label()
        VolumenInicialLabel = New System.Windows.Forms.Label()
        VolumenFinalLabel = New System.Windows.Forms.Label()
        TemperaturaLabel = New System.Windows.Forms.Label()
        FechaLlegadaLabel = New System.Windows.Forms.Label()
        TotalRecepcionesLabel = New System.Windows.Forms.Label()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.PuertoGroupBox.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.BriromexPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PEMEXPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VolOpcionesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PS2DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.RecepcionEnTanqueBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.SuspendLayout()
        '
        'NoTanqueLabel1
        '
        NoTanqueLabel1.AutoSize = True
        NoTanqueLabel1.Location = New System.Drawing.Point(51, 24)
        NoTanqueLabel1.Name = "NoTanqueLabel"
        NoTanqueLabel1.Size = New System.Drawing.Size(64, 13)
        NoTanqueLabel1.TabIndex = 1
        NoTanqueLabel1.Text = "No Tanque:"
        '
        'ClaveProductoLabel
        '
        ClaveProductoLabel.AutoSize = True
        ClaveProductoLabel.Location = New System.Drawing.Point(32, 50)
        ClaveProductoLabel.Name = "ClaveProductoLabel"
        ClaveProductoLabel.Size = New System.Drawing.Size(83, 13)
        ClaveProductoLabel.TabIndex = 3
        ClaveProductoLabel.Text = "Clave Producto:"
        '
        'VolumenInicialLabel
        '
        VolumenInicialLabel.AutoSize = True
        VolumenInicialLabel.Location = New System.Drawing.Point(260, 50)
        VolumenInicialLabel.Name = "VolumenInicialLabel"
        VolumenInicialLabel.Size = New System.Drawing.Size(81, 13)
        VolumenInicialLabel.TabIndex = 5
        VolumenInicialLabel.Text = "Volumen Inicial:"
        '
        'VolumenFinalLabel
        '
        VolumenFinalLabel.AutoSize = True
        VolumenFinalLabel.Location = New System.Drawing.Point(265, 76)
        VolumenFinalLabel.Name = "VolumenFinalLabel"
        VolumenFinalLabel.Size = New System.Drawing.Size(76, 13)
        VolumenFinalLabel.TabIndex = 7
        VolumenFinalLabel.Text = "Volumen Final:"
        '
        'TemperaturaLabel
        '
        TemperaturaLabel.AutoSize = True
        TemperaturaLabel.Location = New System.Drawing.Point(45, 76)
        TemperaturaLabel.Name = "TemperaturaLabel"
        TemperaturaLabel.Size = New System.Drawing.Size(70, 13)
        TemperaturaLabel.TabIndex = 9
        TemperaturaLabel.Text = "Temperatura:"
        '
        'FechaLlegadaLabel
        '
        FechaLlegadaLabel.AutoSize = True
        FechaLlegadaLabel.Location = New System.Drawing.Point(260, 24)
        FechaLlegadaLabel.Name = "FechaLlegadaLabel"
        FechaLlegadaLabel.Size = New System.Drawing.Size(81, 13)
        FechaLlegadaLabel.TabIndex = 11
        FechaLlegadaLabel.Text = "Fecha Llegada:"
        '
        'TotalRecepcionesLabel
        '
        TotalRecepcionesLabel.AutoSize = True
        TotalRecepcionesLabel.Location = New System.Drawing.Point(15, 102)
        TotalRecepcionesLabel.Name = "TotalRecepcionesLabel"
        TotalRecepcionesLabel.Size = New System.Drawing.Size(100, 13)
        TotalRecepcionesLabel.TabIndex = 14
        TotalRecepcionesLabel.Text = "Total Recepciones:"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Location = New System.Drawing.Point(12, 40)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(577, 309)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.Controls.Add(Me.ProgressBarUpdate)
        Me.TabPage1.Controls.Add(Me.btnActualizar)
        Me.TabPage1.Controls.Add(Me.ActivarEnvioCheckBox)
        Me.TabPage1.Controls.Add(Me.RedCheckBox)
        Me.TabPage1.Controls.Add(Me.EecoCheckBox)
        Me.TabPage1.Controls.Add(Me.PuertoGroupBox)
        Me.TabPage1.Controls.Add(Me.VeederRootCheckBox)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(569, 283)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Consola"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'ProgressBarUpdate
        '
        Me.ProgressBarUpdate.Location = New System.Drawing.Point(325, 229)
        Me.ProgressBarUpdate.MarqueeAnimationSpeed = 1000
        Me.ProgressBarUpdate.Name = "ProgressBarUpdate"
        Me.ProgressBarUpdate.Size = New System.Drawing.Size(166, 23)
        Me.ProgressBarUpdate.Style = System.Windows.Forms.ProgressBarStyle.Marquee
        Me.ProgressBarUpdate.TabIndex = 14
        Me.ProgressBarUpdate.Value = 100
        Me.ProgressBarUpdate.Visible = False
        '
        'btnActualizar
        '
        Me.btnActualizar.Location = New System.Drawing.Point(325, 175)
        Me.btnActualizar.Name = "btnActualizar"
        Me.btnActualizar.Size = New System.Drawing.Size(165, 49)
        Me.btnActualizar.TabIndex = 13
        Me.btnActualizar.Text = "Buscar Actualizacion"
        Me.btnActualizar.UseVisualStyleBackColor = True
        '
        'ActivarEnvioCheckBox
        '
        Me.ActivarEnvioCheckBox.AutoSize = True
        Me.ActivarEnvioCheckBox.Location = New System.Drawing.Point(425, 260)
        Me.ActivarEnvioCheckBox.Name = "ActivarEnvioCheckBox"
        Me.ActivarEnvioCheckBox.Size = New System.Drawing.Size(138, 17)
        Me.ActivarEnvioCheckBox.TabIndex = 8
        Me.ActivarEnvioCheckBox.Text = "Activar Envio a PEMEX"
        Me.ActivarEnvioCheckBox.UseVisualStyleBackColor = True
        '
        'RedCheckBox
        '
        Me.RedCheckBox.Appearance = System.Windows.Forms.Appearance.Button
        Me.RedCheckBox.BackColor = System.Drawing.Color.White
        Me.RedCheckBox.BackgroundImage = CType(resources.GetObject("RedCheckBox.BackgroundImage"), System.Drawing.Image)
        Me.RedCheckBox.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.RedCheckBox.Location = New System.Drawing.Point(34, 181)
        Me.RedCheckBox.Name = "RedCheckBox"
        Me.RedCheckBox.Size = New System.Drawing.Size(170, 70)
        Me.RedCheckBox.TabIndex = 11
        Me.RedCheckBox.UseVisualStyleBackColor = False
        '
        'EecoCheckBox
        '
        Me.EecoCheckBox.Appearance = System.Windows.Forms.Appearance.Button
        Me.EecoCheckBox.BackColor = System.Drawing.Color.White
        Me.EecoCheckBox.BackgroundImage = CType(resources.GetObject("EecoCheckBox.BackgroundImage"), System.Drawing.Image)
        Me.EecoCheckBox.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.EecoCheckBox.Location = New System.Drawing.Point(34, 105)
        Me.EecoCheckBox.Name = "EecoCheckBox"
        Me.EecoCheckBox.Size = New System.Drawing.Size(170, 70)
        Me.EecoCheckBox.TabIndex = 11
        Me.EecoCheckBox.UseVisualStyleBackColor = False
        '
        'PuertoGroupBox
        '
        Me.PuertoGroupBox.Controls.Add(Me.PortNameComboBox)
        Me.PuertoGroupBox.Controls.Add(Me.BaudRateLabel)
        Me.PuertoGroupBox.Controls.Add(Me.PortNameLabel)
        Me.PuertoGroupBox.Controls.Add(Me.DataBitsLabel)
        Me.PuertoGroupBox.Controls.Add(Me.StopBitsComboBox)
        Me.PuertoGroupBox.Controls.Add(Me.BaudRateComboBox)
        Me.PuertoGroupBox.Controls.Add(Me.StopBitsLabel)
        Me.PuertoGroupBox.Controls.Add(Me.DataBitsComboBox)
        Me.PuertoGroupBox.Controls.Add(Me.ParityComboBox)
        Me.PuertoGroupBox.Controls.Add(Me.ParityLabel)
        Me.PuertoGroupBox.Location = New System.Drawing.Point(253, 17)
        Me.PuertoGroupBox.Name = "PuertoGroupBox"
        Me.PuertoGroupBox.Size = New System.Drawing.Size(284, 148)
        Me.PuertoGroupBox.TabIndex = 12
        Me.PuertoGroupBox.TabStop = False
        Me.PuertoGroupBox.Text = "Puerto"
        '
        'PortNameComboBox
        '
        Me.PortNameComboBox.BackColor = System.Drawing.Color.Ivory
        Me.PortNameComboBox.FormattingEnabled = True
        Me.PortNameComboBox.Location = New System.Drawing.Point(115, 13)
        Me.PortNameComboBox.Name = "PortNameComboBox"
        Me.PortNameComboBox.Size = New System.Drawing.Size(122, 21)
        Me.PortNameComboBox.TabIndex = 7
        '
        'BaudRateLabel
        '
        Me.BaudRateLabel.AutoSize = True
        Me.BaudRateLabel.Location = New System.Drawing.Point(48, 43)
        Me.BaudRateLabel.Name = "BaudRateLabel"
        Me.BaudRateLabel.Size = New System.Drawing.Size(61, 13)
        Me.BaudRateLabel.TabIndex = 1
        Me.BaudRateLabel.Text = "Baud Rate:"
        '
        'PortNameLabel
        '
        Me.PortNameLabel.AutoSize = True
        Me.PortNameLabel.Location = New System.Drawing.Point(49, 16)
        Me.PortNameLabel.Name = "PortNameLabel"
        Me.PortNameLabel.Size = New System.Drawing.Size(60, 13)
        Me.PortNameLabel.TabIndex = 6
        Me.PortNameLabel.Text = "Port Name:"
        '
        'DataBitsLabel
        '
        Me.DataBitsLabel.AutoSize = True
        Me.DataBitsLabel.Location = New System.Drawing.Point(56, 70)
        Me.DataBitsLabel.Name = "DataBitsLabel"
        Me.DataBitsLabel.Size = New System.Drawing.Size(53, 13)
        Me.DataBitsLabel.TabIndex = 1
        Me.DataBitsLabel.Text = "Data Bits:"
        '
        'StopBitsComboBox
        '
        Me.StopBitsComboBox.BackColor = System.Drawing.Color.Ivory
        Me.StopBitsComboBox.FormattingEnabled = True
        Me.StopBitsComboBox.Items.AddRange(New Object() {"0", "1", "2", "3"})
        Me.StopBitsComboBox.Location = New System.Drawing.Point(115, 121)
        Me.StopBitsComboBox.Name = "StopBitsComboBox"
        Me.StopBitsComboBox.Size = New System.Drawing.Size(122, 21)
        Me.StopBitsComboBox.TabIndex = 5
        '
        'BaudRateComboBox
        '
        Me.BaudRateComboBox.BackColor = System.Drawing.Color.Ivory
        Me.BaudRateComboBox.FormattingEnabled = True
        Me.BaudRateComboBox.Items.AddRange(New Object() {"50", "300", "600", "1200", "2400", "4800", "9600", "19200", "38400", "57600", "115200"})
        Me.BaudRateComboBox.Location = New System.Drawing.Point(115, 40)
        Me.BaudRateComboBox.Name = "BaudRateComboBox"
        Me.BaudRateComboBox.Size = New System.Drawing.Size(122, 21)
        Me.BaudRateComboBox.TabIndex = 3
        '
        'StopBitsLabel
        '
        Me.StopBitsLabel.AutoSize = True
        Me.StopBitsLabel.Location = New System.Drawing.Point(57, 124)
        Me.StopBitsLabel.Name = "StopBitsLabel"
        Me.StopBitsLabel.Size = New System.Drawing.Size(52, 13)
        Me.StopBitsLabel.TabIndex = 4
        Me.StopBitsLabel.Text = "Stop Bits:"
        '
        'DataBitsComboBox
        '
        Me.DataBitsComboBox.BackColor = System.Drawing.Color.Ivory
        Me.DataBitsComboBox.FormattingEnabled = True
        Me.DataBitsComboBox.Items.AddRange(New Object() {"5", "6", "7", "8"})
        Me.DataBitsComboBox.Location = New System.Drawing.Point(115, 67)
        Me.DataBitsComboBox.Name = "DataBitsComboBox"
        Me.DataBitsComboBox.Size = New System.Drawing.Size(122, 21)
        Me.DataBitsComboBox.TabIndex = 3
        '
        'ParityComboBox
        '
        Me.ParityComboBox.BackColor = System.Drawing.Color.Ivory
        Me.ParityComboBox.FormattingEnabled = True
        Me.ParityComboBox.Items.AddRange(New Object() {"5", "6", "7", "8"})
        Me.ParityComboBox.Location = New System.Drawing.Point(115, 94)
        Me.ParityComboBox.Name = "ParityComboBox"
        Me.ParityComboBox.Size = New System.Drawing.Size(122, 21)
        Me.ParityComboBox.TabIndex = 5
        '
        'ParityLabel
        '
        Me.ParityLabel.AutoSize = True
        Me.ParityLabel.Location = New System.Drawing.Point(73, 97)
        Me.ParityLabel.Name = "ParityLabel"
        Me.ParityLabel.Size = New System.Drawing.Size(36, 13)
        Me.ParityLabel.TabIndex = 4
        Me.ParityLabel.Text = "Parity:"
        '
        'VeederRootCheckBox
        '
        Me.VeederRootCheckBox.Appearance = System.Windows.Forms.Appearance.Button
        Me.VeederRootCheckBox.BackColor = System.Drawing.Color.White
        Me.VeederRootCheckBox.BackgroundImage = CType(resources.GetObject("VeederRootCheckBox.BackgroundImage"), System.Drawing.Image)
        Me.VeederRootCheckBox.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.VeederRootCheckBox.Location = New System.Drawing.Point(34, 29)
        Me.VeederRootCheckBox.Name = "VeederRootCheckBox"
        Me.VeederRootCheckBox.Size = New System.Drawing.Size(170, 70)
        Me.VeederRootCheckBox.TabIndex = 10
        Me.VeederRootCheckBox.UseVisualStyleBackColor = False
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.txtClavePrivada)
        Me.TabPage2.Controls.Add(Me.Label2)
        Me.TabPage2.Controls.Add(Me.Button5)
        Me.TabPage2.Controls.Add(Me.txtRutaKEY)
        Me.TabPage2.Controls.Add(Me.Label1)
        Me.TabPage2.Controls.Add(Me.BriromexPictureBox)
        Me.TabPage2.Controls.Add(Me.PEMEXPictureBox)
        Me.TabPage2.Controls.Add(Me.OpenFolderButton)
        Me.TabPage2.Controls.Add(Me.txtRutaCER)
        Me.TabPage2.Controls.Add(Me.ClavePortalTextBox)
        Me.TabPage2.Controls.Add(Me.PasswordTextBox)
        Me.TabPage2.Controls.Add(Me.ClaveClienteTextBox)
        Me.TabPage2.Controls.Add(Me.PasswordLabel)
        Me.TabPage2.Controls.Add(Me.RutaGPGLabel)
        Me.TabPage2.Controls.Add(Me.ClavePortalLabel)
        Me.TabPage2.Controls.Add(Me.ClaveClienteLabel)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(569, 283)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Envio"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'txtClavePrivada
        '
        Me.txtClavePrivada.BackColor = System.Drawing.Color.Ivory
        Me.txtClavePrivada.Location = New System.Drawing.Point(125, 174)
        Me.txtClavePrivada.Name = "txtClavePrivada"
        Me.txtClavePrivada.PasswordChar = Global.Microsoft.VisualBasic.ChrW(9679)
        Me.txtClavePrivada.Size = New System.Drawing.Size(100, 20)
        Me.txtClavePrivada.TabIndex = 8
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(34, 174)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(79, 13)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Clave Privada :"
        '
        'Button5
        '
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.Location = New System.Drawing.Point(416, 136)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(39, 23)
        Me.Button5.TabIndex = 6
        Me.Button5.Text = "..."
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button5.UseVisualStyleBackColor = True
        '
        'txtRutaKEY
        '
        Me.txtRutaKEY.BackColor = System.Drawing.Color.Ivory
        Me.txtRutaKEY.Location = New System.Drawing.Point(125, 138)
        Me.txtRutaKEY.Name = "txtRutaKEY"
        Me.txtRutaKEY.Size = New System.Drawing.Size(266, 20)
        Me.txtRutaKEY.TabIndex = 5
        Me.txtRutaKEY.Text = "C:\CV\CSD"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(34, 141)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(63, 13)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Ruta  .Key :"
        '
        'BriromexPictureBox
        '
        Me.BriromexPictureBox.BackColor = System.Drawing.Color.White
        Me.BriromexPictureBox.Image = CType(resources.GetObject("BriromexPictureBox.Image"), System.Drawing.Image)
        Me.BriromexPictureBox.Location = New System.Drawing.Point(319, 198)
        Me.BriromexPictureBox.Name = "BriromexPictureBox"
        Me.BriromexPictureBox.Padding = New System.Windows.Forms.Padding(20)
        Me.BriromexPictureBox.Size = New System.Drawing.Size(119, 79)
        Me.BriromexPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.BriromexPictureBox.TabIndex = 3
        Me.BriromexPictureBox.TabStop = False
        '
        'PEMEXPictureBox
        '
        Me.PEMEXPictureBox.BackColor = System.Drawing.Color.White
        Me.PEMEXPictureBox.Image = CType(resources.GetObject("PEMEXPictureBox.Image"), System.Drawing.Image)
        Me.PEMEXPictureBox.Location = New System.Drawing.Point(444, 198)
        Me.PEMEXPictureBox.Name = "PEMEXPictureBox"
        Me.PEMEXPictureBox.Padding = New System.Windows.Forms.Padding(20)
        Me.PEMEXPictureBox.Size = New System.Drawing.Size(119, 79)
        Me.PEMEXPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PEMEXPictureBox.TabIndex = 3
        Me.PEMEXPictureBox.TabStop = False
        '
        'OpenFolderButton
        '
        Me.OpenFolderButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpenFolderButton.Location = New System.Drawing.Point(416, 98)
        Me.OpenFolderButton.Name = "OpenFolderButton"
        Me.OpenFolderButton.Size = New System.Drawing.Size(39, 23)
        Me.OpenFolderButton.TabIndex = 2
        Me.OpenFolderButton.Text = "..."
        Me.OpenFolderButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.OpenFolderButton.UseVisualStyleBackColor = True
        '
        'txtRutaCER
        '
        Me.txtRutaCER.BackColor = System.Drawing.Color.Ivory
        Me.txtRutaCER.Location = New System.Drawing.Point(125, 100)
        Me.txtRutaCER.Name = "txtRutaCER"
        Me.txtRutaCER.Size = New System.Drawing.Size(266, 20)
        Me.txtRutaCER.TabIndex = 1
        Me.txtRutaCER.Text = "C:\CV\CSD"
        '
        'ClavePortalTextBox
        '
        Me.ClavePortalTextBox.BackColor = System.Drawing.Color.Ivory
        Me.ClavePortalTextBox.Location = New System.Drawing.Point(193, 64)
        Me.ClavePortalTextBox.Name = "ClavePortalTextBox"
        Me.ClavePortalTextBox.Size = New System.Drawing.Size(129, 20)
        Me.ClavePortalTextBox.TabIndex = 1
        '
        'PasswordTextBox
        '
        Me.PasswordTextBox.BackColor = System.Drawing.Color.Ivory
        Me.PasswordTextBox.Location = New System.Drawing.Point(416, 31)
        Me.PasswordTextBox.Name = "PasswordTextBox"
        Me.PasswordTextBox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(9679)
        Me.PasswordTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PasswordTextBox.TabIndex = 1
        '
        'ClaveClienteTextBox
        '
        Me.ClaveClienteTextBox.BackColor = System.Drawing.Color.Ivory
        Me.ClaveClienteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VolOpcionesBindingSource, "ClavePEMEX", True))
        Me.ClaveClienteTextBox.Location = New System.Drawing.Point(193, 28)
        Me.ClaveClienteTextBox.Name = "ClaveClienteTextBox"
        Me.ClaveClienteTextBox.Size = New System.Drawing.Size(129, 20)
        Me.ClaveClienteTextBox.TabIndex = 1
        '
        'VolOpcionesBindingSource
        '
        Me.VolOpcionesBindingSource.DataMember = "volOpciones"
        Me.VolOpcionesBindingSource.DataSource = Me.PS2DataSet
        '
        'PS2DataSet
        '
        Me.PS2DataSet.DataSetName = "PS2DataSet"
        Me.PS2DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PasswordLabel
        '
        Me.PasswordLabel.AutoSize = True
        Me.PasswordLabel.Location = New System.Drawing.Point(343, 31)
        Me.PasswordLabel.Name = "PasswordLabel"
        Me.PasswordLabel.Size = New System.Drawing.Size(64, 13)
        Me.PasswordLabel.TabIndex = 0
        Me.PasswordLabel.Text = "Contraseña:"
        '
        'RutaGPGLabel
        '
        Me.RutaGPGLabel.AutoSize = True
        Me.RutaGPGLabel.Location = New System.Drawing.Point(34, 103)
        Me.RutaGPGLabel.Name = "RutaGPGLabel"
        Me.RutaGPGLabel.Size = New System.Drawing.Size(67, 13)
        Me.RutaGPGLabel.TabIndex = 0
        Me.RutaGPGLabel.Text = "Ruta .CER  :"
        '
        'ClavePortalLabel
        '
        Me.ClavePortalLabel.AutoSize = True
        Me.ClavePortalLabel.Location = New System.Drawing.Point(34, 67)
        Me.ClavePortalLabel.Name = "ClavePortalLabel"
        Me.ClavePortalLabel.Size = New System.Drawing.Size(144, 13)
        Me.ClavePortalLabel.TabIndex = 0
        Me.ClavePortalLabel.Text = "Clave del Portal PEMEX (CV)"
        '
        'ClaveClienteLabel
        '
        Me.ClaveClienteLabel.AutoSize = True
        Me.ClaveClienteLabel.Location = New System.Drawing.Point(34, 31)
        Me.ClaveClienteLabel.Name = "ClaveClienteLabel"
        Me.ClaveClienteLabel.Size = New System.Drawing.Size(153, 13)
        Me.ClaveClienteLabel.TabIndex = 0
        Me.ClaveClienteLabel.Text = "Clave de Cliente PEMEX (SIIC)"
        '
        'TabPage3
        '
        Me.TabPage3.AutoScroll = True
        Me.TabPage3.Controls.Add(Me.Button4)
        Me.TabPage3.Controls.Add(TotalRecepcionesLabel)
        Me.TabPage3.Controls.Add(Me.TotalRecepcionesTextBox)
        Me.TabPage3.Controls.Add(FechaLlegadaLabel)
        Me.TabPage3.Controls.Add(Me.FechaLlegadaDateTimePicker)
        Me.TabPage3.Controls.Add(TemperaturaLabel)
        Me.TabPage3.Controls.Add(Me.TemperaturaTextBox)
        Me.TabPage3.Controls.Add(VolumenFinalLabel)
        Me.TabPage3.Controls.Add(Me.VolumenFinalTextBox)
        Me.TabPage3.Controls.Add(VolumenInicialLabel)
        Me.TabPage3.Controls.Add(Me.VolumenInicialTextBox)
        Me.TabPage3.Controls.Add(ClaveProductoLabel)
        Me.TabPage3.Controls.Add(Me.ClaveProductoTextBox)
        Me.TabPage3.Controls.Add(NoTanqueLabel1)
        Me.TabPage3.Controls.Add(Me.NoTanqueTextBox)
        Me.TabPage3.Controls.Add(Me.InsertDescargaButton)
        Me.TabPage3.Controls.Add(Me.DepArchivosButton)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(569, 283)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Descargas Manuales"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(475, 247)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(72, 26)
        Me.Button4.TabIndex = 15
        Me.Button4.Text = "...."
        Me.Button4.UseVisualStyleBackColor = True
        '
        'TotalRecepcionesTextBox
        '
        Me.TotalRecepcionesTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RecepcionEnTanqueBindingSource, "TotalRecepciones", True))
        Me.TotalRecepcionesTextBox.Location = New System.Drawing.Point(121, 99)
        Me.TotalRecepcionesTextBox.Name = "TotalRecepcionesTextBox"
        Me.TotalRecepcionesTextBox.Size = New System.Drawing.Size(100, 20)
        Me.TotalRecepcionesTextBox.TabIndex = 7
        '
        'RecepcionEnTanqueBindingSource
        '
        Me.RecepcionEnTanqueBindingSource.DataMember = "RecepcionEnTanque"
        Me.RecepcionEnTanqueBindingSource.DataSource = Me.PS2DataSet
        '
        'FechaLlegadaDateTimePicker
        '
        Me.FechaLlegadaDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.RecepcionEnTanqueBindingSource, "FechaLlegada", True))
        Me.FechaLlegadaDateTimePicker.Location = New System.Drawing.Point(347, 20)
        Me.FechaLlegadaDateTimePicker.Name = "FechaLlegadaDateTimePicker"
        Me.FechaLlegadaDateTimePicker.Size = New System.Drawing.Size(200, 20)
        Me.FechaLlegadaDateTimePicker.TabIndex = 2
        '
        'TemperaturaTextBox
        '
        Me.TemperaturaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RecepcionEnTanqueBindingSource, "Temperatura", True))
        Me.TemperaturaTextBox.Location = New System.Drawing.Point(121, 73)
        Me.TemperaturaTextBox.Name = "TemperaturaTextBox"
        Me.TemperaturaTextBox.Size = New System.Drawing.Size(100, 20)
        Me.TemperaturaTextBox.TabIndex = 5
        '
        'VolumenFinalTextBox
        '
        Me.VolumenFinalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RecepcionEnTanqueBindingSource, "VolumenFinal", True))
        Me.VolumenFinalTextBox.Location = New System.Drawing.Point(347, 73)
        Me.VolumenFinalTextBox.Name = "VolumenFinalTextBox"
        Me.VolumenFinalTextBox.Size = New System.Drawing.Size(144, 20)
        Me.VolumenFinalTextBox.TabIndex = 6
        '
        'VolumenInicialTextBox
        '
        Me.VolumenInicialTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RecepcionEnTanqueBindingSource, "VolumenInicial", True))
        Me.VolumenInicialTextBox.Location = New System.Drawing.Point(347, 47)
        Me.VolumenInicialTextBox.Name = "VolumenInicialTextBox"
        Me.VolumenInicialTextBox.Size = New System.Drawing.Size(144, 20)
        Me.VolumenInicialTextBox.TabIndex = 4
        '
        'ClaveProductoTextBox
        '
        Me.ClaveProductoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RecepcionEnTanqueBindingSource, "ClaveProducto", True))
        Me.ClaveProductoTextBox.Location = New System.Drawing.Point(121, 47)
        Me.ClaveProductoTextBox.Name = "ClaveProductoTextBox"
        Me.ClaveProductoTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ClaveProductoTextBox.TabIndex = 3
        '
        'NoTanqueTextBox
        '
        Me.NoTanqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RecepcionEnTanqueBindingSource, "NoTanque", True))
        Me.NoTanqueTextBox.Location = New System.Drawing.Point(121, 21)
        Me.NoTanqueTextBox.Name = "NoTanqueTextBox"
        Me.NoTanqueTextBox.Size = New System.Drawing.Size(100, 20)
        Me.NoTanqueTextBox.TabIndex = 1
        '
        'InsertDescargaButton
        '
        Me.InsertDescargaButton.Location = New System.Drawing.Point(347, 99)
        Me.InsertDescargaButton.Name = "InsertDescargaButton"
        Me.InsertDescargaButton.Size = New System.Drawing.Size(144, 26)
        Me.InsertDescargaButton.TabIndex = 10
        Me.InsertDescargaButton.Text = "Insertar Descarga"
        Me.InsertDescargaButton.UseVisualStyleBackColor = True
        '
        'DepArchivosButton
        '
        Me.DepArchivosButton.Location = New System.Drawing.Point(12, 247)
        Me.DepArchivosButton.Name = "DepArchivosButton"
        Me.DepArchivosButton.Size = New System.Drawing.Size(114, 26)
        Me.DepArchivosButton.TabIndex = 11
        Me.DepArchivosButton.Text = "Depurar Archivos"
        Me.DepArchivosButton.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.chkBoxActualizarIEPS)
        Me.TabPage4.Controls.Add(Me.chBoxChecarArchivos)
        Me.TabPage4.Controls.Add(Me.Label3)
        Me.TabPage4.Controls.Add(Me.txtSegundos)
        Me.TabPage4.Controls.Add(Me.CheckBoxE)
        Me.TabPage4.Controls.Add(Me.BuscarDescargas)
        Me.TabPage4.Controls.Add(Me.ChecadorEnvios)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(569, 283)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "SISVOL"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'chBoxChecarArchivos
        '
        Me.chBoxChecarArchivos.AutoSize = True
        Me.chBoxChecarArchivos.Location = New System.Drawing.Point(43, 124)
        Me.chBoxChecarArchivos.Name = "chBoxChecarArchivos"
        Me.chBoxChecarArchivos.Size = New System.Drawing.Size(222, 17)
        Me.chBoxChecarArchivos.TabIndex = 10
        Me.chBoxChecarArchivos.Text = "Activar Checador de Archivos Generados"
        Me.chBoxChecarArchivos.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(267, 93)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(58, 13)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "Segundos:"
        '
        'txtSegundos
        '
        Me.txtSegundos.Location = New System.Drawing.Point(331, 90)
        Me.txtSegundos.Name = "txtSegundos"
        Me.txtSegundos.Size = New System.Drawing.Size(33, 20)
        Me.txtSegundos.TabIndex = 8
        Me.txtSegundos.Text = "1"
        '
        'CheckBoxE
        '
        Me.CheckBoxE.AutoSize = True
        Me.CheckBoxE.Location = New System.Drawing.Point(43, 92)
        Me.CheckBoxE.Name = "CheckBoxE"
        Me.CheckBoxE.Size = New System.Drawing.Size(206, 17)
        Me.CheckBoxE.TabIndex = 7
        Me.CheckBoxE.Text = "Activar Archivos con Error en Bitacora"
        Me.CheckBoxE.UseVisualStyleBackColor = True
        '
        'BuscarDescargas
        '
        Me.BuscarDescargas.AutoSize = True
        Me.BuscarDescargas.Location = New System.Drawing.Point(43, 60)
        Me.BuscarDescargas.Name = "BuscarDescargas"
        Me.BuscarDescargas.Size = New System.Drawing.Size(176, 17)
        Me.BuscarDescargas.TabIndex = 1
        Me.BuscarDescargas.Text = "Activar Buscador de Descargas"
        Me.BuscarDescargas.UseVisualStyleBackColor = True
        '
        'ChecadorEnvios
        '
        Me.ChecadorEnvios.AutoSize = True
        Me.ChecadorEnvios.Location = New System.Drawing.Point(43, 26)
        Me.ChecadorEnvios.Name = "ChecadorEnvios"
        Me.ChecadorEnvios.Size = New System.Drawing.Size(158, 17)
        Me.ChecadorEnvios.TabIndex = 0
        Me.ChecadorEnvios.Text = "Activar Checador de Envios"
        Me.ChecadorEnvios.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(200, 100)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(3, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(200, 100)
        Me.TableLayoutPanel2.TabIndex = 0
        '
        'Button1
        '
        Me.Button1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button1.Location = New System.Drawing.Point(3, 3)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(67, 23)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "OK"
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel3.ColumnCount = 2
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(200, 100)
        Me.TableLayoutPanel3.TabIndex = 0
        '
        'Button2
        '
        Me.Button2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button2.Location = New System.Drawing.Point(3, 3)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(67, 23)
        Me.Button2.TabIndex = 0
        Me.Button2.Text = "OK"
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel4.ColumnCount = 2
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 1
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(200, 100)
        Me.TableLayoutPanel4.TabIndex = 0
        '
        'Button3
        '
        Me.Button3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button3.Location = New System.Drawing.Point(3, 3)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(67, 23)
        Me.Button3.TabIndex = 0
        Me.Button3.Text = "OK"
        '
        'OKButton
        '
        Me.OKButton.BackColor = System.Drawing.SystemColors.Control
        Me.OKButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.OKButton.Location = New System.Drawing.Point(432, 354)
        Me.OKButton.Name = "OKButton"
        Me.OKButton.Size = New System.Drawing.Size(75, 27)
        Me.OKButton.TabIndex = 5
        Me.OKButton.Text = "Aceptar"
        Me.OKButton.UseVisualStyleBackColor = False
        '
        'CancelarButton
        '
        Me.CancelarButton.BackColor = System.Drawing.SystemColors.Control
        Me.CancelarButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CancelarButton.Location = New System.Drawing.Point(513, 354)
        Me.CancelarButton.Name = "CancelarButton"
        Me.CancelarButton.Size = New System.Drawing.Size(75, 27)
        Me.CancelarButton.TabIndex = 5
        Me.CancelarButton.Text = "Cancelar"
        Me.CancelarButton.UseVisualStyleBackColor = False
        '
        'PasswdTextBox
        '
        Me.PasswdTextBox.BackColor = System.Drawing.Color.Ivory
        Me.PasswdTextBox.Location = New System.Drawing.Point(12, 354)
        Me.PasswdTextBox.Name = "PasswdTextBox"
        Me.PasswdTextBox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(9679)
        Me.PasswdTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PasswdTextBox.TabIndex = 6
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'VolOpcionesTableAdapter
        '
        Me.VolOpcionesTableAdapter.ClearBeforeFill = True
        '
        'RecepcionEnTanqueTableAdapter
        '
        Me.RecepcionEnTanqueTableAdapter.ClearBeforeFill = True
        '
        'chkBoxActualizarIEPS
        '
        Me.chkBoxActualizarIEPS.AutoSize = True
        Me.chkBoxActualizarIEPS.Location = New System.Drawing.Point(43, 154)
        Me.chkBoxActualizarIEPS.Name = "chkBoxActualizarIEPS"
        Me.chkBoxActualizarIEPS.Size = New System.Drawing.Size(167, 17)
        Me.chkBoxActualizarIEPS.TabIndex = 11
        Me.chkBoxActualizarIEPS.Text = "Activar Actualizacion de IEPS"
        Me.chkBoxActualizarIEPS.UseVisualStyleBackColor = True
        '
        'Configuracion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.fondoChido
        Me.ClientSize = New System.Drawing.Size(600, 389)
        Me.Controls.Add(Me.PasswdTextBox)
        Me.Controls.Add(Me.CancelarButton)
        Me.Controls.Add(Me.OKButton)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "Configuracion"
        Me.Text = "Configuración"
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        Me.Controls.SetChildIndex(Me.OKButton, 0)
        Me.Controls.SetChildIndex(Me.CancelarButton, 0)
        Me.Controls.SetChildIndex(Me.PasswdTextBox, 0)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.PuertoGroupBox.ResumeLayout(False)
        Me.PuertoGroupBox.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.BriromexPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PEMEXPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VolOpcionesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PS2DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.RecepcionEnTanqueBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents EecoCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents PuertoGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents PortNameComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents BaudRateLabel As System.Windows.Forms.Label
    Friend WithEvents PortNameLabel As System.Windows.Forms.Label
    Friend WithEvents DataBitsLabel As System.Windows.Forms.Label
    Friend WithEvents StopBitsComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents BaudRateComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents StopBitsLabel As System.Windows.Forms.Label
    Friend WithEvents DataBitsComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ParityComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ParityLabel As System.Windows.Forms.Label
    Friend WithEvents VeederRootCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents RedCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ActivarEnvioCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents OKButton As System.Windows.Forms.Button
    Friend WithEvents CancelarButton As System.Windows.Forms.Button
    Friend WithEvents ClavePortalTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PasswordTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ClaveClienteTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PasswordLabel As System.Windows.Forms.Label
    Friend WithEvents ClavePortalLabel As System.Windows.Forms.Label
    Friend WithEvents ClaveClienteLabel As System.Windows.Forms.Label
    Friend WithEvents OpenFolderButton As System.Windows.Forms.Button
    Friend WithEvents txtRutaCER As System.Windows.Forms.TextBox
    Friend WithEvents RutaGPGLabel As System.Windows.Forms.Label
    Friend WithEvents PEMEXPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents BriromexPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents PS2DataSet As PS2DataSet
    Friend WithEvents VolOpcionesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VolOpcionesTableAdapter As EvdaRa.PS2DataSetTableAdapters.volOpcionesTableAdapter
    Friend WithEvents PasswdTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents DepArchivosButton As System.Windows.Forms.Button
    Friend WithEvents RecepcionEnTanqueBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RecepcionEnTanqueTableAdapter As EvdaRa.PS2DataSetTableAdapters.RecepcionEnTanqueTableAdapter
    Friend WithEvents FechaLlegadaDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents TemperaturaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VolumenFinalTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VolumenInicialTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ClaveProductoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NoTanqueTextBox As System.Windows.Forms.TextBox
    Friend WithEvents InsertDescargaButton As System.Windows.Forms.Button
    Friend WithEvents TotalRecepcionesTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents BuscarDescargas As System.Windows.Forms.CheckBox
    Friend WithEvents ChecadorEnvios As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxE As System.Windows.Forms.CheckBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents txtRutaKEY As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtClavePrivada As System.Windows.Forms.TextBox
    Friend WithEvents btnActualizar As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtSegundos As System.Windows.Forms.TextBox
    Friend WithEvents ProgressBarUpdate As System.Windows.Forms.ProgressBar
    Friend WithEvents chBoxChecarArchivos As System.Windows.Forms.CheckBox
    Friend WithEvents chkBoxActualizarIEPS As System.Windows.Forms.CheckBox
End Class
