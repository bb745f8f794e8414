''' <summary>
''' Validates one document entry typed into the form, one field at a time in a fixed order, and
''' shows a warning for the first field that fails. Only when every check passes does it copy the
''' fields into the public datos object and close the form.
''' </summary>
Public Class DescargasDobles
    Public datos As Parametros_BD

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim documento As Parametros_BD = datos
        With documento
            ' Val reads only the leading number, so "12abc" passes as 12 and text with no leading
            ' digits gives 0 and is rejected.
            If Val(FolioTextBox.Text) <= 0 Then
                MsgBox("Introduzca un folio de factura válido.", MsgBoxStyle.Exclamation)
            ElseIf ComboBox1.SelectedIndex < 0 Then
                MsgBox("Seleccione un tipo de documento.", MsgBoxStyle.Exclamation)
            ElseIf Val(VolumenPemexTextBox.Text) <= 0 Then
                MsgBox("Introduzca un volumen documentado válido.", MsgBoxStyle.Exclamation)
            ElseIf ClaveVehiculoTextBox.Text.Length = 0 Then
                MsgBox("Introduzca un vehiculo.", MsgBoxStyle.Exclamation)
            ElseIf TADTextBox.Text.Length <= 0 Then
                MsgBox("Introduzca una Terminal de Almacenamiento y Distribución de embarque (TAD) válido.", MsgBoxStyle.Exclamation)
            ElseIf Val(ImporteTextBox.Text) <= 0 Then
                MsgBox("Introduzca un Importe.", MsgBoxStyle.Exclamation)
            Else
                .Folio = Me.FolioTextBox.Text
                .VolumenPemex = Me.VolumenPemexTextBox.Text
                .claveVehiculo = ClaveVehiculoTextBox.Text
                .TAD = TADTextBox.Text
                .FechaDocumento = Me.FechaDocumentoDateTimePicker.Value
                .Importe = ImporteTextBox.Text
                ' Index 0 maps to "CP"; any other selected index maps to "RP".
                If (ComboBox1.SelectedIndex = 0) Then
                    .TipoDocumento = "CP"
                Else
                    .TipoDocumento = "RP"
                End If
                ' Writing back keeps the values in datos even if Parametros_BD is a structure and
                ' documento is a copy.
                datos = documento

                Me.Hide()
                Me.Close()
            End If
        End With
    End Sub

End Class
