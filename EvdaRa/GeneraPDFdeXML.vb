''' <summary>
''' Declares a class whose only member is an empty public constructor.
''' </summary>
Public Class GeneraPDFdeXML

    Public Sub New()
    End Sub

End Class
