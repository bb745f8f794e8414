' Signs in to a web portal with credentials from the current user's registry and lists today's
' documents. It then opens each matching document page in a second browser and scrapes it into a
' DatosRemision record. Records for the product code in productoRecepcion are shown in the grid,
' and a double-click copies a row into descargaSeleccionada. Both browsers are driven by
' DocumentCompleted events. The stage counters ecr and ecr2 decide what each completed page load
' does, and numLink tracks the position in the link list.
Imports System.ComponentModel
Imports Microsoft.Win32

''' <summary>
''' INC0008594 Obtencion de informacion del portal PEMEX
''' </summary>
Public Class MostrarPPEMEX

#Region "Declaraciones"

    ''' <summary>
    ''' One anchor from the list page; only href is used afterwards, to navigate WebBrowser2.
    ''' </summary>
    Public Class Links
        Public Nombre As String
        Public href As String
    End Class

    ''' <summary>
    ''' One scraped document page, with every field kept as text. The double-click handler reads
    ''' grid cells 0 to 7 in the order these properties are declared, so reordering them shifts
    ''' those reads.
    ''' </summary>
    Public Class DatosRemision
        Private _folio As String
        Private _tiporemision As String
        Private _fecha As String
        Private _vehiculo As String
        Private _importe As String
        Private _volumenfacturado As String
        Private _tad As String
        Private _producto As String
        Public Property Fecha As String
            Get
                Return _fecha
            End Get
            Set(ByVal value As String)
                _fecha = value
            End Set
        End Property
        Public Property Folio As String
            Get
                Return _folio
            End Get
            Set(ByVal value As String)
                _folio = value
            End Set
        End Property
        Public Property Producto As String
            Get
                Return _producto
            End Get
            Set(ByVal value As String)
                _producto = value
            End Set
        End Property
        Public Property TipoRemision As String
            Get
                Return _tiporemision
            End Get
            Set(ByVal value As String)
                _tiporemision = value
            End Set
        End Property
        Public Property Vehiculo As String
            Get
                Return _vehiculo
            End Get
            Set(ByVal value As String)
                _vehiculo = value
            End Set
        End Property
        Public Property TAD As String
            Get
                Return _tad
            End Get
            Set(ByVal value As String)
                _tad = value
            End Set
        End Property
        Public Property VolumenFacturado As String
            Get
                Return _volumenfacturado
            End Get
            Set(ByVal value As String)
                _volumenfacturado = value
            End Set
        End Property
        Public Property Importe As String
            Get
                Return _importe
            End Get
            Set(ByVal value As String)
                _importe = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Filled when ecr is 2 and walked by numLink during the detail pass.
    ''' </summary>
    Private ListaLinks As List(Of Links)
    ''' <summary>
    ''' Created in Load and holds every scraped record; filtering by product happens only when it is
    ''' displayed.
    ''' </summary>
    Public ListaDatosRemision As List(Of DatosRemision)
    ''' <summary>
    ''' Stage of WebBrowser1: 0 log in, 1 open the list, 2 collect links, 3 start the detail pass.
    ''' </summary>
    Public ecr As Integer
    ''' <summary>
    ''' Stage of WebBrowser2: 0 log in, 1 scrape each loaded document page.
    ''' </summary>
    Public ecr2 As Integer
    ''' <summary>
    ''' Index in ListaLinks of the page WebBrowser2 is loading or has just loaded.
    ''' </summary>
    Public numLink As Integer
    ''' <summary>
    ''' Compared with the codes assigned while scraping, such as "32011".
    ''' </summary>
    Public productoRecepcion As String
    Public descargaSeleccionada As DatosRemision


#End Region

#Region "Eventos"

    ''' <summary>
    ''' Runs on every completed load in WebBrowser1, and each navigation it starts leads to the next
    ''' call, so ecr carries the step between calls.
    ''' </summary>
    Private Sub Poner_datos(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted

        Dim regipordefault As Microsoft.Win32.RegistryKey
        Dim usuario As String
        Dim contrasena As String

        regipordefault = Registry.CurrentUser.OpenSubKey("Software\VB and VBA Program Settings\PS2\Ini", True)
        ' Convert.ToString turns a missing value into an empty string, which the check below
        ' treats as having no credentials.
        usuario = Convert.ToString(regipordefault.GetValue("clavepemex"))
        contrasena = Convert.ToString(regipordefault.GetValue("pswwd"))
        regipordefault.Close()


        If ecr = 0 Then
            ' The title check limits auto-fill to the login page.
            If WebBrowser1.Document.Title.Contains("Portal Comercial de PEMEX") Then
                Try
                    ' Without both credentials or over a non-https URL nothing is filled and ecr
                    ' stays 0.
                    If usuario <> "" And contrasena <> "" AndAlso WebBrowser1.Url.Scheme = Uri.UriSchemeHttps Then
                        WebBrowser1.Document.GetElementById("usuario").InnerText = usuario
                        WebBrowser1.Document.GetElementById("contrasena").InnerText = contrasena
                        ' Exit Sub stops this call here; the page loaded after the click arrives
                        ' with ecr at 1.
                        WebBrowser1.Document.GetElementById("botonEntrar").InvokeMember("click")
                        ecr = 1
                        Exit Sub
                    End If
                Catch ex As Exception
                    Utilities.ErrorHandler.WriteEventLog(ex.ToString, EventLogEntryType.Error)
                    ' After a failed login attempt this same call goes straight on to open the
                    ' list.
                    ecr = 1
                End Try
            End If
        End If

        If ecr = 1 Then
            Dim fecha As Date = Date.Now
            ' Day and month are padded to two digits and the year is left as is, so fpago takes
            ' the form dd/MM/yyyy for the current date.
            WebBrowser1.Navigate("https://www.comercialrefinacion.pemex.com/portal/sccoi001/controlador?Destino=sccoi001_02.jsp&iconc_cat_docto=ALL&xforma_pago=CR&fpago=" & fecha.Day.ToString("00") & "/" & fecha.Month.ToString("00") & "/" & fecha.Year)
            ecr = 2
        ElseIf ecr = 2 Then
            Try
                ListaLinks = New List(Of Links)
                For Each elmnt As HtmlElement In WebBrowser1.Document.GetElementsByTagName("a")
                    ' Case-sensitive substring test on the inner HTML, so "RP" or "CP" anywhere in
                    ' the text qualifies.
                    If elmnt.InnerHtml.Contains("RP") Or elmnt.InnerHtml.Contains("CP") Then
                        Dim lnk As New Links
                        lnk.Nombre = elmnt.InnerHtml
                        lnk.href = elmnt.GetAttribute("href")
                        ListaLinks.Add(lnk)
                    End If
                Next
                ' Stage 3 starts the detail pass below in this same call; ecr stays 3, so any
                ' later completed load in WebBrowser1 calls ObtenerDatosFacturas again.
                ecr = 3
            Catch ex As Exception
                Utilities.ErrorHandler.WriteEventLog(ex.ToString, EventLogEntryType.Error)
                ' On failure ecr stays 2, so the next completed load retries the harvest.
                UseWaitCursor = False
            End Try
        End If
        If ecr = 3 Then
            ObtenerDatosFacturas(ListaLinks)
        End If
    End Sub

    ''' <summary>
    ''' Resets the index and loads the first link. ecr2 is set to 1 so WebBrowser2's handler scrapes
    ''' rather than logs in. An empty list starts nothing.
    ''' </summary>
    Public Sub ObtenerDatosFacturas(list As List(Of Links))
        numLink = 0
        If list.Count > 0 Then
            ecr2 = 1
            WebBrowser2.Navigate(list.Item(numLink).href)
        End If
    End Sub

    Private Sub WebBrowser2_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser2.DocumentCompleted
        ' Stage 0 covers only the portal page loaded by Load, before the detail pass begins.
        If ecr2 = 0 Then
            Dim regipordefault As Microsoft.Win32.RegistryKey
            Dim usuario As String
            Dim contrasena As String
            regipordefault = Registry.CurrentUser.OpenSubKey("Software\VB and VBA Program Settings\PS2\Ini", True)
            usuario = Convert.ToString(regipordefault.GetValue("clavepemex"))
            contrasena = Convert.ToString(regipordefault.GetValue("pswwd"))
            regipordefault.Close()
            Try
                If usuario <> "" And contrasena <> "" AndAlso WebBrowser2.Url.Scheme = Uri.UriSchemeHttps Then
                    WebBrowser2.Document.GetElementById("usuario").InnerText = usuario
                    WebBrowser2.Document.GetElementById("contrasena").InnerText = contrasena
                    WebBrowser2.Document.GetElementById("botonEntrar").InvokeMember("click")
                    ecr2 = 1
                    Exit Sub
                End If
            Catch ex As Exception
                Utilities.ErrorHandler.WriteEventLog(ex.ToString, EventLogEntryType.Error)
            End Try
        End If

        If ecr2 = 1 Then
            ' Ignores completed loads once every link has been handled.
            If numLink < ListaLinks.Count Then
                Dim celdaAnterior As String = ""
                Dim celdaDosAtras As String = ""
                ' A new record per page; labels missing from the page leave their fields Nothing.
                Dim dtsRemision As New DatosRemision
                ' Each value cell follows its label cell. celdaAnterior holds the previous cell's HTML
                ' and celdaDosAtras the one before it, so labels must match the page's HTML exactly,
                ' tags and accents included.
                For Each elmnt As HtmlElement In WebBrowser2.Document.GetElementsByTagName("td")
                    Dim celda As String = elmnt.InnerHtml
                    If celdaAnterior = "<B>Fecha de elaboración:</B>" Then
                        dtsRemision.Fecha = celda
                    ElseIf celdaAnterior = "<B>Tipo de documento:</B>" Then
                        dtsRemision.TipoRemision = celda
                    ElseIf celdaAnterior = "<B>Número de remisión:</B>" Then
                        ' Splits on hyphens: "A-B-C-D" gives TAD "A" and Folio "D", so the text
                        ' needs at least four parts.
                        Dim arrParsTad() = celda.Split(New Char() {"-"c})
                        dtsRemision.TAD = arrParsTad(0)
                        dtsRemision.Folio = arrParsTad(3)
                    ElseIf celdaAnterior = "<B>Clave de vehículo:</B>" Then
                        dtsRemision.Vehiculo = celda
                    ElseIf celdaAnterior = "<B>Volumen facturado:</B>" Then
                        Dim arrParsVolmFact() = celda.Split(New Char() {" "c})
                        Dim dblVolmFact As Double
                        ' Takes the first space-separated token, parsed with the current culture,
                        ' and multiplies it by 1000, so "12.5 x" becomes "12500" where the dot is
                        ' the decimal separator.
                        dblVolmFact = Convert.ToDouble(arrParsVolmFact(0)) * 1000
                        dtsRemision.VolumenFacturado = dblVolmFact.ToString
                    ElseIf celdaAnterior = "<B>Producto:</B>" Then
                        ' Only these three texts get a code; any other product leaves Producto as
                        ' Nothing.
                        Select Case celda
                            Case "PX MAGNA" : dtsRemision.Producto = "32011"
                            Case "GASOLINA 87 OCT" : dtsRemision.Producto = "32012"
                            Case "DIESEL AUTOM" : dtsRemision.Producto = "34006"
                        End Select
                    ElseIf celdaDosAtras.Contains("Total de registros") Then
                        dtsRemision.Importe = celda.Replace("</B>", "").Replace("<B>", "")
                    End If
                    celdaDosAtras = celdaAnterior
                    celdaAnterior = celda
                    ' Keeps Contains above from being called on Nothing if a cell has no inner
                    ' HTML.
                    If celdaDosAtras Is Nothing Then celdaDosAtras = ""
                Next

                numLink += 1
                ' The record is added even when some fields were never found.
                ListaDatosRemision.Add(dtsRemision)

                If numLink < ListaLinks.Count Then
                    ' Each navigation fires this handler again, so the pages are scraped one at a
                    ' time in list order.
                    WebBrowser2.Navigate(ListaLinks.Item(numLink).href)
                Else
                    ' The filter runs once, after the last page, over all the collected records.
                    Dim filtrado As List(Of DatosRemision) = ListaDatosRemision.FindAll(AddressOf FindDescargasXProduto)
                    If filtrado.Count <> 0 Then
                        ' Clearing DataSource first makes the grid rebind to the new list.
                        DataGridView1.DataSource = Nothing
                        DataGridView1.DataSource = filtrado
                    Else
                        MessageBox.Show("No se encontraron documentos disponibles para el producto " & productoRecepcion)
                    End If
                    ' The wait cursor is cleared only here or on errors, and not when the link
                    ' list is empty.
                    UseWaitCursor = False
                End If
            End If
        End If
    End Sub

#End Region

#Region "Metodos generales"

    Sub MostrarPPEMEX_Inicio()

    End Sub

    ''' <summary>
    ''' Both browsers start at the portal with stages reset. The record list is created here because
    ''' the scraping handler adds to it without creating it.
    ''' </summary>
    Private Sub MostrarPPEMEX_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DataGridView1.RowHeadersVisible = False
        Try
            Me.WebBrowser1.Navigate("https://www.comercialrefinacion.pemex.com/portal")
            ecr = 0
            Me.WebBrowser2.Navigate("https://www.comercialrefinacion.pemex.com/portal")
            ecr2 = 0
            ListaDatosRemision = New List(Of DatosRemision)
        Catch ex As Exception
            Utilities.ErrorHandler.WriteEventLog(ex.ToString, EventLogEntryType.Error)
        End Try
    End Sub

    Private Sub bloquear_popup(ByVal ppDisp As Object, ByVal e As CancelEventArgs) Handles WebBrowser1.NewWindow
        ' Only WebBrowser1 has its new windows cancelled; WebBrowser2 has no such handler.
        e.Cancel = True ' That authoritative statement has deprived any WB of 'popup' lifestyle. 
    End Sub

    ''' <summary>
    ''' Predicate for FindAll. VB string equality treats Nothing as an empty string, so if
    ''' productoRecepcion is empty, records with no product code match.
    ''' </summary>
    Private Function FindDescargasXProduto(descarga As DatosRemision) As Boolean
        If descarga.Producto = productoRecepcion Then
            Return True
        End If
        Return False
    End Function
#End Region

#Region "Eventos de componentes"

    Private Sub DataGridView1_CellDoubleClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        ' A row index of -1 means the header was double-clicked.
        If e.RowIndex < 0 Then Exit Sub
        descargaSeleccionada = New DatosRemision
        descargaSeleccionada.Fecha = Convert.ToString(DataGridView1.Rows(e.RowIndex).Cells(0).Value)
        descargaSeleccionada.Folio = Convert.ToString(DataGridView1.Rows(e.RowIndex).Cells(1).Value)
        descargaSeleccionada.Producto = Convert.ToString(DataGridView1.Rows(e.RowIndex).Cells(2).Value)
        descargaSeleccionada.TipoRemision = Convert.ToString(DataGridView1.Rows(e.RowIndex).Cells(3).Value)
        descargaSeleccionada.Vehiculo = Convert.ToString(DataGridView1.Rows(e.RowIndex).Cells(4).Value)
        descargaSeleccionada.TAD = Convert.ToString(DataGridView1.Rows(e.RowIndex).Cells(5).Value)
        descargaSeleccionada.VolumenFacturado = Convert.ToString(DataGridView1.Rows(e.RowIndex).Cells(6).Value)
        descargaSeleccionada.Importe = Convert.ToString(DataGridView1.Rows(e.RowIndex).Cells(7).Value)
        ' Raises btnOK's click with the copied record already in descargaSeleccionada.
        btnOK.PerformClick()
    End Sub

#End Region

End Class
