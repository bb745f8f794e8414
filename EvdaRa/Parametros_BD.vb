''' <summary>
''' Holds ten public String fields with no logic or methods, so each value is stored exactly as
''' assigned and callers handle any conversion.
''' </summary>
Public Class Parametros_BD
#Region "VARIABLES"
    Public Folio As String
    Public VolumenPemex As String
    Public claveVehiculo As String
    Public TotalDocumentos As String
    Public TAD As String
    Public FechaDocumento As String
    Public TipoDocumento As String
    Public RFC As String
    Public ClaveCliente As String
    Public Importe As String
#End Region
End Class
