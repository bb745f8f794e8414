''' <summary>
''' On each Timer1 tick, shows the next ImageList1 image in PictureBox1, wrapping around after the
''' last one.
''' </summary>
Public Class TestImages

    Dim i As Integer = 0

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        PictureBox1.Image = ImageList1.Images(i)
        i = (i + 1) Mod ImageList1.Images.Count
    End Sub
End Class
