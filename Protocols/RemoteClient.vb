' Exchanges ASCII text messages ending in '@' with a TCP server. The constructor connects and
' starts Polea on a background thread, which appends what it reads to m_Buffer. When the
' accumulated text ends in '@', Polea moves it to Respuesta and sets BufferIsReady. MandaMensaje
' clears those two fields and writes the message, then esperaRespuesta polls until the reader
' flags a reply or about ten seconds pass.
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading
Imports Utilities


Public Class RemoteClient
    Private WithEvents m_client As TcpClient
    Public m_Buffer As String
    Public Respuesta As String
    Dim BufferIsReady As Boolean = False

    Dim m_server As String
    Dim m_puerto As Integer

    Sub Conecta()
        m_client = New TcpClient(m_server, m_puerto)
        Dim myPoller As New Thread(AddressOf Polea)
        myPoller.IsBackground = True
        myPoller.Start()
    End Sub

    ''' <summary>
    ''' A failed connection shows a message box and then throws, so the object is only created with
    ''' a live connection.
    ''' </summary>
    Sub New(ByVal server As String, ByVal puerto As Integer)
        Try
            m_server = server
            m_puerto = puerto
            Conecta()
        Catch ex As Exception
            MsgBox(" No se puede conectar al servidor " & server & " Ralsavik se cerrara", MsgBoxStyle.Critical)
            Throw New Exception("No hay server")
        End Try
    End Sub

    Sub Polea()
        Dim Seguimos As Boolean = True
        While Seguimos
            Try
                Dim chatStream As NetworkStream = m_client.GetStream()
                ' VB sizes arrays by upper bound, so this holds ReceiveBufferSize + 1 bytes, and
                ' Read fills at most ReceiveBufferSize of them.
                Dim inStream(m_client.ReceiveBufferSize) As Byte
                Dim bytes As Integer = chatStream.Read(inStream, 0, m_client.ReceiveBufferSize)
                If bytes > 0 Then
                    Dim str_Atendido As String
                    str_Atendido = Encoding.ASCII.GetString(inStream, 0, bytes)
                    m_Buffer = m_Buffer & str_Atendido
                    ' A reply is complete only when the last character received so far is '@'; an
                    ' '@' followed by more bytes in the same chunk does not end it, and Respuesta
                    ' keeps the '@'.
                    If m_Buffer.Substring(m_Buffer.Length - 1, 1) = "@" Then
                        Respuesta = m_Buffer
                        BufferIsReady = True
                        m_Buffer = ""
                    End If
                Else
                    ' The server closed the connection: nothing more will come.
                    Seguimos = False
                End If
            Catch ex As Exception
                ' A read error ends the thread, after which no reply is flagged, so each later
                ' MandaMensaje waits out the timeout and returns an empty string.
                Seguimos = False
            End Try
        End While
    End Sub

    Function MandaMensaje(ByVal mensaje As String) As String
        mensaje = mensaje & "@"
        Try
            Respuesta = ""
            BufferIsReady = False
            ' The message, with its '@' terminator, goes out one character per Write call.
            For Each c As Char In mensaje
                Dim Buffer As [Byte]() = Encoding.ASCII.GetBytes(c)
                m_client.GetStream().Write(Buffer, 0, Buffer.Length)
            Next
            mensaje = ""
            esperaRespuesta()
            Return Respuesta
        Catch ex As Exception
            Return ""
        End Try
    End Function

    Sub esperaRespuesta()
        Dim timeout As Integer = 100
        Dim count As Integer = 0
        ' Gives up after 101 sleeps of 100 ms, about 10.1 seconds, and then returns an empty
        ' Respuesta.
        Do Until BufferIsReady Or count > timeout
            count += 1
            Thread.Sleep(100)
        Loop
        If Not BufferIsReady Then
            ErrorHandler.WriteEventLog("Occured a Time out operation in querying Inv Report TCP. ", EventLogEntryType.Warning)
            Respuesta = ""
        End If
    End Sub
End Class
