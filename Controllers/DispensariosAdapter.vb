Imports Classes
Imports Utilities

''' <summary>
''' The station's dispensers from the Dispensarios table, one row per hose.
''' </summary>
Public Class DispensariosAdapter

    ''' <summary>
    ''' One Dispensario per NumeroDispensario, each with a Manguera (IdManguera, ClavePEMEX) per row.
    ''' </summary>
    Public Function GetDispensarios() As List(Of Dispensario)
        Dim dispensarios As New List(Of Dispensario)
        Dim rs As DataTable = Nothing
        If cDAL.EjecutaQuery("select NumeroDispensario, IdManguera, ClavePEMEX from Dispensarios order by NumeroDispensario, IdManguera", rs) Then
            For Each r As DataRow In rs.Rows
                Dim numero As String = r("NumeroDispensario").ToString().Trim().PadLeft(2, "0"c)
                Dim d As Dispensario = dispensarios.Find(Function(x) x.numero = numero)
                If d Is Nothing Then
                    d = New Dispensario(numero)
                    dispensarios.Add(d)
                End If
                d.mangueras.Add(New Manguera(r("IdManguera").ToString().Trim(), r("ClavePEMEX").ToString().Trim()))
            Next
        End If
        Return dispensarios
    End Function
End Class
