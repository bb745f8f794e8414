Imports System.Windows.Forms
Imports System.Data.Odbc
Imports System.IO
Imports Classes
Imports EvdaRa
Imports EvdaRa.PS2DataSetTableAdapters

''' <summary>
''' Issue 7: the program's start, the network server of MainWindow and the typed dataset's adapters,
''' on the test database (DSN PS2), the SQL Server stand-in and a display (xvfb-run).
''' </summary>
Public Class StartTests

    ''' <summary>Mono's settings provider reads the entry assembly's config (xunit.console's), not the
    ''' test domain's, so the adapters' connection string is set here as EvdaRa.exe.config gives it.</summary>
    Public Sub New()
        EvdaRa.My.MySettings.Default("PS2ConnectionString") = "Dsn=PS2;uid=ps2"
    End Sub

    ''' <summary>The built EvdaRa.exe, run with mono as the README starts it: the splash says it is checking
    ''' the licence and the licence dialog opens (ck and licenciateltan are never seeded). The window
    ''' titles are read with xwininfo (Debian's x11-utils).</summary>
    <Fact>
    Public Sub ProgramStartsUpToTheLicenceDialog()
        Dim inicio As New ProcessStartInfo("mono", """" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "EvdaRa.exe") & """") With {.UseShellExecute = False}
        Dim programa = Process.Start(inicio)
        Try
            Dim ventanas = ""
            For i = 1 To 60
                Threading.Thread.Sleep(1000)
                Dim x = Process.Start(New ProcessStartInfo("xwininfo", "-root -tree") With {.UseShellExecute = False, .RedirectStandardOutput = True})
                ventanas = x.StandardOutput.ReadToEnd()
                If ventanas.Contains("""FormLicencia""") Then Exit For
            Next
            Assert.Contains("""FormLicencia""", ventanas)
            Assert.Contains("""Comprobando licencia...""", ventanas)
            Assert.False(programa.HasExited)
        Finally
            programa.Kill()
            programa.WaitForExit()
        End Try
    End Sub

    ''' <summary>MainWindow built behind a refused licence (its dialog cancelled), its tanks set as the
    ''' constructor sets them, EnableServer starts SocksServer on 1569 and a RemoteClient asks for tank 1.</summary>
    <Fact>
    Public Sub RemoteClientGetsATankFromTheServerThatEnableServerStarts()
        EvdaRa.My.MyProject.Application.SplashScreen = New RalsaVikSplashScreen()
        Dim principal As MainWindow = Nothing
        Dim dialogos = Modales.Respondiendo(Sub() principal = New MainWindow(), Nothing, Sub(f) CType(f, FormLicencia).CancelarButton.PerformClick())
        Assert.Contains("FormLicencia", dialogos)
        principal.Tanques = New List(Of Tanque) From {New Tanque(), New Tanque With {.Numero = "02", .Nombre = "Diesel", .ClaveProducto = 3, .Capacidad = 40000, .VolumenTC = 12500.5}}
        Todo.formaPrincipal = principal
        principal.EnableServer()
        ' The server listens from its own thread: wait until it accepts, or RemoteClient's refused connection opens a MsgBox.
        Threading.SpinWait.SpinUntil(Function()
                                         Try
                                             Call New Net.Sockets.TcpClient("127.0.0.1", 1569).Close()
                                             Return True
                                         Catch ex As Net.Sockets.SocketException
                                             Return False
                                         End Try
                                     End Function, 10000)

        Dim respuesta = New Protocols.RemoteClient("127.0.0.1", 1569).MandaMensaje("IR///1///x")
        Dim campos = Split(respuesta, "///")
        Assert.Equal("IR", campos(0))
        Assert.Equal("40000", campos(1))
        Assert.Equal("Diesel", campos(3))
        Assert.Equal("02", campos(4))
        Assert.Equal(12500.5, CDbl(campos(10)))
        Assert.Equal("@", campos(11))

        ' A client that ends its side reads the end of the stream: the server closed the session too.
        Using cliente As New Net.Sockets.TcpClient("127.0.0.1", 1569)
            cliente.Client.Shutdown(Net.Sockets.SocketShutdown.Send)
            cliente.ReceiveTimeout = 5000
            Assert.Equal(0, cliente.GetStream().Read(New Byte(9) {}, 0, 10))
        End Using
    End Sub

    ''' <summary>The dataset's table adapters, as the forms use them, read and write through DSN PS2.</summary>
    <Fact>
    Public Sub DataSetAdaptersReadAndWriteThroughDsnPs2()
        Dim ds As New PS2DataSet()
        Dim opciones As New volOpcionesTableAdapter()
        Assert.Equal(1, opciones.Fill(ds.volOpciones))
        Dim clave = ds.volOpciones(0).ClavePEMEX
        ds.volOpciones(0).ClavePEMEX = "0000054321"
        opciones.Update(ds.volOpciones)
        Assert.Equal("0000054321", Consulta("SELECT ClavePEMEX FROM volOpciones"))
        ds.volOpciones(0).ClavePEMEX = clave
        opciones.Update(ds.volOpciones)

        Dim productos As New ProductosTableAdapter()
        productos.FillByCombustibles(ds.Productos)
        Assert.Equal({"Magna", "Premium", "Diesel"}, ds.Productos.Select(Function(p) p.Nombre).ToArray())

        Dim tanques As New TanquesTableAdapter()
        ds.Tanques.AddTanquesRow(93, 2, 400, 25000)
        Try
            tanques.Update(ds.Tanques)
            ds.Tanques.Clear()
            tanques.Fill(ds.Tanques)
            Assert.Equal(25000D, ds.Tanques.FindByNumero(93).Capacidad)
        Finally
            Consulta("DELETE FROM Tanques WHERE Numero = 93")
        End Try

        Dim r = ds.RecepcionEnTanque.NewRecepcionEnTanqueRow()
        r.foliounico = 1 : r.NoTanque = "93" : r.ClaveProducto = "32012" : r.VolumenRecepcion = 1500.25 : r.FechaLlegada = #3/11/2026 7:00:00 AM#
        ds.RecepcionEnTanque.AddRecepcionEnTanqueRow(r)
        Try
            Assert.Equal(1, New RecepcionEnTanqueTableAdapter().Update(ds.RecepcionEnTanque))
            Assert.Equal("1500.250", Consulta("SELECT VolumenRecepcion FROM RecepcionEnTanque WHERE NoTanque = '93'"))
        Finally
            Consulta("DELETE FROM RecepcionEnTanque WHERE NoTanque = '93'")
        End Try

        Consulta("INSERT INTO VolBitacoraEnvio (NombreArchivo, Fecha, Hora, Enviado) VALUES ('prueba93.zip', '2026-03-11 06:30:00', 6, 0)")
        Try
            Call New VolBitacoraEnvioTableAdapter().FillByFecha(ds.VolBitacoraEnvio, #3/11/2026#, #3/12/2026#)
            Assert.Contains(ds.VolBitacoraEnvio, Function(b) b.NombreArchivo = "prueba93.zip" AndAlso b.Hora = 6)
        Finally
            Consulta("DELETE FROM VolBitacoraEnvio WHERE NombreArchivo = 'prueba93.zip'")
        End Try
    End Sub

End Class
