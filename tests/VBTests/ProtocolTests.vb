Imports System.IO.Ports
Imports Classes
Imports Protocols

''' <summary>
''' Starts the tank console simulator for these tests alone (stubs/Console/console.sh, data console-data.json, link
''' .run/vbtests-console/COM1), a silent one (console-silent.json, .run/vbtests-silent/COM1) and one that answers late or
''' cuts a reply short (console-flaky.json, .run/vbtests-flaky/COM1). Mono opens a pty only with LD_PRELOAD=.run/ptyshim.so,
''' which console.sh builds.
''' </summary>
Public Class ConsoleFixture
    Implements IDisposable
    ''' <summary>
    ''' Starts at the test binaries' folder; the constructor walks it up to the repository root.
    ''' </summary>
    Public Root As String = AppDomain.CurrentDomain.BaseDirectory

    Public Sub New()
        ' Each pass drops the last path segment. TrimEnd keeps a trailing "/" from making
        ' GetDirectoryName return the same folder.
        Do Until IO.File.Exists(Root & "/stubs/Console/console.sh")
            Root = IO.Path.GetDirectoryName(Root.TrimEnd("/"c))
        Loop
        ' The silent and flaky consoles get their own folders, so all three run side by side.
        Sim("start", "vbtests-silent", "console-silent.json")
        Sim("start", "vbtests-flaky", "console-flaky.json")
        Sim("start")
    End Sub

    Public Function Port(Optional dir As String = "vbtests-console") As SerialPort
        ' A new, unopened port on each call, at 9600 baud, 8 data bits, no parity and one stop
        ' bit. Each protocol object gets its own port.
        Return New SerialPort(Root & "/.run/" & dir & "/COM1", 9600, Parity.None, 8, StopBits.One)
    End Function

    Public Sub Sim(verb As String, Optional dir As String = "vbtests-console", Optional data As String = "console-data.json")
        ' Paths are double-quoted for bash, and the call waits for the script to end.
        Process.Start(New ProcessStartInfo("bash", String.Format("""{0}/stubs/Console/console.sh"" {1} ""{0}/.run/{2}"" ""{0}/stubs/Console/{3}""", Root, verb, dir, data)) With {.UseShellExecute = False}).WaitForExit()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Sim("stop", "vbtests-silent")
        Sim("stop", "vbtests-flaky")
        Sim("stop")
    End Sub
End Class

''' <summary>
''' One ConsoleFixture serves every test of this class: it is built before the first test and
''' disposed after the last.
''' </summary>
Public Class ProtocolTests
    Implements IClassFixture(Of ConsoleFixture)
    ReadOnly sim As ConsoleFixture

    Public Sub New(fixture As ConsoleFixture)
        sim = fixture
    End Sub

    ''' <summary>Runs one request on the simulator's port (the protocol reads the reply itself), then closes the port.</summary>
    Private Function Ask(Of R)(protocol As IProtocol, request As Func(Of R)) As R
        Try
            Return request()
        Finally
            protocol.Close()
        End Try
    End Function

    <Fact>
    Public Sub VeederRootInventoryOfOneTank()
        Dim vr As New VeederRoot(sim.Port())
        Dim t = Ask(vr, Function() vr.InventoryReport("03"))
        ' Merma comes back as the string "9950".
        Assert.Equal({"03", "3", "9950"}, {t.Numero, t.ProductCode, t.Merma})
        Assert.Equal({30050, 29987.75, 1890.1, 60.2, 19.6}, {t.VolumenDisponible, t.VolumenTC, t.Height, t.VolumenAgua, t.Temperatura})
        ' And on Booleans evaluates all three sides, and each must hold.
        Assert.True(t.InvalidFuelHeightAlarm And Not t.DeliveryInProgress And Not t.LeakTestInProgress)
        Assert.True(vr.IsAlive)
    End Sub

    <Fact>
    Public Sub VeederRootInventoryOfAllTanks()
        Dim vr As New VeederRoot(sim.Port())
        Dim tanks = Ask(vr, Function() vr.InventoryReport())
        Assert.Equal({"01", "02", "03"}, tanks.Select(Function(t) t.Numero))
        Assert.Equal({15234.5, 8120.0, 30050.0}, tanks.Select(Function(t) t.VolumenDisponible))
        Assert.Equal({False, True, False}, tanks.Select(Function(t) t.DeliveryInProgress))
    End Sub

    <Fact>
    Public Sub VeederRootDeliveriesOfAllTanks()
        Dim vr As New VeederRoot(sim.Port())
        Dim ds = Ask(vr, Function() vr.DeliveryReport())
        Assert.Equal({"01", "02", "02"}, ds.Select(Function(d) d.TankNumber))
        Dim last = ds(2)
        Assert.Equal({#12/14/2026 11:50:00 PM#, #12/15/2026 12:20:00 AM#}, {last.StartingTime, last.EndingTime})
        Assert.Equal({6000, 5982, 22.6, 8150, 8130, 22.9, 805}, {last.StartingVolumen, last.StartingTCVolumen, last.StartingTemp, last.EndingVolumen, last.EndingTCVolumen, last.EndingTemp, last.EndingHeight})
    End Sub

    <Fact>
    Public Sub VeederRootDeliveriesOfOneTankFoldIntoOneRecord()
        Dim vr As New VeederRoot(sim.Port())
        Dim d = Ask(vr, Function() vr.DeliveryReport("02"))
        Assert.Equal({"02", "2"}, {d.TankNumber, d.ProductCode})
        ' Tank 2's two deliveries fold into one record: the start comes from the first, the end
        ' from the last, and Deliveries counts 2.
        Assert.Equal(2, d.Deliveries)
        Assert.Equal({#12/13/2026 10:10:00 PM#, #12/15/2026 12:20:00 AM#}, {d.StartingTime, d.EndingTime})
        Assert.Equal({6000.0, 8150.0}, {d.StartingVolumen, d.EndingVolumen})
    End Sub

    <Fact>
    Public Sub VeederRootTankStatusListsTheAlarms()
        Dim vr As New VeederRoot(sim.Port())
        Assert.Equal({TankAlarmType.LowProductAlarm, TankAlarmType.DeliveryNeededWarning}, Ask(vr, Function() vr.TankStatusReport("02")).ToArray())
    End Sub

    <Fact>
    Public Sub VeederRootSensors()
        Dim vr As New VeederRoot(sim.Port())
        Dim s = Ask(vr, Function() vr.SensorReports())
        Assert.Equal({"01", "02", "03"}, s.Select(Function(x) x.Number))
        ' Sensor 2 shows WaterAlarm, yet HasAlarms is False for it; only sensor 3's FuelAlarm
        ' counts.
        Assert.True(s(0).Normal And s(1).WaterAlarm And s(2).FuelAlarm)
        Assert.Equal({False, False, True}, s.Select(Function(x) x.HasAlarms()))
    End Sub

    <Fact>
    Public Sub VeederRootProductLabel()
        Dim vr As New VeederRoot(sim.Port())
        Assert.Equal("DIESEL", Ask(vr, Function() vr.GetProductLabel("03")))
    End Sub

    <Fact>
    Public Sub VeederRootClearingEmptiesTheDeliveryReports()
        Dim vr As New VeederRoot(sim.Port())
        Try
            Assert.True(Ask(vr, Function() vr.ClearDeliveryReports("02")))
            ' Clearing tank "02" leaves only tank 1's delivery.
            Assert.Equal({"01"}, Ask(vr, Function() vr.DeliveryReport()).Select(Function(d) d.TankNumber))
            Assert.True(Ask(vr, Function() vr.ClearDeliveryReports()))
            Assert.Empty(Ask(vr, Function() vr.DeliveryReport()))
        Finally
            ' Restarting reloads console-data.json, so later tests see the deliveries again.
            sim.Sim("start") ' a fresh console holds the data file's deliveries again
        End Try
    End Sub

    <Fact>
    Public Sub VeederRootSilentConsoleTimesOut()
        Dim vr As New VeederRoot(sim.Port("vbtests-silent"))
        ' A timed-out tank report still yields a tank, numbered "00", rather than Nothing.
        Assert.Equal("00", Ask(vr, Function() vr.InventoryReport("01")).Numero)
        Assert.False(vr.IsAlive)
    End Sub

    <Fact>
    Public Sub VeederRootReplyAfterItsTimeoutIsNotTakenForTheNextCommand()
        Dim vr As New VeederRoot(sim.Port("vbtests-flaky"))
        Try
            Assert.Equal("Unknown", vr.GetProductLabel("01")) ' the console answers 11 s later
            Threading.Thread.Sleep(2000)
            ' This command must get its own reply, not the late answer to the label request.
            Dim t = vr.InventoryReport("01")
            Assert.Equal("01", t.Numero)
            Assert.Equal(15234.5, t.VolumenDisponible)
        Finally
            CType(vr, IProtocol).Close()
        End Try
    End Sub

    <Fact>
    Public Sub VeederRootCommandAfterACutShortInventoryGetsItsOwnReply()
        Dim vr As New VeederRoot(sim.Port("vbtests-flaky"))
        ' The parse error of the cut reply still reaches the caller.
        Assert.ThrowsAny(Of ArgumentException)(Function() Ask(vr, Function() vr.InventoryReport()))
        Assert.Equal(15234.5, Ask(vr, Function() vr.InventoryReport("01")).VolumenDisponible)
    End Sub

    <Fact>
    Public Sub InconReplyAfterItsTimeoutIsNotTakenForTheNextCommand()
        Dim inc As New Incon(sim.Port("vbtests-flaky"))
        Try
            ' On a timeout the delivery record comes back with no tank number instead of throwing.
            Assert.Null(inc.DeliveryReport("1").TankNumber) ' the console answers 11 s later
            Threading.Thread.Sleep(2000)
            Dim tanks = inc.InventoryReport()
            Assert.Equal({"01"}, tanks.Select(Function(t) t.Numero))
            Assert.Equal(15234.0, tanks(0).VolumenDisponible)
        Finally
            inc.Close()
        End Try
    End Sub

    <Fact>
    Public Sub InconInventoryOfAllTanks()
        Dim inc As New Incon(sim.Port())
        Dim tanks = Ask(inc, Function() inc.InventoryReport())
        Assert.Equal({"01", "02", "03"}, tanks.Select(Function(t) t.Numero))
        Assert.Equal({15234.0, 8120.0, 30050.0}, tanks.Select(Function(t) t.VolumenDisponible))
        Assert.Equal({21.3, 450, 35.5}, {tanks(0).Temperatura, tanks(0).VolumenFondaje, tanks(0).VolumenAgua})
    End Sub

    <Fact>
    Public Sub InconInventoryOfOneTank()
        Dim inc As New Incon(sim.Port())
        ' Asking for tank "3" returns it numbered "03".
        Dim t = Ask(inc, Function() inc.InventoryReport("3"))
        Assert.Equal("03", t.Numero)
        Assert.Equal({30050, 19.6, 600, 60.2}, {t.VolumenDisponible, t.Temperatura, t.VolumenFondaje, t.VolumenAgua})
    End Sub

    <Fact>
    Public Sub InconDeliveryOfOneTankIsItsLastDelivery()
        Dim inc As New Incon(sim.Port())
        Dim d = Ask(inc, Function() inc.DeliveryReport("02"))
        ' The console sends no year: the current one is put in front, or the one before for a date more than a day ahead.
        Dim anio As Integer = If(New Date(Now.Year, 12, 14, 23, 50, 0) > Now.AddDays(1), Now.Year - 1, Now.Year)
        Assert.Equal({New Date(anio, 12, 14, 23, 50, 0), New Date(anio, 12, 15, 0, 20, 0)}, {d.StartingTime, d.EndingTime})
        Assert.Equal({6000, 22.6, 8150, 22.9}, {d.StartingVolumen, d.StartingTemp, d.EndingVolumen, d.EndingTemp})
    End Sub

    <Fact>
    Public Sub InconDeliveriesOfAllTanks()
        Dim inc As New Incon(sim.Port())
        Dim ds = Ask(inc, Function() inc.DeliveryReport())
        ' The third entry has no tank number: the console has no delivery for tank 3.
        Assert.Equal({"01", "02", Nothing}, ds.Select(Function(d) d.TankNumber))
        Assert.Equal({5200.0, 15250.0}, {ds(0).StartingVolumen, ds(0).EndingVolumen})
    End Sub

    <Fact>
    Public Sub InconClearingEmptiesTheDeliveryReports()
        Dim inc As New Incon(sim.Port())
        Try
            Assert.True(Ask(inc, Function() inc.ClearDeliveryReports("01")))
            ' The test expects tank 2's report to come back empty after clearing with tank "01".
            Assert.Null(Ask(inc, Function() inc.DeliveryReport("02")).TankNumber)
        Finally
            sim.Sim("start") ' a fresh console holds the data file's deliveries again
        End Try
    End Sub

    <Fact>
    Public Sub InconWithoutPortIsNotAlive()
        ' No simulator runs in this folder, so the port cannot open. The report is then empty
        ' instead of throwing, and IsAlive is False.
        Dim inc As New Incon(sim.Port("vbtests-none"))
        Assert.Empty(Ask(inc, Function() inc.InventoryReport()))
        Assert.False(inc.IsAlive)
    End Sub

    <Fact>
    Public Sub RemoteClientStopsReadingWhenTheServerCloses()
        ' Port 0 lets the system choose a free port, read back from LocalEndpoint.
        Dim server As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        server.Start()
        Dim rc As New RemoteClient("127.0.0.1", CType(server.LocalEndpoint, Net.IPEndPoint).Port)
        ' Accepts the client's connection and closes it at once, then stops listening.
        server.AcceptTcpClient().Close()
        server.Stop()
        ' Gives the client's reader time to see the closed connection before measuring.
        Threading.Thread.Sleep(500)
        ' A reader that kept reading the closed connection would use about a second of CPU here.
        Dim cpu = Process.GetCurrentProcess().TotalProcessorTime
        Threading.Thread.Sleep(1000)
        ' Over one second of sleep, the process may use at most 500 ms of CPU time.
        Assert.InRange((Process.GetCurrentProcess().TotalProcessorTime - cpu).TotalMilliseconds, 0, 500)
        ' Keeps the client from being collected until after the measurement, so its reader exists
        ' throughout.
        GC.KeepAlive(rc)
    End Sub
End Class
