''' <summary>
''' Base of every volumetric-control line record: the line's number in its file.
''' </summary>
Public Class LineaCV
    Protected nLinea As Integer
End Class
''' <summary>
''' Reception record: the fields LineaRECRecepcion copies from its source line and prints.
''' </summary>
Public Class LineaREC
    Inherits LineaCV
    Public Sub New(linea As Integer)
        nLinea = linea
    End Sub
    Public Property Folio As Integer
    Public Property NumeroTanque As String
    Public Property VolumenInicial As Double
    Public Property VolumenFinal As Double
    Public Property VolumenRecepcion As Double
    Public Property Temperatura As Double
    Public Property Recepcion As DateTime
    Public Property Generacion As DateTime
    Public Property TipoRegistro As String
    Public Property FolioRelacion As Integer
End Class
