''' <summary>
''' Displays a specified tank's details.
''' </summary>
Public Class TanqueDetalles
    Inherits PS2Dialog.PS3SmallFormDialog

    ''' <summary>
    ''' Tank whose data is shown; the parameterless constructor fills it with sample values, and the
    ''' other constructor replaces it.
    ''' </summary>
    Private tan As Classes.Tanque
    ''' <summary>
    ''' Index of the next animation frame, advanced by each timer tick and wrapped to the image
    ''' count.
    ''' </summary>
    Private i As Integer = 0

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Dim rand As New Random(Now.Second)


        tan = New Classes.Tanque

        tan.Capacidad = 80000
        tan.ClaveProducto = "32012"
        tan.Height = 20
        tan.Merma = 1000
        tan.Nombre = "PREMIUM"
        tan.Numero = "01"
        tan.ProductCode = "1"
        ' Next(20, 28) gives 20 to 27, and NextDouble adds a fraction below 1, so the temperature
        ' falls between 20 and just under 28.
        tan.Temperatura = rand.Next(20, 28) + rand.NextDouble
        tan.VolumenAgua = 10
        tan.VolumenDisponible = rand.Next(5000, 78000)
        tan.VolumenFondaje = 800
        tan.VolumenTC = 0

        Init()

    End Sub
    Public Sub New(ByVal tan As Classes.Tanque)
        ' Runs the sample setup, including Init, before the supplied tank replaces it and Init
        ' runs again.
        Me.New()

        Me.tan = tan
        Init()
    End Sub

    Sub Init()
        'Init Info
        NameLabel.Text = tan.Numero & " " & tan.Nombre
        ProductoDataLabel.Text = tan.Nombre
        ClaveDataLabel.Text = tan.ClaveProducto
        ' Positive values get group separators, while negative and zero values print "0"; for
        ' example, 80000 shows as "80,000".
        CapacidadDataLabel.Text = String.Format("{0:######,###.###;0;0}", tan.Capacidad)
        FondajeDataLabel.Text = String.Format("{0:######,###.###;0;0}", tan.VolumenFondaje)
        ' A percentage that is not above zero is shown as "(1%)" instead.
        If tan.GetPorcentaje > 0 Then
            VolDisponibleDataLabel.Text = String.Format("{0:######,###.###;0;0}", tan.VolumenDisponible) & " (" & tan.GetPorcentaje & "%)"
        Else
            VolDisponibleDataLabel.Text = String.Format("{0:######,###.###;0;0}", tan.VolumenDisponible) & " (1%)"
        End If

        AguaDataLabel.Text = String.Format("{0:######,###.###;0;0}", tan.VolumenAgua)
        TemperaturaDataLabel.Text = String.Format("{0:###.##;0;0}", tan.Temperatura) & " C"

        'Alarmas
        If tan.Alarms.Count > 0 Then
            ' The label is cleared first, so calling Init again does not keep earlier alarm text.
            Alarma1Label.Text = ""

            AlarmasPanel.Visible = True
            AlarmasPanel.BringToFront()

            For Each _al As Classes.TankAlarmType In tan.Alarms
                Alarma1Label.Text &= Utilities.Util.GetEnumDescription(_al) & vbNewLine
            Next

        Else
            FuncionesNormalesLabel.BringToFront()
            FuncionesNormalesLabel.Visible = True
        End If

        'PictureBox Y timer
        tan.SetDetailsImageList()

    End Sub

    Private Sub PainterTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PainterTimer.Tick
        ' Wraps the index; with 3 images, i = 3 becomes 0.
        i = i Mod tan.DetailsImageList.Count
        TanquePictureBox.Image = tan.DetailsImageList.Item(i)

        ' The error icon is drawn only on frames whose index is above 1, at position 180, 190.
        If tan.Alarms.Count > 0 And i > 1 Then
            Dim gre As Graphics = Graphics.FromImage(TanquePictureBox.Image)

            gre.DrawImage(GUI.Resources.GetResource("_error"), 180, 190)
            gre.Dispose()


        ElseIf tan.Alarms.Count = 0 Then
            FuncionesNormalesLabel.Visible = True
        End If
        i += 1
    End Sub
End Class
