''' <summary>
''' Declares an empty form class that adds no members or behaviour of its own.
''' </summary>
Public Class FormBrowser

End Class
