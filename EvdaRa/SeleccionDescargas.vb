' Lists tank receptions that have no Folio yet, lets the user tick one or more rows (or fall back
' to the highlighted row), and passes their unique folios to CapturaDescargas for capture.
' llenar_tabla reads the rows through the ODBC DSN PS2 and rebuilds the grid. It runs on load,
' after the capture dialog closes and after a double-click update, so rows that have gained a
' Folio drop out of the list. Grid column 5 holds the unique folio, which both the capture button
' and the double-click handler read back.
Imports PS2Dialog
Imports System.Data.sqlclient
Imports System.Text
Imports Utilities
Imports System.Data.Odbc

Public Class SeleccionDescargas
    Inherits PS3SmallFormDialog

    ''' <summary>
    ''' Ends pending edits in the binding source first, so the table adapter writes current values
    ''' from the typed dataset table.
    ''' </summary>
    Private Sub RecepcionEnTanqueBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.RecepcionEnTanqueBindingSource.EndEdit()
        Me.RecepcionEnTanqueTableAdapter.Update(Me.PS2DataSet.RecepcionEnTanque)
    End Sub

    Private Sub llenar_tabla()
        Dim cn As New OdbcConnection("Dsn=PS2;uid=ps2")
        ' Only rows whose Folio is still NULL are shown, oldest arrival first.
        Dim query = "SELECT foliounico,Fechallegada,NoTanque,ClaveProducto,VolumenRecepcion FROM RecepcionEnTanque WHERE Folio IS NULL ORDER BY FechaLlegada"
        Dim da As Odbc.OdbcDataReader = Nothing
        Dim mensaje = ""
        Dim foliounico = 0
        Dim fecha = ""
        Dim tanque = ""
        Dim clave = ""
        Dim volumen = ""

        ' Clearing first makes each call replace the grid contents rather than append duplicates.
        RecepcionEnTanqueDataGridView.Rows.Clear()

        Try
            cn.Open()
            Dim cmd As New Odbc.OdbcCommand(query, cn)
            da = cmd.ExecuteReader()

            While da.Read()
                ' Column 0 is read with no null check, so it must hold a value; the nullable
                ' columns below show the text "NULL" instead.
                foliounico = da.GetDecimal(0)
                If Not da.IsDBNull(1) Then
                    fecha = da.GetDateTime(1).ToString()
                Else
                    fecha = "NULL"
                End If

                If Not da.IsDBNull(2) Then
                    tanque = da.GetString(2)
                Else
                    tanque = "NULL"
                End If

                If Not da.IsDBNull(3) Then
                    clave = da.GetDecimal(3).ToString()
                Else
                    clave = "NULL"
                End If

                If Not da.IsDBNull(4) Then
                    ' "#.##" keeps at most two decimals and drops trailing zeros, so 1500.50 shows
                    ' as "1500.5" and zero shows as an empty string.
                    volumen = Format(da.GetDecimal(4), "#.##")
                Else
                    volumen = "NULL"
                End If

                ' mensaje holds the last row fully read, so the error message identifies the row
                ' just before the failure.
                mensaje = foliounico & " " & fecha & " " & tanque & " " & clave & " " & volumen

                ' Cells are added in grid column order: an unchecked box, the four displayed
                ' values, then foliounico in column 5.
                RecepcionEnTanqueDataGridView.Rows.Add(New Object() {False, fecha, tanque, clave, volumen, foliounico})
            End While
        Catch ex As Exception
            MsgBox(ex.Message & " Tabla: " & mensaje, MsgBoxStyle.Critical)
        Finally
            cn.Close()
        End Try

    End Sub

    Private Sub SeleccionDescargas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        llenar_tabla()
    End Sub

    Private Sub CancelarButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelarButton.Click
        Me.Close()
    End Sub

    Private Sub CapturarButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CapturarButton.Click
        Dim contadorSeleccionados As Integer = 0
        Dim lista As New List(Of Integer)

        ' Ticked rows are gathered in grid order.
        For Each row As DataGridViewRow In RecepcionEnTanqueDataGridView.Rows
            If row.Cells("SelectBox").Value = True Then
                contadorSeleccionados += 1
                lista.Add(row.Cells(5).Value)
            End If
        Next

        ' If nothing is ticked, the first selected row is used instead; if no row is selected
        ' either, the button does nothing.
        If contadorSeleccionados = 0 AndAlso RecepcionEnTanqueDataGridView.SelectedRows.Count > 0 Then
            'Nadie fue seleccionado
            Dim renglon As DataGridViewRow = RecepcionEnTanqueDataGridView.SelectedRows(0)
            lista.Add(renglon.Cells(5).Value)
            contadorSeleccionados += 1
        End If

        If contadorSeleccionados > 0 Then
            Dim formsegundo As New CapturaDescargas(lista)
            ' The list is hidden while the modal capture dialog is open. It is then reloaded so
            ' captured receptions are gone before it reappears.
            Me.Visible = False
            formsegundo.ShowDialog()
            llenar_tabla()
            Me.Visible = True
        End If
    End Sub

    Private Sub RecepcionEnTanqueDataGridView_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles RecepcionEnTanqueDataGridView.CellDoubleClick
        ' Only a double-click on column 4 of a data row acts; header cells have RowIndex -1.
        If e.ColumnIndex = 4 AndAlso e.RowIndex >= 0 Then
            Dim foliounico As Integer
            Dim cn As New OdbcConnection("Dsn=PS2;uid=ps2")
            foliounico = RecepcionEnTanqueDataGridView.Rows(e.RowIndex).Cells("FolioUnicoColumn").Value
            ' Folio is set to 1 along with other fixed values, so the row no longer matches Folio
            ' IS NULL and leaves the grid on the reload below.
            Dim query As String = "UPDATE RecepcionEnTanque SET RFC = '1', ClaveCliente = '1', TAD = '1', TipoDocumento = '1', FechaDocumento = '" & Format(DateTime.Now(), "yyyyMMdd HH:mm:ss") & "', Folio = 1, VolumenPemex = 1, ClaveVehiculo = '1', TotalDocumentos = 1 WHERE FolioUnico =" & foliounico.ToString()
            Try
                cn.Open()
                Dim cmd As New Odbc.OdbcCommand(query, cn)
                cmd.ExecuteReader()
                llenar_tabla()
            Catch ex As Exception
                ' The full query text goes to the event log, while the user sees only the
                ' exception message.
                Utilities.ErrorHandler.WriteEventLog("fallo este query " & query, EventLogEntryType.Error)
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            Finally
                cn.Close()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Left empty; checkbox state is read later from the cell values by CapturarButton_Click.
    ''' </summary>
    Private Sub RecepcionEnTanqueDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles RecepcionEnTanqueDataGridView.CellContentClick

    End Sub
End Class
