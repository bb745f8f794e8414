' Talks to a tank device over a serial port using request and reply. Each public method sends one
' command prefixed with SOH and blocks in WaitForResponse until Serial_DataReceived has collected
' a reply containing ETX. It then parses that reply as fixed-width text, checks the four-character
' command code echoed at offset 1, and clears it. The shared response and bufferIsReady fields
' hold one reply at a time, so calls must not overlap. SendCommand resets them and opens the port
' on demand, and _isAlive records whether the last send and wait succeeded.
Imports Utilities
Imports Classes

Public Class VeederRoot
    Implements IProtocol

    ''' <summary>
    ''' Prefixed to every command sent from here; reply checks start at offset 1, past the reply's
    ''' own first character.
    ''' </summary>
    Private Const SOH As Char = Chr(1)
    ''' <summary>
    ''' Marks the end of a reply; Serial_DataReceived watches for it to set bufferIsReady.
    ''' </summary>
    Private Const ETX As Char = Chr(3)


    ''' <summary>
    ''' Declared WithEvents so Serial_DataReceived is wired to this port; the port object also
    ''' serves as the lock guarding response and bufferIsReady.
    ''' </summary>
    Private WithEvents Serial As System.IO.Ports.SerialPort
    ''' <summary>
    ''' Reply text gathered from the port; the parse methods consume it from the front with
    ''' Substring and reset it to empty when done.
    ''' </summary>
    Private response As String
    ''' <summary>
    ''' True once response holds an ETX past its first character; WaitForResponse polls it and each
    ''' parse method clears it afterwards.
    ''' </summary>
    Private bufferIsReady As Boolean


    ''' <summary>
    ''' Set True when a command is written, and False when opening or writing throws or a reply
    ''' times out; ClearDeliveryReports returns it as its result.
    ''' </summary>
    Private _isAlive As Boolean
    ''' <summary>
    ''' Command last issued by a public method, named in the timeout warning from WaitForResponse.
    ''' </summary>
    Dim currentCommand As String

    ''' <summary>
    ''' Only stores the port; the first SendCommand opens it, so port settings can still be changed
    ''' until then.
    ''' </summary>
    Public Sub New(ByVal serial As System.IO.Ports.SerialPort)
        Try
            Me.Serial = serial
            bufferIsReady = False
            response = ""
        Catch ex As Exception
            ErrorHandler.AlertEventLog(ex.Message, MsgBoxStyle.Critical, EventLogEntryType.Error)
        End Try
    End Sub

    Private Sub SendCommand(ByVal command As String)

        Try
            ' What is left of an earlier command, a reply that came after its timeout or the rest of
            ' one that failed to parse, is dropped so that it is not taken for this command's reply.
            SyncLock Serial
                ' DiscardInBuffer throws on a closed port, hence the IsOpen check.
                If Serial.IsOpen Then Serial.DiscardInBuffer()
                response = ""
                bufferIsReady = False
            End SyncLock
            If Not Serial.IsOpen Then
                Serial.Open()
                ErrorHandler.WriteEventLog("Opening port at " & CStr(Serial.BaudRate) & "," & CStr(Serial.DataBits) & "," & CStr(Serial.Parity) & "," & CStr(Serial.StopBits) & " enviando el comando " & command, EventLogEntryType.Information)
            End If

            ' Marked alive before the write; a throwing Open or Write sets it back to False in the
            ' Catch, and a later timeout in WaitForResponse does too.
            _isAlive = True
            Serial.Write(command)
            ' Stored only after a successful write, for the debug log in Serial_DataReceived.
            ultimoComando = command
        Catch ex As Exception
            ' Failures are logged, not raised, so the caller still goes on to WaitForResponse and
            ' then meets a timeout with an empty response.
            _isAlive = False
            ErrorHandler.WriteEventLog(ex.ToString, EventLogEntryType.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Private, so reachable only through an IProtocol reference; the next command reopens the port
    ''' in SendCommand.
    ''' </summary>
    Private Sub Close() Implements IProtocol.Close
        Serial.Close()
    End Sub

    ''' <summary>
    ''' Set in SendCommand after the write succeeds and passed to GrabaLog with each complete reply.
    ''' </summary>
    Dim ultimoComando As String
    ''' <summary>
    ''' SerialPort raises this on its own thread while the calling method waits in WaitForResponse.
    ''' The two threads share response and bufferIsReady, under a lock on Serial that SendCommand
    ''' also takes to clear them.
    ''' </summary>
    Private Sub Serial_DataReceived(ByVal sender As Object, ByVal e As System.IO.Ports.SerialDataReceivedEventArgs) Handles Serial.DataReceived
        ' Created on every call, including the calls WaitForResponse makes while polling.
        Dim objReg As New Registry("Software\VB and VBA Program Settings\PS2\Ini")

        SyncLock Serial
            ' ReadExisting returns whatever has arrived so far, so one reply may take several
            ' calls to assemble.
            response &= Serial.ReadExisting()

            ' A reply counts as complete only once ETX appears after the first character. Chunks
            ' that arrive earlier are appended to response, which SendCommand clears before each
            ' command so that the next reply is not glued onto this one.
            If response.IndexOf(ETX) > 0 Then
                bufferIsReady = True
                ' When the registry value debugteltan reads si, the whole reply is logged together
                ' with the last command through GrabaLog.
                If objReg.GetKeyValue("debugteltan") = "si" Then GrabaLog(response, ultimoComando)
            Else
                bufferIsReady = False
            End If
        End SyncLock
    End Sub

    ''' <summary>
    ''' Sends i602 with the tank number and returns the 20-character label from the reply, trimmed;
    ''' a timeout, another command code or a short reply yields Unknown.
    ''' </summary>
    Public Function GetProductLabel(ByVal numeroTanque As String) As String Implements IProtocol.GetProductLabel
        Dim command As String

        command = SOH & "i602" & numeroTanque
        SendCommand(command)
        currentCommand = command
        WaitForResponse()

        Try
            ' Passing this length check is not enough: the label needs 39 characters (19 skipped
            ' plus 20), and a shorter reply throws in Substring, which the Catch turns into
            ' Unknown.
            If response.Length > 20 Then
                If response.Substring(1, 4).Equals("i602") Then
                    ' Skips the 17-character header that the other replies share, plus 2 more
                    ' characters.
                    response = response.Substring(19)
                    Dim label As String = response.Substring(0, 20).Trim
                    response = ""
                    bufferIsReady = False
                    Return label
                End If
            End If
        Catch ex As Exception

        End Try

        ' Reached on timeout, a mismatched code or a parse failure; the shared reply state is
        ' reset just as on success.
        response = ""
        bufferIsReady = False

        Return "Unknown"
    End Function
    ''' <summary>
    ''' Sends i201 with one tank number and fills a Tanque from the reply's record; on timeout or a
    ''' mismatch the Tanque stays at its defaults, and on a parse error it keeps whatever fields
    ''' were set before.
    ''' </summary>
    Public Function InventoryReport(ByVal numeroTanque As String) As Classes.Tanque Implements IProtocol.InventoryReport
        Dim command As String
        Dim actualReport As New Classes.Tanque
        Dim i As Integer


        command = SOH & "i201" & numeroTanque

        SendCommand(command)
        currentCommand = command
        WaitForResponse()

        Try
            If response.Length > 17 Then
                ' Besides the command code, the two characters at offset 5 must echo the requested
                ' tank, so the number must be given as exactly two characters, e.g. 01, not 1.
                If response.Substring(1, 4).Equals("i201") AndAlso response.Substring(5, 2).Equals(numeroTanque) Then
                    ' Skips 1 leading character, the 4-character code, 2 characters and the
                    ' 10-digit timestamp, the same layout DeliveryReport parses: 1 + 4 + 2 + 10 =
                    ' 17.
                    response = response.Substring(17)
                    actualReport = New Classes.Tanque()
                    actualReport.Numero = numeroTanque
                    ' Drops the record's own 2-character tank number, already known from the
                    ' argument.
                    response = response.Substring(2)

                    actualReport.ProductCode = response.Substring(0, 1)
                    response = response.Substring(1)
                    Dim flagsHexa = response.Substring(0, 4)
                    response = response.Substring(4)

                    Dim flagsBinary As String

                    ' Hex 0005 becomes 5, binary 101, padded to 0101; position 3 (1) sets
                    ' DeliveryInProgress, position 2 (0) LeakTestInProgress and position 1 (1)
                    ' InvalidFuelHeightAlarm, counting from the left of the padded string.
                    flagsBinary = Convert.ToString(Convert.ToInt32(flagsHexa, 16), 2).PadLeft(4, "0")

                    actualReport.DeliveryInProgress = Val(flagsBinary(3))
                    actualReport.LeakTestInProgress = Val(flagsBinary(2))
                    actualReport.InvalidFuelHeightAlarm = Val(flagsBinary(1))

                    ' Two hex digits give how many 8-character values follow, e.g. 07 means seven
                    ' values, 56 characters; each value is assigned by its position in the If
                    ' chain.
                    Dim numeroCampos As Integer = Convert.ToInt32(response.Substring(0, 2), 16)
                    response = response.Substring(2)
                    For i = 1 To numeroCampos
                        If i = 1 Then
                            ' Each value is 8 characters handed to Util.ConvertIEEEFloatToDecimal
                            ' and then cut from the front of response.
                            actualReport.VolumenDisponible = Util.ConvertIEEEFloatToDecimal(response.Substring(0, 8))
                            response = response.Substring(8)
                        ElseIf i = 2 Then
                            actualReport.VolumenTC = Util.ConvertIEEEFloatToDecimal(response.Substring(0, 8))
                            response = response.Substring(8)
                        ElseIf i = 3 Then
                            actualReport.Merma = Util.ConvertIEEEFloatToDecimal(response.Substring(0, 8))
                            response = response.Substring(8)
                        ElseIf i = 4 Then
                            actualReport.Height = Util.ConvertIEEEFloatToDecimal(response.Substring(0, 8))
                            response = response.Substring(8)
                        ElseIf i = 5 Then
                            actualReport.VolumenAgua = Util.ConvertIEEEFloatToDecimal(response.Substring(0, 8))
                            response = response.Substring(8)
                        ElseIf i = 6 Then
                            actualReport.Temperatura = Util.ConvertIEEEFloatToDecimal(response.Substring(0, 8))
                            response = response.Substring(8)
                        ElseIf i = 7 Then
                            actualReport.VolumenAgua = Util.ConvertIEEEFloatToDecimal(response.Substring(0, 8))
                            response = response.Substring(8)
                        End If
                    Next

                End If

            End If
        Catch ex As Exception
            ' A malformed reply is logged here instead of raised, and the partly filled Tanque is
            ' still returned.
            ErrorHandler.WriteEventLog(ex.ToString, EventLogEntryType.Error)
        End Try

        ' Clearing after every parse keeps leftovers out of the next call; SendCommand clears
        ' again before sending.
        response = ""
        bufferIsReady = False
        Return actualReport
    End Function



    ''' <summary>
    ''' Sends i201 with tank 00 and returns one Tanque per record, reading records until the unread
    ''' text starts with &amp;.
    ''' </summary>
    Function InventoryReport() As System.Collections.Generic.List(Of Tanque) Implements IProtocol.InventoryReport
        Dim reports As New List(Of Classes.Tanque)
        Dim actualReport As Classes.Tanque
        Dim command As String
        Dim i As Integer


        command = SOH & "i20100"
        SendCommand(command)
        currentCommand = command
        WaitForResponse()

        ' Unlike the single-tank overload there is no Try here, so a malformed or truncated reply
        ' makes Substring or Convert throw out to the caller.
        If response.Length > 17 Then
            If response.Substring(1, 4).Equals("i201") Then
                ' Same 17-character header as the single-tank overload, but the tank number in it
                ' is not compared.
                response = response.Substring(17)
                ' A reply whose text after the header starts with & gives an empty list.
                While Not response.Substring(0, 1).Equals("&")
                    actualReport = New Classes.Tanque()
                    ' Each record starts with its own 2-char tank number.
                    actualReport.Numero = response.Substring(0, 2)
                    response = response.Substring(2)
                    actualReport.ProductCode = response.Substring(0, 1)
                    response = response.Substring(1)
                    Dim flagsHexa = response.Substring(0, 4)
                    response = response.Substring(4)
                    ' Same flag decoding as the single-tank overload.
                    Dim flagsBinary = Convert.ToString(Convert.ToInt32(flagsHexa, 16), 2).PadLeft(4, "0")

                    actualReport.DeliveryInProgress = Val(flagsBinary.Chars(3))
                    actualReport.LeakTestInProgress = Val(flagsBinary.Chars(2))
                    actualReport.InvalidFuelHeightAlarm = Val(flagsBinary.Chars(1))

                    ' Record length varies with this count, so the next record can only be found
                    ' by parsing this one in full.
                    Dim numeroCampos As Integer = Convert.ToInt32(response.Substring(0, 2), 16)
                    response = response.Substring(2)
                    For i = 1 To numeroCampos
                        If i = 1 Then
                            actualReport.VolumenDisponible = Util.ConvertIEEEFloatToDecimal(response.Substring(0, 8))
                            response = response.Substring(8)
                        ElseIf i = 2 Then
                            actualReport.VolumenTC = Util.ConvertIEEEFloatToDecimal(response.Substring(0, 8))
                            response = response.Substring(8)
                        ElseIf i = 3 Then
                            actualReport.Merma = Util.ConvertIEEEFloatToDecimal(response.Substring(0, 8))
                            response = response.Substring(8)
                        ElseIf i = 4 Then
                            actualReport.Height = Util.ConvertIEEEFloatToDecimal(response.Substring(0, 8))
                            response = response.Substring(8)
                        ElseIf i = 5 Then
                            actualReport.VolumenAgua = Util.ConvertIEEEFloatToDecimal(response.Substring(0, 8))
                            response = response.Substring(8)
                        ElseIf i = 6 Then
                            actualReport.Temperatura = Util.ConvertIEEEFloatToDecimal(response.Substring(0, 8))
                            response = response.Substring(8)
                        ElseIf i = 7 Then
                            actualReport.VolumenAgua = Util.ConvertIEEEFloatToDecimal(response.Substring(0, 8))
                            response = response.Substring(8)
                        End If
                    Next

                    reports.Add(actualReport)
                End While
            End If
        End If
        response = ""
        bufferIsReady = False
        Return reports
    End Function

    ''' <summary>
    ''' Sends i20200 and returns one DeliveryInfo per delivery in each tank record, all stamped with
    ''' the reply's timestamp; on a parse error the raw reply is logged and the deliveries parsed so
    ''' far are returned.
    ''' </summary>
    Function DeliveryReport() As System.Collections.Generic.List(Of Classes.DeliveryInfo) Implements IProtocol.DeliveryReport
        Dim reports As New List(Of Classes.DeliveryInfo)
        Dim actualReport As Classes.DeliveryInfo

        Dim command As String
        Dim numeroTanque As String
        Dim codigoProducto As String
        Dim numeroPedidos As Integer
        Dim currentDate As DateTime
        Dim i As Integer

        command = SOH & "i20200"
        SendCommand(command)
        currentCommand = command
        WaitForResponse()
        ' Copy taken before parsing consumes response, so the untouched reply can be logged on
        ' failure.
        Dim tempResponse As String = response
        Try
            numeroTanque = ""
            codigoProducto = ""
            numeroPedidos = 0
            If response.Length > 17 Then
                If response.Substring(1, 4).Equals("i202") Then
                    ' Skips 1 leading character, the 4-character code and 2 more characters,
                    ' leaving the 10-digit yyMMddHHmm timestamp at the front.
                    response = response.Substring(7)
                    ' Parsed with the es-MX culture, while the other timestamps here pass Nothing
                    ' and so use the current culture.
                    currentDate = DateTime.ParseExact(response.Substring(0, 10), "yyMMddHHmm", New System.Globalization.CultureInfo("es-MX"))
                    response = response.Substring(10)
                    While Not response.Substring(0, 1).Equals("&")
                        ' Each tank record holds a 2-character tank number, a 1-character product
                        ' code, a 2-digit delivery count, then that many deliveries.
                        numeroTanque = response.Substring(0, 2)
                        response = response.Substring(2)
                        codigoProducto = response.Substring(0, 1)
                        response = response.Substring(1)
                        ' Read with Val as a decimal number, unlike the hex field counts: 12 here
                        ' means twelve deliveries, while 12 as a field count means eighteen
                        ' values.
                        numeroPedidos = Val(response.Substring(0, 2))
                        response = response.Substring(2)
                        For p = 1 To numeroPedidos
                            actualReport = New Classes.DeliveryInfo()
                            actualReport.CurrentDate = currentDate
                            actualReport.TankNumber = numeroTanque
                            actualReport.ProductCode = codigoProducto
                            ' Each entry stands for a single delivery, unlike the single-tank
                            ' overload, which folds all deliveries into one object.
                            actualReport.Deliveries = 1
                            ' Each delivery begins with two 10-digit yyMMddHHmm times, start then
                            ' end.
                            actualReport.StartingTime = DateTime.ParseExact(response.Substring(0, 10), "yyMMddHHmm", Nothing)
                            response = response.Substring(10)
                            actualReport.EndingTime = DateTime.ParseExact(response.Substring(0, 10), "yyMMddHHmm", Nothing)
                            response = response.Substring(10)
                            Dim numeroCampos As Integer = Convert.ToInt32(response.Substring(0, 2), 16)
                            response = response.Substring(2)
                            ' Up to ten values in fixed order: starting volume, TC volume, water
                            ' and temperature, then the same four at the end, one value consumed
                            ' without being kept, and the ending height.
                            For i = 1 To numeroCampos
                                If i = 1 Then
                                    actualReport.StartingVolumen = Util.ConvertIEEEFloatToDecimal(response.Substring(0, 8))
                                    response = response.Substring(8)
                                ElseIf i = 2 Then
                                    actualReport.StartingTCVolumen = Util.ConvertIEEEFloatToDecimal(response.Substring(0, 8))
                                    response = response.Substring(8)
                                ElseIf i = 3 Then
                                    actualReport.StartingWater = Util.ConvertIEEEFloatToDecimal(response.Substring(0, 8))
                                    response = response.Substring(8)
                                ElseIf i = 4 Then
                                    actualReport.StartingTemp = Util.ConvertIEEEFloatToDecimal(response.Substring(0, 8))
                                    response = response.Substring(8)
                                ElseIf i = 5 Then
                                    actualReport.EndingVolumen = Util.ConvertIEEEFloatToDecimal(response.Substring(0, 8))
                                    response = response.Substring(8)
                                ElseIf i = 6 Then
                                    actualReport.EndingTCVolumen = Util.ConvertIEEEFloatToDecimal(response.Substring(0, 8))
                                    response = response.Substring(8)
                                ElseIf i = 7 Then
                                    actualReport.EndingWater = Util.ConvertIEEEFloatToDecimal(response.Substring(0, 8))
                                    response = response.Substring(8)
                                ElseIf i = 8 Then
                                    actualReport.EndingTemp = Util.ConvertIEEEFloatToDecimal(response.Substring(0, 8))
                                    response = response.Substring(8)
                                ElseIf i = 9 Then
                                    ' Converted only to step past this position so the ending
                                    ' height lines up.
                                    Util.ConvertIEEEFloatToDecimal(response.Substring(0, 8))
                                    response = response.Substring(8)
                                ElseIf i = 10 Then
                                    actualReport.EndingHeight = Util.ConvertIEEEFloatToDecimal(response.Substring(0, 8))
                                    response = response.Substring(8)
                                End If
                            Next

                            reports.Add(actualReport)
                        Next
                    End While
                End If
            End If
        Catch ex As Exception
            ErrorHandler.WriteEventLog(ex.ToString, EventLogEntryType.Error)
            ' The raw reply goes to the log as a warning so the layout that failed can be
            ' inspected.
            ErrorHandler.WriteEventLog(tempResponse, EventLogEntryType.Warning)
        End Try
        response = ""
        bufferIsReady = False
        Return (reports)
    End Function


    ''' <summary>
    ''' Sends i202 with one tank number and folds all of that tank's deliveries into one
    ''' DeliveryInfo; only the first tank record of the reply is read.
    ''' </summary>
    Function DeliveryReport(ByVal numeroTanque As String) As Classes.DeliveryInfo Implements IProtocol.DeliveryReport
        Dim actualReport As New Classes.DeliveryInfo

        Dim command As String
        Dim codigoProducto As String
        Dim numeroPedidos As Integer
        Dim currentDate As DateTime
        Dim i As Integer

        command = SOH & "i202" & numeroTanque
        SendCommand(command)
        currentCommand = command
        WaitForResponse()
        Dim tempResponse As String = response
        Try
            codigoProducto = ""
            numeroPedidos = 0
            If response.Length > 17 Then
                If response.Substring(1, 4).Equals("i202") Then
                    response = response.Substring(7)
                    currentDate = DateTime.ParseExact(response.Substring(0, 10), "yyMMddHHmm", Nothing)
                    response = response.Substring(10)
                    actualReport.CurrentDate = currentDate
                    actualReport.TankNumber = response.Substring(0, 2)
                    response = response.Substring(2)
                    actualReport.ProductCode = response.Substring(0, 1)
                    response = response.Substring(1)
                    ' Count read with Val as decimal; zero deliveries leaves the times and values
                    ' at their defaults.
                    actualReport.Deliveries = Val(response.Substring(0, 2))
                    response = response.Substring(2)
                    ' With 3 deliveries, StartingTime comes from the first, EndingTime from the
                    ' third, and the third's values overwrite those of the first two.
                    For p = 1 To actualReport.Deliveries
                        If p = 1 Then
                            actualReport.StartingTime = DateTime.ParseExact(response.Substring(0, 10), "yyMMddHHmm", Nothing)
                        End If
                        ' Both times are consumed even when not kept, so every delivery stays
                        ' aligned at 20 time characters followed by its field block.
                        response = response.Substring(10)
                        If p = actualReport.Deliveries Then
                            actualReport.EndingTime = DateTime.ParseExact(response.Substring(0, 10), "yyMMddHHmm", Nothing)
                        End If
                        response = response.Substring(10)
                        Dim numeroCampos As Integer = Convert.ToInt32(response.Substring(0, 2), 16)
                        response = response.Substring(2)
                        For i = 1 To numeroCampos
                            If i = 1 Then
                                actualReport.StartingVolumen = Util.ConvertIEEEFloatToDecimal(response.Substring(0, 8))
                                response = response.Substring(8)
                            ElseIf i = 2 Then
                                actualReport.StartingTCVolumen = Util.ConvertIEEEFloatToDecimal(response.Substring(0, 8))
                                response = response.Substring(8)
                            ElseIf i = 3 Then
                                actualReport.StartingWater = Util.ConvertIEEEFloatToDecimal(response.Substring(0, 8))
                                response = response.Substring(8)
                            ElseIf i = 4 Then
                                actualReport.StartingTemp = Util.ConvertIEEEFloatToDecimal(response.Substring(0, 8))
                                response = response.Substring(8)
                            ElseIf i = 5 Then
                                actualReport.EndingVolumen = Util.ConvertIEEEFloatToDecimal(response.Substring(0, 8))
                                response = response.Substring(8)
                            ElseIf i = 6 Then
                                actualReport.EndingTCVolumen = Util.ConvertIEEEFloatToDecimal(response.Substring(0, 8))
                                response = response.Substring(8)
                            ElseIf i = 7 Then
                                actualReport.EndingWater = Util.ConvertIEEEFloatToDecimal(response.Substring(0, 8))
                                response = response.Substring(8)
                            ElseIf i = 8 Then
                                actualReport.EndingTemp = Util.ConvertIEEEFloatToDecimal(response.Substring(0, 8))
                                response = response.Substring(8)
                            ElseIf i = 9 Then
                                Util.ConvertIEEEFloatToDecimal(response.Substring(0, 8))
                                response = response.Substring(8)
                            ElseIf i = 10 Then
                                actualReport.EndingHeight = Util.ConvertIEEEFloatToDecimal(response.Substring(0, 8))
                                response = response.Substring(8)
                            End If
                        Next

                    Next

                End If
            End If
        Catch ex As Exception
            ErrorHandler.WriteEventLog(ex.ToString, EventLogEntryType.Error)
            ErrorHandler.WriteEventLog(tempResponse, EventLogEntryType.Warning)
        End Try
        response = ""
        bufferIsReady = False
        Return (actualReport)
    End Function

    ''' <summary>
    ''' Sends s05100 and reports success as _isAlive: True whenever the write went out and some
    ''' reply ending in ETX arrived in time, since the reply's content is not examined.
    ''' </summary>
    Function ClearDeliveryReports() As Boolean Implements IProtocol.ClearDeliveryReports
        Dim command As String
        command = SOH & "s05100"
        SendCommand(command)
        currentCommand = command
        WaitForResponse()
        response = ""
        bufferIsReady = False
        Return _isAlive
    End Function

    ''' <summary>
    ''' Same as the overload above for a single tank, sending s051 followed by the given tank
    ''' number.
    ''' </summary>
    Function ClearDeliveryReports(ByVal numeroTanque As String) As Boolean Implements IProtocol.ClearDeliveryReports
        Dim command As String

        command = SOH & "s051" & numeroTanque
        SendCommand(command)
        currentCommand = command
        WaitForResponse()
        response = ""
        bufferIsReady = False
        Return _isAlive
    End Function

    ''' <summary>
    ''' Sends i30100 and returns one Sensor per record until &amp;, each record a 2-character number
    ''' and a 4-character status code; not part of IProtocol, so reachable only through a VeederRoot
    ''' reference.
    ''' </summary>
    Function SensorReports() As System.Collections.Generic.List(Of Classes.Sensor)
        Dim command As String
        command = SOH & "i30100"
        SendCommand(command)
        currentCommand = command
        WaitForResponse()

        Dim sensores As New List(Of Classes.Sensor)
        If response.Length > 17 Then
            If response.Substring(1, 4).Equals("i301") Then
                response = response.Substring(7)
                Dim sensor As Classes.Sensor
                ' Parsing the header timestamp only moves past it; a malformed one throws to the
                ' caller, as there is no Try here.
                Dim fecha As DateTime = DateTime.ParseExact(response.Substring(0, 10), "yyMMddHHmm", Nothing)
                response = response.Substring(10)
                While Not response.Substring(0, 1).Equals("&")
                    sensor = New Classes.Sensor()
                    sensor.Number = response.Substring(0, 2)
                    response = response.Substring(2)
                    ' Logs the rest of the reply as a warning once per sensor record.
                    Utilities.ErrorHandler.WriteEventLog("Comando VeederRoot: " & response, EventLogEntryType.Warning)
                    ' Exactly one status flag is set for codes 0000 through 0009; any other code
                    ' leaves all flags at their defaults, and the 4 characters are skipped either
                    ' way.
                    If response.Substring(0, 4).Equals("0000") Then
                        sensor.Normal = True
                    ElseIf response.Substring(0, 4).Equals("0001") Then
                        sensor.SetupDataWarning = True
                    ElseIf response.Substring(0, 4).Equals("0002") Then
                        sensor.FuelAlarm = True
                    ElseIf response.Substring(0, 4).Equals("0003") Then
                        sensor.OutAlarm = True
                    ElseIf response.Substring(0, 4).Equals("0004") Then
                        sensor.ShortAlarm = True
                    ElseIf response.Substring(0, 4).Equals("0005") Then
                        sensor.WaterAlarm = True
                    ElseIf response.Substring(0, 4).Equals("0006") Then
                        sensor.WaterOutAlarm = True
                    ElseIf response.Substring(0, 4).Equals("0007") Then
                        sensor.HighLiquidAlarm = True
                    ElseIf response.Substring(0, 4).Equals("0008") Then
                        sensor.LowLiquidAlarm = True
                    ElseIf response.Substring(0, 4).Equals("0009") Then
                        sensor.LiquidWarning = True
                    End If
                    response = response.Substring(4)

                    sensores.Add(sensor)
                End While
            End If
        End If
        response = ""
        bufferIsReady = False
        Return sensores
    End Function

    ''' <summary>
    ''' Sends i205 with a tank number and returns the alarm codes of every tank record in the reply
    ''' in one list, without the tank each came from.
    ''' </summary>
    Function TankStatusReport(ByVal numeroTanque As String) As System.Collections.Generic.List(Of Classes.TankAlarmType) Implements IProtocol.TankStatusReport
        Dim command As String

        command = SOH & "i205" & numeroTanque
        SendCommand(command)
        currentCommand = command
        WaitForResponse()

        Dim alarmasTanque As New List(Of Classes.TankAlarmType)
        If response.Length > 17 Then
            If response.Substring(1, 4).Equals("i205") Then
                response = response.Substring(7)
                Dim fecha As DateTime = DateTime.ParseExact(response.Substring(0, 10), "yyMMddHHmm", Nothing)
                response = response.Substring(10)

                Dim numeroAlarmas As Integer = 0
                Dim tanque As String = ""
                While Not response.Substring(0, 1).Equals("&")
                    tanque = response.Substring(0, 2)
                    response = response.Substring(2)
                    ' Alarm count is two hex digits and each alarm is two characters, so 03
                    ' followed by 6 characters gives three alarms.
                    numeroAlarmas = Convert.ToInt32(response.Substring(0, 2), 16)
                    response = response.Substring(2)
                    For i = 1 To numeroAlarmas
                        ' Each alarm code is read with Val as decimal and converted to
                        ' TankAlarmType.
                        alarmasTanque.Add(Val(response.Substring(0, 2)))
                        response = response.Substring(2)

                    Next
                End While
            End If
        End If
        response = ""
        bufferIsReady = False
        Return alarmasTanque
    End Function

    ''' <summary>
    ''' Polls every 100 ms for up to 101 rounds, since the counter starts at 0 and the test is &lt;=
    ''' 100, so it gives up after about 10.1 seconds.
    ''' </summary>
    Sub WaitForResponse()
        Dim timeout As Integer = 100
        Dim numberOfTimes As Integer = 0
        While bufferIsReady = False And numberOfTimes <= timeout
            numberOfTimes += 1
            System.Threading.Thread.Sleep(100)
            ' Mono never raises SerialPort.DataReceived: what has arrived is handed to the handler here.
            If Serial.IsOpen AndAlso Serial.BytesToRead > 0 Then Serial_DataReceived(Serial, Nothing)
        End While

        ' On timeout any partial text is dropped, so the callers' length checks fail and they
        ' return empty or default results, and IsAlive turns False.
        If bufferIsReady = False Then
            ErrorHandler.WriteEventLog("Occured a Time out operation in querying the CMT. " & currentCommand, EventLogEntryType.Warning)
            response = ""
            _isAlive = False
        End If
    End Sub


    ''' <summary>
    ''' Reflects only the latest command: a later successful send and reply make it True again.
    ''' </summary>
    Public ReadOnly Property IsAlive() As Boolean Implements IProtocol.IsAlive
        Get
            Return _isAlive
        End Get
    End Property

    ''' <summary>
    ''' Sequence counter kept per instance and starting at zero, so the first logged line is
    ''' numbered 1.
    ''' </summary>
    Dim SecReader As Long
    ''' <summary>
    ''' Appends one line to LogRalsavik.log at the root of the current drive. Each line is prefixed
    ''' with a running sequence number, the time and the command. Failures go to the event log and
    ''' return False.
    ''' </summary>
    Public Function GrabaLog(ByVal txtTexto As String, Optional ByVal Com As String = "S") As Boolean
        Try
            SecReader = SecReader + 1
            ' Lines read ><n><MMdd HH:mm:ss><command><text; vbCrLf plus WriteLine leave an empty
            ' line after each entry.
            txtTexto = "><" & Trim(SecReader) & "><" & Format(Now(), "MMdd HH:mm:ss") & "><" & Com & "><" & txtTexto & vbCrLf
            Dim oWrite As IO.StreamWriter
            ' Opened in append mode and closed on each call, so the file is not held open between
            ' entries.
            oWrite = New IO.StreamWriter("\LogRalsavik.log", True)
            oWrite.WriteLine(txtTexto)
            oWrite.Close()
            Return True
        Catch ex As Exception
            Utilities.ErrorHandler.WriteEventLog(ex.Message, EventLogEntryType.Error)
            Return False
        End Try
    End Function

End Class
