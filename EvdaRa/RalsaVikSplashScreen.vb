Public Class RalsaVikSplashScreen

    ' Debido a que se actualiza el ststusLabel desde un thread de trabajo, será 
    ' necesario usar una llamada a un delegado para actualizar el control y evitar
    ' una excepción de subprocesamiento cruzado.
    Delegate Sub SetStatusCallback(ByVal statusText As String)

    Private Sub RalsaVikSplashScreen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Asignar la información de versión al control de la pantalla de presentación.
        Version.Text = System.String.Format(Version.Text, _
          My.Application.Info.Version.Major, _
          My.Application.Info.Version.Minor, _
          My.Application.Info.Version.MajorRevision, _
          My.Application.Info.Version.MinorRevision)

        ' Asignar la información de copyright al control de la pantalla de presentación.
        Copyright.Text = My.Application.Info.Copyright

    End Sub

    Public Sub SetStatus(ByVal statusText As String)
        If Me.Status.InvokeRequired Then
            Dim d As New SetStatusCallback(AddressOf SetStatus)
            Me.Invoke(d, New Object() {statusText})
        Else
            Me.Status.Text = statusText
            If Me.Status.Text = "Listo" Then Me.Hide() : Me.Close() Else Exit Sub
        End If
    End Sub

End Class
