Imports System.Data.Odbc
Imports System.IO
Imports System.IO.Ports
Imports System.Reflection
Imports System.Windows.Forms
Imports Classes
Imports Controllers
Imports Utilities

''' <summary>
''' Controllers on the test database (database/db.sh; cDAL through the SQL Server stand-in), with the
''' console simulator (stubs/Console) where a protocol is needed and Red where none is.
''' </summary>
Public Class ControllersTests
    Implements IDisposable

    ''' <summary>
    ''' Registry wrapper on the program's settings key. Both Estacion and Dispose empty TanquesRed
    ''' through it, so the Red switch that one test sets does not carry into the next test.
    ''' </summary>
    Private ReadOnly reg As New Registry("Software\VB and VBA Program Settings\PS2\Ini")

    Public Sub New()
        ' xUnit builds this class again for every fact, so this runs before each test. Program
        ' code that reads this setting then reaches the same DSN that Sql uses.
        EvdaRa.My.MySettings.Default("PS2ConnectionString") = "Dsn=PS2;uid=ps2" ' see StartTests.New
    End Sub

    ''' <summary>Tanks 1 Magna, 2 Premium and 3 Diesel, as on the simulated console; the protocol given; no
    ''' readings, deliveries or alarms.</summary>
    Private Sub Estacion(ByVal protocolo As Integer)
        ' Empties the four tables these tests fill. Later counts, such as the 4 rows expected in
        ' ExistenciasTemp, therefore start from zero. Dispensarios is left alone here and emptied
        ' only in Dispose.
        Sql("DELETE FROM Tanques; DELETE FROM ExistenciasTemp; DELETE FROM RecepcionEnTanque; DELETE FROM AlarmaEnTanque")
        ' The tests later expect tank 1 to report capacity 20000 and fondaje 500 from its row
        ' here. They also expect tanks 1 and 3 to take their names and product keys from Producto
        ' 1 and 3.
        Sql("INSERT INTO Tanques (Numero, Producto, Fondaje, Capacidad) VALUES (1, 1, 500, 20000), (2, 2, 450, 20000), (3, 3, 600, 40000)")
        ' The tests pair protocolo 2 with Red, 0 with Veeder-Root and 1 with Incon.
        Sql("UPDATE volOpciones SET protocolo = ?", protocolo)
        ' An empty TanquesRed lets the configured protocol decide.
        ' TanquesRedValueChoosesRedOverTheConfiguredProtocol sets "SI" to override it.
        reg.SetKeyValue("TanquesRed", "")
    End Sub

    ''' <summary>A fresh reading in ExistenciasTemp, as another station's adapter stores it for Red.</summary>
    Private Shared Sub Lectura(ByVal tanque As String, ByVal volumen As Double)
        ' Parameters are bound by position: volumen goes to both VolumenUtil and
        ' VolumenDisponible, and DateTime.Now goes to MedicionActual, which Sql turns into a
        ' "yyyy-MM-dd HH:mm:ss" string. Every reading carries product key 32011, whatever the
        ' tank.
        Sql("INSERT INTO ExistenciasTemp (NoTanque, ClaveProducto, VolumenUtil, VolumenFondaje, VolumenAgua, VolumenDisponible, Temperatura, MedicionActual) VALUES (?, '32011', ?, 500, 0, ?, 20, ?)",
            tanque, volumen, volumen, DateTime.Now)
    End Sub

    ''' <summary>
    ''' A console simulator of its own (stubs/Console/console.sh, fresh data from the file given) behind a pty linked
    ''' as COM1 in a temporary folder, which becomes the working folder, and the port that the program takes there:
    ''' Configuracion.GetPort (volOpciones.Puerto 1, COM1). The test process needs LD_PRELOAD=.run/ptyshim.so
    ''' (console.sh builds it).
    ''' </summary>
    Private Class Consola
        Implements IDisposable
        ''' <summary>
        ''' Taken after the working folder has changed, so GetPort's COM1 is the link inside
        ''' carpeta.
        ''' </summary>
        Public ReadOnly Puerto As SerialPort
        ''' <summary>
        ''' A GUID in "N" form (32 hex digits, no hyphens) gives each console its own folder, link
        ''' and log file.
        ''' </summary>
        Private ReadOnly carpeta As String = Path.Combine(Path.GetTempPath(), "consola" & Guid.NewGuid().ToString("N"))
        ''' <summary>
        ''' Captured when the object is built, before the constructor changes the current directory.
        ''' Dispose puts it back.
        ''' </summary>
        Private ReadOnly anterior As String = Environment.CurrentDirectory
        ''' <summary>
        ''' Climbs four levels from the test binaries to the repository root, which holds stubs/ and
        ''' .run/.
        ''' </summary>
        Private ReadOnly raiz As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", ".."))

        Public Sub New(Optional ByVal datos As String = "console-data.json")
            ' Must run before the folder becomes current and before GetPort, so the COM1 link
            ' already exists.
            Script("start", datos)
            Environment.CurrentDirectory = carpeta
            ' Only the port is kept; the Configuracion object is disposed at once.
            Using f As New EvdaRa.Configuracion()
                Puerto = f.GetPort()
            End Using
        End Sub

        Private Sub Script(ByVal accion As String, Optional ByVal datos As String = "")
            ' Runs console.sh with the action, the folder and a data file path, each in single
            ' quotes, and discards its output. For "stop", datos is empty, so the last argument is
            ' the stubs/Console/ folder itself.
            Using p As Process = Process.Start(New ProcessStartInfo("bash", String.Format("-c ""'{0}/stubs/Console/console.sh' {1} '{2}' '{0}/stubs/Console/{3}' >/dev/null""", raiz, accion, carpeta, datos)) With {.UseShellExecute = False})
                ' Start and stop return only once the script has finished.
                p.WaitForExit()
            End Using
        End Sub

        ''' <summary>The simulator's log: each command it received.</summary>
        Public Function Comandos() As String
            ' The log name comes from the folder path with each "/" turned into "_". For example,
            ' /tmp/consolaab12 gives console_tmp_consolaab12.log.
            Return File.ReadAllText(Path.Combine(raiz, ".run", "logs", "console" & carpeta.Replace("/"c, "_"c) & ".log"))
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            ' Restores the folder first, then closes the port, stops the simulator and deletes its
            ' folder with everything in it.
            Environment.CurrentDirectory = anterior
            ' The port may already be closed, as in VeederRootReadingsAreCopiedAndStoredForRed,
            ' which calls ClosePort.
            If Puerto.IsOpen Then Puerto.Close()
            Script("stop")
            Directory.Delete(carpeta, True)
        End Sub
    End Class

    ''' <summary>Leaves these tables and settings as database/ps2.sql seeds them.</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        ' Also empties Dispensarios, which only GetDispensariosGivesEachDispenserItsHoses fills.
        Sql("DELETE FROM Tanques; DELETE FROM ExistenciasTemp; DELETE FROM RecepcionEnTanque; DELETE FROM AlarmaEnTanque; DELETE FROM Dispensarios")
        Sql("UPDATE volOpciones SET protocolo = 2")
        reg.SetKeyValue("TanquesRed", "")
    End Sub

    <Fact>
    Public Sub RedAdapterGivesDatabaseTanksWithTheirReadings()
        Estacion(2)
        ' Tank numbers are two-digit strings, while Tanques holds them as numbers 1 to 3.
        Lectura("01", 7000)
        Lectura("02", 3000)
        Lectura("03", 9000)
        Dim a As New TanquesAdapter()
        Dim tanques As List(Of Tanque) = a.GetDBTanqs()
        ' The same object is kept, so the check after UpdateTanks sees the value UpdateTanks wrote
        ' into it.
        Dim t As Tanque = tanques(0)
        Assert.Equal("01 Magna 32011 20000 500 7000", String.Join(" ", t.Numero, t.Nombre, t.ClaveProducto, t.Capacidad, t.VolumenFondaje, t.VolumenDisponible))
        ' Tank 3's reading carries 32011, yet 34006 is expected, so the key comes from the tank's
        ' product rather than from the reading.
        Assert.Equal("03 Diesel 34006", String.Join(" ", tanques(2).Numero, tanques(2).Nombre, tanques(2).ClaveProducto))
        Assert.True(a.ThereIsCommunication)
        Assert.True(a.CheckIntegrity(tanques))
        ' UpdateTanks takes the newest reading; in Red mode it stores none of its own.
        Lectura("01", 6500)
        a.UpdateTanks(tanques)
        Assert.Equal(6500.0, t.VolumenDisponible)
        ' Three first readings plus the 6500 one make 4 rows; UpdateTanks added no row.
        Assert.Equal(4, CInt(Sql("SELECT COUNT(*) FROM ExistenciasTemp")))
        ' A database tank that the console (here: the readings) lacks.
        Sql("INSERT INTO Tanques (Numero, Producto, Fondaje, Capacidad) VALUES (4, 2, 0, 15000)")
        ' Tank 4 has no reading in ExistenciasTemp, so the database list no longer matches.
        Assert.False(a.CheckIntegrity(a.GetDBTanqs()))
    End Sub

    <Fact>
    Public Sub TanquesRedValueChoosesRedOverTheConfiguredProtocol()
        Estacion(0)
        Lectura("01", 7000)
        Lectura("02", 3000)
        Lectura("03", 9000)
        reg.SetKeyValue("TanquesRed", "SI")
        ' A port name that cannot open, yet communication holds, because with TanquesRed set the
        ' readings come from the database.
        Dim a As New TanquesAdapter(New SerialPort("NoSuchPort"))
        Assert.True(a.ThereIsCommunication)
        Assert.Equal(3, a.GetCMTTanqs().Count)
    End Sub

    <Fact>
    Public Sub VeederRootReadingsAreCopiedAndStoredForRed()
        Estacion(0)
        Using c As New Consola()
            Dim a As New TanquesAdapter(c.Puerto)
            Assert.True(a.ThereIsCommunication)
            ' These numbers come from the simulator, not from Tanques.
            Assert.Equal({"01", "02", "03"}, a.GetCMTTanqs().Select(Function(t) t.Numero))
            Dim tanques As List(Of Tanque) = a.GetDBTanqs()
            ' 15234.5 is the simulator's tank 1 volume, so GetDBTanqs already merges console
            ' readings into the database tanks.
            Assert.Equal(15234.5, tanques(0).VolumenDisponible)
            Assert.True(a.CheckIntegrity(tanques))
            a.UpdateTanks(tanques)
            Assert.True(tanques(1).DeliveryInProgress)
            ' One stored reading per console tank; Estacion had emptied the table.
            Assert.Equal(3, CInt(Sql("SELECT COUNT(*) FROM ExistenciasTemp")))
            ' Red is asked for tank "3" without a leading zero and still finds the reading just
            ' stored.
            Dim leido As Tanque = New Protocols.Red().InventoryReport("3")
            ' The volumes come from the console reading, while 34006 comes from the database
            ' product.
            Assert.Equal("34006 30050 29987.75 600", String.Join(" ", leido.ClaveProducto, leido.VolumenDisponible, leido.VolumenTC, leido.VolumenFondaje))
            a.ClosePort()
            Assert.False(c.Puerto.IsOpen)
        End Using
    End Sub

    <Fact>
    Public Sub VeederRootDeliveriesAreStoredOnceAndClearedOnTheConsole()
        Estacion(0)
        ' Tank 1's delivery is already stored.
        Sql("INSERT INTO RecepcionEnTanque (NoTanque, ClaveProducto, FechaLlegada) VALUES ('01', 32011, '2026-12-14 08:30')")
        Using c As New Consola()
            Dim a As New TanquesAdapter(c.Puerto)
            a.ObtenerNuevasDescargas()
            ' The stored row plus the console's two tank 2 deliveries make 3. The console's tank 1
            ' delivery matched the stored one and was not added again.
            Assert.Equal(3, CInt(Sql("SELECT COUNT(*) FROM RecepcionEnTanque")))
            ' VolumenRecepcion 4000 is VolumenFinal 6100 minus VolumenInicial 2100.
            Assert.Equal("32012 2100.000 6100.000 4000.000 22.400", Sql("SELECT CONCAT_WS(' ', ClaveProducto, VolumenInicial, VolumenFinal, VolumenRecepcion, Temperatura) FROM RecepcionEnTanque WHERE NoTanque = '02' AND FechaLlegada = '2026-12-13 22:10'"))
            ' True while some row has no Folio; once every row has one, it turns False.
            Assert.True(a.DescargasPorCapturar())
            Sql("UPDATE RecepcionEnTanque SET Folio = 1")
            Assert.False(a.DescargasPorCapturar())
            ' The console's reports were cleared: nothing comes again.
            Sql("DELETE FROM RecepcionEnTanque")
            a.ObtenerNuevasDescargas()
            ' The first call cleared the console's reports, so this call finds nothing new to
            ' store.
            Assert.Equal(0, CInt(Sql("SELECT COUNT(*) FROM RecepcionEnTanque")))
        End Using
    End Sub

    <Fact>
    Public Sub InconStationGivesTheConsolesTanksAndLastDeliveries()
        Estacion(1)
        Using c As New Consola()
            Dim a As New TanquesAdapter(c.Puerto)
            ' Incon gives whole volumes, for example 15234 where the Veeder-Root protocol gave
            ' 15234.5.
            Assert.Equal({15234.0, 8120.0, 30050.0}, a.GetDBTanqs().Select(Function(t) t.VolumenDisponible))
            a.ObtenerNuevasDescargas()
            ' Only tanks 1 and 2 appear; Incon reports no delivery for tank 3.
            Assert.Equal("01 5200.000 15250.000|02 6000.000 8150.000", Sql("SELECT STRING_AGG(CONCAT_WS(' ', NoTanque, VolumenInicial, VolumenFinal), '|' ORDER BY NoTanque) FROM RecepcionEnTanque"))
        End Using
    End Sub

    ''' <summary>A console that never answers: the delivery report times out, and its reports are not cleared.</summary>
    <Fact>
    Public Sub SilentConsoleDeliveryReportsAreNotCleared()
        Estacion(1)
        Using c As New Consola("console-silent.json")
            Dim a As New TanquesAdapter(c.Puerto)
            a.ObtenerNuevasDescargas()
            Assert.Equal(0, CInt(Sql("SELECT COUNT(*) FROM RecepcionEnTanque")))
            ' The log must show '100' going unanswered and no '160' at all.
            Assert.Contains("'100' -> (silent)", c.Comandos())
            Assert.DoesNotContain("'160'", c.Comandos())
        End Using
    End Sub

    <Fact>
    Public Sub CheckTankAlarmsSetsAlarmsAndRecordsOnlyChanges()
        Estacion(0)
        ' Tank 1 was last recorded in alarm; the console now shows it without.
        Sql("INSERT INTO AlarmaEnTanque (NoTanque, Estado, CambioEstado) VALUES ('01', '1', ?)", DateTime.Now.AddDays(-1))
        Using c As New Consola()
            Dim a As New TanquesAdapter(c.Puerto)
            Dim tanques As List(Of Tanque) = a.GetDBTanqs()
            a.CheckTankAlarms(tanques)
            Assert.Equal("LowProductAlarm DeliveryNeededWarning", String.Join(" ", tanques(1).Alarms))
            ' Three new rows join the old 01:1: 01:0 because tank 1 left alarm, plus 02:1 and
            ' 03:1.
            Assert.Equal("01:0 01:1 02:1 03:1", Sql("SELECT STRING_AGG(NoTanque || ':' || Estado, ' ' ORDER BY NoTanque, Estado) FROM AlarmaEnTanque"))
            a.CheckTankAlarms(tanques)
            ' The second call finds no change of state, so the count stays at 4.
            Assert.Equal(4, CInt(Sql("SELECT COUNT(*) FROM AlarmaEnTanque")))
        End Using
    End Sub

    <Fact>
    Public Sub GetDispensariosGivesEachDispenserItsHoses()
        Sql("DELETE FROM Dispensarios")
        ' Dispenser 1 is inserted with two hoses, out of order with dispenser 2's single hose.
        Sql("INSERT INTO Dispensarios (NumeroDispensario, IdManguera, ClavePEMEX) VALUES ('1', '1', '32011'), ('2', '1', '32012'), ('1', '2', '34006')")
        Dim d As List(Of Dispensario) = New DispensariosAdapter().GetDispensarios()
        ' Dispenser numbers come back padded to two digits and each appears once.
        Assert.Equal({"01", "02"}, d.Select(Function(x) x.numero))
        Assert.Equal({"01 32011", "02 34006"}, d(0).mangueras.Select(Function(m) m.ID & " " & m.ClaveProducto))
        Assert.Equal({"01 32012"}, d(1).mangueras.Select(Function(m) m.ID & " " & m.ClaveProducto))
    End Sub

    <Fact>
    Public Sub TanquesControllerDrawsRefreshesAndEmptiesThePanel()
        Dim panel As New Panel() With {.Size = New Drawing.Size(851, 385)}
        Dim db As New List(Of Tanque)
        For n As Integer = 1 To 5
            ' Tank numbers are unpadded here, unlike the console's.
            db.Add(New Tanque() With {.Numero = CStr(n), .ClaveProducto = "32011", .Capacidad = 20000, .VolumenDisponible = 5000})
        Next
        Dim pulsado As Object = Nothing
        Dim descripciones As Integer = 0
        Dim c As New TanquesController()
        c.DrawTanqsInPanel(panel, db, Sub(s, e) pulsado = s, Sub() descripciones += 1)
        Assert.Equal(5, panel.Controls.Count)
        ' The test expects the fifth box at the left edge, 200 pixels down.
        Dim quinto As PictureBox = CType(panel.Controls(4), PictureBox)
        Assert.Same(db(4), quinto.Tag)
        Assert.Equal(New Drawing.Point(0, 200), quinto.Location)
        ' OnClick is protected, so it is invoked through reflection; it raises Click as a user's
        ' click would.
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(quinto, {EventArgs.Empty})
        Assert.Same(quinto, pulsado)
        ' One click runs the description callback once and passes the PictureBox as sender.
        Assert.Equal(1, descripciones)
        Dim imagen As Drawing.Image = quinto.Image
        c.UpdateTanqsInPanel(panel, db)
        ' UpdateTanqsInPanel gives the box a new image instead of keeping the old one.
        Assert.NotSame(imagen, quinto.Image)
        ' The console's tank 6 is not in the database: drawn as unknown, and the panel is redrawn, not added to.
        Dim cmt As New List(Of Tanque) From {New Tanque() With {.Numero = "1"}, New Tanque() With {.Numero = "6"}}
        Dim dibujados As List(Of Tanque) = c.DrawUnknownTanqsInPanel(panel, db, cmt, Sub(s, e) pulsado = s, Sub() descripciones += 1)
        Assert.Equal(6, dibujados.Count)
        Assert.True(dibujados(5).IsUnknown)
        ' Only the console tank missing from the database is marked; tank 1 of the console stays
        ' known.
        Assert.False(cmt(0).IsUnknown)
        ' 6 controls, not 5 plus 6, so the panel was redrawn.
        Assert.Equal(6, panel.Controls.Count)
        c.RemoveTanqsInPanel(panel)
        Assert.Equal(0, panel.Controls.Count)
    End Sub
End Class
