''' <summary>
''' Lets the user edit the Tanques table through a binding navigator and save the changes. On load,
''' the product rows from FillByCombustibles are copied into a dictionary keyed by Clave, which
''' feeds the product combo box. The Tanques table is filled after that. Saving commits pending
''' edits, updates the table through its adapter and sets the GenerarTQS registry value to "1". OK
''' and Cancel close the form with the matching dialog result, and the picture box closes it
''' directly.
''' </summary>
Public Class FormTanques

#Region "Botones"

    Private Sub OK1_Button_Click(ByVal sender As System.Object, _
                                 ByVal e As System.EventArgs) _
                                 Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel1_Button_Click(ByVal sender As System.Object, _
                                     ByVal e As System.EventArgs) _
                                     Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

#End Region

#Region "Boton para guardar"

    Private Sub TanquesBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TanquesBindingNavigatorSaveItem.Click
        Try
            ' Validate and EndEdit commit the focused control's value and the current row, so
            ' Update sees the last typed change.
            Me.Validate()
            Me.TanquesBindingSource.EndEdit()
            Me.TanquesTableAdapter.Update(Me.PS2DataSet.Tanques)

            ' The registry value is written only after Update returns. If Update throws, the catch
            ' shows the message and the value is left as it was.
            Dim dtwReg As New Utilities.Registry("Software\VB and VBA Program Settings\PS2\Ini")
            dtwReg.SetKeyValue("GenerarTQS", "1")

            MsgBox("Los cambios fueron guardados con éxito", MsgBoxStyle.Information)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

#End Region

#Region "Carga la forma"

    Private Sub Tanques_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim dicProductos As New Dictionary(Of Int16, String)

            Me.ProductosTableAdapter.FillByCombustibles(Me.PS2DataSet.Productos)

            Dim dtrProductos As PS2DataSet.ProductosRow
            For Each dtrProductos In Me.PS2DataSet.Productos.Rows
                ' A duplicate Clave makes Add throw, and the catch then skips both the combo
                ' binding and the Tanques fill.
                dicProductos.Add(dtrProductos.Clave, dtrProductos.Nombre)
            Next


            Me.ProductoComboBox.DataSource = New BindingSource(dicProductos, Nothing)
            ' Value and Key are the KeyValuePair properties, so the combo shows Nombre and stores
            ' Clave.
            Me.ProductoComboBox.DisplayMember = "Value"
            Me.ProductoComboBox.ValueMember = "Key"

            Me.TanquesTableAdapter.Fill(Me.PS2DataSet.Tanques)
        Catch ex As Exception
            Utilities.ErrorHandler.AlertEventLog(ex.ToString, MsgBoxStyle.Critical, EventLogEntryType.Error)
        End Try
    End Sub

#End Region

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The navigator's Add button shows the row it added. Mono's BindingSource.AddNew leaves the
    ''' position on the row shown before, where .NET moves it to the new row.
    ''' </summary>
    Private Sub TanquesBindingSource_ListChanged(sender As Object, e As System.ComponentModel.ListChangedEventArgs) Handles TanquesBindingSource.ListChanged
        ' The IsNew check limits the move to uncommitted rows like AddNew's, so other ItemAdded
        ' events leave the position alone.
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded AndAlso CType(TanquesBindingSource(e.NewIndex), DataRowView).IsNew Then TanquesBindingSource.Position = e.NewIndex
    End Sub
End Class
