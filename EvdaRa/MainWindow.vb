' Main window of a tank-monitoring program. The constructor records the running version, applies
' schema changes when that version is new, checks the license, and waits for the PS2 ODBC data
' source. It then builds the tank adapter, the volumetric controller and the tank drawings. After
' that, timers drive the work: PoleoTimer counts down to the next cut-off and send, RecTimer
' checks deliveries and alarms, and PainterTimer repaints tanks and sends a daily mail. Both next
' times are kept as text in CorteTimeLabel and EnvioTimeLabel, written by CalculateNextTimes and
' parsed back on every tick, so the "dd-MM-yyyy HH:mm:ss" format must match in both places.
' PoleoTimer.Enabled doubles as a busy flag that ShowLabels switches together with the countdown
' labels.
Imports System.Threading

Imports GUI
Imports System.Net.Sockets
Imports Controllers
Imports Classes
Imports Utilities
Imports Utilerias

Public Class MainWindow

    ''' <summary>
    ''' WM_NCLBUTTONDOWN with HTCAPTION tells Windows that the left button went down on a title bar,
    ''' which starts a normal window drag.
    ''' </summary>
    Const WM_NCLBUTTONDOWN = &HA1
    Const HTCAPTION = 2

    Private Declare Function SendMessage& Lib "user32" Alias "SendMessageA" (ByVal Hwnd As Integer, ByVal wMsg As Integer, ByVal wParam As Integer, ByRef lParam As Object)
    Private Declare Function ReleaseCapture& Lib "user32" ()

    ''' <summary>
    ''' A left press on the Title or BarraMover controls drags the whole form, since the form has no
    ''' title bar of its own to grab.
    ''' </summary>
    Private Sub Form1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Title.MouseDown, BarraMover.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Mover_Formulario(Me)
        End If
    End Sub
    ''' <summary>
    ''' ReleaseCapture first frees the mouse from the clicked control so that Windows can take over
    ''' the drag. SendMessage does not return until the drag ends, so the cursor is set back to
    ''' Default afterwards.
    ''' </summary>
    Public Sub Mover_Formulario(ByVal frm As Form)
        ReleaseCapture()
        Cursor = Cursors.SizeAll
        SendMessage(frm.Handle.ToInt32(), WM_NCLBUTTONDOWN, HTCAPTION, 0)
        Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Shared registry helper for the PS2\Ini settings key. Botones_Registro, the constructor and
    ''' RecTimer_Tick each assign a new instance to it, and PoleoTimer_Tick reads TanquesRed through
    ''' it.
    ''' </summary>
    Dim reg As Registry

    ''' <summary>
    ''' Shows each optional button only when its registry value is non-empty. It runs at start-up,
    ''' on every PoleoTimer tick and on MenuPB clicks, so a registry change shows up without a
    ''' restart.
    ''' </summary>
    Private Sub Botones_Registro()
        reg = New Registry("Software\VB and VBA Program Settings\PS2\Ini")
        Dim reg1 As Object = reg.GetKeyValue("buscardescargas")
        Dim reg2 As Object = reg.GetKeyValue("checarEnvios")
        If reg1 <> "" Then
            VerFacturas_Boton.Visible = True
        Else
            VerFacturas_Boton.Visible = False
        End If
        If reg2 <> "" Then
            Checar_Envios.Visible = True
        Else
            Checar_Envios.Visible = False
        End If

    End Sub
    ''' <summary>
    ''' Returns True when there is no RalsaVik row or when the query fails, in which case the table is
    ''' recreated. Otherwise each part is checked in turn. For example, stored 4.1.3 against running
    ''' 4.1.5 gives True.
    ''' </summary>
    Public Function EsVersionNueva() As Boolean
10:     On Error GoTo herr

        Dim rs As DataTable = Nothing
        If cDAL.EjecutaQuery("select Programa,Mayor,minor, revision  from Ps2Version where programa = 'RalsaVik'", rs) Then
            If rs.Rows.Count > 0 Then
                If rs.Rows(0)("Mayor") < My.Application.Info.Version.Major Then
                    EsVersionNueva = True
                Else
                    If rs.Rows(0)("Minor") < My.Application.Info.Version.Minor Then
                        EsVersionNueva = True
                    Else
                        If rs.Rows(0)("Revision") < My.Application.Info.Version.Revision Then
                            EsVersionNueva = True
                        Else
                            EsVersionNueva = False
                        End If
                    End If
                End If
            Else
                EsVersionNueva = True
            End If
        Else
            ' Resume Next lets the CREATE still run when the DROP fails because the table does not
            ' exist.
            On Error Resume Next
            cDAL.ejecutaQueryRapido("Drop table dbo.Ps2Version")
            On Error Resume Next
            cDAL.ejecutaQueryRapido("CREATE TABLE dbo.Ps2Version " & _
                "   ( " & _
                " Programa varchar(40) null ,  " & _
                "Mayor int NULL , " & _
                " Minor int NULL , " & _
                " Revision int NULL " & _
                ") ON [PRIMARY] ")
            EsVersionNueva = True
            On Error GoTo herr
        End If
        ' Deleting and then inserting leaves exactly one RalsaVik row, set to the running version.
        ' The next start with the same version returns False, so checaBaseDeDatos runs once per
        ' new version.
        If EsVersionNueva Then
            cDAL.ejecutaQueryRapido("delete Ps2Version where programa = 'RalsaVik'")
            cDAL.ejecutaQueryRapido("Insert Ps2Version (Programa,Mayor,Minor,Revision) values('RalsaVik'," & My.Application.Info.Version.Major & "," & My.Application.Info.Version.Minor & "," & My.Application.Info.Version.Revision & ")")

        End If
        Exit Function
' Error handler: shows the error in a message box with its source and the numbered line label from
' Erl, here 10. The function then returns False, so checaBaseDeDatos does not run.
herr:
        Dim s As String = Err.Description
        Dim w As Long = Err.Number
        Dim v As String = Err.Source
        v = "ZenriTor.modUtils.EsVersionNUeva" & IIf(Erl() <> 0, " on line " & Erl(), "") & vbNewLine & v
        MsgBox(s, MsgBoxStyle.Critical, v)
    End Function
    ''' <summary>
    ''' Creates the ExistenciasTemp table, whose secuencia column numbers rows by itself. Any
    ''' exception, such as the table already existing, is swallowed, so calling it again is
    ''' harmless.
    ''' </summary>
    Public Sub crearTablaTemp()
        Try
            Dim s As Object = "CREATE TABLE [dbo].[ExistenciasTemp](" & _
"	[RFC] [char](13) NULL," & _
"	[ClaveCliente] [char](10) NULL," & _
"	[NoTanque] [char](2) NULL," & _
"	[ClaveProducto] [char](5) NULL, " & _
"	[VolumenUtil] [float] NULL," & _
"	[VolumenFondaje] [float] NULL," & _
"	[VolumenAgua] [float] NULL," & _
"	[VolumenDisponible] [float] NULL," & _
"	[VolumenExtraccion] [float] NULL," & _
"	[VolumenRecepcion] [float] NULL," & _
"	[Temperatura] [float] NULL," & _
"	[MedicionAnterior] [datetime] NULL," & _
"	[MedicionActual] [datetime] NULL," & _
"[ArchivoGenerado] [datetime] NULL," & _
"	[registro] [int] NULL," & _
"	[secuencia] [int] IDENTITY(1,1) NOT NULL," & _
"	[Corte] [int] NULL," & _
"	[Producto] [int] NULL" & _
") ON [PRIMARY]"
            Dim rs As DataTable = Nothing
            cDAL.EjecutaQuery(s, rs)
        Catch s As Exception
            'Prefiero no hacer nada.
        End Try
    End Sub
    ''' <summary>
    ''' Creates the sysResumen summary table with ejecutaQueryRapido. No exception is caught here,
    ''' so a failure goes to the caller's Try.
    ''' </summary>
    Public Sub ChecaTabladeResumen()
        cDAL.ejecutaQueryRapido("CREATE TABLE dbo.sysResumen ( " & _
                                "	id int NOT NULL IDENTITY (1, 1), " & _
                                "	Fecha datetime NOT NULL, " & _
                                "	Inicial float(53) NOT NULL, " & _
                                "	Ventas float(53) NOT NULL, " & _
                                " Recepcion float(53) NOT NULL, " & _
                                "	FinalTeorico float(53) NOT NULL, " & _
                                "	FinalFisico float(53) NOT NULL, " & _
                                "	Variacion float(53) NOT NULL, " & _
                                "	VentaReal float(53) NOT NULL, " & _
                                "	Ganancia float(53) NOT NULL, " & _
                                "	por float(53) NOT NULL" & _
                        "	)  ON [PRIMARY] ")
    End Sub
    ''' <summary>
    ''' Schema update run once per new version. EsVersionNueva has already stored the running
    ''' version before this runs, so a step that fails here is not retried on the next start. If the
    ''' ALTER throws, the catch also skips the two table creations.
    ''' </summary>
    Public Sub checaBaseDeDatos()

        Try
            ErrorHandler.WriteEventLog("Queriendo Crear el campo Importe", EventLogEntryType.FailureAudit)

            Dim _Producto As DataTable = Nothing
            cDAL.EjecutaQuery("ALTER TABLE dbo.RecepcionEnTanque ADD " & _
                            "	Importe float(53) NULL", _Producto)

            ChecaTabladeResumen()
            crearTablaTemp()

        Catch ex As Exception
        End Try
        ErrorHandler.WriteEventLog("termino de Crear el campo Importe", EventLogEntryType.Error)
    End Sub
    ''' <summary>
    ''' Delegates used to re-run CalculateNextTimes and ShowLabels on the UI thread through
    ''' Me.Invoke.
    ''' </summary>
    Private Delegate Sub CalculateNextTimesDelegate()
    Private Delegate Sub ShowLabelsDelegate(ByVal value As Boolean)
    ''' <summary>
    ''' Network server, started on a background thread by EnableServer. Its ConeccionNueva event is
    ''' handled but does nothing.
    ''' </summary>
    Private WithEvents Server As SocksServer = New SocksServer
    Private WithEvents cvController As ControlVolumetricoFactory
    Private WithEvents Clientes As TcpClient
    Private WithEvents tcpclt As TcpClient
    Private splash As RalsaVikSplashScreen
    Private IsControlPressed As Boolean
    Private formConfiguracion As Configuracion
    Private loadForm As Boolean
    ''' <summary>
    ''' Thread running cvController.SendAllFiles. RealizarEnvio checks IsAlive on it so that two
    ''' sends never run at once.
    ''' </summary>
    Private bThread As Thread
    Private ServerbThread As Thread
    Public Tanques As System.Collections.Generic.List(Of Classes.Tanque)
    Private cTanque As Controllers.TanquesController
    Private aTanque As Controllers.TanquesAdapter
    Private aDispensario As Controllers.DispensariosAdapter
    ''' <summary>
    ''' Copied once from the configuration form's ActivarEnvioCheckBox. When False, the send labels
    ''' stay hidden and no automatic or double-click send takes place.
    ''' </summary>
    Private isCualli As Boolean

    Dim varchek = 0

    ''' <summary>
    ''' Start-up order matters: schema update, license, database wait, then the adapters and
    ''' controller. If any step fails, loadForm stays False and MainWindow_Load hides and closes the
    ''' form. The license check comes before InitializeComponent, so when it fails no controls are
    ''' built.
    ''' </summary>
    Public Sub New()
        If EsVersionNueva() Then
            checaBaseDeDatos()
        End If
        reg = New Registry("Software\VB and VBA Program Settings\PS2\Ini")
        Dim conexion As System.Data.Odbc.OdbcConnection
        Dim conectado As Object = 0
        Dim pwd As Object = reg.GetKeyValue("passwd")
        ' The password is read from the registry value passwd and appended to the connection
        ' string for the PS2 data source.
        conexion = New System.Data.Odbc.OdbcConnection("Dsn=PS2;uid=ps2;pwd=" + pwd)
        splash = CType(My.Application.SplashScreen, RalsaVikSplashScreen)
        splash.SetStatus("Comprobando licencia...")
        Dim licencia As New FormLicencia()
        If licencia.Validar() Then
            loadForm = True
            InitializeComponent()
            Try
                Botones_Registro()
                splash.SetStatus("Creando controladores de tanques ...")
                cTanque = New Controllers.TanquesController()
                splash.SetStatus("Conectandose a la base de datos  ...")
                ' Opens and closes the connection only to test it. The loop repeats while the user
                ' clicks OK on the error box; Cancel stops loading.
                While conectado = 0
                    Try
                        conexion.Open()
                        conexion.Close()
                        conectado = 1
                    Catch ex As Exception
                        ErrorHandler.WriteEventLog(" no se pudo abrir la coneccion a la db con el error " + ex.ToString(), EventLogEntryType.Error)
                        If MsgBox("No se encuentra disponible la base de datos " & vbCrLf & "Favor de checarlo y dar un click en Aceptar para seguir con la carga de RalsaVik", MsgBoxStyle.OkCancel Or MsgBoxStyle.Critical Or MsgBoxStyle.Question) = MsgBoxResult.Ok Then
                            conectado = 0
                        Else
                            splash.SetStatus("Listo")
                            loadForm = False
                            ' Leaves with loadForm False, which makes the Load handler close the
                            ' window.
                            Exit Sub
                        End If
                    End Try
                End While
                If loadForm Then
                    splash.SetStatus("Checando la base de datos ...")
                    formConfiguracion = New Configuracion()
                    isCualli = formConfiguracion.ActivarEnvioCheckBox.Checked
                    splash.SetStatus("Iniciando Adaptador de Tanques...")
                    Try
                        aTanque = New Controllers.TanquesAdapter(formConfiguracion.GetPort())
                    Catch ex As Exception
                        ' The message "No hay server" from the tank adapter ends the whole process
                        ' at once. Any other error is ignored here and loading goes on.
                        If ex.Message = "No hay server" Then
                            End
                        End If
                    End Try
                    Tanques = aTanque.GetDBTanqs()
                    Todo.g_tanques = Tanques
                    Todo.formaPrincipal = Me
                    splash.SetStatus("Creando controlador del control volumetrico...")
                    aDispensario = New Controllers.DispensariosAdapter()
                    ErrorHandler.WriteEventLog("constructor del ControlVolumetricoFactory", EventLogEntryType.Error)
                    cvController = New ControlVolumetricoFactory(Tanques, aDispensario.GetDispensarios(), formConfiguracion.GetPassword())
                    splash.SetStatus("Calculando Tiempos...")
                    CalculateNextTimes()
                    ESLabel.Text &= " " & cvController.EstacionServicio
                    ' Turns off the Windows Forms cross-thread check, so controls touched from
                    ' worker threads raise no InvalidOperationException.
                    System.Windows.Forms.Control.CheckForIllegalCrossThreadCalls = False
                    splash.SetStatus("Checando Envios a PEMEX...")
                    formConfiguracion.ChecaActualizacion()
                End If
            Catch ex As Exception
                ErrorHandler.AlertEventLog("Principal: " + ex.ToString(), MsgBoxStyle.Critical, EventLogEntryType.Error)
                Close()
                End
            End Try
            splash.SetStatus("")
            ' Timer intervals are in milliseconds, so 300000 makes RecTimer tick every 5 minutes.
            RecTimer.Interval = 300000
        Else
            ' License rejected: the form closes on Load without loading anything.
            loadForm = False
        End If
    End Sub

    ''' <summary>
    ''' Runs after the constructor. It draws the tanks, starts the server and timers, and shows the
    ''' tray icon, or closes the form when loading was stopped.
    ''' </summary>
    Private Sub MainWindow_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If Not loadForm Then
            Me.Hide()
            Me.Close()
        Else
            Try


                VersionLabel.Text = My.Application.Info.Version.ToString()

                If Not isCualli Then
                    EnvioLabel.Visible = False
                    EnvioRestanteLabel.Visible = False
                    EnvioTimeLabel.Visible = False
                    TiempoRestanteEnvioLabel.Visible = False
                End If
                splash.SetStatus("Habilitando servidor de red...")
                EnableServer()

                splash.SetStatus("Dibujando Tanques...")
                ' Without communication, a failure image replaces the tanks. When the monitored
                ' tanks do not match the database, DrawUnknownTanqsInPanel builds the drawing from
                ' the adapter's CMT tank list and returns the list that replaces Tanques.
                If aTanque.ThereIsCommunication Then
                    If aTanque.CheckIntegrity(Tanques) Then
                        cTanque.DrawTanqsInPanel(Me.TanquesPanel, Tanques, AddressOf ShowDetails, AddressOf InsertarDescripcion) 'terminar despliegue de tanques.
                    Else
                        Me.Tanques = cTanque.DrawUnknownTanqsInPanel(Me.TanquesPanel, Me.Tanques, aTanque.GetCMTTanqs(), New EventHandler(AddressOf ShowDetails), AddressOf InsertarDescripcion)
                    End If
                Else
                    TanquesPanel.BackgroundImage = GUI.Resources.GetResource("Falla_ralsavik_comunicaion")

                End If
                Me.PoleoTimer.Enabled = True
                Me.RecTimer.Enabled = True
                ' Calls the delivery check once right away, so the first check does not wait the
                ' full 5-minute interval.
                Me.RecTimer_Tick(Nothing, Nothing)
                Me.Update()


                RalsavikNotifyIcon.Visible = True
                PainterTimer.Enabled = True

                splash.SetStatus("Listo")
            Catch ex As Exception
                ErrorHandler.AlertEventLog(ex.ToString(), MsgBoxStyle.Critical, EventLogEntryType.Error)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Server.Main runs on a background thread, which does not keep the process alive after the UI
    ''' closes.
    ''' </summary>
    Public Sub EnableServer()
        ServerbThread = New Thread(AddressOf Server.Main)
        ServerbThread.IsBackground = True
        ServerbThread.Start()
    End Sub

    ''' <summary>
    ''' Fills both next-time labels from the controller and hops to the UI thread when called from
    ''' another thread. Errors are only logged, which leaves the old label text in place.
    ''' </summary>
    Public Sub CalculateNextTimes()
        Try
            If EnvioTimeLabel.InvokeRequired Then
                Dim d As New CalculateNextTimesDelegate(AddressOf CalculateNextTimes)
                Me.Invoke(d)
            Else
                Dim NextGeneration As DateTime = cvController.GetNextGenerationTime()
                ' Two seconds are added to the shown cut-off time, so the PoleoTimer countdown
                ' reaches zero 2 s after the generation time.
                NextGeneration = NextGeneration.AddSeconds(2)
                CorteTimeLabel.Text = NextGeneration.ToString("dd-MM-yyyy HH:mm:ss")
                Dim NextSending As DateTime = cvController.GetNextSendingTime(cvController.GetPreviousGenerationTime())
                ' The send is first timed from the previous generation. If that time has already
                ' passed, the send after the next generation is shown instead.
                If Not NextSending.CompareTo(Now) < 0 Then
                    EnvioTimeLabel.Text = NextSending.ToString("dd-MM-yyyy HH:mm:ss")
                Else
                    EnvioTimeLabel.Text = cvController.GetNextSendingTime(cvController.GetNextGenerationTime()).ToString("dd-MM-yyyy HH:mm:ss")
                End If
            End If
        Catch ex As Exception
            ErrorHandler.WriteEventLog(ex.ToString(), EventLogEntryType.Error)
        End Try
    End Sub

    Private Sub ConfigurarButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConfigurarButton.Click
        Try
            formConfiguracion.ShowDialog()
        Catch ex As Exception
            Utilities.ErrorHandler.AlertEventLog(ex.ToString(), MsgBoxStyle.Critical, EventLogEntryType.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Date of the last Friday-morning invoice search. It stays at its default until the first
    ''' search, so the search runs at most once per Friday.
    ''' </summary>
    Private facturasBuscadas As Date

    ''' <summary>
    ''' Main polling tick. It refreshes the registry buttons, counts down to the send and the
    ''' cut-off, starts the weekly invoice search and refreshes tank readings on the hour.
    ''' </summary>
    Private Sub PoleoTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PoleoTimer.Tick
        Dim systemdate As Date
        systemdate = Date.Now
        Botones_Registro()
        Try
            If isCualli Then
                Dim NextSending As DateTime
                ' If the label text does not parse, NextSending stays DateTime.MinValue, the
                ' difference is hugely negative and the send condition below holds.
                Date.TryParseExact(EnvioTimeLabel.Text, "dd-MM-yyyy HH:mm:ss", Globalization.CultureInfo.CurrentCulture, Globalization.DateTimeStyles.None, NextSending)

                Dim diferencia As TimeSpan
                diferencia = NextSending.Subtract(Date.Now())
                EnvioRestanteLabel.Text = diferencia.Hours.ToString("00") + ":" + diferencia.Minutes.ToString("00") + ":" + diferencia.Seconds.ToString("00")
                ' TimeSpan parts carry the sign, so this holds from 3 s before the send time
                ' onward. For example, 00:00:02 remaining passes and 00:01:02 does not. It keeps
                ' holding on each tick until a finished send recalculates the label, and
                ' RealizarEnvio ignores calls while a send is running.
                If diferencia.Hours <= 0 And diferencia.Minutes <= 0 And diferencia.Seconds <= 3 Then
                    ErrorHandler.WriteEventLog("Entro al tiempo de envio en el segundo " & diferencia.Seconds.ToString, EventLogEntryType.Information)
                    RealizarEnvio()
                    ' Starts the retry timer, which calls RealizarEnvio up to 10 more times in
                    ' case this attempt was ignored or failed.
                    otroTimer.Enabled = True
                End If
            End If

            'AUTO-BUSCAR FACTURAS VENCIDAS 
            'Esto es para cada ejecutar la verificacion de Facturas asociadas a las descargas de Pipas cada viernes a las 9 AM
            If systemdate.DayOfWeek = DayOfWeek.Friday And systemdate.Hour = 9 And facturasBuscadas <> systemdate.Date Then
                ' Stamping today's date stops the other ticks during the 9 o'clock hour from
                ' starting the search again.
                facturasBuscadas = systemdate.Date
                Dim t1 As New Thread(AddressOf Utilities.Util.BuscarFacturasVencidas)
                t1.IsBackground = True
                t1.Start()
            End If



            Dim NextCutoff As DateTime
            ' An unparsable label leaves NextCutoff at DateTime.MinValue, so the difference is
            ' negative and the cut-off branch runs.
            If DateTime.TryParseExact(CorteTimeLabel.Text, "dd-MM-yyyy HH:mm:ss", Globalization.CultureInfo.CurrentCulture, Globalization.DateTimeStyles.None, NextCutoff) Then
                NextCutoff = DateTime.ParseExact(CorteTimeLabel.Text, "dd-MM-yyyy HH:mm:ss", Globalization.CultureInfo.CurrentCulture)

            End If
            Dim dif As TimeSpan
            dif = NextCutoff.Subtract(Date.Now())

            CorteRestanteLabel.Text = dif.Hours.ToString("00") + ":" + dif.Minutes.ToString("00") + ":" + dif.Seconds.ToString("00")

            ' The cut-off runs once all parts are zero or negative, and only when the TanquesRed
            ' registry value is empty. When SinCortesRalsaVik is set, RealizarCorte returns
            ' without recalculating the label, so each later tick calls it again and it returns at
            ' once.
            If dif.Hours <= 0 And dif.Minutes <= 0 And dif.Seconds <= 0 Then
                Dim dbteltan As String = reg.GetKeyValue("TanquesRed")
                If dbteltan = "" Then
                    RealizarCorte()
                End If

            ElseIf dif.Minutes <= 0 And dif.Seconds <= 0 Then
                ' With hours still positive, this holds when the remaining time is a whole hour,
                ' e.g. 3:00:00, so readings refresh once per hour before the cut-off if a tick
                ' lands on that second.
                aTanque.UpdateTanks(Tanques)
            End If

            Dim mihora As String = DateTime.Now.Hour.ToString("00") + ":" + DateTime.Now.Minute.ToString("00")

            ' varchek goes back to 0 on every tick during the minute 01:01.
            If mihora = "01:01" Then
                varchek = 0
            End If

        Catch ex As Exception
            Utilities.ErrorHandler.WriteEventLog(ex.ToString(), EventLogEntryType.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Daily cut-off for the previous day. It refreshes readings, moves the last reading into stock
    ''' records, generates the day's files, recalculates the next times and may update IEPS.
    ''' PoleoTimer is off for the whole run, which blocks sends and keeps the countdown from
    ''' starting a second cut-off.
    ''' </summary>
    Public Sub RealizarCorte()
        Dim regs As New Registry("Software\VB and VBA Program Settings\PS2\Ini")
        Dim sincortes As String = regs.GetKeyValue("SinCortesRalsaVik")
        ' A non-empty SinCortesRalsaVik value turns off the cut-off, both the scheduled run and the
        ' label clicks.
        If sincortes <> "" Then
            Exit Sub
        End If

        Dim fechahora As DateTime = DateTime.Now
        fechahora = fechahora.AddDays(-1)
        ' The files are always for yesterday at 23:59:59. For example, a run on 15 Mar at 00:00:02
        ' uses 14 Mar 23:59:59.
        fechahora = New DateTime(fechahora.Year, fechahora.Month, fechahora.Day, 23, 59, 59)
        PoleoTimer.Enabled = False
        StatusLabel.Text = "Realizando corte..."
        ErrorHandler.WriteEventLog("Entrando a hacer el corte  AHORITA! con la fecha " & fechahora.ToString, EventLogEntryType.Information)
        ShowLabels(False)
        Me.Update()
        aTanque.UpdateTanks(Tanques)
        ErrorHandler.WriteEventLog("Pasando la ultima Existencia  a Existencias!", EventLogEntryType.Information)
        Try
            ' A failure here is only logged, and file generation still goes ahead.
            cvController.GeneraExistencias(fechahora)

        Catch ex As Exception
            ErrorHandler.WriteEventLog("Error al tratar de pasar la ultima existencia a existencias : " & ex.Message, EventLogEntryType.Information)
        End Try
        Try
            cvController.GenerateFiles(fechahora)
        Catch ex As Exception
            MsgBox(" Ocurrio un error al tratar de generar los cortes el mensaje fue " & ex.ToString)
        End Try
        ' Blocks the UI thread for 2 s before the labels come back.
        System.Threading.Thread.Sleep(2000)
        ShowLabels(True)
        CalculateNextTimes()
        PoleoTimer.Enabled = True
        'Obtener IEPS
        Dim rkIEPS As Microsoft.Win32.RegistryKey
        ' The IEPS step runs only when the actualizarieps value exists in the registry, whatever
        ' its content.
        rkIEPS = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\VB and VBA Program Settings\PS2\Ini", True)
        Dim var As Object = rkIEPS.GetValue("actualizarieps")
        rkIEPS.Close()
        If var Is Nothing Then

        Else
            ' The month changes after adding one day only when fechahora is the last day of a
            ' month. For example, 31 Jan plus 1 day gives Feb, and 31 Dec gives Jan.
            Dim mesAct As Integer = fechahora.Month
            Dim mes As Integer = fechahora.AddDays(1).Month
            If mesAct <> mes Then
                ErrorHandler.WriteEventLog("No metemos para actualizar el IEPS", EventLogEntryType.Information)
                Utilerias.GetIEPS.getIEPS()
            End If
        End If



    End Sub

    Public Sub RealizarEnvio()
        Try
            ' PoleoTimer.Enabled serves as the busy flag. While a cut-off, refresh or send has it
            ' off, a new send request is ignored. It is turned back on by ShowLabels(True) from
            ' the Sent handler. A refresh or scan turns it on too, so a send still running is
            ' also checked.
            If PoleoTimer.Enabled = True AndAlso (bThread Is Nothing OrElse Not bThread.IsAlive) Then
                ErrorHandler.WriteEventLog("Entrando al If de RealizarEnvio", EventLogEntryType.Information)
                PoleoTimer.Enabled = False
                StatusLabel.Text = "Enviando Archivos..."
                ShowLabels(False)
                Me.Update()

                ' SendAllFiles runs off the UI thread. The controller's Sent event then calls
                ' ShowLabels(True), which re-enables PoleoTimer.
                bThread = New Thread(AddressOf cvController.SendAllFiles)
                bThread.IsBackground = True
                bThread.Start()
            End If
        Catch ex As Exception
            ErrorHandler.WriteEventLog("Error en RealizarEnvio " & ex.Message, EventLogEntryType.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Switches between countdown mode (value True) and busy mode (value False), where the status
    ''' label and progress bar replace the time labels. The send labels change only when sending is
    ''' active. Calls from other threads are sent to the UI thread first.
    ''' </summary>
    Public Sub ShowLabels(ByVal value As Boolean)
        If CorteTimeLabel.InvokeRequired Then
            Dim d As New ShowLabelsDelegate(AddressOf ShowLabels)
            Me.Invoke(d, New Object() {value})
        Else
            CorteTimeLabel.Visible = value
            CorteLabel.Visible = value
            CorteRestanteLabel.Visible = value
            TiempoRestanteCorteLabel.Visible = value
            If isCualli Then
                EnvioLabel.Visible = value
                EnvioRestanteLabel.Visible = value
                EnvioTimeLabel.Visible = value
                TiempoRestanteEnvioLabel.Visible = value
            End If
            StatusLabel.Visible = Not value
            EnvioProgressBar.Visible = Not value
            ' Busy mode also stops PoleoTimer, so every caller that hides the labels also pauses
            ' the countdowns until ShowLabels(True).
            PoleoTimer.Enabled = value
        End If

    End Sub

    Private Sub CorteLabel_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        RealizarCorte()


    End Sub

    ''' <summary>
    ''' Manual send on double-click, allowed only when sending is active.
    ''' </summary>
    Private Sub EnvioLabel_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnvioLabel.DoubleClick
        If isCualli Then
            RealizarEnvio()
        End If
    End Sub

    ''' <summary>
    ''' Clicking the pending-delivery balloon opens the delivery selection dialog.
    ''' </summary>
    Private Sub RalsavikNotifyIcon_BalloonTipClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RalsavikNotifyIcon.BalloonTipClicked
        Dim foma As New SeleccionDescargas()
        foma.ShowDialog()
    End Sub

    ''' <summary>
    ''' A click on the tray icon shows the window again after the close button hid it.
    ''' </summary>
    Private Sub RalsavikNotifyIcon_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles RalsavikNotifyIcon.MouseClick

        Me.Visible = True

    End Sub

    ''' <summary>
    ''' Starts at 3 so that the first RecTimer tick does the full delivery check.
    ''' </summary>
    Dim counter As Integer = 3

    ''' <summary>
    ''' Every 5 minutes this checks tank alarms and shows pending deliveries. The full check (new
    ''' deliveries, tank count) runs every third tick, and only while the tank console answers.
    ''' </summary>
    Private Sub RecTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RecTimer.Tick
        reg = New Registry("Software\VB and VBA Program Settings\PS2\Ini")
        Dim var As Object = reg.GetKeyValue("buscardescargas")
        Dim CapDoble As New DescargasDobles

        Try
            If counter >= 3 And aTanque.ThereIsCommunication Then

                ' A tank in delivery skips this tick, including the alarm check, and sets counter
                ' to 0. The next full check then waits until counter climbs back to 3, three ticks
                ' later.
                For Each t As Tanque In Tanques
                    If t.DeliveryInProgress Then
                        counter = 0
                        Exit Sub
                    End If
                Next
                aTanque.ObtenerNuevasDescargas()
                If var <> "" Then
                    If aTanque.DescargasPorCapturar() Then
                    End If
                End If
                ' The empty-text balloon shows the tray icon's preset balloon text. Clicking it
                ' opens SeleccionDescargas.
                If aTanque.DescargasPorCapturar() Then
                    RalsavikNotifyIcon.ShowBalloonTip(30)
                End If
                If Not aTanque.CheckIntegrity(Tanques) Then
                    RalsavikNotifyIcon.ShowBalloonTip(30, "NUEVOS TANQUES DETECTADOS", "La consola de monitoreo detecta un numero diferente de tanques que los configurados en la base de datos.", ToolTipIcon.Error)
                End If
                counter = 0
            Else
                If aTanque.DescargasPorCapturar() Then
                    RalsavikNotifyIcon.ShowBalloonTip(30)
                End If
            End If
            ' After a full check, counter goes from 0 to 1 here, so the next full check comes on
            ' the third tick after it, i.e. about 15 minutes later.
            counter += 1

            If aTanque.ThereIsCommunication Then
                aTanque.CheckTankAlarms(Tanques)
            End If
        Catch ex As Exception
            ErrorHandler.AlertEventLog(ex.ToString(), MsgBoxStyle.Critical, EventLogEntryType.Error)
            ' Any error stops RecTimer for the rest of the session.
            RecTimer.Enabled = False
        End Try
    End Sub

    Private Sub TanquesPanel_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TanquesPanel.MouseDoubleClick
        PainterTimer.Enabled = False
        Dim Form1_Tanques As New FormTanques
        Form1_Tanques.ShowDialog()
        Tanques = Me.aTanque.GetDBTanqs()
        Todo.g_tanques = Tanques
        ' GetDBTanqs is called again here rather than reusing Tanques.
        Me.cvController.tanques = Me.aTanque.GetDBTanqs()
        TanquesPanel.Controls.Clear()

        If aTanque.ThereIsCommunication Then

            If aTanque.CheckIntegrity(Tanques) Then
                cTanque.DrawTanqsInPanel(Me.TanquesPanel, Tanques, AddressOf ShowDetails, AddressOf InsertarDescripcion) 'terminar despliegue de tanques
            Else

                Me.Tanques = cTanque.DrawUnknownTanqsInPanel(Me.TanquesPanel, Tanques, aTanque.GetCMTTanqs(), New EventHandler(AddressOf ShowDetails), AddressOf InsertarDescripcion)
            End If
        Else

            TanquesPanel.BackgroundImage = GUI.Resources.GetResource("Falla_ralsavik_comunicaion")

        End If

        Me.Update()
        PainterTimer.Enabled = True
    End Sub

    ''' <summary>
    ''' Counts PainterTimer ticks between tank reading refreshes. hecho marks the 21:01 report as
    ''' already sent in that minute.
    ''' </summary>
    Dim inventaryCounter As Integer = 0
    Dim hecho As Boolean
    ''' <summary>
    ''' Runs only while the window is visible, as MainWindow_VisibleChanged turns it off when
    ''' hidden. So the daily mail and the periodic refresh happen only while the window is shown.
    ''' </summary>
    Private Sub PainterTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PainterTimer.Tick
        Try
            'Ver si ya llego la hora de mandar ordenes 
            If Now.Hour = 21 And Now.Minute = 1 Then
                If Not hecho Then
                    hecho = True
                    Dim dt As DataTable = Nothing

                    ' Removes the hour, minute and second from now, giving today's midnight. The
                    ' queries cover midnight to 16:00.
                    Dim f As DateTime = Now.AddHours(-Now.Hour)
                    f = f.AddMinutes(-f.Minute)
                    f = f.AddSeconds(-f.Second)
                    ' The mail is sent only when some log files are still unsent. Deliveries
                    ' without a folio are added to it, but they do not trigger a mail by
                    ' themselves.
                    If cDAL.EjecutaQuery("Select * from VolBitacoraEnvio where enviado = 0 and fecha between '" & cDAL.conviertefecha(f) & "' and '" & cDAL.conviertefecha(f.AddHours(16)) & "'", dt) Then
                        If dt.Rows.Count > 0 Then
                            Dim body As String = " Los siguientes archivos no han sido enviados hoy " & vbCrLf
                            For Each r As DataRow In dt.Rows
                                body &= "      " & r.Item("NombreArchivo").ToString() & vbCrLf
                            Next
                            'Buscando pipas sin capturar
                            cDAL.EjecutaQuery("Select * from recepcionentanque where fechallegada between '" & cDAL.conviertefecha(f) & "' and '" & cDAL.conviertefecha(f.AddHours(16)) & "' and folio is null", dt)
                            If dt.Rows.Count > 0 Then
                                body &= " Las Siguientes pipas no han sido capturadas " & vbCrLf
                                For Each r As DataRow In dt.Rows
                                    body += r.Item("FechaLlegada").ToString() & " // " & r.Item("ClaveProducto") & "//" & r.Item("VolumenRecepcion").ToString() & vbCrLf
                                Next

                            End If

                            If body <> "" Then
                                Util.SendMail(body)
                            End If

                        End If
                    End If

                End If
            Else
                hecho = False
            End If
            ' The refresh runs when the counter reaches 259, skipping ticks while a busy operation
            ' has PoleoTimer off. It then restarts from 1, so it comes every 259 ticks after the
            ' first.
            If inventaryCounter >= 259 And PoleoTimer.Enabled Then
                aTanque.UpdateTanks(Tanques)
                inventaryCounter = 0
            End If
            inventaryCounter += 1

            ' Redraws the tank levels from Tanques on every tick.
            cTanque.UpdateTanqsInPanel(Me.TanquesPanel, Tanques)
        Catch ex As Exception
            Utilities.ErrorHandler.AlertEventLog(ex.ToString(), MsgBoxStyle.Critical, EventLogEntryType.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Stops painting, and everything else in PainterTimer_Tick, while the window is hidden.
    ''' </summary>
    Private Sub MainWindow_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Not PainterTimer Is Nothing Then
            PainterTimer.Enabled = Me.Visible
        End If
    End Sub
    ''' <summary>
    ''' Without Ctrl held, the close button only hides the window to the tray. With Ctrl held, it
    ''' asks for confirmation, closes the tank port and exits.
    ''' </summary>
    Protected Sub ClosePictureBox_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClosePictureBox.MouseDown
        If IsControlPressed Then
            Select Case MsgBox("¿Realmente desea cerrar la aplicación?", CType(MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.Critical, MsgBoxStyle))
                Case MsgBoxResult.Yes
                    aTanque.ClosePort()
                    Me.DialogResult = Windows.Forms.DialogResult.Cancel
                    Application.Exit()
                    Me.Hide()
                    Me.Close()
            End Select
        Else
            Me.Visible = False
        End If
    End Sub

    Private Sub MainWindow_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Any key release clears the Ctrl flag, so Ctrl must be held down while clicking close.
        If e.KeyCode = Keys.ControlKey Then IsControlPressed = True
    End Sub

    Private Sub MainWindow_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        IsControlPressed = False
    End Sub

    ''' <summary>
    ''' The log dialog gets the controller, and painting pauses while the dialog is open.
    ''' </summary>
    Private Sub BitacoraButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BitacoraButton.Click
        PainterTimer.Enabled = False
        Dim myBitacora As New FormBitacora(cvController)
        myBitacora.ShowDialog()
        PainterTimer.Enabled = True
    End Sub

    ''' <summary>
    ''' End of a send: restores the countdown labels, re-enables PoleoTimer and recalculates the
    ''' next times.
    ''' </summary>
    Private Sub cvController_Sent() Handles cvController.Sent
        ShowLabels(True)
        CalculateNextTimes()
    End Sub

    ''' <summary>
    ''' The clicked tank control's Tag is passed to the details form, read late-bound from sender.
    ''' </summary>
    Sub ShowDetails(ByVal sender As Object, ByVal e As EventArgs)
        Dim NewTankDetails As New TanqueDetalles(sender.Tag)
        NewTankDetails.ShowDialog()
    End Sub

    Private Sub DescargasButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DescargasButton.Click
        Try
            Dim form As New SeleccionDescargas()
            form.ShowDialog()
        Catch ex As Exception
            ErrorHandler.WriteEventLog("DescargasButton_Click: " & ex.ToString(), EventLogEntryType.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Runs DoPost on a background thread. Any failure in either method is swallowed.
    ''' </summary>
    Public Sub TestInternetConnection()
        Try

            Dim t1 As New Thread(AddressOf DoPost)
            t1.IsBackground = True
            t1.Start()
        Catch
        End Try

    End Sub


    ''' <summary>
    ''' Posts the station, license, client key and web credentials from the controller and registry
    ''' to the test page.
    ''' </summary>
    Public Sub DoPost()
        Try
            Dim reg As New Registry("Software\VB and VBA Program Settings\PS2\Ini")
            Dim formsender As Utilities.PostSubmitter = New Utilities.PostSubmitter("https://www.soporte.example/testintconn.php")
            formsender.AddPostParameter("estacion", cvController.EstacionServicio)
            formsender.AddPostParameter("licencia", reg.GetKeyValue("licenciateltan"))
            formsender.AddPostParameter("clavecliente", cvController.ClaveClientePEMEX)
            formsender.AddPostParameter("claveenvio", reg.GetKeyValue("usuarioweb"))
            formsender.AddPostParameter("passwd", reg.GetKeyValue("pswwd"))
            formsender.Close()
            formsender.PostMultiPartData("", "")
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Manual refresh: reads the tanks again and redraws them, or removes them and shows the
    ''' failure image when the console does not answer. Timer1 also calls it.
    ''' </summary>
    Private Sub ESLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ESLabel.Click
        PoleoTimer.Enabled = False
        StatusLabel.Text = "Actualizando inventarios..."
        ShowLabels(False)
        Me.Update()

        aTanque.UpdateTanks(Tanques)
        If aTanque.ThereIsCommunication Then
            TanquesPanel.BackgroundImage = Nothing
            If aTanque.CheckIntegrity(Tanques) Then
                cTanque.DrawTanqsInPanel(Me.TanquesPanel, Tanques, AddressOf ShowDetails, AddressOf InsertarDescripcion) 'terminar despliegue de tanques
            Else

                Me.Tanques = cTanque.DrawUnknownTanqsInPanel(Me.TanquesPanel, Me.Tanques, aTanque.GetCMTTanqs(), New EventHandler(AddressOf ShowDetails), AddressOf InsertarDescripcion)
            End If
        Else
            Dim tanks As New List(Of Tanque)
            cTanque.RemoveTanqsInPanel(Me.TanquesPanel)
            Me.TanquesPanel.BackgroundImage = GUI.Resources.GetResource("Falla_ralsavik_comunicaion")

        End If
        CalculateNextTimes()
        ShowLabels(True)
        PoleoTimer.Enabled = True
    End Sub

    ''' <summary>
    ''' Incoming server connections are accepted but get no handling here.
    ''' </summary>
    Private Sub Server_ConeccionNueva(ByRef cliente As System.Net.Sockets.TcpClient) Handles Server.ConeccionNueva
        Return
    End Sub

    ''' <summary>
    ''' A single click on the cut-off label runs the cut-off at once, subject to the
    ''' SinCortesRalsaVik setting.
    ''' </summary>
    Private Sub CorteLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CorteLabel.Click
        RealizarCorte()
    End Sub
    Private Sub VerFacturas_Boton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VerFacturas_Boton.Click
        MostrarPPEMEX.Show()
    End Sub

    Private Sub Checar_Envios_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Checar_Envios.Click
        Dim frm As New ChecarEnvios
        frm.Show()
    End Sub

    Private Sub InsertarDescripcion()


    End Sub

    Private Sub MenuPB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuPB.Click
        Botones_Registro()
    End Sub

    Private Sub DiaR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim Frm As New MostrarPPEMEX
        Frm.MostrarPPEMEX_Inicio()

    End Sub

    Private Sub DiaR_Move(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)

    End Sub

    Private Sub ClosePictureBox_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClosePictureBox.Click


    End Sub

    ''' <summary>
    ''' Periodic automatic version of the ESLabel manual refresh.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ESLabel_Click(sender, e)
    End Sub

    Private Sub TanquesPanel_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles TanquesPanel.Paint

    End Sub

    Private Sub CorteRestanteLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CorteRestanteLabel.Click

    End Sub

    Private Sub ReportesButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReportesButton.Click

    End Sub
    ''' <summary>
    ''' Retry count for otroTimer. It goes back to 0 when the timer stops after the tenth try.
    ''' </summary>
    Dim intentos As Byte

    ''' <summary>
    ''' Calls RealizarEnvio on each tick, 10 times in all, then stops. A try still counts when
    ''' RealizarEnvio ignores it because a send is running.
    ''' </summary>
    Private Sub otroTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles otroTimer.Tick
        Utilities.ErrorHandler.WriteEventLog("Volviento a tratar de enviar por si no se envio a la primera", EventLogEntryType.Information)

        Try
            If intentos < 10 Then
                RealizarEnvio()
                intentos = intentos + 1
            Else
                intentos = 0
                otroTimer.Enabled = False
            End If
        Catch ex As Exception
            Utilities.ErrorHandler.WriteEventLog("Error en otroTimer " & ex.Message, EventLogEntryType.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Catch-up for missing daily files while polling is paused. It runs only when the timercheck
    ''' registry value exists. Each of the previous five days with no log row gets its files
    ''' generated.
    ''' </summary>
    Private Sub TimerCheck_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerCheck.Tick
        PoleoTimer.Enabled = False
        StatusLabel.Text = "Revisando archivos generados..."
        ShowLabels(False)

        Dim rkTimerCheck As Microsoft.Win32.RegistryKey
        rkTimerCheck = My.Computer.Registry.CurrentUser.OpenSubKey("Software\VB and VBA Program Settings\PS2\Ini")
        Dim var As Object = rkTimerCheck.GetValue("timercheck")
        rkTimerCheck.Close()
        If var Is Nothing Then
        Else
            Utilities.ErrorHandler.WriteEventLog("Entramos a checar archivos pendientes por generar", EventLogEntryType.Information)

            Dim f As DateTime = DateTime.Now
            ' Counts c down from 5 to 1, oldest day first. For example, on 10 Mar, c=5 looks for
            ' rows from 5 Mar 00:01:00 to 6 Mar 00:00:00 and, if none exist, generates files for 5
            ' Mar 23:59:59.
            For c As Integer = 5 To 1 Step -1
                Dim dt As DataTable = Nothing
                If cDAL.EjecutaQuery("Select * from volBitacoraEnvio where fecha between  '" & cDAL.conviertefecha(New DateTime(f.Year, f.Month, f.Day, 0, 1, 0).AddDays(-c)) & "' and '" & cDAL.conviertefecha(New DateTime(f.Year, f.Month, f.Day, 23, 59, 59).AddDays(-c).AddSeconds(1)) & "'", dt) Then
                    If dt.Rows.Count = 0 Then
                        Try
                            cvController.GenerateFiles(New DateTime(f.Year, f.Month, f.Day, 23, 59, 59).AddDays(-c))
                        Catch ex As Exception
                            Utilities.ErrorHandler.WriteEventLog("Error al generar archivos pendientes: " & ex.ToString(), EventLogEntryType.Error)
                        End Try

                    End If
                End If
            Next
        End If
        ShowLabels(True)
        PoleoTimer.Enabled = True
    End Sub
End Class
