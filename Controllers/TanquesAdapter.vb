Imports System.Data.Odbc
Imports System.IO.Ports
Imports Classes
Imports Protocols
Imports Utilities

''' <summary>
''' The station's tanks as the database defines them (Tanques, Productos) and as the tank console
''' reads them, on the protocol the configuration names: volOpciones.protocolo 0 VeederRoot, 1 Incon,
''' 2 Red, and Red whenever the registry value TanquesRed is not empty.
''' </summary>
Public Class TanquesAdapter
    Private protocolo As IProtocol
    Private esRed As Boolean
    Private reg As New Registry("Software\VB and VBA Program Settings\PS2\Ini")
    ''' <summary>
    ''' The last console inventory: read once by the constructor, so ThereIsCommunication answers
    ''' from the start and GetDBTanqs comes with readings, and again by every console query.
    ''' </summary>
    Private cmtTanques As New List(Of Tanque)

    ''' <summary>
    ''' Opens on the configured port, set up as Configuracion.GetPort would.
    ''' </summary>
    Public Sub New()
        Me.New(PuertoConfigurado())
    End Sub

    Public Sub New(ByVal port As SerialPort)
        Dim opciones As DataRow = LeerOpciones()
        Dim tipo As Integer = -1
        If opciones IsNot Nothing AndAlso Not IsDBNull(opciones("protocolo")) Then tipo = CInt(opciones("protocolo"))
        If CStr(reg.GetKeyValue("TanquesRed")) <> "" OrElse tipo = 2 Then
            esRed = True
            protocolo = New Red()
        ElseIf tipo = 1 Then
            protocolo = New Incon(port)
        Else
            ' Configuracion shows VeederRoot for 0 and for a protocol never chosen (-1).
            protocolo = New VeederRoot(port)
        End If
        GetCMTTanqs()
    End Sub

    Private Shared Function LeerOpciones() As DataRow
        Dim rs As DataTable = Nothing
        If cDAL.EjecutaQuery("select * from volOpciones", rs) AndAlso rs IsNot Nothing AndAlso rs.Rows.Count > 0 Then Return rs.Rows(0)
        Return Nothing
    End Function

    ''' <summary>
    ''' A closed port as Configuracion.BindPortConfig leaves it: COM + Puerto, speed, data bits and
    ''' parity from volOpciones, one stop bit, RTS and DTR on, XOn/XOff.
    ''' </summary>
    Private Shared Function PuertoConfigurado() As SerialPort
        Dim serial As New SerialPort("COM1", 9600, Parity.None, 8, StopBits.One)
        Dim o As DataRow = LeerOpciones()
        If o IsNot Nothing Then
            serial.PortName = "COM" & CInt(Val(o("Puerto").ToString()))
            If Not IsDBNull(o("Velocidad")) Then serial.BaudRate = CInt(o("Velocidad"))
            If Not IsDBNull(o("BitDatos")) Then serial.DataBits = CInt(o("BitDatos"))
            Dim paridad As Parity
            If [Enum].TryParse(o("Paridad").ToString().Trim(), True, paridad) Then serial.Parity = paridad
        End If
        serial.RtsEnable = True
        serial.DtrEnable = True
        serial.Handshake = Handshake.XOnXOff
        Return serial
    End Function

    ''' <summary>
    ''' Runs one statement with its values as ? parameters on DSN PS2 and returns the first column
    ''' of the first row, or Nothing.
    ''' </summary>
    Private Function Ejecuta(ByVal sql As String, ByVal ParamArray valores() As Object) As Object
        Using conexion As New OdbcConnection("Dsn=PS2;uid=ps2;pwd=" & reg.GetKeyValue("passwd"))
            conexion.Open()
            Using cmd As New OdbcCommand(sql, conexion)
                For Each v As Object In valores
                    cmd.Parameters.AddWithValue("?", v)
                Next
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    ''' <summary>
    ''' The tanks of Tanques with their product from Productos, each with its last console reading.
    ''' </summary>
    Public Function GetDBTanqs() As List(Of Tanque)
        Dim tanques As New List(Of Tanque)
        Dim rs As DataTable = Nothing
        If cDAL.EjecutaQuery("select Tanques.Numero, Productos.Nombre, Productos.ClavePEMEX, Tanques.Capacidad, Tanques.Fondaje from Tanques inner join Productos on Tanques.Producto = Productos.Clave order by Tanques.Numero", rs) Then
            For Each r As DataRow In rs.Rows
                Dim t As New Tanque()
                t.Numero = r("Numero").ToString()
                t.Nombre = r("Nombre").ToString().Trim()
                t.ClaveProducto = r("ClavePEMEX").ToString().Trim()
                t.Capacidad = CDbl(r("Capacidad"))
                t.VolumenFondaje = CDbl(r("Fondaje"))
                Dim lectura As Tanque = cmtTanques.Find(Function(c) c.Numero = t.Numero)
                If lectura IsNot Nothing Then t.Copy(lectura)
                tanques.Add(t)
            Next
        End If
        Return tanques
    End Function

    ''' <summary>
    ''' The console's inventory of all its tanks; empty when it does not answer.
    ''' </summary>
    Public Function GetCMTTanqs() As List(Of Tanque)
        Dim lista As List(Of Tanque) = Nothing
        Try
            lista = protocolo.InventoryReport()
        Catch ex As Exception
            ErrorHandler.WriteEventLog("GetCMTTanqs: " & ex.ToString(), EventLogEntryType.Error)
        End Try
        If lista Is Nothing Then lista = New List(Of Tanque)
        cmtTanques = lista
        Return lista
    End Function

    Public ReadOnly Property ThereIsCommunication() As Boolean
        Get
            Return protocolo.IsAlive
        End Get
    End Property

    ''' <summary>
    ''' True when the console and the list hold the same tank numbers.
    ''' </summary>
    Public Function CheckIntegrity(ByVal tanques As List(Of Tanque)) As Boolean
        Dim consola As List(Of Tanque) = GetCMTTanqs()
        If tanques Is Nothing OrElse consola.Count <> tanques.Count Then Return False
        For Each t As Tanque In tanques
            If consola.Find(Function(c) c.Numero = t.Numero) Is Nothing Then Return False
        Next
        Return True
    End Function

    ''' <summary>
    ''' Each tank takes its console reading. Outside Red mode the reading of each known tank is
    ''' stored in ExistenciasTemp, where Red reads it back. Errors are only logged (RealizarCorte
    ''' goes on to generate the files).
    ''' </summary>
    Public Sub UpdateTanks(ByVal tanques As List(Of Tanque))
        Try
            Dim consola As List(Of Tanque) = GetCMTTanqs()
            For Each t As Tanque In tanques
                Dim lectura As Tanque = consola.Find(Function(c) c.Numero = t.Numero)
                If lectura Is Nothing Then Continue For
                t.Copy(lectura)
                If Not esRed AndAlso Not t.IsUnknown Then
                    Ejecuta("INSERT INTO ExistenciasTemp (NoTanque, ClaveProducto, VolumenUtil, VolumenFondaje, VolumenAgua, VolumenDisponible, Temperatura, MedicionAnterior, MedicionActual) " &
                            "VALUES (?, ?, ?, ?, ?, ?, ?, (SELECT MAX(MedicionActual) FROM ExistenciasTemp WHERE NoTanque = ?), ?)",
                            t.Numero, t.ClaveProducto, t.VolumenTC, t.VolumenFondaje, t.VolumenAgua, t.VolumenDisponible, t.Temperatura, t.Numero, Now)
                End If
            Next
        Catch ex As Exception
            ErrorHandler.WriteEventLog("UpdateTanks: " & ex.ToString(), EventLogEntryType.Error)
        End Try
    End Sub

    ''' <summary>
    ''' The console's delivery reports become RecepcionEnTanque rows without Folio, with the
    ''' product key of the tank (none for a tank the database lacks); a delivery already stored for
    ''' the same tank and arrival time is skipped. Then the console's reports are cleared, only when
    ''' some delivery was read: a report that timed out comes back without any. Red has no reports:
    ''' the station that owns the console records them.
    ''' </summary>
    Public Sub ObtenerNuevasDescargas()
        Dim descargas As List(Of DeliveryInfo) = protocolo.DeliveryReport()
        If descargas Is Nothing Then Return
        Dim tanques As List(Of Tanque) = GetDBTanqs()
        Dim leida As Boolean = False
        For Each d As DeliveryInfo In descargas
            If d Is Nothing OrElse d.TankNumber Is Nothing OrElse d.Deliveries = 0 Then Continue For
            leida = True
            Dim numero As String = d.TankNumber.Trim().PadLeft(2, "0"c)
            Dim t As Tanque = tanques.Find(Function(x) x.Numero = numero)
            If CInt(Ejecuta("SELECT COUNT(*) FROM RecepcionEnTanque WHERE NoTanque = ? AND FechaLlegada = ?", numero, d.StartingTime)) = 0 Then
                Ejecuta("INSERT INTO RecepcionEnTanque (NoTanque, ClaveProducto, VolumenInicial, VolumenFinal, VolumenRecepcion, Temperatura, FechaLlegada) VALUES (?, ?, ?, ?, ?, ?, ?)",
                        numero, If(t Is Nothing, CObj(DBNull.Value), t.ClaveProducto), d.StartingVolumen, d.EndingVolumen, d.EndingVolumen - d.StartingVolumen, d.EndingTemp, d.StartingTime)
            End If
        Next
        If leida Then protocolo.ClearDeliveryReports()
    End Sub

    ''' <summary>
    ''' True when a delivery still lacks its document (no Folio).
    ''' </summary>
    Public Function DescargasPorCapturar() As Boolean
        Dim rs As DataTable = Nothing
        If cDAL.EjecutaQuery("select count(*) from RecepcionEnTanque where Folio is null", rs) Then Return CInt(rs.Rows(0)(0)) > 0
        Return False
    End Function

    ''' <summary>
    ''' Each tank's Alarms from the console. A change between no alarm (Estado 0) and alarm
    ''' (Estado 1) is recorded in AlarmaEnTanque; a tank never recorded counts as 0.
    ''' </summary>
    Public Sub CheckTankAlarms(ByVal tanques As List(Of Tanque))
        For Each t As Tanque In tanques
            Dim alarmas As List(Of TankAlarmType) = protocolo.TankStatusReport(t.Numero)
            If alarmas Is Nothing Then Continue For
            t.Alarms = alarmas
            Dim estado As String = If(alarmas.Count > 0, "1", "0")
            Dim anterior As Object = Ejecuta("SELECT Estado FROM AlarmaEnTanque WHERE NoTanque = ? AND CambioEstado = (SELECT MAX(CambioEstado) FROM AlarmaEnTanque WHERE NoTanque = ?)", t.Numero, t.Numero)
            If anterior Is Nothing OrElse IsDBNull(anterior) Then anterior = "0"
            If CStr(anterior).Trim() <> estado Then
                Ejecuta("INSERT INTO AlarmaEnTanque (NoTanque, Estado, CambioEstado) VALUES (?, ?, ?)", t.Numero, estado, Now)
            End If
        Next
    End Sub

    Public Sub ClosePort()
        protocolo.Close()
    End Sub
End Class
