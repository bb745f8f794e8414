' Queries a tank gauge over a serial port. Each public query builds a command of SOH plus a
' function code (10 inventory, 15 delivery, 16 clear) and SendCommand writes it. WaitForResponse
' then blocks until Serial_DataReceived has seen ETX or about ten seconds pass, and the method
' cuts fixed-width fields off the front of response. response and bufferIsReady are shared between
' the calling thread and the port's event thread, and each query resets them before sending and
' after parsing, so two queries running at once would share one buffer. DeliveryReport() needs the
' tank list held in lTanques and loads it through InventoryReport() on first use. Volumes are read
' with Val, and temperatures pass through ConvertFtoC, which converts to Celsius only when a
' registry setting is set.
Imports System.IO.Ports
Imports System.Threading
Imports Classes
Imports Utilities

''' <summary>
''' clase para manejar el protocolo Incon para eructar los datos que manden Incon's, 
''' </summary>
Public Class Incon
    Implements IProtocol

#Region "variables"
    ''' <summary>
    ''' Port given to the constructor and opened lazily by SendCommand; its DataReceived event fills
    ''' response, and SyncLock on this object serializes the handler with the buffer reset in
    ''' SendCommand.
    ''' </summary>
    WithEvents Serial As SerialPort

    ''' <summary>
    ''' SOH starts every command; a reply counts as complete once ETX appears in it anywhere past
    ''' the first character.
    ''' </summary>
    Const SOH As Char = Chr(1)
    Const ETX As Char = Chr(3)
    ''' <summary>
    ''' Raw reply text accumulated by Serial_DataReceived; parsers cut fields off its front with
    ''' Substring, so it is consumed as it is read.
    ''' </summary>
    Dim response As String
    ''' <summary>
    ''' Set only by Serial_DataReceived once ETX has arrived, and cleared before and after every
    ''' command so the next one starts from an empty buffer.
    ''' </summary>
    Dim bufferIsReady As Boolean
    Dim _isAlive As Boolean

    Dim currentCommand As String 'Este sirve para desplegar el diagnóstico del último comando.
    ''' <summary>
    ''' Tanks from the last all-tanks InventoryReport; DeliveryReport() asks for one delivery per
    ''' entry and fills this itself only while it is still Nothing.
    ''' </summary>
    Dim lTanques As List(Of Tanque)

#End Region

#Region "Constructores"

    '///constructor///

    Public Sub New(ByVal serial As SerialPort)
        Try
            ' The port is only stored here, not opened; the first SendCommand opens it.
            Me.Serial = serial
            bufferIsReady = False
            response = ""


        Catch ex As Exception
            ErrorHandler.AlertEventLog(ex.Message, MsgBoxStyle.Critical, EventLogEntryType.Error)
        End Try


    End Sub

#End Region

#Region "Funciones Públicas"
    ''' <summary>
    ''' Returns False when the gauge does not answer (as after a failed write) or an exception
    ''' reaches the Catch.
    ''' </summary>
    Public Function ClearDeliveryReports() As Boolean Implements IProtocol.ClearDeliveryReports
        Try
            ' Function code 16 followed by 0; the result only says whether a reply ending in ETX
            ' came back before WaitForResponse gave up, and its content is not checked.
            Dim cmd As String = SOH & "16" & "0"
            SendCommand(cmd)
            currentCommand = cmd
            WaitForResponse()

        Catch ex As Exception
            ErrorHandler.WriteEventLog(ex.ToString, EventLogEntryType.Error)
            response = ""
            bufferIsReady = False
            Return False
        End Try
        ' The flag is copied before the reset below, which empties the shared state for the next
        ' command.
        Dim respondio As Boolean = bufferIsReady
        response = ""
        bufferIsReady = False
        Return respondio
    End Function
    ''' <summary>
    ''' The tank number is not used: this overload sends the same command as the one without
    ''' arguments.
    ''' </summary>
    Public Function ClearDeliveryReports(ByVal numeroTanque As String) As Boolean Implements IProtocol.ClearDeliveryReports
        Return ClearDeliveryReports()
    End Function

    ''' <summary>
    ''' SendCommand reopens the port on the next query, so the object can still be used after Close.
    ''' </summary>
    Public Sub Close() Implements IProtocol.Close
        Try
            Serial.Close()
        Catch ex As Exception
            ErrorHandler.WriteEventLog(ex.ToString, EventLogEntryType.Error)
        End Try
    End Sub

    Public Function DeliveryReport() As List(Of DeliveryInfo) Implements IProtocol.DeliveryReport
        Dim lDelivery As New List(Of DeliveryInfo)
        Try
            If lTanques Is Nothing Then
                lTanques = InventoryReport()
            End If

            ' One serial round trip per tank, each up to about ten seconds on timeout; an
            ' exception for one tank, such as Integer.Parse on a non-numeric number, ends the loop
            ' in the Catch and returns the deliveries gathered so far.
            For Each Tanque As Tanque In lTanques
                lDelivery.Add(DeliveryReport(Tanque.Numero))
            Next
        Catch ex As Exception
            ErrorHandler.WriteEventLog(ex.ToString, EventLogEntryType.Error)
        End Try
        response = ""
        bufferIsReady = False
        Return lDelivery
    End Function
    Public Function DeliveryReport(ByVal numeroTanque As String) As DeliveryInfo Implements IProtocol.DeliveryReport

        ' Integer.Parse drops leading zeros, so tank "02" sends SOH & "152"; a non-numeric number
        ' throws here, outside the Try, to the caller.
        Dim cmd As String = SOH & "15" & Integer.Parse(numeroTanque)
        Dim d As New DeliveryInfo

        SendCommand(cmd)
        currentCommand = cmd
        WaitForResponse()
        ErrorHandler.WriteEventLog("DeliveryReport " & cmd & " , " & response, EventLogEntryType.Warning)

        Dim respOrig As String
        respOrig = response
        Try


            ' Index 0 holds SOH, so characters 1 and 2 echo the function code; a timed-out reply
            ' is empty, Substring throws, and the Catch logs the raw reply kept in respOrig.
            If response.Substring(1, 2).Equals("15") Then

                ' Eight characters after the code are skipped; the rest holds a start record then
                ' an end record, each 8 date characters, 6 volume digits and 5 temperature
                ' characters, 19 per record.
                response = response.Substring(8)
                ' A reply with more than 10 but fewer than 38 characters left throws in a later
                ' Substring, and d is returned with only the fields set before that point.
                If response.Length > 10 Then
                    d.TankNumber = numeroTanque
                    d.ProductCode = "" '(IDProducto)
                    d.Deliveries = 1

                    ' The reply carries MMddHHmm with no year, so the current year is put in front
                    ' of it, or the year before where that date does not exist or is more than a day
                    ' ahead (a late-December delivery read in January, 29 February read the year
                    ' after); the day leaves room for a console clock that runs ahead.
                    Dim Fecha As DateTime
                    If Not DateTime.TryParseExact(Now.Year & response.Substring(0, 8), "yyyyMMddHHmm", Nothing, Globalization.DateTimeStyles.None, Fecha) OrElse Fecha > Now.AddDays(1) Then Fecha = DateTime.ParseExact(Now.Year - 1 & response.Substring(0, 8), "yyyyMMddHHmm", Nothing)
                    response = response.Substring(8)
                    ' Val reads the leading digits, so "001250" gives 1250.
                    Dim Vol As Integer = Val(response.Substring(0, 6))
                    response = response.Substring(6)
                    Dim Temp As Double = ConvertFtoC(Val(response.Substring(0, 5)))
                    response = response.Substring(5)

                    d.CurrentDate = Fecha.ToShortDateString
                    d.StartingTime = Fecha
                    d.StartingVolumen = Vol
                    d.StartingTemp = Temp

                    ' The end record is read the same way, with the same year rule as the start.
                    If Not DateTime.TryParseExact(Now.Year & response.Substring(0, 8), "yyyyMMddHHmm", Nothing, Globalization.DateTimeStyles.None, Fecha) OrElse Fecha > Now.AddDays(1) Then Fecha = DateTime.ParseExact(Now.Year - 1 & response.Substring(0, 8), "yyyyMMddHHmm", Nothing)
                    response = response.Substring(8)
                    Vol = Val(response.Substring(0, 6))
                    response = response.Substring(6)
                    Temp = ConvertFtoC(Val(response.Substring(0, 5)))
                    response = response.Substring(5)

                    d.EndingTime = Fecha
                    d.EndingVolumen = Vol
                    d.EndingTemp = Temp

                End If
            End If


        Catch ex As Exception
            ErrorHandler.WriteEventLog(ex.ToString, EventLogEntryType.Error)

            ErrorHandler.WriteEventLog(respOrig, EventLogEntryType.Warning)

        End Try
        response = ""
        bufferIsReady = False

        Return d

    End Function

    Public Function GetProductLabel(ByVal numeroTanque As String) As String Implements IProtocol.GetProductLabel
        Return ""

    End Function

    Public Function InventoryReport() As List(Of Tanque) Implements IProtocol.InventoryReport
        ' Function code 10 followed by 0 asks for all tanks in one reply.
        Dim cmd As String = SOH & "100"
        Dim t As New Tanque

        SendCommand(cmd)
        currentCommand = cmd

        ' On timeout response is empty, so the Substring(16) below throws; the Catch leaves
        ' lTanques as a new empty list, which is returned and kept for DeliveryReport().
        WaitForResponse()

        Dim i As Integer
        lTanques = New List(Of Tanque)

        Dim sAux As String = ""
        ' Only ASCII letters and digits are kept, dropping SOH, ETX and any separators, and a
        ' space is put in front so offsets match the raw reply, where SOH sat at index 0.
        For i = 1 To Len(response)
            If Mid(response, i, 1) Like "[a-z]" Or Mid(response, i, 1) Like "[A-Z]" Or Mid(response, i, 1) Like "[0-9]" Then
                sAux = sAux & Mid(response, i, 1)
            End If
        Next
        response = " " & sAux
        Try
            ' The leading space plus the reply header, 16 characters in all, are skipped before
            ' the first tank record.
            response = response.Substring(16)

            ' Tanks are numbered by their position in the reply starting at 1, not by a number
            ' read from it.
            Dim ct As Integer = 1


            ' Each record takes 31 characters: 3 plus 7 skipped, then 6 volume, 5 temperature, 6
            ' bottom volume and 4 water; the loop stops once 10 or fewer remain, and a shorter
            ' tail throws into the Catch, keeping the tanks already added.
            While response.Length > 10
                t = New Tanque()

                t.Numero = ct
                response = response.Substring(3)
                response = response.Substring(7)
                t.VolumenDisponible = Val(response.Substring(0, 6))
                response = response.Substring(6)
                ' The fifth character is tenths: "0060" and "5" give 60 + 0.5 = 60.5 before
                ' ConvertFtoC.
                t.Temperatura = ConvertFtoC(Val(response.Substring(0, 4)) + Val(response.Substring(4, 1) / 10))
                response = response.Substring(5)
                t.VolumenFondaje = Val(response.Substring(0, 6))
                response = response.Substring(6)
                ' Two whole digits, then two digits divided by ten: "1234" gives 12 + 3.4 = 15.4.
                t.VolumenAgua = Val(response.Substring(0, 2)) + Val(response.Substring(2, 2) / 10)
                response = response.Substring(4)
                ct = ct + 1

                lTanques.Add(t)
            End While

        Catch ex As Exception
            ErrorHandler.WriteEventLog(ex.Message, EventLogEntryType.Error)
        End Try
        response = ""
        bufferIsReady = False
        Return lTanques
    End Function
    Public Function InventoryReport(ByVal numeroTanque As String) As Tanque Implements IProtocol.InventoryReport
        ' The tank number is parsed as in DeliveryReport, so "03" sends SOH & "103"; a bad number
        ' throws to the caller.
        Dim cmd As String = SOH & "10" & Integer.Parse(numeroTanque)
        Dim t As New Tanque

        SendCommand(cmd)
        currentCommand = cmd
        WaitForResponse()
        ErrorHandler.WriteEventLog("InventoryReport " & cmd & " , " & response, EventLogEntryType.Warning)

        Try
            EventLog.WriteEntry("EvdaRa", response)

            Dim i As Integer
            Dim sAux As String = ""
            For i = 1 To Len(response)
                If Mid(response, i, 1) Like "[a-z]" Or Mid(response, i, 1) Like "[A-Z]" Or Mid(response, i, 1) Like "[0-9]" Then
                    sAux = sAux & Mid(response, i, 1)
                End If
            Next
            response = " " & sAux

            ' Unless the filtered reply has more than 17 characters and echoes code 10, t is
            ' returned with default fields, as it is after a timeout.
            If response.Length > 17 Then

                If response.Substring(1, 2).Equals("10") Then
                    ' The 16-character header plus the 10 skipped characters bring the volume to
                    ' the front; the fields then follow the layout of a record in the all-tanks
                    ' report.
                    response = response.Substring(16)

                    response = response.Substring(3)
                    response = response.Substring(7)
                    ' Numero comes from the requested number, not from the reply.
                    t.Numero = Val(numeroTanque)
                    t.VolumenDisponible = Val(response.Substring(0, 6))
                    response = response.Substring(6)
                    t.Temperatura = ConvertFtoC(Val(response.Substring(0, 4)) + Val(response.Substring(4, 1) / 10))
                    response = response.Substring(5)
                    t.VolumenFondaje = Val(response.Substring(0, 6))
                    response = response.Substring(6)
                    t.VolumenAgua = Val(response.Substring(0, 2)) + Val(response.Substring(2, 2) / 10)

                End If

            End If

        Catch ex As Exception
            ErrorHandler.WriteEventLog(ex.Message, EventLogEntryType.Error)
        End Try
        response = ""
        bufferIsReady = False
        Return t

    End Function

    '/// sobre carga///

    Public ReadOnly Property IsAlive() As Boolean Implements IProtocol.IsAlive
        Get
            ' True once the last SendCommand has written its command, False if opening or writing
            ' threw; it does not tell whether the gauge answered.
            Return _isAlive
        End Get
    End Property
    Public Function TankStatusReport(ByVal numeroTanque As String) As List(Of TankAlarmType) Implements IProtocol.TankStatusReport
        ' No alarm query is sent; callers always get an empty list.
        Return New List(Of TankAlarmType)
    End Function

#End Region

#Region "Funciones Privadas"

    Private Sub SendCommand(ByVal command As String)
        Try
            ' What is left of an earlier command, such as a reply that came after its timeout, is
            ' dropped so that it is not taken for this command's reply.
            SyncLock Serial
                If Serial.IsOpen Then Serial.DiscardInBuffer()
                response = ""
                bufferIsReady = False
            End SyncLock
            ' The port is opened on first use and after Close, and its settings are logged each
            ' time it opens.
            If Not Serial.IsOpen Then
                Serial.Open()
                ErrorHandler.WriteEventLog("Opening port at " & Serial.BaudRate & "," & Serial.DataBits & "," & CInt(Serial.Parity) & "," & CInt(Serial.StopBits), EventLogEntryType.Information)
            End If
            _isAlive = True
            Serial.Write(command & Chr(25))
            ErrorHandler.WriteEventLog("Mandando comando " & command, EventLogEntryType.Information)
        Catch ex As Exception
            ' A failed open or write is only logged; the caller still waits out the full timeout
            ' in WaitForResponse and then sees an empty reply.
            _isAlive = False
            ErrorHandler.WriteEventLog(ex.ToString, EventLogEntryType.Error)
        End Try


    End Sub

#End Region

#Region "Eventos"
    Private Sub Serial_DataReceived(ByVal sender As Object, ByVal e As System.IO.Ports.SerialDataReceivedEventArgs) Handles Serial.DataReceived
        ' SendCommand takes the same lock to clear response and bufferIsReady.
        SyncLock Serial
            ' Chunks are appended because one reply can arrive over several events, and the flag
            ' is recomputed from the whole buffer on each chunk.
            response += Serial.ReadExisting
            If response.IndexOf(ETX) > 0 Then
                bufferIsReady = True
            Else
                bufferIsReady = False
            End If
        End SyncLock
    End Sub

#End Region

#Region "Metodos"

    ''' <summary>
    ''' Polls every 100 ms until the handler flags a complete reply; count must exceed 100, so it
    ''' gives up after 101 sleeps, about 10.1 seconds.
    ''' </summary>
    Public Sub WaitForResponse()
        Dim timeout As Integer = 100
        Dim count As Integer = 0
        Do Until bufferIsReady Or count > timeout
            count += 1
            Thread.Sleep(100)
            ' Mono never raises SerialPort.DataReceived: what has arrived is handed to the handler here.
            If Serial.IsOpen AndAlso Serial.BytesToRead > 0 Then Serial_DataReceived(Serial, Nothing)
        Loop

        If Not bufferIsReady Then
            ' currentCommand is set right after SendCommand and before this wait, so the log names
            ' the command that timed out; clearing response gives every parser an empty reply.
            ErrorHandler.WriteEventLog("Occured a Time out operation in querying the CMT. " & currentCommand, EventLogEntryType.Warning)
            response = ""

        End If

    End Sub



#End Region

#Region "funciones de Ralsavik40"
    ''' <summary>
    ''' Reads the registry on each call: any non-empty ConvertirF value turns Fahrenheit into
    ''' Celsius, 60.5 giving (60.5 - 32) * 5 / 9 ≈ 15.83, while an empty value or an exception while
    ''' reading returns the temperature unchanged.
    ''' </summary>
    Public Function ConvertFtoC(temp As Double) As Double
        Dim reg As Registry = New Registry("Software\VB and VBA Program Settings\PS2\Ini")
        Try
            If reg.GetKeyValue("ConvertirF").ToString <> "" Then
                Return (temp - 32) * 5 / 9
            End If
        Catch ex As Exception
        End Try
        Return temp
    End Function
#End Region
End Class
