' The small dialog base form of the PS2 dialogs: the derived forms (Configuracion, FormLicencia,
' FormTanques, ...) bring their own controls, background and buttons.
Public Class PS3SmallFormDialog
    Inherits Form

    Private components As System.ComponentModel.IContainer

    Public Sub New()
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.ClientSize = New Size(600, 385)
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    ' Accepts the dialog. Derived forms override it for their OK button.
    Public Overridable Sub OK_Button_Click(ByVal sender As Object, ByVal e As EventArgs)
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub
End Class
