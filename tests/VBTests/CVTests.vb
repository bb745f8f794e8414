''' <summary>
''' Checks the text layout of the CV line classes, both the pipe-separated ToString and the
''' comma-separated ToCSVString. The constructor switches the current culture to the invariant one,
''' so decimals print with a dot whatever machine runs the tests. Generado and Venta are shared by
''' the tests, and each test compares one full line. The expected strings show the formatting rules:
''' keys padded with zeros, an RFC led by a space, no leading zero before the point, and dates cut
''' to two fraction digits.
''' </summary>
Public Class CVTests
    Private ReadOnly Generado As New DateTime(2024, 3, 2, 0, 0, 0)
    ''' <summary>
    ''' The added 129 ms print as ".12", so the fraction is cut to two digits, not rounded.
    ''' </summary>
    Private ReadOnly Venta As DateTime = New DateTime(2024, 3, 1, 14, 5, 7).AddMilliseconds(129)

    Public Sub New()
        ' The lines print decimals in the current culture's format.
        Globalization.CultureInfo.CurrentCulture = Globalization.CultureInfo.InvariantCulture
    End Sub

    Private Function Tanque() As CV.LineaTQS
        ' Besides padding, NumeroTanque "7" prints as "07" and 39000.5 keeps its single decimal.
        Return New CV.LineaTQS(1) With {.RFC = "ABC010203XY9", .ClaveCliente = "1234", .NumeroTanque = "7", .ClaveProducto = "32011",
            .CapacidadTanque = 40000, .CapacidadOperativaTanque = 39000.5, .CapacidadUtilTanque = 38000, .CapacidadFondajeTanque = 0,
            .VolumenMinimoOperacion = 800, .EstadoTanque = "O"}
    End Function

    <Fact>
    Public Sub RecepcionFollowsItsSourceLine()
        ' The negative VolumenRecepcion is set on purpose; the expected line shows what comes out
        ' of it.
        Dim origen As New CV.LineaREC(1) With {.Folio = 41, .NumeroTanque = "3", .VolumenInicial = 1500.25, .VolumenFinal = 0.5,
            .VolumenRecepcion = -5.7, .Temperatura = 21.456, .Recepcion = Venta, .Generacion = Generado, .TipoRegistro = "RE"}
        Dim linea As New CV.LineaRECRecepcion(2, origen)
        ' The line is built from origen: Folio 41 prints as 42, tank "3" as "03", 0.5 as ".5",
        ' -5.7 as "6", 21.456 as "21.46" and type "RE" as "DR".
        Assert.Equal("42|0|0|03|0|1500.25|.5|6|21.46|0|0|0|0|0|2024-03-01 14:05:07.12|2024-03-02 00:00:00.00|0|DR|41|0|0|", linea.ToString)
    End Sub

    <Fact>
    Public Sub TanqueLayout()
        Assert.Equal(" ABC010203XY9|0000001234|07|32011|40000|39000.5|38000|0|800|O|", Tanque().ToString)
    End Sub

    <Fact>
    Public Sub TanqueWithoutClienteThrows()
        Dim linea = Tanque()
        linea.ClaveCliente = Nothing
        ' A missing ClaveCliente surfaces as a NullReferenceException from ToString, not as an
        ' empty field.
        Assert.Throws(Of NullReferenceException)(Function() linea.ToString)
    End Sub

    <Fact>
    Public Sub CabeceraIsAlwaysTypeC()
        Dim linea As New CV.LineaVTACabecera(1) With {.TipoRegistro = "D", .RFC = "ABC010203XY9", .ClaveCliente = "1234", .NumeroRegistros = "40",
            .NumeroDispensario = "1", .IdManguera = "2", .ClaveProducto = "32011", .SumatoriaVolumen = 0.5, .SumatoriaImportes = -10.2, .Generacion = Generado}
        ' TipoRegistro "D" is ignored and the header always starts with "C".
        Assert.Equal("C| ABC010203XY9|0000001234|40|1|2|32011|.5|0|10|0001-01-01 01:01:01.00000|2024-03-02 00:00:00.00|", linea.ToString)
        Assert.Equal("C, ABC010203XY9,0000001234,40,1,2,32011,.5,0,10,0001-01-01 01:01:01.00000,2024-03-02 00:00:00.00,", linea.ToCSVString)
    End Sub

    <Fact>
    Public Sub DetalleLayout()
        Dim linea As New CV.LineaVTADetalle(1) With {.TipoRegistro = "D", .RFC = "ABC010203XY9", .ClaveCliente = "1234", .NumeroUnicoVenta = "345",
            .NumeroDispensario = "1", .IdManguera = "2", .ClaveProducto = "32011", .VolumenVenta = 40.1234, .PrecioUnitarioProducto = 21.5,
            .ImporteTotalVenta = 862.65, .FechaTransaccion = Venta, .Generacion = Generado}
        ' 40.1234 prints with three decimals as 40.123, and NumeroUnicoVenta "345" is padded to
        ' ten digits.
        Assert.Equal("D| ABC010203XY9|0000001234|0000000345|1|2|32011|40.123|21.5|862.65|2024-03-01 14:05:07.12|2024-03-02 00:00:00.00|", linea.ToString)
        ' The CSV form is the same fields with "," in place of "|", trailing separator included.
        Assert.Equal("D, ABC010203XY9,0000001234,0000000345,1,2,32011,40.123,21.5,862.65,2024-03-01 14:05:07.12,2024-03-02 00:00:00.00,", linea.ToCSVString)
    End Sub
End Class
