' Lists invoices from InformacionFacturas dated between the two pickers and shows each file's
' location. Loading moves the start date a week back and fills the grid. The search button clears
' the grid and reruns the same query with the dates now picked. Codes are turned into text by
' NombreProducto and EstadoProducto, and grid clicks open a row's location.
Imports System.Data.Odbc
Public Class MostrarFacturas

    Private Sub MostrarFacturas_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        Dim Conectar As New OdbcConnection("Dsn=PS2;uid=ps2")
        Dim Consulta As OdbcCommand
        Dim Respuesta As OdbcDataReader = Nothing
        Dim Query = "SELECT Folio,Producto,FechaFactura,Ubicacion,Status FROM InformacionFacturas where FechaFactura BETWEEN "
        ' Runs before the query reads the picker, so a start of 10 June becomes 3 June.
        FechaInicio.Value = DateAdd("d", -7, FechaInicio.Value)
        Query += "? AND ? ORDER BY FechaFactura"
        Try
            Conectar.Open()
            Consulta = New OdbcCommand(Query, Conectar)
            ' ODBC binds "?" placeholders by position, not name, so the start date must be added
            ' before the end date.
            Consulta.Parameters.AddWithValue("FechaInicio", Format(FechaInicio.Value, "yyyy-MM-dd"))
            Consulta.Parameters.AddWithValue("FechaFinal", Format(FechaFinal.Value, "yyyy-MM-dd"))
            Respuesta = Consulta.ExecuteReader()
            While Respuesta.Read()
                ' The "#" format drops the folio's fraction and turns a zero folio into an empty
                ' string. Cell order must match the grid, since Ver_Click reads Ubicacion at index
                ' 3.
                TablaFacturas.Rows.Add(Format(Respuesta.GetDecimal(0), "#"), NombreProducto(Respuesta.GetDecimal(1)), Respuesta.GetString(2), Respuesta.GetString(3), EstadoProducto(Respuesta.GetDecimal(4)))
            End While

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        Finally
            ' Respuesta stays Nothing if Open or ExecuteReader failed, hence the check.
            If Respuesta IsNot Nothing Then Respuesta.Close()
            Conectar.Close()
        End Try
    End Sub

    Private Sub Buscar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OKButton.Click

        Dim Conectar As New OdbcConnection("Dsn=PS2;uid=ps2")
        Dim Consulta As OdbcCommand
        Dim Respuesta As OdbcDataReader = Nothing
        Dim Query = "SELECT Folio,Producto,FechaFactura,Ubicacion,Status FROM InformacionFacturas where FechaFactura BETWEEN "
        Query += "? AND ? ORDER BY FechaFactura"
        ' Clearing first keeps rows from an earlier search out of the new results.
        TablaFacturas.Rows.Clear()
        Try
            Conectar.Open()
            Consulta = New OdbcCommand(Query, Conectar)
            Consulta.Parameters.AddWithValue("FechaInicio", Format(FechaInicio.Value, "yyyy-MM-dd"))
            Consulta.Parameters.AddWithValue("FechaFinal", Format(FechaFinal.Value, "yyyy-MM-dd"))
            Respuesta = Consulta.ExecuteReader()
            While Respuesta.Read()
                TablaFacturas.Rows.Add(Format(Respuesta.GetDecimal(0), "#"), NombreProducto(Respuesta.GetDecimal(1)), Respuesta.GetString(2), Respuesta.GetString(3), EstadoProducto(Respuesta.GetDecimal(4)))
            End While

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        Finally
            If Respuesta IsNot Nothing Then Respuesta.Close()
            Conectar.Close()
        End Try

    End Sub

    ''' <summary>
    ''' The Decimal code is converted to text implicitly before comparing, and any unlisted code
    ''' falls through.
    ''' </summary>
    Function NombreProducto(ByVal Producto As String) As String

        If Producto = "32011" Then
            Return "MAGNA"
        ElseIf Producto = "32012" Then
            Return "PREMIUM"
        ElseIf Producto = "34006" Then
            Return "DIESEL"
        End If
        Return "No Determinado"
    End Function

    Function EstadoProducto(ByVal Estado As Decimal) As String

        ' Only exactly 1 reads "SI"; 0, 2 or anything else shows "NO".
        If Estado = 1 Then
            Return "SI"
        End If
        Return "NO"
    End Function

    Private Sub Ver_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TablaFacturas.CellMouseClick
        If TablaFacturas.CurrentRow Is Nothing Then Return
        WebBrowser1.Navigate(TablaFacturas.CurrentRow.Cells(3).Value)
    End Sub

    Private Sub TablaFacturas_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles TablaFacturas.CellDoubleClick
        ' RowIndex -1 is the header row, which holds no location.
        If e.RowIndex < 0 Then Return
        System.Diagnostics.Process.Start(TablaFacturas.Rows(e.RowIndex).Cells("Ubicacion").Value.ToString())
    End Sub
End Class
