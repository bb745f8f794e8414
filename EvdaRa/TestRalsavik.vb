' Reads a port from a new Configuracion form, hands it to a TanquesAdapter and keeps the Tanque
' list it returns. On Load, the form writes each tank's text into RichTextBox1, followed by a
' dashed separator. A failure in either step shows a critical message box.
Imports Controllers
Imports Classes

Public Class TestRalsavik
    Dim aTanques As TanquesAdapter
    Dim cTanques As TanquesController
    Dim Tanques As List(Of Tanque)
    Dim formConfiguracion As Configuracion

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Try
            cTanques = New TanquesController
            aTanques = New TanquesAdapter
            formConfiguracion = New Configuracion()
            aTanques = New TanquesAdapter(formConfiguracion.GetPort)
            Tanques = aTanques.GetDBTanqs
        Catch ex As Exception
            MsgBox(ex.ToString, MsgBoxStyle.Critical)
        End Try
    End Sub


    Private Sub TestRalsavik_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            ' If construction failed before the list was loaded, Tanques is Nothing, and this loop
            ' throws into the handler below.
            For Each Tanque As Tanque In Tanques
                RichTextBox1.AppendText(Tanque.ToString)
                RichTextBox1.AppendText("------------------------------------------------------" & vbCrLf)
            Next
        Catch ex As Exception
            MsgBox(ex.ToString, MsgBoxStyle.Critical)
        End Try
    End Sub
End Class
