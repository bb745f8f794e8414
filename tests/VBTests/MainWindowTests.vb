Imports System.Globalization
Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports Controllers
Imports EvdaRa
Imports Utilities

''' <summary>
''' MainWindow's version check and scheduling (EsVersionNueva, PoleoTimer, RealizarEnvio, TimerCheck), on the test database and registry. The window is
''' built behind a refused licence (its dialog cancelled); the test then gives it what the licensed constructor
''' gives it: its controls (InitializeComponent) and the volumetric controller.
''' </summary>
Public Class MainWindowTests
    Implements IDisposable

    Private ReadOnly reg As New Registry("Software\VB and VBA Program Settings\PS2\Ini")
    Private principal As MainWindow

    Public Sub New()
        EvdaRa.My.MySettings.Default("PS2ConnectionString") = "Dsn=PS2;uid=ps2" ' see StartTests.New
        EvdaRa.My.MyProject.Application.SplashScreen = New RalsaVikSplashScreen()
        Modales.Respondiendo(Sub() principal = New MainWindow(), Nothing, Sub(f) CType(f, FormLicencia).CancelarButton.PerformClick())
        Llama("InitializeComponent")
        Controlador(New ControlVolumetricoFactory())
        reg.SetKeyValue("TanquesRed", "1") ' the ticks of PoleoTimer make no cut here
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        principal.Dispose()
        reg.SetKeyValue("TanquesRed", "")
    End Sub

    Private Sub Llama(metodo As String)
        GetType(MainWindow).GetMethod(metodo, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).Invoke(principal, If(metodo.EndsWith("_Tick"), {principal, EventArgs.Empty}, Nothing))
    End Sub

    ''' <summary>Sets the WithEvents cvController, so its Sent event reaches the window as in the program.</summary>
    Private Sub Controlador(cv As ControlVolumetricoFactory)
        GetType(MainWindow).GetProperty("cvController", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(principal, cv)
    End Sub

    ''' <summary>A version row that can't be compared (a NULL Mayor) makes EsVersionNueva show the error and answer False.</summary>
    <Fact>
    Public Sub EsVersionNuevaShowsAnUnreadableVersionRow()
        Dim mayor = Consulta("SELECT Mayor FROM Ps2Version WHERE Programa = 'RalsaVik'")
        Consulta("UPDATE Ps2Version SET Mayor = NULL WHERE Programa = 'RalsaVik'")
        Try
            Dim nueva = True
            Assert.Single(Modales.Respondiendo(Sub() nueva = principal.EsVersionNueva()))
            Assert.False(nueva)
        Finally
            Consulta("UPDATE Ps2Version SET Mayor = ? WHERE Programa = 'RalsaVik'", mayor)
        End Try
    End Sub

    ''' <summary>The countdown to the cut reads back the time CalculateNextTimes wrote, in a month-first culture too.</summary>
    <Fact>
    Public Sub PoleoTimerCountsDownToTheCutInAMonthFirstCulture()
        Dim cultura = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New CultureInfo("en-US")
        Try
            principal.CalculateNextTimes()
            Llama("PoleoTimer_Tick")
            Dim falta = DateTime.ParseExact(principal.CorteTimeLabel.Text, "dd-MM-yyyy HH:mm:ss", CultureInfo.InvariantCulture) - Now
            Dim mostrado = TimeSpan.ParseExact(principal.CorteRestanteLabel.Text, "hh\:mm\:ss", CultureInfo.InvariantCulture)
            Assert.InRange((falta - mostrado).TotalSeconds, -2, 2)
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = cultura
        End Try
    End Sub

    ''' <summary>A refresh turns polling back on while a send runs; the next send request starts no second send.</summary>
    <Fact>
    Public Sub RealizarEnvioStartsNoSecondSendWhileOneRuns()
        Dim ventana = principal.Handle ' the send's Sent handler then waits for this thread's window loop
        Dim envio = GetType(MainWindow).GetField("bThread", BindingFlags.NonPublic Or BindingFlags.Instance)
        principal.PoleoTimer.Enabled = True
        principal.RealizarEnvio()
        Dim primero As Threading.Thread = envio.GetValue(principal)
        principal.PoleoTimer.Enabled = True
        principal.RealizarEnvio()
        Assert.Same(primero, envio.GetValue(principal))
        Dim limite = Now.AddSeconds(30)
        Do While primero.IsAlive AndAlso Now < limite
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        Assert.True(principal.PoleoTimer.Enabled)
    End Sub

    ''' <summary>The 15-minute scan resumes polling after a day's file can't be written (the reports folder lies under a file).</summary>
    <Fact>
    Public Sub TimerCheckResumesPollingWhenAFileCantBeWritten()
        Dim archivo = Path.GetTempFileName()
        Sql("DELETE FROM VolBitacoraEnvio WHERE Fecha > ?", Now.AddDays(-7))
        Sql("UPDATE volOpciones SET RutaReportes = ?", Path.Combine(archivo, "Reportes"))
        reg.SetKeyValue("timercheck", "si")
        Try
            Controlador(New ControlVolumetricoFactory())
            Llama("TimerCheck_Tick")
            Assert.True(principal.PoleoTimer.Enabled)
        Finally
            Sql("UPDATE volOpciones SET RutaReportes = 'Reportes'")
            Using clave = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\VB and VBA Program Settings\PS2\Ini", True)
                clave.DeleteValue("timercheck")
            End Using
            File.Delete(archivo)
        End Try
    End Sub
End Class
