Imports System.Data.Odbc

''' <summary>
''' The tests' own reads and writes of the test database, through DSN PS2 with ? parameters.
''' </summary>
Module Db
    Function Sql(ByVal sentencia As String, ByVal ParamArray valores() As Object) As Object
        Using c As New OdbcConnection("Dsn=PS2;uid=ps2")
            c.Open()
            Using cmd As New OdbcCommand(sentencia, c)
                For Each v As Object In valores
                    cmd.Parameters.AddWithValue("?", If(TypeOf v Is DateTime, CDate(v).ToString("yyyy-MM-dd HH:mm:ss"), v))
                Next
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    Function Consulta(ByVal sentencia As String, ByVal ParamArray valores() As Object) As String
        Return Convert.ToString(Sql(sentencia, valores))
    End Function
End Module
