Imports System.Data.Odbc
Imports System.Drawing
Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports Classes
Imports Controllers
Imports EvdaRa
Imports Utilities

''' <summary>
''' The delivery, log, invoice and tank screens of EvdaRa, created behind the licence and driven through their
''' own handlers on the test database, the web stand-in and the SMTP sink of stubs/Web (needs a display: xvfb-run).
''' </summary>
Public Class ScreensBTests
    Implements IDisposable

    Private ReadOnly reg As New Registry("Software\VB and VBA Program Settings\PS2\Ini")
    ''' <summary>
    ''' The project root comes from the ROOT environment variable when set; otherwise it is taken as
    ''' four folders above the test binaries, and Correos looks for mail files under it.
    ''' </summary>
    Private ReadOnly raiz As String = If(Environment.GetEnvironmentVariable("ROOT"), Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../..")))
    ''' <summary>
    ''' Each test instance gets its own report folder, named with a fresh GUID, so generated ZIP
    ''' files from different tests never mix; Dispose deletes it.
    ''' </summary>
    Private ReadOnly reportes As String = Path.Combine(Path.GetTempPath(), "pantallas" & Guid.NewGuid().ToString("N"))
    ''' <summary>
    ''' Texts of the message boxes that Responder saw, in the order they appeared; tests compare
    ''' this list directly.
    ''' </summary>
    Private ReadOnly avisos As New List(Of String)
    Private ReadOnly formas As New List(Of Form)
    ''' <summary>
    ''' Kept in a field so Dispose can stop the answering timer even when a test fails before its
    ''' modal window closes.
    ''' </summary>
    Private reloj As Timer

    ''' <summary>
    ''' xUnit builds one instance per test and disposes it afterwards, so this constructor and
    ''' Dispose bracket every test with a clean state.
    ''' </summary>
    Public Sub New()
        ' Mono's settings provider reads xunit.console's config, not the test domain's (see StartTests).
        EvdaRa.My.MySettings.Default("PS2ConnectionString") = "Dsn=PS2;uid=ps2"
        ' Tables are emptied before seeding, so rows left by an earlier failed run cannot change
        ' row counts or grid contents.
        Limpia()
        ' Reports go to the per-test temp folder, and protocolo 2 selects the same network mode
        ' the seeded options use.
        Sql("UPDATE volOpciones SET RutaReportes = ?, protocolo = 2", reportes)
        ' Settings the screens read from the registry: station keys, the upload address, and SMTP
        ' on local port 2525 where the mail files are collected. MaximaDiferenciaDescarga and
        ' TanquesRed are cleared so the code's own handling of an empty value applies.
        For Each v As String() In {({"clavepemex", "0000012345"}), ({"usuarioweb", "estacion01"}), ({"pswwd", "portal01"}), ({"urlenvio", "http://recepcion.example/cv/recibir.php"}),
                                   ({"SMTPServer", "127.0.0.1"}), ({"SMTPPort", "2525"}), ({"CVAdmin", "admin@estacion.example"}), ({"MaximaDiferenciaDescarga", ""}), ({"TanquesRed", ""})}
            reg.SetKeyValue(v(0), v(1))
        Next
    End Sub

    ''' <summary>
    ''' The timer goes first so it stops answering while the forms are disposed; then the data, the
    ''' report path and the folder are put back.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        If reloj IsNot Nothing Then reloj.Dispose()
        formas.ForEach(Sub(f) f.Dispose())
        Limpia()
        Sql("UPDATE volOpciones SET RutaReportes = 'Reportes'")
        reg.SetKeyValue("TanquesRed", "")
        If Directory.Exists(reportes) Then Directory.Delete(reportes, True)
    End Sub

    ''' <summary>
    ''' Shared because the constructor calls it before any instance state is needed; deleting every
    ''' row is why tests must not rely on seeded data in these tables.
    ''' </summary>
    Private Shared Sub Limpia()
        For Each s As String In {"RecepcionEnTanque", "VolBitacoraEnvio", "InformacionFacturas", "Tanques", "Existencias", "ExistenciasTemp", "ConsumoGeneral"}
            Sql("DELETE FROM " & s)
        Next
    End Sub

    ''' <summary>A delivery of tank 01 without documents; returns its foliounico.</summary>
    Private Shared Function Descarga(ByVal volumen As Double, ByVal llegada As DateTime) As Integer
        ' VolumenFinal is VolumenInicial plus the received volume, so a delivery of 10000 is
        ' stored as 1000 to 11000. Folio stays null, which marks it as having no documents, and
        ' RETURNING hands back the generated key.
        Return CInt(Sql("INSERT INTO RecepcionEnTanque (NoTanque, ClaveProducto, VolumenInicial, VolumenFinal, VolumenRecepcion, Temperatura, FechaLlegada) VALUES ('01', 32011, 1000, ?, ?, 20, ?) RETURNING FolioUnico", 1000 + volumen, volumen, llegada))
    End Function

    ''' <summary>Shows the form (its Load runs) and keeps it for disposal.</summary>
    Private Function Abre(Of T As Form)(ByVal f As T) As T
        formas.Add(f)
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>Runs a Private handler of the form with plain EventArgs, or with the arguments given.</summary>
    Private Shared Sub Llama(ByVal f As Object, ByVal nombre As String, ByVal ParamArray args() As Object)
        ' Event handlers take (sender, e); with no arguments the form itself is the sender, and
        ' callers pass specific EventArgs such as a cell position when the handler reads them.
        If args.Length = 0 Then args = {f, EventArgs.Empty}
        ' Public is included so handlers declared with any accessibility are found; a misspelled
        ' name makes GetMethod return Nothing and the call fail.
        f.GetType().GetMethod(nombre, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).Invoke(f, args)
    End Sub

    Private Shared Function Control(Of T As Control)(ByVal f As Form, ByVal nombre As String) As T
        ' The search descends into nested containers; a missing name throws on the (0) index
        ' rather than returning Nothing.
        Return CType(f.Controls.Find(nombre, True)(0), T)
    End Function

    ''' <summary>
    ''' MsgBox and ShowDialog block the test thread in their modal loop; a UI timer, which that loop keeps
    ''' running, hands each modal window to responde once. MsgBox texts (Mono's MessageBoxForm.msgbox_text) go to avisos.
    ''' </summary>
    Private Sub Responder(ByVal responde As Action(Of Form))
        ' Remembers forms already answered, because a modal form can stay visible across several
        ' ticks and must not be handled twice.
        Dim vistos As New HashSet(Of Form)
        ' Created anew on each call; the tick only fires while a message loop is pumping, which
        ' MsgBox and ShowDialog provide.
        reloj = New Timer With {.Interval = 100}
        AddHandler reloj.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal AndAlso x.Visible).ToList()
                                       ' HashSet.Add returns False for a form already present, so
                                       ' that form is skipped.
                                       If Not vistos.Add(f) Then Continue For
                                       Dim texto As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                                       ' Only message box forms have this field; recording the
                                       ' text before responde runs keeps avisos in display order.
                                       If texto IsNot Nothing Then avisos.Add(CStr(texto.GetValue(f)))
                                       responde(f)
                                   Next
                               End Sub
        ' Started before the test calls the handler, so the first modal window opened by that
        ' handler is answered on the next tick.
        reloj.Start()
    End Sub

    ''' <summary>Keeps the window loop running until the form's worker thread is done (at most 60 s).</summary>
    Private Shared Sub Espera(ByVal hecho As Func(Of Boolean))
        ' The wait ends silently after 60 seconds; the assertions that follow then report what did
        ' not finish.
        Dim limite As DateTime = Now.AddSeconds(60)
        Do Until hecho() OrElse Now > limite
            ' Processing messages lets the UI thread run the updates the worker posts back, such
            ' as re-enabling the button and refilling the grid.
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
    End Sub

    ''' <summary>
    ''' Each mail received by the SMTP sink is a file here; an empty array when the folder is
    ''' missing lets callers diff before and after with Except.
    ''' </summary>
    Private Function Correos() As String()
        Dim ruta As String = Path.Combine(raiz, ".run", "mail")
        Return If(Directory.Exists(ruta), Directory.GetFiles(ruta), New String() {})
    End Function

    <Fact>
    Public Sub SeleccionDescargasListsDeliveriesWithoutDocuments()
        ' Two deliveries: the second gets Folio 5, so it counts as documented and must not appear
        ' in the list.
        Dim uno As Integer = Descarga(10000, New DateTime(2026, 3, 10, 9, 0, 0))
        Sql("UPDATE RecepcionEnTanque SET Folio = 5 WHERE FolioUnico = ?", Descarga(2000, New DateTime(2026, 3, 9)))
        Dim f As SeleccionDescargas = Abre(New SeleccionDescargas())
        Dim grid As DataGridView = Control(Of DataGridView)(f, "RecepcionEnTanqueDataGridView")
        Assert.Equal(1, grid.Rows.Count)
        ' Columns 2 to 5 hold tank, product key, received volume and FolioUnico; the key is
        ' compared as text.
        Assert.Equal({"01", "32011", "10000", CStr(uno)}, {grid.Rows(0).Cells(2).Value, grid.Rows(0).Cells(3).Value, grid.Rows(0).Cells(4).Value, grid.Rows(0).Cells(5).Value.ToString()})
        ' Capturar opens CapturaDescargas on the ticked deliveries; here it is closed unsaved and the list reloads.
        grid.Rows(0).Cells("SelectBox").Value = True
        Dim elegidas As Integer = 0
        ' Runs inside CapturaDescargas' modal loop: counts its rows, which should match the one
        ' ticked delivery, then cancels without saving.
        Responder(Sub(m)
                      elegidas = Control(Of DataGridView)(m, "DataGridView1").Rows.Count
                      m.DialogResult = DialogResult.Cancel
                  End Sub)
        Llama(f, "CapturarButton_Click")
        Assert.Equal(1, elegidas)
        Assert.Equal(1, grid.Rows.Count)
        ' After a cancelled capture the selection form stays open and still lists the undocumented
        ' delivery.
        Assert.True(f.Visible)
    End Sub

    <Fact>
    Public Sub DoubleClickOnAVolumeMarksTheDeliveryAsCaptured()
        Dim uno As Integer = Descarga(10000, Now)
        Dim f As SeleccionDescargas = Abre(New SeleccionDescargas())
        ' Open connections of user ps2 are counted before and after, so a handler that leaves its
        ' connection open fails the test.
        Dim conexiones As Object = Sql("SELECT COUNT(*) FROM pg_stat_activity WHERE usename = 'ps2'")
        Llama(f, "RecepcionEnTanqueDataGridView_CellDoubleClick", f, New DataGridViewCellEventArgs(4, 0))
        Assert.Equal(conexiones, Sql("SELECT COUNT(*) FROM pg_stat_activity WHERE usename = 'ps2'"))
        ' Double-clicking the volume cell (column 4) stores Folio 1, VolumenPemex 1 and one
        ' document, which removes the delivery from the list.
        Assert.Equal("1|1.000|1", Sql("SELECT CONCAT_WS('|', Folio, VolumenPemex, TotalDocumentos) FROM RecepcionEnTanque WHERE FolioUnico = ?", uno))
        Assert.Equal(0, Control(Of DataGridView)(f, "RecepcionEnTanqueDataGridView").Rows.Count)
    End Sub

    ''' <summary>Fills CapturaDescargas with one document (an empty value leaves the field empty) and saves.</summary>
    Private Sub Captura(ByVal f As CapturaDescargas, ByVal folio As String, ByVal tipo As Integer, ByVal volumen As String, ByVal vehiculo As String, ByVal total As String, ByVal importe As String)
        Control(Of TextBox)(f, "FolioTextBox").Text = folio
        ' Index -1 leaves no document type selected, which one refusal case relies on.
        Control(Of ComboBox)(f, "ComboBox1").SelectedIndex = tipo
        Control(Of TextBox)(f, "VolumenPemexTextBox").Text = volumen
        Control(Of TextBox)(f, "ClaveVehiculoTextBox").Text = vehiculo
        Control(Of TextBox)(f, "TotalDocumentosTextBox").Text = total
        Control(Of TextBox)(f, "ImporteTextBox").Text = importe
        ' Called directly rather than through the button so the test runs on its thread and any
        ' message box is answered by Responder.
        f.OK_Button_Click(f, EventArgs.Empty)
    End Sub

    <Fact>
    Public Sub CapturaDescargasStoresEachDocumentOfTheChosenDeliveries()
        Dim folios As New List(Of Integer) From {Descarga(6000, Now), Descarga(4000, Now)}
        Dim f As CapturaDescargas = Abre(New CapturaDescargas(folios))
        ' The two chosen deliveries are summed: 6000 plus 4000 gives 10000.
        Assert.Equal("10000", Control(Of TextBox)(f, "VolumenRecepcionTextBox").Text)
        ' The chosen TAD is remembered in the registry as TADSeleccionado.
        Control(Of ComboBox)(f, "cBoxTAD").SelectedItem = "624"
        ' The second document comes from DescargasDobles, which the timer fills and confirms.
        Responder(Sub(d)
                      Control(Of TextBox)(d, "FolioTextBox").Text = "4402"
                      Control(Of ComboBox)(d, "ComboBox1").SelectedIndex = 0
                      Control(Of TextBox)(d, "VolumenPemexTextBox").Text = "9990"
                      Control(Of TextBox)(d, "ClaveVehiculoTextBox").Text = "PIPA-8"
                      Control(Of TextBox)(d, "TADTextBox").Text = "617"
                      Control(Of TextBox)(d, "ImporteTextBox").Text = "149000"
                      Control(Of Button)(d, "Button1").PerformClick()
                  End Sub)
        Captura(f, "4401", 1, "9990", "PIPA-7", "2", "150000")
        Assert.Empty(avisos)
        ' Both chosen deliveries end with the document typed in DescargasDobles, with the fixed
        ' RFC, the client key from the registry and document type CP.
        Assert.Equal(2L, CLng(Sql("SELECT COUNT(*) FROM RecepcionEnTanque WHERE CONCAT_WS('|', RFC, ClaveCliente, TAD, TipoDocumento, Folio, VolumenPemex, ClaveVehiculo, TotalDocumentos, Importe) = 'XAXX010101000|0000012345|617|CP|4402|9990.000|PIPA-8|2|149000.00'")))
        Assert.Equal("624", reg.GetKeyValue("TADSeleccionado"))
        ' A complete save closes the capture form.
        Assert.False(f.Visible)
    End Sub

    <Fact>
    Public Sub CapturaDescargasRefusesEmptyOrInvalidFields()
        Dim uno As Integer = Descarga(10000, Now)
        Dim f As CapturaDescargas = Abre(New CapturaDescargas(New List(Of Integer) From {uno}))
        ' Every message box is acknowledged with OK so the form returns to editing after each
        ' refusal.
        Responder(Sub(m) m.DialogResult = DialogResult.OK)
        ' One case per call, each changing a single field from an otherwise valid set, so each
        ' call yields exactly one notice.
        Captura(f, "", 0, "10000", "PIPA-7", "1", "1000")
        Captura(f, "F-12", 0, "10000", "PIPA-7", "1", "1000")
        Captura(f, "12", -1, "10000", "PIPA-7", "1", "1000")
        Captura(f, "12", 0, "cero", "PIPA-7", "1", "1000")
        Captura(f, "12", 0, "10000", "", "1", "1000")
        Captura(f, "12", 0, "10000", "PIPA-7", "0", "1000")
        Captura(f, "12", 0, "10000", "PIPA-7", "1", "")
        ' Both an empty folio and F-12 are refused, so the folio must be numeric; a total of 0 is
        ' refused as well.
        Assert.Equal({"Introduzca un folio de factura válido.", "Introduzca un folio de factura válido.", "Seleccione un tipo de documento.", "Introduzca un volumen documentado válido.",
                      "Introduzca un vehiculo.", "Introduzca un total de documentos válido.", "Introduzca un Importe."}, avisos)
        ' No refused attempt wrote anything: the delivery still has no folio.
        Assert.Equal(DBNull.Value, Sql("SELECT Folio FROM RecepcionEnTanque WHERE FolioUnico = ?", uno))
        Assert.True(f.Visible)
    End Sub

    <Fact>
    Public Sub CapturaDescargasAsksAboutADuplicateFolioAndALargeDifference()
        ' A delivery from yesterday already holds folio 4401, so capturing 4401 again triggers the
        ' duplicate question.
        Sql("UPDATE RecepcionEnTanque SET Folio = 4401 WHERE FolioUnico = ?", Descarga(5000, Now.AddDays(-1)))
        Dim uno As Integer = Descarga(10000, Now)
        Dim f As CapturaDescargas = Abre(New CapturaDescargas(New List(Of Integer) From {uno}))
        Dim respuesta As DialogResult = DialogResult.No
        ' The answer is read when the box appears, so changing respuesta later changes how the
        ' next question is answered.
        Responder(Sub(m) m.DialogResult = respuesta)
        Captura(f, "4401", 0, "9000", "PIPA-7", "1", "1000")
        ' Answering No to the duplicate question stops before the difference check, leaving one
        ' notice and no saved folio.
        Assert.Single(avisos)
        Assert.Equal(DBNull.Value, Sql("SELECT Folio FROM RecepcionEnTanque WHERE FolioUnico = ?", uno))
        respuesta = DialogResult.Yes
        Dim antes As String() = Correos()
        Captura(f, "4401", 0, "9000", "PIPA-7", "1", "1000")
        Assert.StartsWith("El Folio 4401 ya se encuentra capturado", avisos(1))
        ' 10000 received against 9000 documented is a difference of 1000, above the 500 shown in
        ' the notice, so it is asked about and mailed to the admin.
        Assert.Contains("Existe una diferencia mayor a 500", avisos(2))
        Assert.Equal("4401|9000.000", Sql("SELECT CONCAT_WS('|', Folio, VolumenPemex) FROM RecepcionEnTanque WHERE FolioUnico = ?", uno))
        Assert.Contains("con una diferencia mayor a 500 Recepcion = 10000, Capturado = 9000", File.ReadAllText(Correos().Except(antes).Single()))
    End Sub

    ''' <summary>Opens FormBitacora with its range set to the 10th and 11th of March 2026.</summary>
    Private Function Bitacora(ByVal f As FormBitacora) As FormBitacora
        Abre(f)
        Control(Of DateTimePicker)(f, "FechaFinalPicker").Value = New DateTime(2026, 3, 11)
        ' The range covers the 10th and the 11th; the log test shows a file dated the 11th at
        ' 23:59:59 is included.
        Control(Of DateTimePicker)(f, "FechaInicialPicker").Value = New DateTime(2026, 3, 10)
        Return f
    End Function

    Private Shared Function Columna(ByVal f As Form, ByVal grid As String, ByVal n As Integer) As String()
        ' Convert.ToString turns empty or DBNull cells into an empty string, so columns compare as
        ' plain text.
        Return Control(Of DataGridView)(f, grid).Rows.Cast(Of DataGridViewRow)().Select(Function(r) Convert.ToString(r.Cells(n).Value)).ToArray()
    End Function

    <Fact>
    Public Sub FormBitacoraListsTheLogBetweenTwoDates()
        ' Days 10 and 11 fall inside the range, day 20 outside.
        For Each d As Integer In {10, 11, 20}
            Sql("INSERT INTO VolBitacoraEnvio (NombreArchivo, Fecha, Hora, Enviado) VALUES (?, ?, 0, 0)", "CV" & d & ".ZIP", New DateTime(2026, 3, d, 23, 59, 59))
        Next
        Assert.Equal({"CV10.ZIP", "CV11.ZIP"}, Columna(Bitacora(New FormBitacora()), "VolBitacoraEnvioDataGridView", 2))
    End Sub

    <Fact>
    Public Sub FormBitacoraRegeneratesEachDayOfTheRange()
        Sql("INSERT INTO VolBitacoraEnvio (NombreArchivo, Fecha, Hora, Enviado) VALUES ('viejo.ZIP', ?, 0, 1)", New DateTime(2026, 3, 10, 23, 59, 59))
        ' siguiente.ZIP lies just after midnight on the 12th, outside the range, so regenerating
        ' must leave it sent and in place.
        Sql("INSERT INTO VolBitacoraEnvio (NombreArchivo, Fecha, Hora, Enviado) VALUES ('siguiente.ZIP', ?, 0, 1)", New DateTime(2026, 3, 12, 0, 0, 30))
        Dim f As FormBitacora = Bitacora(New FormBitacora(New ControlVolumetricoFactory()))
        Llama(f, "RegenerarButton_Click")
        ' Waits until the worker has re-enabled the button and the grid shows the two regenerated
        ' files.
        Espera(Function() Control(Of Button)(f, "RegenerarButton").Enabled AndAlso Columna(f, "VolBitacoraEnvioDataGridView", 2).Length = 2)
        Dim nombres As String() = Directory.GetFiles(reportes, "*.ZIP").Select(Function(a) Path.GetFileName(a)).OrderBy(Function(a) a).ToArray()
        ' The eight characters from offset 38 of each new ZIP name are its yyyyMMdd date; one file
        ' per day of the range.
        Assert.Equal({"20260310", "20260311"}, nombres.Select(Function(a) a.Substring(38, 8)))
        Assert.Equal(nombres, Columna(f, "VolBitacoraEnvioDataGridView", 2).OrderBy(Function(a) a))
        ' Only siguiente.ZIP survives as sent: viejo.ZIP is replaced and the regenerated rows are
        ' unsent.
        Assert.Equal("siguiente.ZIP", Sql("SELECT STRING_AGG(NombreArchivo, ' ') FROM VolBitacoraEnvio WHERE NombreArchivo = 'viejo.ZIP' OR Enviado <> 0"))
    End Sub

    <Fact>
    Public Sub FormBitacoraResendsTheFilesOfTheRange()
        Dim cv As New ControlVolumetricoFactory()
        Dim nombre As String = Path.GetFileName(cv.GenerateFiles(New DateTime(2026, 3, 11)))
        Dim f As FormBitacora = Bitacora(New FormBitacora(cv))
        Llama(f, "ReenviarButton_Click")
        ' A resend through the web service marks the row Enviado 1 with message 1, and the grid's
        ' first column shows it.
        Assert.Equal("1|1", Sql("SELECT CONCAT(Enviado, '|', MsjEnvio) FROM VolBitacoraEnvio WHERE NombreArchivo = ?", nombre))
        Assert.Equal({"1"}, Columna(f, "VolBitacoraEnvioDataGridView", 0))
    End Sub

    <Fact>
    Public Sub FormBitacoraMailsThePdfOfEachListedFile()
        Dim cv As New ControlVolumetricoFactory()
        cv.GenerateFiles(New DateTime(2026, 3, 10))
        cv.GenerateFiles(New DateTime(2026, 3, 11))
        Dim f As FormBitacora = Bitacora(New FormBitacora(cv))
        Dim antes As String() = Correos()
        Dim carpeta As String = Environment.CurrentDirectory
        ' generarPDF writes reporte_pdf.pdf in the working folder.
        Environment.CurrentDirectory = reportes
        Try
            Llama(f, "EnviarPDFButton_Click")
        Finally
            Environment.CurrentDirectory = carpeta
        End Try
        Dim nuevos As String() = Correos().Except(antes).Select(Function(c) File.ReadAllText(c)).ToArray()
        ' One mail per listed file, two here, each carrying the PDF; the dates in the mail text
        ' are written dd/MM/yyyy.
        Assert.Equal(2, nuevos.Length)
        Assert.All(nuevos, Sub(c) Assert.Contains("reporte_pdf.pdf", c))
        Assert.Contains(nuevos, Function(c) c.Contains("Control volumetrico del 11/03/2026"))
    End Sub

    <Fact>
    Public Sub FormBitacoraMakesTheMonthlyFile()
        Dim f As FormBitacora = Bitacora(New FormBitacora(New ControlVolumetricoFactory()))
        Llama(f, "btnArchivoMensual_Click")
        Espera(Function() Control(Of Button)(f, "btnArchivoMensual").Enabled)
        ' The monthly file is named with a CM prefix and the first and last day of the range.
        Assert.EndsWith("20260310-20260311.ZIP", Directory.GetFiles(reportes, "CM*.ZIP").Single())
        ' With the cross-thread check on, and on a form without controller, the worker leaves the form usable.
        Windows.Forms.Control.CheckForIllegalCrossThreadCalls = True
        Try
            For Each b As FormBitacora In {Bitacora(New FormBitacora(New ControlVolumetricoFactory())), Bitacora(New FormBitacora())}
                Llama(b, "btnArchivoMensual_Click")
                Espera(Function() Control(Of Button)(b, "btnArchivoMensual").Enabled)
                Assert.True(Control(Of Button)(b, "btnArchivoMensual").Enabled)
                Assert.Equal(Cursors.Default, b.Cursor)
            Next
        Finally
            ' The flag is global to the process, so it is reset even when an assertion fails.
            Windows.Forms.Control.CheckForIllegalCrossThreadCalls = False
        End Try
    End Sub

    <Fact>
    Public Sub MostrarFacturasListsTheInvoicesBetweenTwoDates()
        ' Folio 11 is dated today, 12 falls in March 2026 with status 0, 13 falls in April.
        Sql("INSERT INTO InformacionFacturas (Folio, Producto, FechaFactura, Ubicacion, Status) VALUES (11, 32011, ?, 'f11.pdf', 1), (12, 34006, '2026-03-05', 'f12.pdf', 0), (13, 32012, '2026-04-01', 'f13.pdf', 1)", Now.ToString("yyyy-MM-dd"))
        Dim f As MostrarFacturas = Abre(New MostrarFacturas())
        ' On opening, the list shows only today's invoices.
        Assert.Equal({"11"}, Columna(f, "TablaFacturas", 0))
        Control(Of DateTimePicker)(f, "FechaInicio").Value = New DateTime(2026, 3, 1)
        Control(Of DateTimePicker)(f, "FechaFinal").Value = New DateTime(2026, 3, 31)
        Llama(f, "Buscar_Click")
        ' Single also checks that the March range yields one row; product 34006 is shown as DIESEL
        ' and status 0 as NO.
        Assert.Equal({"12", "DIESEL", "2026-03-05", "f12.pdf", "NO"}, Enumerable.Range(0, 5).Select(Function(n) Columna(f, "TablaFacturas", n).Single()))
    End Sub

    <Fact>
    Public Sub TanqueDetallesShowsTheTanksDataAlarmsAndFrames()
        Dim t As New Tanque() With {.Numero = "02", .Nombre = "MAGNA", .ClaveProducto = "32011", .Capacidad = 40000, .VolumenFondaje = 600, .VolumenAgua = 12, .Temperatura = 21.5}
        t.VolumenDisponible = 20000
        t.Alarms.Add(TankAlarmType.LeakAlarm)
        Dim f As TanqueDetalles = Abre(New TanqueDetalles(t))
        ' 20000 of 40000 litres is shown as 50%, and numbers use thousands separators.
        Assert.Equal({"02 MAGNA", "40,000", "20,000 (50%)", "21.5 C"}, {"NameLabel", "CapacidadDataLabel", "VolDisponibleDataLabel", "TemperaturaDataLabel"}.Select(Function(n) Control(Of Label)(f, n).Text))
        Assert.Equal("Fuga" & vbNewLine, Control(Of Label)(f, "Alarma1Label").Text)
        Assert.True(Control(Of Panel)(f, "AlarmasPanel").Visible)
        Dim cuadros As New HashSet(Of Image)
        ' Each tick shows the next frame; after one tick per frame every image of the tank must
        ' have appeared.
        For i As Integer = 1 To t.DetailsImageList.Count
            Llama(f, "PainterTimer_Tick")
            cuadros.Add(Control(Of PictureBox)(f, "TanquePictureBox").Image)
        Next
        Assert.True(cuadros.SetEquals(t.DetailsImageList))
    End Sub

    <Fact>
    Public Sub TestRalsavikListsTheDatabasesTanks()
        ' Product codes 1 and 3 are listed as Magna 32011 and Diesel 34006, and tank numbers are
        ' padded to two digits.
        Sql("INSERT INTO Tanques (Numero, Producto, Fondaje, Capacidad) VALUES (1, 1, 500, 20000), (2, 3, 600, 40000)")
        ' Red mode: the adapter needs no serial port.
        reg.SetKeyValue("TanquesRed", "1")
        Dim texto As String = Control(Of RichTextBox)(Abre(New TestRalsavik()), "RichTextBox1").Text.Replace(vbCr, "")
        Assert.Contains("Numero: 01" & vbLf & "Nombre: Magna" & vbLf & "Clave: 32011", texto)
        Assert.Contains("Numero: 02" & vbLf & "Nombre: Diesel" & vbLf & "Clave: 34006", texto)
    End Sub

    <Fact>
    Public Sub TestImagesCyclesItsImages()
        Dim f As TestImages = Abre(New TestImages())
        ' The ImageList is read as a non-public property, and i is the private frame index.
        Dim lista As ImageList = f.GetType().GetProperty("ImageList1", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)
        Dim i As FieldInfo = f.GetType().GetField("i", BindingFlags.NonPublic Or BindingFlags.Instance)
        ' Index 3 is the last of the four images, so the next tick wraps it back to 0.
        i.SetValue(f, 3)
        Llama(f, "Timer1_Tick")
        Assert.Equal(4, lista.Images.Count)
        Assert.Equal(0, i.GetValue(f))
        Assert.NotNull(Control(Of PictureBox)(f, "PictureBox1").Image)
    End Sub

    <Fact>
    Public Sub ChecarEnviosAndMostrarPPEMEXOpen()
        Dim c As ChecarEnvios = Abre(New ChecarEnvios())
        Assert.Equal("0000012345", Control(Of TextBox)(c, "nombre_usuario").Text)
        ' The default range spans seven days, the end date included.
        Assert.Equal(Control(Of DateTimePicker)(c, "Fecha_Fin").Value.Date.AddDays(-6), Control(Of DateTimePicker)(c, "Fecha_Ini").Value.Date)
        Dim m As MostrarPPEMEX = Abre(New MostrarPPEMEX())
        Assert.NotNull(m.ListaDatosRemision)
        Assert.False(Control(Of DataGridView)(m, "DataGridView1").RowHeadersVisible)
        ' A document whose page lacked some labels is chosen with those values empty.
        Control(Of DataGridView)(m, "DataGridView1").DataSource = New List(Of MostrarPPEMEX.DatosRemision) From {New MostrarPPEMEX.DatosRemision With {.Fecha = "10/03/2026", .Folio = "4401"}}
        Llama(m, "DataGridView1_CellDoubleClick", m, New DataGridViewCellEventArgs(0, 0))
        Assert.Equal({"10/03/2026", "4401", ""}, {m.descargaSeleccionada.Fecha, m.descargaSeleccionada.Folio, m.descargaSeleccionada.TAD})
    End Sub
End Class
