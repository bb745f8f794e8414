' Shows send-log rows for a chosen date range and lets the user regenerate, resend or mail the
' files for that range through a ControlVolumetricoFactory. The date pickers feed GetIniDate and
' GetFinalDate, which bound both the grid query and the per-day loops. Long work runs on
' background threads. SetEnabled disables the controls first and re-enables them when the work
' ends or when the controller raises Sent, and ChangeResultSet then reloads the grid. Both helpers
' marshal themselves to the UI thread, and the Fill flag keeps queries from running before the
' form has loaded.
Imports Controllers
Imports Utilities
Imports PS2Dialog

Public Class FormBitacora

    Private Delegate Sub ChangeResultSetDelegate()
    Private Delegate Sub SetEnabledDelegate(ByVal state As Boolean)
    Dim bThread As Threading.Thread
    Private WithEvents cvController As ControlVolumetricoFactory

    ''' <summary>
    ''' Stays False until Load finishes, so that picker and combo events raised during setup do not
    ''' query the database.
    ''' </summary>
    Private Fill As Boolean

    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Fill = False
        ' The start date can be picked at most one minute past the moment the form was built.
        FechaInicialPicker.MaxDate = Now.AddMinutes(1)
        RegenerarButton.Enabled = False
        ReenviarButton.Enabled = False
    End Sub

    ''' <summary>
    ''' With no controller, the parameterless constructor leaves the regenerate and resend buttons
    ''' disabled. This overload turns them on because those actions call into cvController.
    ''' </summary>
    Public Sub New(ByVal cv As ControlVolumetricoFactory)
        Me.New()
        cvController = cv
        RegenerarButton.Enabled = True
        ReenviarButton.Enabled = True
    End Sub

    ''' <summary>
    ''' EndEdit commits the row being edited before Update, so that edit is written back together
    ''' with the rest of the table's changes.
    ''' </summary>
    Private Sub VolBitacoraEnvioBindingNavigatorSaveItem_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.VolBitacoraEnvioBindingSource.EndEdit()
        Me.VolBitacoraEnvioTableAdapter.Update(Me.PS2DataSet.VolBitacoraEnvio)

    End Sub

    Private Sub FormBitacora_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim myRegistry As New Utilities.Registry("Software\VB and VBA Program Settings\PS2\Ini")
        Try
            ' If the value is non-empty, both buttons are hidden. If the entry is missing, the
            ' exception is only logged as a warning and the buttons stay visible.
            If myRegistry.GetKeyValue("TanquesRed").ToString() <> "" Then
                RegenerarButton.Visible = False
                ReenviarButton.Visible = False
            End If
        Catch ex As Exception
            ErrorHandler.WriteEventLog("No existe la entrada TanquesRed en el registro: " + ex.ToString, EventLogEntryType.Warning)
        End Try

        HoraIncialCombo.Text = "00:00:00"
        ' Fill is set before the date is assigned, so the ValueChanged raised by that assignment
        ' can run the first query.
        Fill = True
        FechaInicialPicker.Value = Now

    End Sub

    Private Sub FechaDateTimePicker_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FechaInicialPicker.ValueChanged, FechaFinalPicker.ValueChanged
        ChangeResultSet()
    End Sub

    Private Sub TimeComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HoraIncialCombo.SelectedIndexChanged, HoraFinalCombo.SelectedIndexChanged
        ChangeResultSet()
    End Sub

    ''' <summary>
    ''' Pickers and combos call this on the UI thread, while worker threads and the Sent handler may
    ''' call it from elsewhere. In those cases it re-enters itself through Invoke.
    ''' </summary>
    Private Sub ChangeResultSet()
        If VolBitacoraEnvioDataGridView.InvokeRequired Then
            Dim d As New ChangeResultSetDelegate(AddressOf ChangeResultSet)
            Me.Invoke(d)
        Else
            If Not Fill Then
                Exit Sub
            End If

            Dim fechaInicial As DateTime = GetIniDate()
            Dim fechaFinal As DateTime = GetFinalDate()

            ' Rows loaded by the date query are not checked against the dataset's constraints
            ' during the fill.
            Me.PS2DataSet.EnforceConstraints = False
            ' The upper bound is 23:59:59 of the final day plus one second, which is midnight of
            ' the next day. This covers the whole last second of the final day.
            Me.VolBitacoraEnvioTableAdapter.FillByFecha(Me.PS2DataSet.VolBitacoraEnvio, fechaInicial, fechaFinal.AddSeconds(1))
        End If
    End Sub

    Private Sub SetEnabled(ByVal state As Boolean)
        If RegenerarButton.InvokeRequired Then
            Dim d As New SetEnabledDelegate(AddressOf SetEnabled)
            Me.Invoke(d, New Object() {state})
        Else
            Me.FechaInicialPicker.Enabled = state
            Me.FechaFinalPicker.Enabled = state
            Me.HoraIncialCombo.Enabled = state
            Me.HoraFinalCombo.Enabled = state
            Me.RegenerarButton.Enabled = state
            Me.ReenviarButton.Enabled = state
            Me.btnArchivoMensual.Enabled = state
            Me.EnviarPDFButton.Enabled = state
            ' The progress bar is shown exactly while the other controls are disabled.
            Me.ProgressBar1.Visible = Not state
        End If
    End Sub

    Private Sub RegenerarButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RegenerarButton.Click
        SetEnabled(False)

        'Lanza thread para regeneracion de archivos
        Dim th As New System.Threading.Thread(AddressOf RegeneracionArchivos)
        th.IsBackground = True
        th.Start()

    End Sub


    Public Sub RegeneracionArchivos()
        Dim fechaInicial As DateTime = GetIniDate()
        Dim fechaFinal = GetFinalDate()

        ' Each pass handles one day. The start is 00:01:00 of the first day and the end is
        ' 23:59:59 of the last day, so a range of days 1 to 3 runs three times. A start after the
        ' end runs zero times.
        Do Until fechaInicial.CompareTo(fechaFinal) > 0
            Dim dt As DataTable = Nothing
            ' The day's log rows (00:00:00 to 23:59:59) are deleted before the files are generated
            ' again, and the query result is ignored. If GenerateFiles then fails, the deleted rows
            ' stay gone.
            If cDAL.EjecutaQuery("delete volbitacoraenvio where fecha between '" + cDAL.conviertefecha(fechaInicial.Date) + "' and '" + cDAL.conviertefecha(fechaInicial.Date.AddDays(1).AddSeconds(-1)) + "'", dt) Then

            End If
            Try
                cvController.GenerateFiles(fechaInicial)
            Catch ex As Exception
                MessageBox.Show("Error regenerando con el mensaje " + ex.ToString)
            End Try

            ' An exception from GenerateFiles is shown and the loop moves on to the next day
            ' instead of stopping.
            fechaInicial = fechaInicial.AddDays(1)
        Loop

        SetEnabled(True)

        ChangeResultSet()

    End Sub

    Private Function GetIniDate() As DateTime
        ' Formatting to a short date and parsing it back drops the time of day the picker holds.
        Dim dat = Date.Parse(FechaInicialPicker.Value.ToShortDateString)
        ' Any time picked on a day yields 00:01:00 of that day.
        Return New DateTime(dat.Year, dat.Month, dat.Day, 0, 1, 0)
    End Function

    Private Function GetFinalDate() As DateTime
        Dim dat = Date.Parse(FechaFinalPicker.Value.ToShortDateString)
        Return New DateTime(dat.Year, dat.Month, dat.Day, 23, 59, 59)
    End Function

    Private Sub ReenviarButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReenviarButton.Click
        Dim fechaInicial As DateTime = GetIniDate()
        Dim fechaFinal As DateTime = GetFinalDate()

        ' This loop runs on the UI thread. DoEvents lets the form repaint between days.
        Me.Cursor = Cursors.WaitCursor

        Do Until fechaInicial.CompareTo(fechaFinal) > 0

            cvController.SendFiles(fechaInicial)
            Application.DoEvents()

            fechaInicial = fechaInicial.AddDays(1)
        Loop
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' The controller raises this event when sending ends, which also re-enables the controls after
    ''' the background send started by Button1.
    ''' </summary>
    Private Sub cvController_Sent() Handles cvController.Sent
        SetEnabled(True)
        ChangeResultSet()

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        bThread = New Threading.Thread(AddressOf cvController.SendAllFiles)
        bThread.IsBackground = True
        bThread.Start()
    End Sub

    Private Sub EnviarPDFButton_Click(sender As System.Object, e As System.EventArgs) Handles EnviarPDFButton.Click
        If VolBitacoraEnvioDataGridView.RowCount > 0 Then
            ' Every grid row is processed. A row whose name is too short, or not numeric at the
            ' expected offsets, throws; it is logged and skipped.
            For Each fila As DataGridViewRow In VolBitacoraEnvioDataGridView.Rows
                Try
                    Dim archivo As String = fila.Cells(2).Value.ToString.Replace(".ZIP", ".XML")
                    Dim dia, mes, ano As String
                    ' The year, month and day are read from fixed character offsets (38, 42 and
                    ' 44) of the file name. The date is set to the day's last second, 23:59:59.
                    ano = archivo.Substring(38, 4)
                    mes = archivo.Substring(42, 2)
                    dia = archivo.Substring(44, 2)
                    Dim fecha As New DateTime(CInt(ano), CInt(mes), CInt(dia), 23, 59, 59)
                    ControlVolumetricoFactory.SendPDF(archivo, fecha)
                Catch ex As Exception
                    ErrorHandler.WriteEventLog("No se pudo enviar correo con XML (SendPDFFromBitacora): " + ex.Message, EventLogEntryType.Information)
                End Try
            Next
        End If

    End Sub

    Private Sub btnArchivoMensual_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnArchivoMensual.Click
        SetEnabled(False)

        'Lanza thread para regeneracion de archivos
        Dim th As New System.Threading.Thread(AddressOf GenerarArchivoMensual)
        th.IsBackground = True
        th.Start()
    End Sub

    Public Sub GenerarArchivoMensual()
        ' This runs on a worker thread: the cursor and the pickers are touched on the UI thread.
        Dim fechaInicial, fechaFinal As DateTime
        Me.Invoke(Sub()
                      Me.Cursor = Cursors.WaitCursor
                      fechaInicial = GetIniDate()
                      fechaFinal = GetFinalDate()
                  End Sub)
        ' The Finally block restores the cursor and re-enables the controls whether or not the
        ' monthly generation fails.
        Try
            cvController.GenerarXMLMensual(fechaInicial, fechaFinal)
        Catch ex As Exception
            ErrorHandler.WriteEventLog("GenerarArchivoMensual: " & ex.ToString(), EventLogEntryType.Error)
        Finally
            Me.Invoke(Sub() Me.Cursor = Cursors.Default)
            SetEnabled(True)
        End Try
    End Sub

End Class
