Imports System.Net.Sockets
Imports System.Threading
Imports System.Text

Public Class SocksClient

    Private WithEvents m_client As TcpClient

    ''' <summary>
    ''' Holds text received so far on this connection until a reply is sent for it; it is cleared
    ''' after each reply.
    ''' </summary>
    Public m_Buffer As String

    Public Sub New(ByVal client As TcpClient)
        m_client = client
    End Sub 'New

    Public Sub Polea()
        Dim puedoSeguir As Boolean = True
        While puedoSeguir
            Try
                Dim ns As NetworkStream = m_client.GetStream()
                ' VB array bounds give ReceiveBufferSize + 1 bytes, but each Read fills at most
                ' ReceiveBufferSize of them.
                Dim bytes(m_client.ReceiveBufferSize) As Byte
                Dim bytesLeidos As Integer = ns.Read(bytes, 0,
                  m_client.ReceiveBufferSize)
                If bytesLeidos > 0 Then
                    Dim cadena As String = System.Text.Encoding.ASCII.GetString(bytes, 0, bytesLeidos)
                    m_Buffer += cadena
                    ' A command counts as complete only when the accumulated text ends with "@",
                    ' so a command split across reads, such as "IR///3" then "///@", is joined
                    ' before processing.
                    If m_Buffer.Substring(m_Buffer.Length - 1, 1) = "@" Then
                        Dim respuesta As String
                        respuesta = procesa(m_Buffer)
                        m_Buffer = ""
                        Dim bytesRespuesta() As Byte = System.Text.Encoding.ASCII.GetBytes(respuesta)
                        ns.Write(bytesRespuesta, 0, bytesRespuesta.Length)
                    End If
                Else
                    ' Read returns 0 when the peer closes the connection, which ends the loop.
                    puedoSeguir = False
                End If
            Catch ex As Exception
                ' Any read, parse or write error also ends this connection.
                puedoSeguir = False
            End Try
        End While
        m_client.Close()
    End Sub

    Private Function procesa(ByVal comando) As String
        'Toma el comando y lo procesa
        Dim respuesta As String
        ' For "IR///3///@" the split gives "IR", "3" and "@", so the upper bound is 2 and index 3
        ' selects the tank.
        Dim fracciones As String() = Split(comando, "///")
        ' At least three pieces are needed; with fewer, or with an unknown command, the reply is a
        ' plain "OK".
        If fracciones.GetUpperBound(0) > 1 Then
            'determina el comando que ejecuta
            Select Case fracciones(0).ToUpper
                Case "IR" 'Información de un tanque
                    respuesta = "IR///"
                    With Todo.formaPrincipal.Tanques(CInt(fracciones(1)))
                        respuesta = respuesta & .Capacidad & "///"
                        respuesta = respuesta & .ClaveProducto & "///"
                        respuesta = respuesta & .Nombre & "///"
                        respuesta = respuesta & .Numero & "///"
                        respuesta = respuesta & .ProductCode & "///"
                        respuesta = respuesta & .Temperatura & "///"
                        respuesta = respuesta & .VolumenAgua & "///"
                        respuesta = respuesta & .VolumenDisponible & "///"
                        respuesta = respuesta & .VolumenAgua & "///"
                        ' The reply ends with "@", the same terminator this class uses for
                        ' incoming commands.
                        respuesta = respuesta & .VolumenTC & "///@"

                        Debug.Print(comando + "=" + respuesta)
                        Return respuesta
                    End With

                Case Else
                    Return "OK"
            End Select
        Else
            Return "OK"
        End If
    End Function

End Class 'SocksClient


Public Class SocksServer

    Public Event ConeccionNueva(ByRef cliente As TcpClient)

    Public Sub Main()
        Dim servidor As New TcpListener(1569)
        servidor.Start()
        While True
            Try
                Dim tcpC As TcpClient = servidor.AcceptTcpClient()
                ' Listeners run before the handler thread starts reading from the client.
                RaiseEvent ConeccionNueva(tcpC)
                Dim rh As New SocksClient(tcpC)
                Dim t As New Threading.Thread(AddressOf rh.Polea)
                ' As background threads, client handlers do not keep the process alive.
                t.IsBackground = True
                t.Start()
            Catch ex As Exception
                ' A failed accept is logged, and the loop keeps accepting.
                Console.WriteLine(ex.ToString)
            End Try
        End While
    End Sub

End Class
