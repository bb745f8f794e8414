Imports System.Data.Odbc
Imports System.Globalization
Imports System.IO
Imports System.IO.Compression
Imports System.Xml
Imports Classes
Imports CV
Imports Utilities

''' <summary>
''' The station's daily volumetric control: the cut that turns the last tank readings into the day's
''' stock, the day's XML file (zipped into the reports folder and logged in VolBitacoraEnvio), its
''' sending through PS3.CVEnvio, its PDF by mail, the monthly file and the day's inventory summary.
''' </summary>
Public Class ControlVolumetricoFactory

    Public Const EspacioXML As String = "http://www.sat.gob.mx/esquemas/controlesvolumetricos"
    Private Const Conexion As String = "Dsn=PS2;uid=ps2"
    Private Const RegistryKey As String = "Software\VB and VBA Program Settings\PS2\Ini"

    ''' <summary>
    ''' Raised when a sending run ends, also after a failure, so the windows can resume.
    ''' </summary>
    Public Event Sent()

    Public tanques As List(Of Tanque)
    Private dispensarios As List(Of Dispensario)
    Private password As String
    Private _estacionServicio As String = ""
    Private _claveClientePEMEX As String = ""
    Private rfc As String = ""
    Private rutaReportes As String = ""
    Private horaBase As DateTime

    ''' <summary>
    ''' Reads the configuration, the tanks of Tanques and the dispensers itself.
    ''' </summary>
    Public Sub New()
        Me.New(New List(Of Tanque), New DispensariosAdapter().GetDispensarios(), "")
        For Each r As DataRow In Consulta("SELECT Numero, Capacidad, Fondaje, ClavePEMEX, Nombre FROM Tanques INNER JOIN Productos ON Tanques.Producto = Productos.Clave ORDER BY Numero").Rows
            Dim t As New Tanque()
            t.Numero = Texto(r("Numero"))
            t.ClaveProducto = Texto(r("ClavePEMEX"))
            t.Nombre = Texto(r("Nombre"))
            t.Capacidad = Numero(r("Capacidad"))
            t.VolumenFondaje = Numero(r("Fondaje"))
            tanques.Add(t)
        Next
    End Sub

    Public Sub New(ByVal tanques As List(Of Tanque), ByVal dispensarios As List(Of Dispensario), ByVal password As String)
        Me.tanques = tanques
        Me.dispensarios = If(dispensarios, New List(Of Dispensario))
        Me.password = password
        Dim opciones As DataTable = Consulta("SELECT Estacion, horaBase, RutaReportes, ClavePEMEX FROM volOpciones")
        If opciones.Rows.Count > 0 Then
            _estacionServicio = Texto(opciones.Rows(0)("Estacion"))
            horaBase = opciones.Rows(0)("horaBase")
            rutaReportes = Texto(opciones.Rows(0)("RutaReportes"))
            _claveClientePEMEX = Texto(opciones.Rows(0)("ClavePEMEX"))
        End If
        Dim estacion As DataTable = Consulta("SELECT Numero, RFC FROM Estacion")
        If estacion.Rows.Count > 0 Then
            If Texto(estacion.Rows(0)("Numero")) <> "" Then _estacionServicio = Texto(estacion.Rows(0)("Numero"))
            rfc = Texto(estacion.Rows(0)("RFC"))
        End If
        Dim clave As String = Texto(New Registry(RegistryKey).GetKeyValue("clavepemex"))
        If clave <> "" Then _claveClientePEMEX = clave
    End Sub

    Public ReadOnly Property EstacionServicio As String
        Get
            Return _estacionServicio
        End Get
    End Property

    Public ReadOnly Property ClaveClientePEMEX As String
        Get
            Return _claveClientePEMEX
        End Get
    End Property

    ''' <summary>
    ''' The cut runs at midnight and closes the day before at 23:59:59.
    ''' </summary>
    Public Function GetNextGenerationTime() As DateTime
        Return DateTime.Today.AddDays(1)
    End Function

    Public Function GetPreviousGenerationTime() As DateTime
        Return DateTime.Today
    End Function

    ''' <summary>
    ''' A cut's files go out that day at the time of day of volOpciones.horaBase, and never less than
    ''' 5 minutes after the cut.
    ''' </summary>
    Public Function GetNextSendingTime(ByVal generacion As DateTime) As DateTime
        Dim envio As DateTime = generacion.Date.Add(horaBase.TimeOfDay)
        If envio < generacion.AddMinutes(5) Then envio = generacion.AddMinutes(5)
        Return envio
    End Function

    ''' <summary>
    ''' The last ExistenciasTemp reading of each tank up to the cut becomes that day's Existencias
    ''' row (ArchivoGenerado the cut), replacing the day's earlier rows. MedicionAnterior and the
    ''' extraction come from the tank's previous Existencias row, the reception from the day's
    ''' RecepcionEnTanque. A tank without readings gets no row.
    ''' </summary>
    Public Sub GeneraExistencias(ByVal fecha As DateTime)
        Dim fin As DateTime = Corte(fecha)
        Ejecuta("DELETE FROM Existencias WHERE ArchivoGenerado BETWEEN ? AND ?", fin.Date, fin)
        For Each t As Tanque In tanques
            Dim lectura As DataTable = Consulta("SELECT * FROM ExistenciasTemp WHERE secuencia = (SELECT MAX(secuencia) FROM ExistenciasTemp WHERE NoTanque = ? AND MedicionActual <= ?)", t.Numero, fin)
            If lectura.Rows.Count = 0 Then
                ErrorHandler.WriteEventLog("No hay lecturas del tanque " & t.Numero & " hasta " & fin.ToString(), EventLogEntryType.Warning)
                Continue For
            End If
            Dim r As DataRow = lectura.Rows(0)
            Dim recepcion As Double = Suma("SELECT SUM(VolumenRecepcion) FROM RecepcionEnTanque WHERE NoTanque = ? AND FechaLlegada BETWEEN ? AND ?", t.Numero, fin.Date, fin)
            Dim anterior As DataTable = Consulta("SELECT VolumenDisponible, MedicionActual FROM Existencias WHERE secuencia = (SELECT MAX(secuencia) FROM Existencias WHERE NoTanque = ? AND ArchivoGenerado < ?)", t.Numero, fin.Date)
            Dim medicionAnterior As Object = r("MedicionAnterior")
            Dim extraccion As Double = 0
            If anterior.Rows.Count > 0 Then
                medicionAnterior = anterior.Rows(0)("MedicionActual")
                extraccion = Numero(anterior.Rows(0)("VolumenDisponible")) + recepcion - Numero(r("VolumenDisponible"))
            End If
            Dim producto As String = Texto(r("ClaveProducto"))
            If producto = "" Then producto = t.ClaveProducto
            Ejecuta("INSERT INTO Existencias (RFC, ClaveCliente, NoTanque, ClaveProducto, VolumenUtil, VolumenFondaje, VolumenAgua, VolumenDisponible, VolumenExtraccion, VolumenRecepcion, Temperatura, MedicionAnterior, MedicionActual, ArchivoGenerado) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)",
                    rfc, Derecha(_claveClientePEMEX, 10), t.Numero, producto, r("VolumenUtil"), r("VolumenFondaje"), r("VolumenAgua"), r("VolumenDisponible"),
                    extraccion, recepcion, r("Temperatura"), medicionAnterior, r("MedicionActual"), fin)
        Next
    End Sub

    ''' <summary>
    ''' Writes the day's file and logs it (Enviado 0) in VolBitacoraEnvio, in place of an earlier
    ''' row of the same file. Returns the zip's path.
    ''' </summary>
    Public Function GenerateFiles(ByVal fecha As DateTime) As String
        Dim fin As DateTime = Corte(fecha)
        Dim zip As String = Generar(fin.Date, fin, NombreBase("CV") & fin.ToString("yyyyMMdd"))
        Dim nombre As String = Path.GetFileName(zip)
        Ejecuta("DELETE FROM VolBitacoraEnvio WHERE NombreArchivo = ?", nombre)
        Ejecuta("INSERT INTO VolBitacoraEnvio (NombreArchivo, Fecha, Hora, Sha1, Enviado) VALUES (?, ?, ?, ?, 0)", nombre, fin, DateTime.Now.Hour, SHA1Class.FileHashString(zip))
        Call New Registry(RegistryKey).SetKeyValue("GenerarTQS", "0")
        Return zip
    End Function

    ''' <summary>
    ''' One file covering the days from ini to fin, in the reports folder; it is not logged for
    ''' sending. Returns the zip's path.
    ''' </summary>
    Public Function GenerarXMLMensual(ByVal ini As DateTime, ByVal fin As DateTime) As String
        Try
            Return Generar(ini.Date, Corte(fin), NombreBase("CM") & ini.ToString("yyyyMMdd") & "-" & fin.ToString("yyyyMMdd"))
        Catch ex As Exception
            ErrorHandler.WriteEventLog("GenerarXMLMensual: " & ex.ToString(), EventLogEntryType.Error)
            Return Nothing
        End Try
    End Function

    Public Sub SendFiles(ByVal fecha As DateTime)
        Dim fin As DateTime = Corte(fecha)
        Envia("SELECT Secuencia, NombreArchivo FROM VolBitacoraEnvio WHERE Enviado = 0 AND Fecha BETWEEN ? AND ? ORDER BY Secuencia", fin.Date, fin)
    End Sub

    Public Sub SendAllFiles()
        Envia("SELECT Secuencia, NombreArchivo FROM VolBitacoraEnvio WHERE Enviado = 0 ORDER BY Secuencia")
    End Sub

    ''' <summary>
    ''' Sends each logged file that the query gives with the portal user (usuarioweb, else the
    ''' constructor's value) and password (pswwd) and stores the answer: MsjEnvio its code (-1 when
    ''' the service can't be reached), Respuesta its text, Enviado 1 when the code is 1 (accepted).
    ''' </summary>
    Private Sub Envia(ByVal sql As String, ByVal ParamArray valores() As Object)
        Try
            Dim reg As New Registry(RegistryKey)
            Dim usuario As String = Texto(reg.GetKeyValue("usuarioweb"))
            If usuario = "" Then usuario = password
            For Each r As DataRow In Consulta(sql, valores).Rows
                Dim codigo As Integer
                Dim respuesta As String
                Try
                    respuesta = PS3.CVEnvio.Utilerias.EnviaArchivo(Path.Combine(rutaReportes, Texto(r("NombreArchivo"))), usuario, Texto(reg.GetKeyValue("pswwd")), _claveClientePEMEX)
                    codigo = CInt(Val(respuesta.Split("|"c)(0)))
                Catch ex As Exception
                    respuesta = ex.Message
                    codigo = -1
                End Try
                Ejecuta("UPDATE VolBitacoraEnvio SET Enviado = ?, MsjEnvio = ?, Respuesta = ? WHERE Secuencia = ? AND NombreArchivo = ?", If(codigo = 1, 1, 0), codigo, respuesta, r("Secuencia"), r("NombreArchivo"))
                ErrorHandler.WriteEventLog("Envio de " & Texto(r("NombreArchivo")) & ": " & respuesta, EventLogEntryType.Information)
            Next
        Catch ex As Exception
            ErrorHandler.WriteEventLog("Error al enviar los archivos: " & ex.ToString(), EventLogEntryType.Error)
        Finally
            RaiseEvent Sent()
        End Try
    End Sub

    ''' <summary>
    ''' Mails the PDF that XMLtoPDF makes of the day's XML (archivo, a name in the reports folder;
    ''' taken out of its zip when only that is left). Throws when the mail can't go out.
    ''' </summary>
    Public Shared Sub SendPDF(ByVal archivo As String, ByVal fecha As DateTime)
        Dim xml As String = Path.Combine(Texto(Consulta("SELECT RutaReportes FROM volOpciones").Rows(0)(0)), Path.GetFileName(archivo))
        If Not File.Exists(xml) Then
            Using zip As ZipArchive = ZipFile.OpenRead(Path.ChangeExtension(xml, ".ZIP"))
                zip.Entries(0).ExtractToFile(xml)
            End Using
        End If
        Dim pdf As String = New XMLtoPDF.GeneraPDFdeXML().generarPDF(xml)
        If Not Util.SendMail("Control volumetrico del " & fecha.ToString("dd/MM/yyyy") & ": " & Path.GetFileName(xml), pdf) Then
            Throw New Exception("No se pudo enviar el PDF de " & Path.GetFileName(xml))
        End If
    End Sub

    ''' <summary>
    ''' The day's inventory summary in sysResumen (in place of an earlier one): initial stock (the
    ''' day before's Existencias), sales (ConsumoGeneral), receptions, theoretical final (initial +
    ''' receptions - sales), physical final (the day's Existencias), variation (physical -
    ''' theoretical), real sales (initial + receptions - physical), the sales' amount and the
    ''' variation as a percentage of sales. A day without Existencias gets no summary.
    ''' </summary>
    Public Sub GeneraDiff(ByVal fecha As DateTime)
        Dim fin As DateTime = Corte(fecha)
        Dim existencias As String = "SELECT SUM(VolumenDisponible) FROM Existencias WHERE ArchivoGenerado BETWEEN ? AND ?"
        If Consulta("SELECT NoTanque FROM Existencias WHERE ArchivoGenerado BETWEEN ? AND ?", fin.Date, fin).Rows.Count = 0 Then
            ErrorHandler.WriteEventLog("No hay existencias del " & fin.ToShortDateString() & " para el resumen", EventLogEntryType.Warning)
            Return
        End If
        Dim inicial As Double = Suma(existencias, fin.Date.AddDays(-1), fin.AddDays(-1))
        Dim final As Double = Suma(existencias, fin.Date, fin)
        Dim ventas As Double = Suma("SELECT SUM(CANTIDAD) FROM ConsumoGeneral WHERE FECHACARGA BETWEEN ? AND ?", fin.Date, fin)
        Dim importe As Double = Suma("SELECT SUM(IMPORTE) FROM ConsumoGeneral WHERE FECHACARGA BETWEEN ? AND ?", fin.Date, fin)
        Dim recepcion As Double = Suma("SELECT SUM(VolumenRecepcion) FROM RecepcionEnTanque WHERE FechaLlegada BETWEEN ? AND ?", fin.Date, fin)
        Dim teorico As Double = inicial + recepcion - ventas
        Dim variacion As Double = final - teorico
        Ejecuta("DELETE FROM sysResumen WHERE Fecha = ?", fin.Date)
        Ejecuta("INSERT INTO sysResumen (Fecha, Inicial, Ventas, Recepcion, FinalTeorico, FinalFisico, Variacion, VentaReal, Ganancia, por) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?)",
                fin.Date, inicial, ventas, recepcion, teorico, final, variacion, inicial + recepcion - final, importe, If(ventas = 0, 0, variacion * 100 / ventas))
    End Sub

#Region "Archivo XML"

    ''' <summary>
    ''' Writes NOMBRE.XML (ControlesVolumetricos: EXI, REC, VTA, TQS, DIS, their attributes in the
    ''' order GeneraPDFdeXML reads them) and zips it into NOMBRE.ZIP in the reports folder.
    ''' </summary>
    Private Function Generar(ByVal inicio As DateTime, ByVal fin As DateTime, ByVal nombre As String) As String
        If rutaReportes <> "" Then Directory.CreateDirectory(rutaReportes)
        Dim xml As String = Path.Combine(rutaReportes, nombre & ".XML")
        Using w As XmlWriter = XmlWriter.Create(xml, New XmlWriterSettings With {.Indent = True})
            w.WriteStartElement("ControlesVolumetricos", EspacioXML)
            w.WriteAttributeString("version", "1.0")
            w.WriteAttributeString("rfc", rfc)
            w.WriteAttributeString("claveEstacionServicio", _estacionServicio)
            w.WriteAttributeString("fechaYHoraCorte", fin.ToString("yyyy-MM-ddTHH:mm:ss"))
            EscribeEXI(w, inicio, fin)
            EscribeREC(w, inicio, fin)
            EscribeVTA(w, inicio, fin)
            ' The tanks go out once after FormTanques saves them (GenerarTQS 1); GenerateFiles clears it.
            If Texto(New Registry(RegistryKey).GetKeyValue("GenerarTQS")) = "1" Then EscribeTQS(w)
            EscribeDIS(w)
            w.WriteEndElement()
        End Using
        Dim zip As String = Path.ChangeExtension(xml, ".ZIP")
        If File.Exists(zip) Then File.Delete(zip)
        Using archivo As ZipArchive = ZipFile.Open(zip, ZipArchiveMode.Create)
            archivo.CreateEntryFromFile(xml, Path.GetFileName(xml))
        End Using
        Return zip
    End Function

    Private Sub EscribeEXI(ByVal w As XmlWriter, ByVal inicio As DateTime, ByVal fin As DateTime)
        For Each r As DataRow In Consulta("SELECT * FROM Existencias WHERE ArchivoGenerado BETWEEN ? AND ? ORDER BY ArchivoGenerado, NoTanque", inicio, fin).Rows
            w.WriteStartElement("EXI")
            Atributos(w, "numeroTanque", Texto(r("NoTanque")), "claveProducto", Texto(r("ClaveProducto")),
                      "volumenUtil", r("VolumenUtil"), "volumenFondaje", r("VolumenFondaje"), "volumenAgua", r("VolumenAgua"),
                      "volumenDisponible", r("VolumenDisponible"), "volumenExtraccion", r("VolumenExtraccion"),
                      "volumenRecepcion", r("VolumenRecepcion"), "temperatura", r("Temperatura"),
                      "fechaYHoraEstaMedicion", r("MedicionActual"), "fechaYHoraMedicionAnterior", r("MedicionAnterior"))
            w.WriteEndElement()
        Next
    End Sub

    ''' <summary>
    ''' REC: the receptions that arrived in the period and their documents; one RECDetalle (from a
    ''' LineaREC) per reception, with the document's data once it is captured.
    ''' </summary>
    Private Sub EscribeREC(ByVal w As XmlWriter, ByVal inicio As DateTime, ByVal fin As DateTime)
        Dim recepciones As DataTable = Consulta("SELECT * FROM RecepcionEnTanque WHERE FechaLlegada BETWEEN ? AND ? ORDER BY FechaLlegada", inicio, fin)
        Dim documentos As Integer = 0
        For Each r As DataRow In recepciones.Rows
            If Not IsDBNull(r("Folio")) Then documentos += If(IsDBNull(r("TotalDocumentos")), 1, CInt(r("TotalDocumentos")))
        Next
        w.WriteStartElement("REC")
        Atributos(w, "totalRecepciones", recepciones.Rows.Count, "totalDocumentos", documentos)
        Dim n As Integer = 0
        For Each r As DataRow In recepciones.Rows
            n += 1
            Dim linea As New LineaREC(n)
            linea.Folio = CInt(r("foliounico"))
            linea.NumeroTanque = Texto(r("NoTanque")).PadLeft(2, "0"c)
            linea.VolumenInicial = Numero(r("VolumenInicial"))
            linea.VolumenFinal = Numero(r("VolumenFinal"))
            linea.VolumenRecepcion = Numero(r("VolumenRecepcion"))
            linea.Temperatura = Numero(r("Temperatura"))
            linea.Recepcion = r("FechaLlegada")
            w.WriteStartElement("RECDetalle")
            Atributos(w, "folioUnico", linea.Folio, "numeroTanque", linea.NumeroTanque, "claveProducto", Texto(r("ClaveProducto")),
                      "volumenInicial", linea.VolumenInicial, "volumenFinal", linea.VolumenFinal, "volumenRecepcion", linea.VolumenRecepcion,
                      "temperatura", linea.Temperatura, "fechaYHoraRecepcion", linea.Recepcion)
            If Not IsDBNull(r("Folio")) Then
                Atributos(w, "terminalAlmacenamiento", Texto(r("TAD")), "tipoDocumento", Texto(r("TipoDocumento")), "fechaDocumento", r("FechaDocumento"),
                          "folioDocumento", Texto(r("Folio")), "volumenDocumentado", r("VolumenPemex"))
            End If
            w.WriteEndElement()
        Next
        w.WriteEndElement()
    End Sub

    ''' <summary>
    ''' VTA: one VTACabecera (from a LineaVTACabecera) per dispenser (ConsumoGeneral.BOMBA) and
    ''' product; the hose is the dispenser's hose of that product. CODIGO may hold the product's
    ''' Clave, name or PEMEX key.
    ''' </summary>
    Private Sub EscribeVTA(ByVal w As XmlWriter, ByVal inicio As DateTime, ByVal fin As DateTime)
        Dim claves As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        For Each p As DataRow In Consulta("SELECT Clave, Nombre, ClavePEMEX FROM Productos").Rows
            For Each k As String In New String() {Texto(p("Clave")), Texto(p("Nombre")), Texto(p("ClavePEMEX"))}
                claves(k) = Texto(p("ClavePEMEX"))
            Next
        Next
        Dim ventas As DataTable = Consulta("SELECT BOMBA, CODIGO, COUNT(*) AS Registros, SUM(CANTIDAD) AS Volumen, SUM(IMPORTE) AS Importe FROM ConsumoGeneral WHERE FECHACARGA BETWEEN ? AND ? GROUP BY BOMBA, CODIGO ORDER BY BOMBA, CODIGO", inicio, fin)
        Dim total As Integer = 0
        For Each r As DataRow In ventas.Rows
            total += CInt(r("Registros"))
        Next
        w.WriteStartElement("VTA")
        Atributos(w, "numTotalRegistrosDetalle", total)
        Dim n As Integer = 0
        For Each r As DataRow In ventas.Rows
            n += 1
            Dim cabecera As New LineaVTACabecera(n)
            cabecera.NumeroRegistros = Texto(r("Registros"))
            cabecera.NumeroDispensario = Texto(r("BOMBA")).PadLeft(2, "0"c)
            cabecera.ClaveProducto = If(claves.ContainsKey(Texto(r("CODIGO"))), claves(Texto(r("CODIGO"))), Texto(r("CODIGO")))
            cabecera.IdManguera = "00"
            Dim d As Dispensario = dispensarios.Find(Function(x) x.numero = cabecera.NumeroDispensario)
            If d IsNot Nothing AndAlso d.GetManguera(cabecera.ClaveProducto.PadLeft(5, "0"c)) IsNot Nothing Then cabecera.IdManguera = d.GetManguera(cabecera.ClaveProducto.PadLeft(5, "0"c)).ID
            cabecera.SumatoriaVolumen = Numero(r("Volumen"))
            cabecera.SumatoriaImportes = Numero(r("Importe"))
            w.WriteStartElement("VTACabecera")
            Atributos(w, "numeroTotalRegistrosDetalle", cabecera.NumeroRegistros, "numeroDispensario", cabecera.NumeroDispensario,
                      "identificadorManguera", cabecera.IdManguera, "claveProductoPEMEX", cabecera.ClaveProducto,
                      "sumatoriaVolumenDespachado", cabecera.SumatoriaVolumen, "sumatoriaVentas", cabecera.SumatoriaImportes)
            w.WriteEndElement()
        Next
        w.WriteEndElement()
    End Sub

    ''' <summary>
    ''' TQS: each tank of Tanques (through a LineaTQS). Its useful capacity leaves out the bottom
    ''' volume, which is also the minimum operating volume; the state is O (operating).
    ''' </summary>
    Private Sub EscribeTQS(ByVal w As XmlWriter)
        For Each r As DataRow In Consulta("SELECT Numero, Capacidad, Fondaje, ClavePEMEX FROM Tanques INNER JOIN Productos ON Tanques.Producto = Productos.Clave ORDER BY Numero").Rows
            Dim linea As New LineaTQS(0)
            linea.NumeroTanque = Texto(r("Numero")).PadLeft(2, "0"c)
            linea.ClaveProducto = Texto(r("ClavePEMEX"))
            linea.CapacidadTanque = Numero(r("Capacidad"))
            linea.CapacidadOperativaTanque = linea.CapacidadTanque
            linea.CapacidadFondajeTanque = Numero(r("Fondaje"))
            linea.CapacidadUtilTanque = linea.CapacidadTanque - linea.CapacidadFondajeTanque
            linea.VolumenMinimoOperacion = linea.CapacidadFondajeTanque
            linea.EstadoTanque = "O"
            w.WriteStartElement("TQS")
            Atributos(w, "numeroTanque", linea.NumeroTanque, "claveProducto", linea.ClaveProducto, "capacidadTotalTanque", linea.CapacidadTanque,
                      "capacidadOperativaTanque", linea.CapacidadOperativaTanque, "capacidadUtilTanque", linea.CapacidadUtilTanque,
                      "capacidadFondajeTanque", linea.CapacidadFondajeTanque, "volumenMinimoOperacion", linea.VolumenMinimoOperacion,
                      "estadoTanque", linea.EstadoTanque)
            w.WriteEndElement()
        Next
    End Sub

    Private Sub EscribeDIS(ByVal w As XmlWriter)
        For Each d As Dispensario In dispensarios
            For Each m As Manguera In d.mangueras
                w.WriteStartElement("DIS")
                Atributos(w, "numeroDispensario", d.numero, "identificadorManguera", m.ID, "claveProducto", m.ClaveProducto)
                w.WriteEndElement()
            Next
        Next
    End Sub

    ''' <summary>
    ''' Name/value pairs as attributes: numbers with 3 decimals and dates as yyyy-MM-ddTHH:mm:ss,
    ''' culture-free; a NULL as empty text.
    ''' </summary>
    Private Shared Sub Atributos(ByVal w As XmlWriter, ByVal ParamArray pares() As Object)
        For i As Integer = 0 To pares.Length - 1 Step 2
            Dim v As Object = pares(i + 1)
            Dim valor As String
            If TypeOf v Is Double OrElse TypeOf v Is Decimal OrElse TypeOf v Is Single Then
                valor = CDbl(v).ToString("0.000", CultureInfo.InvariantCulture)
            ElseIf TypeOf v Is DateTime Then
                valor = CDate(v).ToString("yyyy-MM-ddTHH:mm:ss")
            Else
                valor = Texto(v)
            End If
            w.WriteAttributeString(CStr(pares(i)), valor)
        Next
    End Sub

    ''' <summary>
    ''' 38 characters (the type, RFC, client key and station) before the day, so that characters 38
    ''' to 45 of the name hold it as yyyyMMdd, as FormBitacora reads it.
    ''' </summary>
    Private Function NombreBase(ByVal tipo As String) As String
        Return tipo & Derecha(rfc.PadLeft(13, "0"c), 13) & "_" & Derecha(_claveClientePEMEX.PadLeft(10, "0"c), 10) & "_" & Derecha(_estacionServicio.PadLeft(10, "0"c), 10) & "_"
    End Function

#End Region

#Region "Base de datos"

    Private Shared Function Corte(ByVal fecha As DateTime) As DateTime
        Return New DateTime(fecha.Year, fecha.Month, fecha.Day, 23, 59, 59)
    End Function

    Private Shared Function Consulta(ByVal sql As String, ByVal ParamArray valores() As Object) As DataTable
        Dim dt As New DataTable()
        Using conn As New OdbcConnection(Conexion)
            Using da As New OdbcDataAdapter(Comando(sql, conn, valores))
                da.Fill(dt)
            End Using
        End Using
        Return dt
    End Function

    Private Shared Sub Ejecuta(ByVal sql As String, ByVal ParamArray valores() As Object)
        Using conn As New OdbcConnection(Conexion)
            conn.Open()
            Comando(sql, conn, valores).ExecuteNonQuery()
        End Using
    End Sub

    Private Shared Function Suma(ByVal sql As String, ByVal ParamArray valores() As Object) As Double
        Return Numero(Consulta(sql, valores).Rows(0)(0))
    End Function

    Private Shared Function Comando(ByVal sql As String, ByVal conn As OdbcConnection, ByVal valores() As Object) As OdbcCommand
        Dim cmd As New OdbcCommand(sql, conn)
        For Each v As Object In valores
            If TypeOf v Is DateTime Then v = CDate(v).ToString("yyyy-MM-dd HH:mm:ss")
            cmd.Parameters.AddWithValue("?", If(v, DBNull.Value))
        Next
        Return cmd
    End Function

    Private Shared Function Texto(ByVal v As Object) As String
        If v Is Nothing OrElse IsDBNull(v) Then Return ""
        Return v.ToString().Trim()
    End Function

    Private Shared Function Numero(ByVal v As Object) As Double
        If v Is Nothing OrElse IsDBNull(v) Then Return 0
        Return CDbl(v)
    End Function

    Private Shared Function Derecha(ByVal s As String, ByVal n As Integer) As String
        Return If(s.Length > n, s.Substring(s.Length - n), s)
    End Function

#End Region

End Class
