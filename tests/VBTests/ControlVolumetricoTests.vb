Imports System.Data.Odbc
Imports System.IO
Imports System.IO.Compression
Imports System.Xml
Imports Classes
Imports Controllers
Imports Utilities

''' <summary>
''' ControlVolumetricoFactory and PS3.CVEnvio on the test database (database/db.sh), with the web
''' stand-in (receiving service) and the SMTP sink of stubs/Web, whose files land under .run/.
''' </summary>
Public Class ControlVolumetricoTests
    Implements IDisposable

    ''' <summary>
    ''' The same key as Utilerias.RegistryKey, so values set here are the ones EnviaArchivo reads
    ''' (urlenvio, rutaCER, rutaKEY, ClavePrivada).
    ''' </summary>
    Private ReadOnly reg As New Registry("Software\VB and VBA Program Settings\PS2\Ini")
    ''' <summary>
    ''' The ROOT variable wins; otherwise the root is four folders above the test binaries, and .run
    ''' and tests/VBTests/data are found from it.
    ''' </summary>
    Private ReadOnly raiz As String = If(Environment.GetEnvironmentVariable("ROOT"), Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../..")))
    ''' <summary>
    ''' A fresh folder for each test instance: the constructor stores it as RutaReportes, generated
    ''' files must land in it (asserted at 362), and Dispose deletes it.
    ''' </summary>
    Private ReadOnly reportes As String = Path.Combine(Path.GetTempPath(), "cv" & Guid.NewGuid().ToString("N"))
    Private ReadOnly dia As New DateTime(2026, 3, 10)

    ''' <summary>
    ''' xUnit builds a new instance for each test, so this constructor and Dispose bracket every
    ''' test with emptied tables and known options.
    ''' </summary>
    Public Sub New()
        For Each s As String In {"Tanques", "Existencias", "ExistenciasTemp", "RecepcionEnTanque", "ConsumoGeneral", "VolBitacoraEnvio", "sysResumen"}
            Sql("DELETE FROM " & s)
        Next
        ' Two tanks in Tanques give the two TQS entries asserted at 379.
        Sql("INSERT INTO Tanques (Numero, Producto, Fondaje, Capacidad) VALUES (1, 1, 500, 20000), (2, 3, 600, 40000)")
        ' horaBase 06:30 makes the sending time the day plus 6.5 hours in CutAndSendingTimes.
        Sql("UPDATE volOpciones SET RutaReportes = ?, horaBase = '2000-01-01 06:30:00'", reportes)
        ' The station number becomes the claveEstacionServicio attribute of the XML.
        Sql("UPDATE Estacion SET Numero = 'E01234', RFC = 'XAXX010101000'")
        Semilla()
    End Sub

    ''' <summary>The registry values as stubs/env.sh seeds them, and the ones these tests rely on.</summary>
    Private Sub Semilla()
        ' An empty rutaCER sends files unsealed until a test sets it. GenerarTQS starts at 0, and
        ' pswwd is changed to a wrong value in one test.
        For Each v As String() In {({"clavepemex", "0000012345"}), ({"usuarioweb", "estacion01"}), ({"pswwd", "portal01"}), ({"rutaCER", ""}),
                                   ({"urlenvio", "http://recepcion.example/cv/recibir.php"}), ({"SMTPServer", "127.0.0.1"}), ({"SMTPPort", "2525"}), ({"CVAdmin", "admin@estacion.example"}), ({"GenerarTQS", "0"})}
            reg.SetKeyValue(v(0), v(1))
        Next
    End Sub

    ''' <summary>
    ''' Restores the seeded registry values and the database defaults changed in the constructor,
    ''' then removes the reports folder.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Semilla()
        Sql("UPDATE volOpciones SET RutaReportes = 'Reportes', horaBase = '2000-01-01 00:00:00'")
        Sql("UPDATE Estacion SET Numero = '0000'")
        If Directory.Exists(reportes) Then Directory.Delete(reportes, True)
    End Sub

    Private Shared Sub Lectura(ByVal tanque As String, ByVal volumen As Double, ByVal cuando As DateTime)
        ' VolumenUtil is the volume plus the 500 fondaje; for example, 9000 is stored as 9500 util
        ' and 9000 disponible, the values the EXI element later shows.
        Sql("INSERT INTO ExistenciasTemp (NoTanque, ClaveProducto, VolumenUtil, VolumenFondaje, VolumenAgua, VolumenDisponible, Temperatura, MedicionActual) VALUES (?, '32011', ?, 500, 10, ?, 21.5, ?)",
            tanque, volumen + 500, volumen, cuando)
    End Sub

    Private Function Fabrica() As ControlVolumetricoFactory
        ' The sales below use BOMBA 3, so they match this dispenser and hose "2", and they print
        ' as "03" and "02" in VTACabecera.
        Dim d As New Dispensario("3")
        d.mangueras.Add(New Manguera("2", "32011"))
        Dim t As New Tanque()
        t.Numero = "01"
        Return New ControlVolumetricoFactory(New List(Of Tanque) From {t}, New List(Of Dispensario) From {d}, "")
    End Function

    ''' <summary>The day of tank 01: a reading before the cut and one after it, a delivery, two sales on dispenser 3.</summary>
    Private Sub DatosDelDia()
        Lectura("01", 12000, dia.AddHours(10))
        Lectura("01", 9000, dia.AddHours(22))
        ' This reading falls after the day's cut, so the 9000 read at 22:00 is the last one the
        ' cut uses.
        Lectura("01", 5000, dia.AddDays(1).AddHours(1))
        Sql("INSERT INTO RecepcionEnTanque (NoTanque, ClaveProducto, VolumenInicial, VolumenFinal, VolumenRecepcion, Temperatura, FechaLlegada, Folio, TotalDocumentos, TAD, TipoDocumento, VolumenPemex) VALUES ('01', 32011, 4000, 14000, 10000, 20, ?, 777, 1, '617', 'CP', 10000)", dia.AddHours(9))
        ' Two sales: 40.5 + 10 = 50.5 volume and 900 + 222.5 = 1122.5 amount, the totals asserted
        ' in the XML and in sysResumen.
        Sql("INSERT INTO ConsumoGeneral (FECHACARGA, BOMBA, CODIGO, CANTIDAD, IMPORTE) VALUES (?, 3, '1', 40.5, 900), (?, 3, '1', 10, 222.5)", dia.AddHours(11), dia.AddHours(12))
    End Sub

    Private Function Archivos(ByVal carpeta As String) As String()
        Dim ruta As String = Path.Combine(raiz, ".run", carpeta)
        ' A missing folder counts as no files; tests compare the lists from before and after to
        ' find the one new file a stub wrote.
        Return If(Directory.Exists(ruta), Directory.GetFiles(ruta), New String() {})
    End Function

    <Fact>
    Public Sub GeneraExistenciasTakesTheLastReadingUpToTheCut()
        DatosDelDia()
        ' The previous day's row: it gives the starting 3500 and the MedicionAnterior that the new
        ' row must take over.
        Sql("INSERT INTO Existencias (NoTanque, VolumenDisponible, MedicionActual, ArchivoGenerado) VALUES ('01', 3500, ?, ?)", dia.AddHours(-1), dia.AddSeconds(-1))
        Fabrica().GeneraExistencias(dia.AddHours(23).AddMinutes(59).AddSeconds(59))
        ' Passing the cut time or midnight of the same day names the same cut; only one row may
        ' carry the 23:59:59 stamp.
        Fabrica().GeneraExistencias(dia)
        Assert.Equal(1L, CLng(Sql("SELECT COUNT(*) FROM Existencias WHERE ArchivoGenerado = ?", dia.AddHours(23).AddMinutes(59).AddSeconds(59))))
        Assert.Equal(9000.0, Sql("SELECT VolumenDisponible FROM Existencias WHERE ArchivoGenerado > ?", dia))
        Assert.Equal(10000.0, Sql("SELECT VolumenRecepcion FROM Existencias WHERE ArchivoGenerado > ?", dia))
        ' 3500 the day before + 10000 received - 9000 left.
        Assert.Equal(4500.0, Sql("SELECT VolumenExtraccion FROM Existencias WHERE ArchivoGenerado > ?", dia))
        Assert.Equal(dia.AddHours(-1), Sql("SELECT MedicionAnterior FROM Existencias WHERE ArchivoGenerado > ?", dia))
        ' ClaveCliente comes from the registry value clavepemex.
        Assert.Equal("0000012345", Sql("SELECT ClaveCliente FROM Existencias WHERE ArchivoGenerado > ?", dia))
    End Sub

    <Fact>
    Public Sub GenerateFilesZipsTheDaysXmlAndLogsIt()
        DatosDelDia()
        Dim cv As ControlVolumetricoFactory = Fabrica()
        cv.GeneraExistencias(dia)
        reg.SetKeyValue("GenerarTQS", "1")
        ' Generation time is one minute into the day, yet the file and log carry that day's
        ' 23:59:59 cut.
        Dim zip As String = cv.GenerateFiles(dia.AddMinutes(1))
        Dim nombre As String = Path.GetFileName(zip)
        ' Characters 38 to 45 of the name are the day as yyyyMMdd.
        Assert.Equal("20260310", nombre.Substring(38, 8))
        Assert.Equal(reportes, Path.GetDirectoryName(zip))
        Dim doc As New XmlDocument()
        Using z As ZipArchive = ZipFile.OpenRead(zip)
            ' The zip holds exactly one entry, the XML with the zip's name.
            Assert.Equal(nombre.Replace(".ZIP", ".XML"), z.Entries.Single().Name)
            doc.Load(z.Entries(0).Open())
        End Using
        Dim ns As New XmlNamespaceManager(doc.NameTable)
        ns.AddNamespace("cv", ControlVolumetricoFactory.EspacioXML)
        Dim raizXml As XmlElement = doc.DocumentElement
        Assert.Equal("E01234", raizXml.GetAttribute("claveEstacionServicio"))
        Assert.Equal("2026-03-10T23:59:59", raizXml.GetAttribute("fechaYHoraCorte"))
        Dim exi As XmlNode = doc.SelectSingleNode("/cv:ControlesVolumetricos/cv:EXI", ns)
        ' EXI attributes in document order: quantities carry three decimals, and the measurement
        ' time is the 22:00 reading.
        Assert.Equal({"01", "32011", "9500.000", "500.000", "10.000", "9000.000", "0.000", "10000.000", "21.500", "2026-03-10T22:00:00", ""},
                     exi.Attributes.Cast(Of XmlAttribute)().Select(Function(a) a.Value).ToArray())
        Assert.Equal("1", doc.SelectSingleNode("//cv:REC/@totalDocumentos", ns).Value)
        Dim cab As XmlNode = doc.SelectSingleNode("//cv:VTA/cv:VTACabecera", ns)
        ' Header: two sales, dispenser and hose as two digits, totals 50.5 and 1122.5.
        Assert.Equal({"2", "03", "02", "32011", "50.500", "1122.500"}, cab.Attributes.Cast(Of XmlAttribute)().Select(Function(a) a.Value).ToArray())
        Assert.Equal(2, doc.SelectNodes("//cv:TQS", ns).Count)
        Assert.Equal("34006", doc.SelectNodes("//cv:TQS", ns)(1).Attributes("claveProducto").Value)
        Assert.Equal("02", doc.SelectSingleNode("//cv:DIS/@identificadorManguera", ns).Value)
        ' Setting GenerarTQS to 1 yields one TQS per tank, and generation sets the flag back to 0.
        Assert.Equal("0", reg.GetKeyValue("GenerarTQS"))
        ' The log row ties the zip's SHA-1 to the cut time and starts as not sent.
        Assert.Equal(SHA1Class.FileHashString(zip), Sql("SELECT Sha1 FROM VolBitacoraEnvio WHERE NombreArchivo = ? AND Enviado = 0 AND Fecha = ?", nombre, dia.AddHours(23).AddMinutes(59).AddSeconds(59)))
    End Sub

    <Fact>
    Public Sub ADayWithoutRowsGivesAnEmptyFileAndNoSummary()
        Dim cv As ControlVolumetricoFactory = Fabrica()
        cv.GeneraExistencias(dia)
        cv.GeneraDiff(dia)
        Dim doc As New XmlDocument()
        ' The loose XML stays next to the zip, so it can be read directly.
        doc.Load(Path.ChangeExtension(cv.GenerateFiles(dia), ".XML"))
        Assert.Equal(0, doc.GetElementsByTagName("EXI").Count)
        Assert.Equal(0, doc.GetElementsByTagName("TQS").Count)
        Assert.Equal("0", doc.GetElementsByTagName("VTA")(0).Attributes("numTotalRegistrosDetalle").Value)
        ' With no readings, neither GeneraExistencias nor GeneraDiff writes a row, yet the XML is
        ' still produced.
        Assert.Equal(0L, CLng(Sql("SELECT COUNT(*) FROM Existencias")) + CLng(Sql("SELECT COUNT(*) FROM sysResumen")))
    End Sub

    <Fact>
    Public Sub GenerarXMLMensualCoversEveryDayOfTheRange()
        Dim cv As ControlVolumetricoFactory = Fabrica()
        Lectura("01", 8000, dia.AddHours(10))
        cv.GeneraExistencias(dia)
        Lectura("01", 7000, dia.AddDays(1).AddHours(10))
        cv.GeneraExistencias(dia.AddDays(1))
        Dim doc As New XmlDocument()
        doc.Load(Path.ChangeExtension(cv.GenerarXMLMensual(dia, dia.AddDays(1)), ".XML"))
        Assert.Equal(2, doc.GetElementsByTagName("EXI").Count)
        ' The range gives one EXI per day, and the cut is that of the last day.
        Assert.Equal("2026-03-11T23:59:59", doc.DocumentElement.GetAttribute("fechaYHoraCorte"))
    End Sub

    <Fact>
    Public Sub GeneraDiffStoresTheDaysSummary()
        DatosDelDia()
        Sql("INSERT INTO Existencias (NoTanque, VolumenDisponible, ArchivoGenerado) VALUES ('01', 3500, ?)", dia.AddSeconds(-1))
        ' The parameterless constructor is enough for GeneraExistencias and GeneraDiff.
        Dim cv As New ControlVolumetricoFactory()
        cv.GeneraExistencias(dia)
        ' The variation is 9000 - 13449.5 = -4449.5; VentaReal is the 4500 extraction and Ganancia
        ' the 1122.5 of sales.
        cv.GeneraDiff(dia)
        ' 3500 + 10000 received - 50.5 sold = 13449.5 theoretical against 9000 measured.
        Assert.Equal("3500|50.5|10000|13449.5|9000|-4449.5|4500|1122.5",
            Sql("SELECT CONCAT_WS('|', Inicial, Ventas, Recepcion, FinalTeorico, FinalFisico, Variacion, VentaReal, Ganancia) FROM sysResumen WHERE Fecha = ?", dia))
    End Sub

    <Fact>
    Public Sub CutAndSendingTimes()
        Dim cv As ControlVolumetricoFactory = Fabrica()
        ' The next cut is tomorrow's midnight and the previous one today's.
        Assert.Equal(DateTime.Today.AddDays(1), cv.GetNextGenerationTime())
        Assert.Equal(DateTime.Today, cv.GetPreviousGenerationTime())
        Assert.Equal(dia.AddHours(6.5), cv.GetNextSendingTime(dia))
        Sql("UPDATE volOpciones SET horaBase = '2000-01-01 00:00:00'")
        ' The factory is built anew after the update; with horaBase at midnight, sending falls
        ' five minutes into the day.
        Assert.Equal(dia.AddMinutes(5), Fabrica().GetNextSendingTime(dia))
    End Sub

    <Fact>
    Public Sub SendFilesUploadsTheDaysFileAndStoresTheAnswer()
        Dim cv As ControlVolumetricoFactory = Fabrica()
        Dim nombre As String = Path.GetFileName(cv.GenerateFiles(dia))
        Dim enviados As Integer = 0
        AddHandler cv.Sent, Sub() enviados += 1
        Dim datos As String = Path.Combine(raiz, "tests", "VBTests", "data")
        ' With a certificate configured, EnviaArchivo seals the SHA-1 and adds the sello field.
        reg.SetKeyValue("rutaCER", Path.Combine(datos, "prueba.cer"))
        reg.SetKeyValue("rutaKEY", Path.Combine(datos, "prueba.key"))
        reg.SetKeyValue("ClavePrivada", "clave123")
        Dim antes As String() = Archivos("web/posts")
        cv.SendFiles(dia)
        ' Sent is raised once for the one file sent.
        Assert.Equal(1, enviados)
        ' The file's SHA-1, sealed with the station's key.
        Dim campos As String = File.ReadAllText(Archivos("web/posts").Except(antes).Single())
        Assert.Contains(SHA1Class.FileHashString(Path.Combine(reportes, nombre)), campos)
        Assert.Contains("""sello"": """, campos)
        ' Enviado 1 and MsjEnvio 1 record the service's acceptance; Respuesta keeps its full
        ' answer.
        Assert.Equal("1|1", Sql("SELECT CONCAT(Enviado, '|', MsjEnvio) FROM VolBitacoraEnvio WHERE NombreArchivo = ?", nombre))
        Assert.StartsWith("1|Archivo " & nombre & " recibido", Sql("SELECT Respuesta FROM VolBitacoraEnvio").ToString())
        ' The stub keeps the uploaded file under .run/web/uploads, byte for byte the zip.
        Assert.Equal(File.ReadAllBytes(Path.Combine(reportes, nombre)), File.ReadAllBytes(Path.Combine(raiz, ".run", "web", "uploads", nombre)))
    End Sub

    <Fact>
    Public Sub SendAllFilesWithAWrongPasswordOrNoServiceLeavesThemUnsent()
        Dim cv As ControlVolumetricoFactory = Fabrica()
        cv.GenerateFiles(dia)
        Dim enviados As Integer = 0
        AddHandler cv.Sent, Sub() enviados += 1
        reg.SetKeyValue("pswwd", "otra")
        cv.SendAllFiles()
        ' A rejected password leaves the file unsent with MsjEnvio 2.
        Assert.Equal("0|2", Sql("SELECT CONCAT(Enviado, '|', MsjEnvio) FROM VolBitacoraEnvio"))
        reg.SetKeyValue("urlenvio", "http://127.0.0.1:1/recibir.php")
        cv.SendAllFiles()
        ' An unreachable service leaves it unsent with MsjEnvio -1, and Sent is still raised on
        ' each attempt.
        Assert.Equal("0|-1", Sql("SELECT CONCAT(Enviado, '|', MsjEnvio) FROM VolBitacoraEnvio"))
        Assert.Equal(2, enviados)
    End Sub

    <Fact>
    Public Sub SendPDFMailsThePdfOfTheDaysXml()
        Dim zip As String = Fabrica().GenerateFiles(dia)
        ' SendPDF is called with the name of an XML that was just deleted, so it must not need
        ' that loose file.
        File.Delete(Path.ChangeExtension(zip, ".XML"))
        Dim antes As String() = Archivos("mail")
        Dim carpeta As String = Environment.CurrentDirectory
        ' generarPDF writes reporte_pdf.pdf in the working folder.
        Environment.CurrentDirectory = reportes
        Try
            ControlVolumetricoFactory.SendPDF(Path.GetFileName(Path.ChangeExtension(zip, ".XML")), dia)
            Dim correo As String = File.ReadAllText(Archivos("mail").Except(antes).Single())
            Assert.Contains("admin@estacion.example", correo)
            Assert.Contains("reporte_pdf.pdf", correo)
            reg.SetKeyValue("SMTPPort", "1")
            ' A closed SMTP port makes SendPDF throw.
            Assert.ThrowsAny(Of Exception)(Sub() ControlVolumetricoFactory.SendPDF(Path.GetFileName(Path.ChangeExtension(zip, ".XML")), dia))
        Finally
            ' The working folder is restored even when an assertion fails.
            Environment.CurrentDirectory = carpeta
        End Try
    End Sub

    <Fact>
    Public Sub ValidaCertificadosChecksTheCertificateKeyAndPassword()
        Dim datos As String = Path.Combine(raiz, "tests", "VBTests", "data")
        ' The last three arguments are empty because the check ignores them.
        PS3.CVEnvio.Utilerias.ValidaCertificados(Path.Combine(datos, "prueba.cer"), Path.Combine(datos, "prueba.key"), "clave123", "", "", "")
        ' A wrong password fails in LeeLlave, so its message names the private key.
        Assert.Contains("clave privada", Assert.ThrowsAny(Of Exception)(Sub() PS3.CVEnvio.Utilerias.ValidaCertificados(Path.Combine(datos, "prueba.cer"), Path.Combine(datos, "prueba.key"), "mala", "", "", "")).Message)
        Assert.Contains("no corresponde", Assert.ThrowsAny(Of Exception)(Sub() PS3.CVEnvio.Utilerias.ValidaCertificados(Path.Combine(datos, "prueba.cer"), Path.Combine(datos, "otra.key"), "clave123", "", "", "")).Message)
        ' Passing the key file as the certificate fails in LeeCertificado.
        Assert.Contains("certificado", Assert.ThrowsAny(Of Exception)(Sub() PS3.CVEnvio.Utilerias.ValidaCertificados(Path.Combine(datos, "prueba.key"), Path.Combine(datos, "prueba.key"), "clave123", "", "", "")).Message)
    End Sub

End Class
