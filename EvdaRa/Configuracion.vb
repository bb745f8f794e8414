Imports System.IO.Ports
Imports PS3.CVEnvio
Imports Utilities
Imports System.Net


''' <summary>
''' Settings dialog for the serial port, the tank protocol, the portal credentials and several
''' feature flags. Flags and credentials live in a registry key reached through `reg`. Port and
''' protocol settings live in the first row of the volOpciones table, loaded over ODBC. Nothing
''' reaches the database until OK succeeds.
''' </summary>
Public Class Configuracion
    Inherits PS2Dialog.PS3SmallFormDialog


    ''' <summary>
    ''' Reconfigured from the combo boxes by BindPortConfig; GetPort hands this same instance to
    ''' callers.
    ''' </summary>
    Public serial As System.IO.Ports.SerialPort

    ''' <summary>
    ''' Wrapper over the settings key; the flag keys here use the string "Si" for on and an empty
    ''' string for off.
    ''' </summary>
    Private reg As Registry


    ''' <summary>
    ''' `reg` must exist before LoadConfig runs. If volOpciones is empty, LoadConfig opens this
    ''' dialog modally from inside the constructor.
    ''' </summary>
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        reg = New Registry("Software\VB and VBA Program Settings\PS2\Ini")
        serial = New SerialPort()
        LoadConfig()

    End Sub
    ''' <summary>
    ''' Syncs the check boxes and text boxes with the registry, creating any flag key that is
    ''' missing as an empty value. It then returns whatever LoadPortConfig returns. It runs twice:
    ''' once from the constructor and again from the Load event.
    ''' </summary>
    Private Function LoadConfig() As Boolean

        ' These are read before any missing key is created, but each is only dereferenced in an
        ' Else branch where the key already exists.
        Dim validarR As Object = reg.GetKeyValue("buscardescargas")
        Dim checarenv As Object = reg.GetKeyValue("checarEnvios")
        Dim aerror As Object = reg.GetKeyValue("aerror")

        Dim registro = reg.GetKeyValue("enviararchivos")


        ' A missing "enviararchivos" key marks a first run, so the credential keys get seeded
        ' before they are read below.
        If registro Is Nothing Then
            CrearRegistros()
        End If

        Dim b As Boolean
        ' TryParse accepts "True" or "False" without regard to case, so the "False" seeded by
        ' CrearRegistros unchecks the box. Any value that fails to parse also unchecks it.
        Dim status = Boolean.TryParse(reg.GetKeyValue("enviararchivos"), b)
        If status Then
            Me.ActivarEnvioCheckBox.Checked = b
        Else
            Me.ActivarEnvioCheckBox.Checked = False
        End If


        'PROPIEDADES DE GENERACION DE ARCHIVOS


        Me.ClavePortalTextBox.Text = reg.GetKeyValue("usuarioweb")
        Me.PasswordTextBox.Text = reg.GetKeyValue("pswwd")
        Me.txtRutaCER.Text = reg.GetKeyValue("rutaCER")
        Me.txtRutaKEY.Text = reg.GetKeyValue("rutaKEY")
        Me.txtClavePrivada.Text = reg.GetKeyValue("ClavePrivada")


        ' A missing key is created empty and the box keeps its designer state. Only the exact text
        ' "Si" checks it.
        If (reg.GetKeyValue("checarEnvios")) Is Nothing Then
            reg.SetKeyValue("checarEnvios", "")
        Else

            If checarenv.ToString = "Si" Then
                ChecadorEnvios.Checked = True

            Else
                ChecadorEnvios.Checked = False
            End If
        End If


        If (reg.GetKeyValue("buscardescargas")) Is Nothing Then
            reg.SetKeyValue("buscardescargas", "")
        Else

            If validarR.ToString = "Si" Then
                BuscarDescargas.Checked = True

            Else
                BuscarDescargas.Checked = False
            End If
        End If

        ' "aerror" holds the seconds text from txtSegundos. Any non-empty value enables the option
        ' and restores that text.
        If (reg.GetKeyValue("aerror")) Is Nothing Then
            reg.SetKeyValue("aerror", "")
        Else

            If aerror.ToString <> "" Then
                CheckBoxE.Checked = True
                txtSegundos.Text = reg.GetKeyValue("aerror")


            Else
                CheckBoxE.Checked = False

            End If
        End If

        ' Only the presence of these values matters, not their content. Setting Checked here can
        ' fire the handlers below, which write or delete the same value.
        If (reg.GetKeyValue("timercheck")) Is Nothing Then chBoxChecarArchivos.Checked = False Else chBoxChecarArchivos.Checked = True

        If (reg.GetKeyValue("actualizarieps")) Is Nothing Then chkBoxActualizarIEPS.Checked = False Else chkBoxActualizarIEPS.Checked = True


        Return LoadPortConfig()

    End Function
    ''' <summary>
    ''' Fills the port combo lists, loads the first volOpciones row and shows its values. Any
    ''' exception is written to the event log and the method returns False.
    ''' </summary>
    Private Function LoadPortConfig() As Boolean

        Try


            Dim newReg As Boolean = False

            InitControls()

            ' Turning constraint checking off keeps Fill from failing on rows that break the
            ' dataset's keys or relations.
            PS2DataSet.EnforceConstraints = False

            ' A new connection is built from the stored connection string on every load.
            VolOpcionesTableAdapter.Connection = New Odbc.OdbcConnection(My.Settings.PS2ConnectionString)

            Me.VolOpcionesTableAdapter.Fill(Me.PS2DataSet.volOpciones)

            '------------------------------------------------------
            Dim config As PS2DataSet.volOpcionesRow

            Dim tanquesRed As String

            ' With no stored row, a default row is added only in memory. It reaches the database
            ' once SaveDBConfig calls Update.
            If PS2DataSet.volOpciones.Rows.Count = 0 Then

                Dim row As PS2DataSet.volOpcionesRow = PS2DataSet.volOpciones.NewRow()

                row.Estacion = 0

                row.AceptaRed = False

                row.horaBase = Date.Now

                row.RutaReportes = ""

                row.Puerto = 1

                row.Velocidad = 9600

                row.Paridad = "o"

                row.BitDatos = 8

                row.BitParada = 1

                ' -1 matches no protocol case, so the load below falls back to checking
                ' VeederRootCheckBox.
                row.protocolo = -1

                row.ClavePEMEX = "00000"

                Me.PS2DataSet.volOpciones.Rows.Add(row)

                newReg = True
            End If

            ' Only the first row is used; any other rows are ignored.
            config = PS2DataSet.volOpciones(0)

            ClaveClienteTextBox.Text = config.ClavePEMEX

            ' SaveConfig writes "SI" here only when the network protocol is chosen and clears it
            ' otherwise.
            tanquesRed = reg.GetKeyValue("TanquesRed")

            ' protocolo 0, 1 and 2 map to VeederRoot, Eeco and Red, and any other value checks
            ' VeederRoot. Checking a box fires its handler, which unchecks the other two.
            If tanquesRed = "" Then
                If config.protocolo = 0 Then
                    VeederRootCheckBox.Checked = True
                ElseIf config.protocolo = 1 Then
                    EecoCheckBox.Checked = True
                ElseIf config.protocolo = 2 Then
                    RedCheckBox.Checked = True
                Else
                    VeederRootCheckBox.Checked = True
                End If

            Else


                ' When TanquesRed is non-empty, the three lines after this block leave only
                ' RedCheckBox checked, whatever protocolo holds.
                If config.protocolo = 0 Then
                    VeederRootCheckBox.Checked = True
                ElseIf config.protocolo = 1 Then
                    EecoCheckBox.Checked = True
                ElseIf config.protocolo = 2 Then
                    RedCheckBox.Checked = True
                End If
                VeederRootCheckBox.Checked = False
                EecoCheckBox.Checked = False
                RedCheckBox.Checked = True
            End If


            ' Puerto holds the port number, for example 1 gives "COM1", the inverse of the
            ' Substring(3) in SaveConfig.
            Me.PortNameComboBox.Text = "COM" & Int32.Parse(Val(config.Puerto)).ToString()
            Me.BaudRateComboBox.Text = config.Velocidad
            Me.DataBitsComboBox.Text = config.BitDatos

            ' These codes equal the StopBits numeric values (None 0, One 1, Two 2, OnePointFive
            ' 3). Any other stored number leaves the combo unchanged.
            Select Case config.BitParada
                Case 0
                    StopBitsComboBox.SelectedValue = StopBits.None
                Case 1
                    StopBitsComboBox.SelectedValue = StopBits.One
                Case 3
                    StopBitsComboBox.SelectedValue = StopBits.OnePointFive
                Case 2
                    StopBitsComboBox.SelectedValue = StopBits.Two
            End Select

            ' Paridad stores the enum name shown in the combo, for example "Odd". It is trimmed so
            ' that padding from the column does not stop Text from matching a display key.
            Me.ParityComboBox.Text = config.Paridad.Trim
            Me.serial.Parity = Me.ParityComboBox.SelectedValue


            ' A freshly created default row makes the user confirm the settings right away.
            ' Exceptions from showing the dialog are swallowed.
            If newReg Then
                Try

                    Me.ShowDialog()

                Catch ex As Exception

                End Try
            End If

        Catch ex As Exception

            ErrorHandler.WriteEventLog(ex.ToString, EventLogEntryType.Error)

            Return False
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Resets baud rate and data bits to 9600 and 8 and lists the port names present on the
    ''' machine. It also binds the parity and stop-bit combos, so the stored values loaded
    ''' afterwards override these defaults.
    ''' </summary>
    Public Sub InitControls()

        BaudRateComboBox.Text = "9600"

        DataBitsComboBox.Text = "8"

        PortNameComboBox.Items.Clear()

        Dim PariyDictionary As New Dictionary(Of String, Parity)()

        For Each s As String In SerialPort.GetPortNames()
            PortNameComboBox.Items.Add(s)
        Next

        ' Through the BindingSource each KeyValuePair becomes an item, so the combo shows the enum
        ' name and SelectedValue yields the Parity value.
        For Each s As String In System.Enum.GetNames(GetType(Parity))
            PariyDictionary.Add(s, System.Enum.Parse(GetType(Parity), s))
        Next

        Me.ParityComboBox.DataSource = New BindingSource(PariyDictionary, Nothing)
        Me.ParityComboBox.DisplayMember = "Key"
        Me.ParityComboBox.ValueMember = "Value"

        ' Keyed by the enum itself, so the displayed Key is also the enum name.
        Dim StopBitsDictionary As New Dictionary(Of StopBits, StopBits)()

        For Each s As String In System.Enum.GetNames(GetType(StopBits))
            StopBitsDictionary.Add(System.Enum.Parse(GetType(StopBits), s), System.Enum.Parse(GetType(StopBits), s))
        Next

        Me.StopBitsComboBox.DataSource = New BindingSource(StopBitsDictionary, Nothing)
        Me.StopBitsComboBox.DisplayMember = "Key"
        Me.StopBitsComboBox.ValueMember = "Value"

    End Sub

    ''' <summary>
    ''' Applies the current combo values before returning, so callers get the port as the form shows
    ''' it.
    ''' </summary>
    Public Function GetPort() As System.IO.Ports.SerialPort
        BindPortConfig()
        Return serial
    End Function

    ''' <summary>
    ''' Pushes the combo values into `serial` only when TanquesRed is empty; in network mode the
    ''' port is left as it is. An open port is closed, reconfigured, reopened and logged. A closed
    ''' port additionally gets RTS, DTR and XOnXOff handshaking. Any exception is shown and returns
    ''' False, which stops the OK handler.
    ''' </summary>
    Private Function BindPortConfig() As Boolean

        Try


            If reg.GetKeyValue("TanquesRed") = "" Then

                If serial.IsOpen Then
                    serial.Close()

                    ' Val reads leading digits, so "9600" gives 9600 and empty text gives 0.
                    ' SerialPort rejects 0 with an exception, which lands in the Catch.
                    serial.BaudRate = Val(BaudRateComboBox.Text)
                    serial.DataBits = Val(DataBitsComboBox.Text)
                    serial.Parity = ParityComboBox.SelectedValue
                    ' SerialPort refuses a new PortName while open, hence the Close above.
                    serial.PortName = PortNameComboBox.Text
                    serial.StopBits = StopBitsComboBox.SelectedValue
                    serial.Encoding = New System.Text.UTF8Encoding()


                    serial.Open()

                    ErrorHandler.WriteEventLog("Changing port settings: " & serial.PortName & "," & serial.BaudRate & "," & serial.DataBits & "," & serial.Parity & "," & serial.StopBits & ". Open: " & serial.IsOpen, EventLogEntryType.Information)

                Else
                    'Ideal('global' settings)
                    serial.BaudRate = Val(BaudRateComboBox.Text)

                    serial.DataBits = Val(DataBitsComboBox.Text)
                    'End Ideal

                    serial.Parity = ParityComboBox.SelectedValue

                    serial.PortName = PortNameComboBox.Text

                    serial.StopBits = StopBitsComboBox.SelectedValue
                    serial.RtsEnable = True
                    serial.DtrEnable = True
                    serial.Handshake = Handshake.XOnXOff
                    serial.RtsEnable = True
                End If
            End If
            Return True

        Catch ex As Exception

            MsgBox(ex.ToString, MsgBoxStyle.Critical)

            Return False
        End Try

    End Function
    ''' <summary>
    ''' Writes credentials and the protocol marker to the registry immediately and edits the first
    ''' volOpciones row in memory; the database write belongs to SaveDBConfig. On an exception it
    ''' returns False, but registry writes made before the failure stay.
    ''' </summary>
    Private Function SaveConfig() As Boolean
        Try

            reg.SetKeyValue("enviararchivos", ActivarEnvioCheckBox.Checked)
            reg.SetKeyValue("usuarioweb", ClavePortalTextBox.Text)
            reg.SetKeyValue("pswwd", PasswordTextBox.Text)
            reg.SetKeyValue("rutaCER", txtRutaCER.Text)
            reg.SetKeyValue("rutaKEY", txtRutaKEY.Text)
            reg.SetKeyValue("ClavePrivada", txtClavePrivada.Text)

            ' Cleared first so that "SI" is present only when the Red branch below runs.
            reg.SetKeyValue("TanquesRed", "")


            Dim config As PS2DataSet.volOpcionesRow

            config = PS2DataSet.volOpciones(0)


            ' PadLeft turns "12345" into "0000012345" for the row, while the registry keeps the
            ' text as typed.
            config.ClavePEMEX = ClaveClienteTextBox.Text.PadLeft(10, "0")
            reg.SetKeyValue("clavepemex", ClaveClienteTextBox.Text)

            If VeederRootCheckBox.Checked Then
                config.protocolo = 0
            ElseIf EecoCheckBox.Checked Then
                config.protocolo = 1
            ElseIf RedCheckBox.Checked Then
                ' The network choice is recorded only in the registry; the row's protocolo keeps
                ' its previous value.
                reg.SetKeyValue("TanquesRed", "SI")
            Else
                config.protocolo = -1
            End If


            ' Drops the "COM" prefix, so "COM4" stores "4". Text shorter than three characters
            ' throws and returns False.
            config.Puerto = PortNameComboBox.Text.Substring(3)
            config.Velocidad = BaudRateComboBox.Text
            config.BitDatos = DataBitsComboBox.Text

            ' Inverse of the load mapping, using the same codes.
            Select Case StopBitsComboBox.SelectedValue
                Case StopBits.None
                    config.BitParada = 0
                Case StopBits.One
                    config.BitParada = 1
                Case StopBits.OnePointFive
                    config.BitParada = 3
                Case StopBits.Two
                    config.BitParada = 2
            End Select
            config.Paridad = ParityComboBox.Text

            Return True
        Catch ex As Exception
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Seeds the credential keys as empty and the send flag as "False", which LoadConfig reads back
    ''' as unchecked.
    ''' </summary>
    Sub CrearRegistros()

        reg.SetKeyValue("usuarioweb", "")
        reg.SetKeyValue("pswwd", "")
        reg.SetKeyValue("rutaCER", "")
        reg.SetKeyValue("rutaKEY", "")
        reg.SetKeyValue("ClavePrivada", "")
        reg.SetKeyValue("enviararchivos", "False")


    End Sub


    ''' <summary>
    ''' The order matters. SaveConfig edits the row, Validate commits the focused control's value,
    ''' and EndEdit pushes the pending binding edit into the table. Update then writes the table;
    ''' without EndEdit the last edit would be missed.
    ''' </summary>
    Private Function SaveDBConfig() As Boolean
        Try

            If Not SaveConfig() Then Return False

            Validate()

            Me.VolOpcionesBindingSource.EndEdit()

            Me.VolOpcionesTableAdapter.Update(PS2DataSet.volOpciones)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            Return False
        End Try


        Return True

    End Function
    Sub ChecaActualizacion()

    End Sub

#Region "Manejador de eventos"

    ''' <summary>
    ''' Returns the stored "usuarioweb" value, the same key ClavePortalTextBox is loaded from and
    ''' saved to.
    ''' </summary>
    Public Function GetPassword() As String
        Return reg.GetKeyValue("usuarioweb").ToString()
    End Function

    ''' <summary>
    ''' Applies the port settings, validates the certificates unless the network protocol is chosen,
    ''' then saves and closes with OK. A certificate failure returns before estadoCheck. A port
    ''' failure, a save failure or a logged exception still reaches estadoCheck.
    ''' </summary>
    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        Try

            If BindPortConfig() Then
                Try

                    ' Exit Try skips certificate validation and goes straight to SaveDBConfig.
                    If RedCheckBox.Checked Then
                        Exit Try
                    End If

                    Try
                        ' Any exception thrown here is reported and aborts OK without saving.
                        PS3.CVEnvio.Utilerias.ValidaCertificados(txtRutaCER.Text, txtRutaKEY.Text, txtClavePrivada.Text, ClaveClienteTextBox.Text, ClavePortalTextBox.Text, "")
                    Catch ex As Exception
                        MsgBox("Ocurrio un error al validar los certificados : " & ex.Message, MsgBoxStyle.Critical)
                        Return
                    End Try


                Catch ex As Exception
                    MsgBox("No son validos los certificados verifique la clave y/o los archivos. Mensaje de error " & ex.ToString)
                    Return
                End Try
                If SaveDBConfig() Then
                    Me.DialogResult = DialogResult.OK
                    Me.Close()
                End If
            End If
        Catch ex As Exception
            ErrorHandler.WriteEventLog(ex.ToString, EventLogEntryType.Error)

        End Try

        ' Writes the three flag check boxes to the registry on every path that did not return
        ' early, even after the dialog has closed.
        estadoCheck()

    End Sub

    ''' <summary>
    ''' Nothing is saved here, but the two check boxes with registry handlers have already written
    ''' their values.
    ''' </summary>
    Private Sub CancelButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelarButton.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' The picker opens on the current certificate path and only replaces it when the user
    ''' confirms.
    ''' </summary>
    Private Sub OpenFolderButton_Click(sender As Object, e As System.EventArgs) Handles OpenFolderButton.Click

        Me.OpenFileDialog1.FileName = txtRutaCER.Text

        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            txtRutaCER.Text = OpenFileDialog1.FileName
        End If

    End Sub

    ''' <summary>
    ''' The three protocol boxes behave as one choice. Checking one unchecks the other two, whose
    ''' handlers then only swap in their gray image.
    ''' </summary>
    Private Sub VeederRootCheckBox_CheckedChanged(sender As Object, e As System.EventArgs) Handles VeederRootCheckBox.CheckedChanged
        If VeederRootCheckBox.Checked Then
            VeederRootCheckBox.BackgroundImage = GUI.Resources.GetResource("veeder_root")
            EecoCheckBox.Checked = Not sender.Checked
            RedCheckBox.Checked = Not sender.Checked

        Else
            VeederRootCheckBox.BackgroundImage = GUI.Resources.GetResource("veeder_root_gray")
        End If
    End Sub

    ''' <summary>
    ''' Same exclusive pattern as the VeederRoot handler.
    ''' </summary>
    Private Sub EecoCheckBox_CheckedChanged(sender As Object, e As System.EventArgs) Handles EecoCheckBox.CheckedChanged
        If EecoCheckBox.Checked Then
            EecoCheckBox.BackgroundImage = GUI.Resources.GetResource("eecosystem")
            RedCheckBox.Checked = Not sender.Checked
            VeederRootCheckBox.Checked = Not sender.Checked
        Else
            EecoCheckBox.BackgroundImage = GUI.Resources.GetResource("eecosystem_gray")
        End If
    End Sub

    ''' <summary>
    ''' Same exclusive pattern; SaveConfig reads this box to set TanquesRed.
    ''' </summary>
    Private Sub RedCheckBox_CheckedChanged(sender As Object, e As System.EventArgs) Handles RedCheckBox.CheckedChanged
        If RedCheckBox.Checked Then
            RedCheckBox.BackgroundImage = GUI.Resources.GetResource("protocolo_red")
            VeederRootCheckBox.Checked = Not sender.Checked
            EecoCheckBox.Checked = Not sender.Checked
        Else
            RedCheckBox.BackgroundImage = GUI.Resources.GetResource("protocolo_red_gray")
        End If
    End Sub

    Private Sub ActivarEnvioCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ActivarEnvioCheckBox.CheckedChanged
    End Sub

    ''' <summary>
    ''' Reloads settings and hides tabs 3 and 4. Clearing PasswdTextBox raises TextChanged, which
    ''' keeps both tabs removed until a matching entry is typed.
    ''' </summary>
    Private Sub Configuracion_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Visible = False
        LoadConfig()
        ClavePortalTextBox.Text = GetPassword()
        TabControl1.TabPages.Remove(TabPage3)
        TabControl1.TabPages.Remove(TabPage4)
        PasswdTextBox.Text = ""
    End Sub

    ''' <summary>
    ''' On every keystroke the text is hashed with SHA1 and compared with fixed hex digests. A match
    ''' adds the matching tab, and tab 3 also starts a new reception row; a mismatch removes the tab
    ''' again.
    ''' </summary>
    Private Sub PasswdTextBox_TextChanged(sender As Object, e As System.EventArgs) Handles PasswdTextBox.TextChanged

        Dim validarR As Object = reg.GetKeyValue("buscardescargas")
        Dim checarenv As Object = reg.GetKeyValue("checarEnvios")

        If SHA1Class.HashString(PasswdTextBox.Text) = "F98C907C2001432E0206FAB5B6757E5412F13FD7" Then
            TabControl1.TabPages.Add(TabPage3)
            AddNewRow()
        Else
            TabControl1.TabPages.Remove(TabPage3)
        End If

        If SHA1Class.HashString(PasswdTextBox.Text.ToString) = "ADB4B730CCCCBD5C45EB514FADF71A02902BA033" Then
            TabControl1.TabPages.Add(TabPage4)
            ' Uses the values read at the top of this handler, restating the same "Si" rule as
            ' LoadConfig.
            If checarenv.ToString = "Si" Then
                ChecadorEnvios.Checked = True

            Else
                ChecadorEnvios.Checked = False
            End If

            If validarR.ToString = "Si" Then
                BuscarDescargas.Checked = True

            Else
                BuscarDescargas.Checked = False
            End If

        Else
            TabControl1.TabPages.Remove(TabPage4)
        End If

    End Sub

    ''' <summary>
    ''' Opens CapturaDescargas modally with its controls enabled.
    ''' </summary>
    Private Sub DescManualButton_Click(sender As Object, e As EventArgs)
        Dim f As New CapturaDescargas
        f.EnableControls()
        f.ShowDialog()
    End Sub

    ''' <summary>
    ''' Fills the current reception row from the text boxes, saves the table and starts a fresh row.
    ''' Any exception is shown twice, first as the message and then in full, leaving the row
    ''' unsaved.
    ''' </summary>
    Private Sub InsertDescargaButton_Click(sender As Object, e As EventArgs) Handles InsertDescargaButton.Click
        Try
            Dim row As PS2DataSet.RecepcionEnTanqueRow = RecepcionEnTanqueBindingSource.Current.Row

            row.FechaLlegada = FechaLlegadaDateTimePicker.Value

            ' Received volume is final minus initial, for example 15000 - 3000 = 12000.
            row.VolumenRecepcion = Val(VolumenFinalTextBox.Text) - Val(VolumenInicialTextBox.Text)

            ' Val("3") gives 3, formatted as "03"; two-digit input stays as typed.
            row.NoTanque = String.Format("{0:00}", Val(NoTanqueTextBox.Text))

            row.VolumenInicial = VolumenInicialTextBox.Text

            row.VolumenFinal = VolumenFinalTextBox.Text

            row.Temperatura = TemperaturaTextBox.Text

            Dim foliounico As ULong = 1
            row.Importe = 0.0

            ' Manual entries always get folio 1 and an amount of zero.
            row.foliounico = foliounico

            Validate()

            Me.RecepcionEnTanqueBindingSource.EndEdit()

            ' Update sends every pending change in the table, not only this row.
            Me.RecepcionEnTanqueTableAdapter.Update(PS2DataSet.RecepcionEnTanque)

            MsgBox("La captura manual se realizo con éxito", MsgBoxStyle.Information)

            AddNewRow()


        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            MsgBox(ex.ToString, MsgBoxStyle.Critical)
            Return

        End Try
    End Sub

    ''' <summary>
    ''' Adds a row through the binding source and makes it current. It then clears the tank and
    ''' product boxes and fixes the amount at 0 and the folio at 1. The nullable columns are set to
    ''' null so nothing carries over from the previous entry.
    ''' </summary>
    Private Sub AddNewRow()

        Dim nueva As Object = Me.RecepcionEnTanqueBindingSource.AddNew()
        ' The date picker's binding needs a date in the new row: the one it shows.
        nueva.Row.FechaLlegada = FechaLlegadaDateTimePicker.Value
        ' Mono leaves the position on the row shown before; .NET moves it to the added row.
        Me.RecepcionEnTanqueBindingSource.Position = Me.RecepcionEnTanqueBindingSource.IndexOf(nueva)

        Dim row As PS2DataSet.RecepcionEnTanqueRow = RecepcionEnTanqueBindingSource.Current.Row

        Me.NoTanqueTextBox.Text = ""

        Me.ClaveProductoTextBox.Text = ""

        Dim foliounico As ULong = 1
        row.Importe = 0.0

        row.foliounico = foliounico

        row.SetRFCNull()
        row.SetClaveClienteNull()
        row.SetClaveProductoNull()
        row.SetTADNull()
        row.SetTipoDocumentoNull()
        row.SetNoTanqueNull()
        row.SetclaveVehiculoNull()
        row.SetTotalDocumentosNull()

        row.Importe = 0.0

        Me.NoTanqueTextBox.Focus()
    End Sub
    ''' <summary>
    ''' Puts the cursor in the tank number box whenever the manual capture tab is shown.
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl1.SelectedIndexChanged
        If TabControl1.SelectedTab Is TabPage3 Then
            NoTanqueTextBox.Focus()
        End If

    End Sub

    ''' <summary>
    ''' Deletes files older than three months from now; run on 10 June, the cutoff is 10 March. The
    ''' button and cursor are restored after both success and failure, because the Catch does not
    ''' rethrow.
    ''' </summary>
    Private Sub DepArchivosButton_Click(sender As Object, e As EventArgs) Handles DepArchivosButton.Click

        DepArchivosButton.Enabled = False
        Cursor = Cursors.WaitCursor

        Try

            Util.DeleteCVFilesOlderThan(Date.Now.AddMonths(-3))

            MsgBox("Depuración Finalizada", MsgBoxStyle.Information)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try

        DepArchivosButton.Enabled = True
        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Asks for a code and, only on an exact match, for a date. A parseable date is passed to
    ''' GeneraDiff; anything else shows an error.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Dim PassSecreto As String
        PassSecreto = InputBox("?")

        If PassSecreto = "9078" Then

            Dim fecha As String = InputBox("fecha")
            Dim d As DateTime
            If DateTime.TryParse(fecha, d) Then
                Dim c As New Controllers.ControlVolumetricoFactory
                c.GeneraDiff(d)
            Else
                MsgBox("no!", MsgBoxStyle.Critical)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Persists the flags in the "Si"/empty form that LoadConfig reads back. "aerror" stores the
    ''' seconds text only while CheckBoxE is checked.
    ''' </summary>
    Private Sub estadoCheck()

        If ChecadorEnvios.Checked = True Then
            reg.SetKeyValue("checarEnvios", "Si")
        Else
            reg.SetKeyValue("checarEnvios", "")
        End If

        If BuscarDescargas.Checked = True Then
            reg.SetKeyValue("buscardescargas", "Si")
        Else
            reg.SetKeyValue("buscardescargas", "")
        End If

        If CheckBoxE.Checked = True Then
            reg.SetKeyValue("aerror", txtSegundos.Text)
        Else
            reg.SetKeyValue("aerror", "")
        End If

    End Sub

    Private Sub ClavePortalTextBox_TextChanged(sender As Object, e As EventArgs) Handles ClavePortalTextBox.TextChanged

    End Sub


    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        OpenFileDialog1.FileName = txtRutaKEY.Text
        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            txtRutaKEY.Text = OpenFileDialog1.FileName
        End If
    End Sub

    Private Sub txtRutaCER_TextChanged(sender As Object, e As EventArgs) Handles txtRutaCER.TextChanged

    End Sub

#End Region
    ''' <summary>
    ''' Deletes and recreates the target folder, then copies the archive's items into it through the
    ''' Shell namespace objects. It always returns an empty string.
    ''' </summary>
    Private Function unzip(ByVal archivo As String, ByVal ruta As String)
        Dim ArchivoZipeado As New Shell32.Shell

        If System.IO.Directory.Exists(ruta) Then
            System.IO.Directory.Delete(ruta, True)
        End If
        System.IO.Directory.CreateDirectory(ruta)

        Dim CarpetaADestino As Shell32.Folder = ArchivoZipeado.NameSpace(ruta)

        Dim CarpetaDeArchivoZipeado As Shell32.Folder = ArchivoZipeado.NameSpace(archivo)

        CarpetaADestino.CopyHere(CarpetaDeArchivoZipeado.Items, 4)
        Return ""
    End Function
    ''' <summary>
    ''' Removes any previous installer, ignoring errors such as a missing file. It then downloads
    ''' the new one to a relative path in the current directory and starts it. Download or start
    ''' errors hide the progress bar and show the message.
    ''' </summary>
    Private Sub btnActualizar_Click(sender As Object, e As EventArgs) Handles btnActualizar.Click
        Dim dir As String = My.Application.Info.DirectoryPath
        Dim Archivo As String = "https://updates.example/public/ralsavik/update/actualizador.exe"

        Dim archivo2 As String = "actualizador.exe"

        Try
            My.Computer.FileSystem.DeleteFile("actualizador.exe", FileIO.UIOption.OnlyErrorDialogs, FileIO.RecycleOption.DeletePermanently)
        Catch ex As Exception

        End Try
        Try
            Dim objWebClient As New WebClient()
            ProgressBarUpdate.Visible = True
            objWebClient.DownloadFile(New Uri(Archivo), archivo2)
            ProgressBarUpdate.Visible = False
            System.Diagnostics.Process.Start("actualizador.exe")

        Catch ex As Exception
            ProgressBarUpdate.Visible = False
            MsgBox("Error al intentar actualizar: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Writes straight to the same key path that `reg` uses: "si" when checked, and the value
    ''' removed when unchecked. LoadConfig only tests whether the value exists.
    ''' </summary>
    Private Sub chBoxChecarArchivos_CheckedChanged(sender As Object, e As EventArgs) Handles chBoxChecarArchivos.CheckedChanged
        Dim regAP As Microsoft.Win32.RegistryKey
        regAP = My.Computer.Registry.CurrentUser.OpenSubKey("Software\VB and VBA Program Settings\PS2\Ini", True)
        If chBoxChecarArchivos.Checked = True Then
            regAP.SetValue("timercheck", "si")

        Else
            regAP.DeleteValue("timercheck")
        End If
        regAP.Close()
    End Sub

    ''' <summary>
    ''' Same presence-only flag pattern as the file-check option above.
    ''' </summary>
    Private Sub chkBoxActualizarIEPS_CheckedChanged(sender As Object, e As EventArgs) Handles chkBoxActualizarIEPS.CheckedChanged
        Dim regAP As Microsoft.Win32.RegistryKey
        regAP = My.Computer.Registry.CurrentUser.OpenSubKey("Software\VB and VBA Program Settings\PS2\Ini", True)
        If chkBoxActualizarIEPS.Checked = True Then
            regAP.SetValue("actualizarieps", "si")

        Else
            regAP.DeleteValue("actualizarieps")
        End If
        regAP.Close()
    End Sub
End Class
