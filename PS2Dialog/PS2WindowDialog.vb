' The window-sized dialog base form of the PS2 dialogs (MostrarPPEMEX): the derived form brings
' its own controls.
Public Class PS2WindowDialog
    Inherits Form

    Private components As System.ComponentModel.IContainer

    Public Sub New()
        Me.StartPosition = FormStartPosition.CenterScreen
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
End Class
