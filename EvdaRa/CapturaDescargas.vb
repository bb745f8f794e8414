' Form for entering the invoice or shipping document that goes with one or more tank receptions
' (folios). It loads their rows into a grid, checks the entered data against the received total,
' and writes the same document fields onto every listed folio. On load it fills the terminal list,
' brings back the last terminal chosen from the registry and reads the reception rows. Totals are
' recalculated from the grid. On OK it validates the input, then calls Update_datos once for the
' main document and again for each extra document captured in DescargasDobles.
Imports System.Data.Odbc
Imports Utilities.Util
Imports Utilities


Public Class CapturaDescargas

    ''' <summary>
    ''' Folio ids whose rows are shown and updated. An id of 0 or less is skipped both when loading
    ''' and in Update_datos.
    ''' </summary>
    Private folios As List(Of Integer)
    Private reg As Registry
    ''' <summary>
    ''' Product key of the last row read on load. It is passed to the document picker as the product
    ''' to filter by.
    ''' </summary>
    Dim productoDescarga As String

    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        folios = New List(Of Integer)
        ' A lone 0 is skipped by the load loop and by Update_datos, so this form starts with an
        ' empty grid and saves nothing to any row.
        folios.Add(0)
    End Sub

    Public Sub New(ByVal folios As List(Of Integer))

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        Me.folios = folios

    End Sub

    Private Sub CapturaDescargas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim combo As New List(Of String)
        combo.Add("617")
        combo.Add("619")
        combo.Add("624")
        combo.Add("652")
        combo.Add("654")
        combo.Add("655")
        combo.Add("656")
        combo.Add("658")
        combo.Add("659")
        combo.Add("660")
        combo.Add("661")
        combo.Add("667")
        combo.Add("693")
        combo.Add("602")
        combo.Add("603")
        combo.Add("604")
        combo.Add("605")
        combo.Add("606")
        combo.Add("607")
        combo.Add("608")
        combo.Add("609")
        combo.Add("611")
        combo.Add("612")
        combo.Add("613")
        combo.Add("614")
        combo.Add("615")
        combo.Add("620")
        combo.Add("621")
        combo.Add("622")
        combo.Add("623")
        combo.Add("625")
        combo.Add("657")
        combo.Add("664")
        combo.Add("665")
        combo.Add("666")
        combo.Add("669")
        combo.Add("695")
        combo.Add("696")
        combo.Add("697")
        combo.Add("699")
        combo.Add("627")
        combo.Add("628")
        combo.Add("629")
        combo.Add("630")
        combo.Add("631")
        combo.Add("632")
        combo.Add("633")
        combo.Add("636")
        combo.Add("637")
        combo.Add("638")
        combo.Add("639")
        combo.Add("640")
        combo.Add("641")
        combo.Add("644")
        combo.Add("645")
        combo.Add("646")
        combo.Add("647")
        combo.Add("648")
        combo.Add("649")
        combo.Add("650")
        combo.Add("663")
        combo.Add("668")
        combo.Add("672")
        combo.Add("673")
        combo.Add("674")
        combo.Add("675")
        combo.Add("676")
        combo.Add("677")
        combo.Add("678")
        combo.Add("681")
        combo.Add("682")
        combo.Add("683")
        combo.Add("684")
        combo.Add("685")
        combo.Add("688")
        combo.Add("689")
        combo.Add("690")
        combo.Add("698")
        combo.Add("713")
        ' All codes have three digits, so the string sort matches numeric order.
        combo.Sort()
        Me.cBoxTAD.DataSource = combo
        reg = New Registry("Software\VB and VBA Program Settings\PS2\Ini")
        ' A missing key is created empty. Otherwise a non-empty stored value reselects the
        ' terminal saved by the last OK.
        If reg.GetKeyValue("TADSeleccionado") Is Nothing Then
            reg.SetKeyValue("TADSeleccionado", "")
        Else
            If reg.GetKeyValue("TADSeleccionado") <> "" Then
                cBoxTAD.SelectedItem = reg.GetKeyValue("TADSeleccionado")
            End If
        End If
        Dim Conn As OdbcConnection
        Dim Cmd As OdbcCommand
        Dim Sql As String
        Dim read As OdbcDataReader = Nothing

        FechaDocumentoDateTimePicker.Value = DateTime.Now()

        Conn = New OdbcConnection("Dsn=PS2;uid=ps2")
        Conn.Open()

        For Each folio As Integer In folios

            ' Runs one query per folio, and each result row becomes one grid row in column order.
            Sql = "SELECT NoTanque, ClaveProducto, VolumenInicial, VolumenFinal, Temperatura, VolumenRecepcion FROM RecepcionEnTanque WHERE foliounico = " & folio.ToString()

            If (folio > 0) Then

                Cmd = New OdbcCommand(Sql, Conn)
                read = Cmd.ExecuteReader()
                While read.Read
                    DataGridView1.Rows.Add(read.GetString(0), read.GetString(1), read.GetDecimal(2), read.GetDecimal(3), read.GetDecimal(4), read.GetDecimal(5))

                    productoDescarga = read.GetString(1)

                End While
            End If
        Next
        Conn.Close()
        ' Called by hand so the count and volume totals reflect the rows just loaded. The handler
        ' never reads its event args, so Nothing is accepted.
        DataGridView1_RowsAdded(DataGridView1, Nothing) ' Mono raises RowsAdded before the new row's values are set


    End Sub

    Public Overrides Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Dim datos As New Parametros_BD

        Dim resultado As Object = 0

        Try
            ' Val reads only a leading number, so blank or non-numeric text gives 0 and is
            ' rejected.
            If Val(FolioTextBox.Text) <= 0 Then
                MsgBox("Introduzca un folio de factura válido.", MsgBoxStyle.Exclamation)
                Exit Sub
            End If
            If ComboBox1.SelectedIndex < 0 Then
                MsgBox("Seleccione un tipo de documento.", MsgBoxStyle.Exclamation)
                Exit Sub
            End If
            If Val(VolumenPemexTextBox.Text) <= 0 Then
                MsgBox("Introduzca un volumen documentado válido.", MsgBoxStyle.Exclamation)
                Exit Sub
            End If
            If ClaveVehiculoTextBox.Text.Length = 0 Then
                MsgBox("Introduzca un vehiculo.", MsgBoxStyle.Exclamation)
                Exit Sub
            End If
            If Val(TotalDocumentosTextBox.Text) <= 0 Then
                MsgBox("Introduzca un total de documentos válido.", MsgBoxStyle.Exclamation)
                Exit Sub
            End If
            If Val(ImporteTextBox.Text) <= 0 Then
                MsgBox("Introduzca un Importe.", MsgBoxStyle.Exclamation)
                Exit Sub
            End If

            datos.Folio = FolioTextBox.Text
            datos.VolumenPemex = VolumenPemexTextBox.Text


            ' This local reg shadows the field of the same name. It is used for both the tolerance
            ' and saving the terminal.
            Dim reg As New Registry("Software\VB and VBA Program Settings\PS2\Ini")
            Dim valor As Object = reg.GetKeyValue("MaximaDiferenciaDescarga")
            Dim diferenciaMaxima As String

            ' Tolerance defaults to 500 when the value is missing or empty.
            If valor Is Nothing Then
                diferenciaMaxima = 500
            Else
                diferenciaMaxima = valor.ToString
                If diferenciaMaxima = "" Then diferenciaMaxima = "500"
            End If


            Dim con As New OdbcConnection("Dsn=ps2;uid=ps2")

            ' Counts existing receptions already carrying this document folio, so the user can
            ' confirm a duplicate.
            Dim comm As New OdbcCommand("SELECT count(*) FROM RecepcionEnTanque WHERE Folio = ?", con)
            comm.Parameters.AddWithValue("@Folio", FolioTextBox.Text)

            Try

                con.Open()

                Dim resp As Integer = comm.ExecuteScalar()

                If resp > 0 Then

                    If (MsgBox("El Folio " & FolioTextBox.Text & " ya se encuentra capturado, ¿Aun asi desea capturarlo?", MsgBoxStyle.YesNo) = MsgBoxResult.No) Then Exit Sub

                End If

            Catch ex As Exception

            Finally
                con.Close()
            End Try

            ' The value "9999" turns the difference check off.
            If diferenciaMaxima <> "9999" Then

                ' Compares the documented volume with the summed reception volume. For example,
                ' 20000 documented and 19400 received gives a difference of 600, which is over
                ' 500, so the user is asked and, if they continue, a notice is mailed.
                If Math.Abs(CType(datos.VolumenPemex, Double) - Val(VolumenRecepcionTextBox.Text)) > Val(diferenciaMaxima) Then

                    If (MsgBox(" Existe una diferencia mayor a " & diferenciaMaxima & " Entre la descarga y la Captura " & vbNewLine & "Esto puede ser un error , Desea Continuar? ", MsgBoxStyle.YesNo) = MsgBoxResult.No) Then Exit Sub

                    SendMail(" Se capturo la pipa folio = " & datos.Folio & " con una diferencia mayor a " & diferenciaMaxima & " Recepcion = " & VolumenRecepcionTextBox.Text & ", Capturado = " & datos.VolumenPemex)

                End If

            End If


            datos.claveVehiculo = ClaveVehiculoTextBox.Text
            datos.TotalDocumentos = TotalDocumentosTextBox.Text
            datos.TAD = cBoxTAD.SelectedValue

            ' Saves the terminal so the next load reselects it.
            reg.SetKeyValue("TADSeleccionado", cBoxTAD.SelectedItem)

            datos.FechaDocumento = FechaDocumentoDateTimePicker.Value
            datos.Importe = ImporteTextBox.Text

            ' Index 0 is stored as "CP" and any other index as "RP". The picker sets index 1 for a
            ' product remission.
            If ComboBox1.SelectedIndex = 0 Then
                datos.TipoDocumento = "CP"
            Else
                datos.TipoDocumento = "RP"
            End If


            resultado = Update_datos(datos)
            ' Update_datos returns 0 after showing its own error. The form then stays open.
            If resultado = 0 Then Exit Sub

            If Val(TotalDocumentosTextBox.Text) > 1 Then

                ' For N documents, the dialog runs N−1 more times. Each pass edits datos and
                ' writes it to the same folio rows again, so those rows keep the last values
                ' written.
                For i As Integer = 1 To (Val(TotalDocumentosTextBox.Text) - 1)


                    DescargasDobles.datos = datos
                    DescargasDobles.ShowDialog(Me)
                    datos = DescargasDobles.datos
                    resultado = Update_datos(datos)
                    If resultado = 0 Then Exit Sub

                Next
            End If

            Me.Close()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try


    End Sub

    ''' <summary>
    ''' Writes the document fields in r onto every folio row with an id above 0. It first fills
    ''' r.ClaveCliente from the registry and r.RFC from the Estacion table. Returns 1 on success. On
    ''' an error it shows the message and returns 0.
    ''' </summary>
    Public Function Update_datos(ByVal r As Parametros_BD) As Integer
        Dim Conn As OdbcConnection = New OdbcConnection("Dsn=PS2;uid=ps2")
        Dim Cmd As OdbcCommand
        Dim Sql As String
        Dim read As OdbcDataReader = Nothing
        Dim f As OdbcCommand
        Dim sGet As Object = "SELECT RFC From Estacion"

        Dim regIni As Microsoft.Win32.RegistryKey
        ' The key is opened with write access, but it is only read here.
        regIni = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\VB and VBA Program Settings\PS2\Ini", True)

        ' Convert.ToString turns a missing value into an empty string.
        r.ClaveCliente = Convert.ToString(regIni.GetValue("clavepemex"))

        Try
            Conn.Open()

            f = New OdbcCommand(sGet, Conn)
            read = f.ExecuteReader()

            ' If Estacion has several rows, the last RFC read wins.
            While read.Read
                r.RFC = read.GetString(0)
            End While

            For Each folio As Integer In folios

                If (folio > 0) Then

                    ' The RFC reader is still open on the first connection. A fresh connection
                    ' gives each UPDATE a connection with no open reader.
                    Conn.Close()
                    Conn = New OdbcConnection("Dsn=PS2;uid=ps2")
                    Conn.Open()
                    Sql = "Update RecepcionEnTanque SET RFC = ?, ClaveCliente = ?, TAD = ?, TipoDocumento = ?, FechaDocumento = ?, Folio = ?, VolumenPemex = ?, claveVehiculo = ?, TotalDocumentos = ?, Importe = ? WHERE foliounico =" & folio.ToString()
                    Cmd = New OdbcCommand(Sql, Conn)
                    ' ODBC binds the ? markers by position. These parameters must stay in the same
                    ' order as the SET list, and their names are not used.
                    Cmd.Parameters.AddWithValue("@RFC", r.RFC.ToString)
                    Cmd.Parameters.AddWithValue("@ClaveCliente", r.ClaveCliente.ToString)
                    Cmd.Parameters.AddWithValue("@TAD", r.TAD.ToString)
                    Cmd.Parameters.AddWithValue("@TipoDocumento", r.TipoDocumento.ToString)
                    ' The date comes from the picker, not from r.FechaDocumento. It is sent as
                    ' text in yyyyMMdd HH:mm:ss form.
                    Cmd.Parameters.AddWithValue("@FechaDocumento", Format(FechaDocumentoDateTimePicker.Value, "yyyyMMdd HH:mm:ss"))
                    Cmd.Parameters.AddWithValue("@Folio", r.Folio.ToString)
                    Cmd.Parameters.AddWithValue("@VolumenPemex", r.VolumenPemex.ToString)
                    Cmd.Parameters.AddWithValue("@claveVehiculo", r.claveVehiculo.ToString)
                    Cmd.Parameters.AddWithValue("@TotalDocumentos", r.TotalDocumentos.ToString)
                    Cmd.Parameters.AddWithValue("@Importe", r.Importe.ToString)
                    Cmd.ExecuteReader()
                    Conn.Close()

                End If

            Next

            Return 1
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            Return 0
        Finally
            Conn.Close()
        End Try
    End Function

    ''' <summary>
    ''' Recomputes the row count and the total reception volume from the whole grid each time. For
    ''' example, rows of 10000.5 and 9500 give 19500.5. When EnableControls allows adding rows, the
    ''' blank new row is included in the count.
    ''' </summary>
    Private Sub DataGridView1_RowsAdded(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewRowsAddedEventArgs) Handles DataGridView1.RowsAdded
        TotalRecepcionesTextBox.Text = DataGridView1.Rows.Count

        Dim volRecepcion As Double = 0
        For Each row As DataGridViewRow In DataGridView1.Rows
            volRecepcion += row.Cells("VolumenRecepcion").Value
        Next

        VolumenRecepcionTextBox.Text = volRecepcion

    End Sub

    ''' <summary>
    ''' Unlocks the grid and the two total boxes so receptions can be entered or corrected by hand.
    ''' </summary>
    Public Sub EnableControls()

        DataGridView1.ReadOnly = False
        TotalRecepcionesTextBox.ReadOnly = False
        VolumenRecepcionTextBox.ReadOnly = False
        DataGridView1.AllowUserToAddRows = True
        DataGridView1.AllowUserToDeleteRows = True

    End Sub

    ''' <summary>
    ''' Opens the document picker for the loaded product. If the user confirms, it copies the chosen
    ''' document into the form fields.
    ''' </summary>
    Private Sub Documentos_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Documentos_Button.Click

        Dim MostrarDocumentos As New MostrarPPEMEX()

        MostrarDocumentos.productoRecepcion = productoDescarga

        Dim result As DialogResult = MostrarDocumentos.ShowDialog()

        If result = DialogResult.OK Then

            'Aqui poner los datos en los controles respectivamente

            FechaDocumentoDateTimePicker.Value = DateTime.Parse(MostrarDocumentos.descargaSeleccionada.Fecha)

            If MostrarDocumentos.descargaSeleccionada.TipoRemision = "REMISION DE PRODUCTO" Then
                ComboBox1.SelectedIndex = 1
            Else
                ComboBox1.SelectedIndex = 0
            End If

            ClaveVehiculoTextBox.Text = MostrarDocumentos.descargaSeleccionada.Vehiculo
            cBoxTAD.SelectedItem = MostrarDocumentos.descargaSeleccionada.TAD
            FolioTextBox.Text = MostrarDocumentos.descargaSeleccionada.Folio
            VolumenPemexTextBox.Text = MostrarDocumentos.descargaSeleccionada.VolumenFacturado
            ' Strips the currency sign and thousands separators so Val can read the amount;
            ' "$1,234.50" becomes "1234.50".
            ImporteTextBox.Text = MostrarDocumentos.descargaSeleccionada.Importe.Replace("$", "").Replace(",", "")
            ' A picked document counts as a single document, so OK makes no extra DescargasDobles
            ' passes unless the user changes this value.
            TotalDocumentosTextBox.Text = "1"


        End If

    End Sub

End Class
