Imports Classes

''' <summary>
''' Draws the tanks in the main window's panel: one 200x200 picture per tank, in rows.
''' </summary>
Public Class TanquesController

    ''' <summary>
    ''' Replaces the panel's pictures with one per tank: the image from Tanque.GetBitMap, Tag the
    ''' Tanque (ShowDetails reads it), a click calls details; then descripcion is called.
    ''' </summary>
    Public Sub DrawTanqsInPanel(ByVal panel As Panel, ByVal tanques As List(Of Tanque), ByVal details As EventHandler, ByVal descripcion As MethodInvoker)
        RemoveTanqsInPanel(panel)
        Dim x As Integer = 0
        Dim y As Integer = 0
        For Each t As Tanque In tanques
            If x > 0 AndAlso x + 200 > panel.ClientSize.Width Then
                x = 0
                y += 200
            End If
            Dim pb As New PictureBox()
            pb.Size = New Size(200, 200)
            pb.Location = New Point(x, y)
            pb.BackColor = Color.Transparent
            pb.Image = t.GetBitMap()
            pb.Tag = t
            AddHandler pb.Click, details
            panel.Controls.Add(pb)
            x += 200
        Next
        If descripcion IsNot Nothing Then descripcion()
    End Sub

    ''' <summary>
    ''' Draws the database's tanks and, marked IsUnknown, the console's tanks that the database
    ''' lacks; returns the list drawn.
    ''' </summary>
    Public Function DrawUnknownTanqsInPanel(ByVal panel As Panel, ByVal dbTanques As List(Of Tanque), ByVal cmtTanques As List(Of Tanque), ByVal details As EventHandler, ByVal descripcion As MethodInvoker) As List(Of Tanque)
        Dim dibujados As New List(Of Tanque)(dbTanques)
        For Each c As Tanque In cmtTanques
            Dim numero As String = c.Numero
            If dibujados.Find(Function(t) t.Numero = numero) Is Nothing Then
                c.IsUnknown = True
                dibujados.Add(c)
            End If
        Next
        DrawTanqsInPanel(panel, dibujados, details, descripcion)
        Return dibujados
    End Function

    ''' <summary>
    ''' Redraws each picture from the tank of the list with its number (the next animation frame).
    ''' </summary>
    Public Sub UpdateTanqsInPanel(ByVal panel As Panel, ByVal tanques As List(Of Tanque))
        For Each pb As PictureBox In panel.Controls.OfType(Of PictureBox)()
            Dim t As Tanque = TryCast(pb.Tag, Tanque)
            If t Is Nothing Then Continue For
            Dim numero As String = t.Numero
            Dim actual As Tanque = If(tanques Is Nothing, Nothing, tanques.Find(Function(x) x.Numero = numero))
            If actual IsNot Nothing Then t = actual
            pb.Tag = t
            Dim anterior As Image = pb.Image
            pb.Image = t.GetBitMap()
            If anterior IsNot Nothing Then anterior.Dispose()
        Next
    End Sub

    Public Sub RemoveTanqsInPanel(ByVal panel As Panel)
        While panel.Controls.Count > 0
            panel.Controls(0).Dispose()
        End While
    End Sub
End Class
