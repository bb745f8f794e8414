''' <summary>
''' Turns tank-reception, tank-inventory and fuel-sale records into single delimited text lines.
''' Each class stores one record in properties and exposes a read-only ToString property, plus
''' ToCSVString for the two sale classes, that concatenates the values in a fixed field order with
''' literal 0 placeholders and a trailing delimiter. Keys are left-padded, quantities pass through
''' custom numeric patterns whose second and third sections print negatives and zero as 0, and dates
''' use yyyy-MM-dd HH:mm:ss.ff. The line number given to each constructor is kept in base-class
''' state, and the string properties must be set before output is read.
''' </summary>
Public Class LineaRECRecepcion
    Inherits LineaREC
    ''' <summary>
    ''' Forwards only the line number, so the caller fills NumeroTanque and the other values before
    ''' reading ToString.
    ''' </summary>
    Public Sub New(linea As Integer)
        MyBase.New(linea)
    End Sub
    ''' <summary>
    ''' Derives a reception line from an existing LineaREC by copying its measurements and
    ''' timestamps. The folio becomes one more than the source's and the source folio is kept as the
    ''' relation, so a source with Folio 41 yields Folio 42 and FolioRelacion 41.
    ''' </summary>
    Public Sub New(nlinea As Integer, lineRec As LineaREC)
        MyBase.New(nlinea)
        Folio = lineRec.Folio + 1
        NumeroTanque = lineRec.NumeroTanque
        VolumenInicial = lineRec.VolumenInicial
        VolumenFinal = lineRec.VolumenFinal
        VolumenRecepcion = lineRec.VolumenRecepcion
        Temperatura = lineRec.Temperatura
        Recepcion = lineRec.Recepcion
        Generacion = lineRec.Generacion
        ' The record type is set to DR here rather than copied from the source.
        TipoRegistro = "DR"
        ' lineRec is only read in this constructor, so the source line keeps its own folio.
        FolioRelacion = lineRec.Folio
    End Sub
    ''' <summary>
    ''' Builds the pipe-delimited reception line in this order: folio, two 0 fields, tank number, a
    ''' 0, the three volumes, temperature, five 0 fields, reception and generation times, a 0,
    ''' record type, related folio, two 0 fields and a trailing pipe.
    ''' </summary>
    Public ReadOnly Property ToString()
        Get
            ' The tank number is zero-padded to two characters, so 3 becomes 03, and longer values
            ' stay whole. Volumes print up to three decimals without leading or trailing zeros:
            ' 1500.25 gives 1500.25, 0.5 gives .5, and a negative volume gives 0. Temperature
            ' keeps two decimals, so 21.456 gives 21.46. The decimal separator follows the current
            ' culture.
            Return Me.Folio & "|0|0|" &
                NumeroTanque.PadLeft(2, "0") & "|0|" &
                String.Format("{0:#########.###;0;0}", VolumenInicial) & "|" &
                String.Format("{0:#########.###;0;0}", VolumenFinal) & "|" &
                String.Format("{0:#########.###;0;0}", VolumenRecepcion) & "|" &
                String.Format("{0:###.##;0;0}", Temperatura) & "|0|0|0|0|0|" &
                Me.Recepcion.ToString("yyyy-MM-dd HH:mm:ss.ff") & "|" &
                Me.Generacion.ToString("yyyy-MM-dd HH:mm:ss.ff") & "|" &
                "0|" & Me.TipoRegistro & "|" &
                Me.FolioRelacion & "|0|0|"
        End Get
    End Property
End Class
''' <summary>
''' Represents one tank inventory line, whose ToString writes the ten fields listed below
''' pipe-separated, ending with a trailing pipe.
''' </summary>
Public Class LineaTQS
    Inherits LineaCV
    ''' <summary>
    ''' Stores the line number in the inherited nLinea, and the record values are assigned
    ''' afterwards through the properties.
    ''' </summary>
    Sub New(linea As Integer)
        nLinea = linea
    End Sub
    ''' <summary>
    ''' RFC is right-aligned to 13 characters with spaces. ClaveCliente, NumeroTanque and
    ''' ClaveProducto are zero-padded to 10, 2 and 5 characters, so ClaveProducto 34 becomes 00034.
    ''' PadLeft never truncates, and calling it on a property left as Nothing throws.
    ''' </summary>
    Public ReadOnly Property ToString()
        Get
            '1=RFC
            '2=ClaveCliente
            '3=NumeroTanque
            '4=ClaveProducto
            '5=CapacidadTanque
            '6=CapacidadOperativaTanque
            '7=CapacidadUtilTanque
            '8=CapacidadFondajeTanque
            '9=VolumenMinimoOperacion
            '10=EstadoTanque
            '11=fin
            Return Me.RFC.PadLeft(13) & "|" &
                Me.ClaveCliente.PadLeft(10, "0") & "|" &
                Me.NumeroTanque.PadLeft(2, "0") & "|" &
                Me.ClaveProducto.PadLeft(5, "0") & "|" &
                String.Format("{0:#########.###;0;0}", Me.CapacidadTanque) & "|" &
                String.Format("{0:#########.###;0;0}", Me.CapacidadOperativaTanque) & "|" &
                String.Format("{0:#########.###;0;0}", Me.CapacidadUtilTanque) & "|" &
                String.Format("{0:#########.###;0;0}", Me.CapacidadFondajeTanque) & "|" &
                String.Format("{0:#########.###;0;0}", Me.VolumenMinimoOperacion) & "|" &
                Me.EstadoTanque & "|"
        End Get
    End Property
    ''' <summary>
    ''' In ToString a 12-character value gains one leading space to reach 13.
    ''' </summary>
    Private _RFC As String
    Public Property RFC As String
        Set(value As String)
            _RFC = value
        End Set
        Get
            Return Me._RFC
        End Get
    End Property
    Private _ClaveCliente As String
    Public Property ClaveCliente As String
        Set(value As String)
            _ClaveCliente = value
        End Set
        Get
            Return Me._ClaveCliente
        End Get
    End Property
    Private _NumeroTanque As String
    Public Property NumeroTanque As String
        Set(value As String)
            _NumeroTanque = value
        End Set
        Get
            Return Me._NumeroTanque
        End Get
    End Property
    Private _ClaveProducto As String
    Public Property ClaveProducto As String
        Set(value As String)
            _ClaveProducto = value
        End Set
        Get
            Return Me._ClaveProducto
        End Get
    End Property
    ''' <summary>
    ''' The capacities and the minimum operating volume share the three-decimal pattern in ToString,
    ''' so any negative value is written as 0 rather than with a sign.
    ''' </summary>
    Private _CapacidadTanque As Double
    Public Property CapacidadTanque As Double
        Set(value As Double)
            _CapacidadTanque = value
        End Set
        Get
            Return Me._CapacidadTanque
        End Get
    End Property
    Private _CapacidadOperativaTanque As Double
    Public Property CapacidadOperativaTanque As Double
        Set(value As Double)
            _CapacidadOperativaTanque = value
        End Set
        Get
            Return Me._CapacidadOperativaTanque
        End Get
    End Property
    Private _CapacidadUtilTanque As Double
    Public Property CapacidadUtilTanque As Double
        Set(value As Double)
            _CapacidadUtilTanque = value
        End Set
        Get
            Return Me._CapacidadUtilTanque
        End Get
    End Property
    Private _CapacidadFondajeTanque As Double
    Public Property CapacidadFondajeTanque As Double
        Set(value As Double)
            _CapacidadFondajeTanque = value
        End Set
        Get
            Return Me._CapacidadFondajeTanque
        End Get
    End Property
    Private _VolumenMinimoOperacion As Double
    Public Property VolumenMinimoOperacion As Double
        Set(value As Double)
            _VolumenMinimoOperacion = value
        End Set
        Get
            Return Me._VolumenMinimoOperacion
        End Get
    End Property
    ''' <summary>
    ''' Written unpadded as the last field, and a value left as Nothing concatenates as an empty
    ''' field.
    ''' </summary>
    Private _EstadoTanque As String
    Public Property EstadoTanque As String
        Set(value As String)
            _EstadoTanque = value
        End Set
        Get
            Return Me._EstadoTanque
        End Get
    End Property
End Class
''' <summary>
''' Sale header line. ToString and ToCSVString emit the same twelve fields and differ only in using
''' a pipe or a comma as separator.
''' </summary>
Public Class LineaVTACabecera
    Inherits LineaCV
    Sub New(linea As Integer)
        nLinea = linea
    End Sub

    ''' <summary>
    ''' The record type is the literal C. NumeroRegistros, NumeroDispensario, IdManguera and
    ''' ClaveProducto go out unpadded. Field 9 is always the literal 0 and field 11 always the
    ''' literal timestamp 0001-01-01 01:01:01.00000, neither taken from a property.
    ''' </summary>
    Public ReadOnly Property ToString()
        Get
            'TipoRegistro      1
            'RFC               2
            'ClaveCliente      3
            'NumeroRegistros   4
            'NumeroDispensario 5
            'IdManguera        6
            'ClaveProducto     7
            'VolumenVenta      8
            'VolumenMedidor    9
            'ImporteTotalVenta 10
            'CampoFijo2        11
            'Generacion        12            
            Return "C|" & _
                Me.RFC.PadLeft(13) & "|" & _
                Me.ClaveCliente.PadLeft(10, "0") & "|" & _
                Me.NumeroRegistros & "|" & _
                Me.NumeroDispensario & "|" & _
                Me.IdManguera & "|" & _
                Me.ClaveProducto & "|" & _
                String.Format("{0:#########.###;0;0}", Me.SumatoriaVolumen) & "|0|" & _
                String.Format("{0:##########.###;0;0}", Me.SumatoriaImportes) & "|0001-01-01 01:01:01.00000|" & _
                Me.Generacion.ToString("yyyy-MM-dd HH:mm:ss.ff") & "|"
        End Get
    End Property
    ''' <summary>
    ''' Values are written without quoting, so each field's text is placed as-is between the commas.
    ''' </summary>
    Public ReadOnly Property ToCSVString()
        Get
            'TipoRegistro      1
            'RFC               2
            'ClaveCliente      3
            'NumeroRegistros   4
            'NumeroDispensario 5
            'IdManguera        6
            'ClaveProducto     7
            'VolumenVenta      8
            'VolumenMedidor    9
            'ImporteTotalVenta 10
            'CampoFijo2        11
            'Generacion        12            
            Return "C," & _
                Me.RFC.PadLeft(13) & "," & _
                Me.ClaveCliente.PadLeft(10, "0") & "," & _
                Me.NumeroRegistros & "," & _
                Me.NumeroDispensario & "," & _
                Me.IdManguera & "," & _
                Me.ClaveProducto & "," & _
                String.Format("{0:#########.###;0;0}", Me.SumatoriaVolumen) & ",0," & _
                String.Format("{0:##########.###;0;0}", Me.SumatoriaImportes) & ",0001-01-01 01:01:01.00000," & _
                Me.Generacion.ToString("yyyy-MM-dd HH:mm:ss.ff") & ","
        End Get
    End Property
    Private _TipoRegistro As String
    Public Property TipoRegistro As String
        Set(value As String)
            _TipoRegistro = value
        End Set
        Get
            Return Me._TipoRegistro
        End Get
    End Property
    Private _RFC As String
    Public Property RFC As String
        Set(value As String)
            _RFC = value
        End Set
        Get
            Return Me._RFC
        End Get
    End Property
    Private _ClaveCliente As String
    Public Property ClaveCliente As String
        Set(value As String)
            _ClaveCliente = value
        End Set
        Get
            Return Me._ClaveCliente
        End Get
    End Property
    ''' <summary>
    ''' Kept as text and written verbatim as field 4 of the header.
    ''' </summary>
    Private _NumeroRegistros As String
    Public Property NumeroRegistros As String
        Set(value As String)
            _NumeroRegistros = value
        End Set
        Get
            Return Me._NumeroRegistros
        End Get
    End Property
    Private _NumeroDispensario As String
    Public Property NumeroDispensario As String
        Set(value As String)
            _NumeroDispensario = value
        End Set
        Get
            Return Me._NumeroDispensario
        End Get
    End Property
    Private _IdManguera As String
    Public Property IdManguera As String
        Set(value As String)
            _IdManguera = value
        End Set
        Get
            Return Me._IdManguera
        End Get
    End Property
    Private _ClaveProducto As String
    Public Property ClaveProducto As String
        Set(value As String)
            _ClaveProducto = value
        End Set
        Get
            Return Me._ClaveProducto
        End Get
    End Property
    ''' <summary>
    ''' Written through the three-decimal pattern as field 8, where a negative total prints as 0.
    ''' </summary>
    Private _SumatoriaVolumen As Double
    Public Property SumatoriaVolumen As Double
        Set(value As Double)
            _SumatoriaVolumen = value
        End Set
        Get
            Return Me._SumatoriaVolumen
        End Get
    End Property
    Private _CampoFijo1 As Double
    Public Property CampoFijo1 As Double
        Set(value As Double)
            _CampoFijo1 = value
        End Set
        Get
            Return Me._CampoFijo1
        End Get
    End Property
    Private _CampoFijo2 As DateTime
    Public Property CampoFijo2 As DateTime
        Set(value As DateTime)
            _CampoFijo2 = value
        End Set
        Get
            Return Me._CampoFijo2
        End Get
    End Property
    Private _SumatoriaImportes As Double
    Public Property SumatoriaImportes As Double
        Set(value As Double)
            _SumatoriaImportes = value
        End Set
        Get
            Return Me._SumatoriaImportes
        End Get
    End Property
    ''' <summary>
    ''' Formatted with two fractional-second digits, which truncate rather than round, so
    ''' 14:05:09.987 prints as 14:05:09.98.
    ''' </summary>
    Private _Generacion As DateTime
    Public Property Generacion As DateTime
        Set(value As DateTime)
            _Generacion = value
        End Set
        Get
            Return Me._Generacion
        End Get
    End Property
End Class
''' <summary>
''' Sale detail line for one transaction, with pipe and CSV layouts that differ only in the
''' separator.
''' </summary>
Public Class LineaVTADetalle
    Inherits LineaCV
    Sub New(linea As Integer)
        nLinea = linea
    End Sub

    ''' <summary>
    ''' TipoRegistro comes from the property, unlike the header's literal C. NumeroUnicoVenta is
    ''' zero-padded to ten characters, so 4521 becomes 0000004521, while dispenser, hose and product
    ''' are written unpadded.
    ''' </summary>
    Public ReadOnly Property ToString()
        Get
            'TipoRegistro           1
            'RFC                    2
            'ClaveCliente           3
            'NumeroUnicoVenta       4
            'NumeroDispensario      5
            'IdManguera             6
            'ClaveProducto          7
            'VolumenVenta           8
            'PrecioUnitarioProducto 9
            'ImporteTotalVenta      10
            'FechaTransaccion       11
            'Generacion             12
            Return Me.TipoRegistro & "|" &
                Me.RFC.PadLeft(13) & "|" &
                Me.ClaveCliente.PadLeft(10, "0") & "|" &
                Me.NumeroUnicoVenta.PadLeft(10, "0") & "|" &
                Me.NumeroDispensario & "|" &
                Me.IdManguera & "|" &
                Me.ClaveProducto & "|" &
                String.Format("{0:#########.###;0;0}", Me.VolumenVenta) & "|" &
                Me.PrecioUnitarioProducto & "|" &
                String.Format("{0:##########.###;0;0}", Me.ImporteTotalVenta) & "|" &
                Me.FechaTransaccion.ToString("yyyy-MM-dd HH:mm:ss.ff") & "|" &
                Me.Generacion.ToString("yyyy-MM-dd HH:mm:ss.ff") & "|"
        End Get
    End Property
    ''' <summary>
    ''' Mirrors ToString field for field with commas, so a change to one layout has to be repeated
    ''' in the other to keep both outputs aligned.
    ''' </summary>
    Public ReadOnly Property ToCSVString()
        Get
            'TipoRegistro           1
            'RFC                    2
            'ClaveCliente           3
            'NumeroUnicoVenta       4
            'NumeroDispensario      5
            'IdManguera             6
            'ClaveProducto          7
            'VolumenVenta           8
            'PrecioUnitarioProducto 9
            'ImporteTotalVenta      10
            'FechaTransaccion       11
            'Generacion             12
            Return Me.TipoRegistro & "," &
                Me.RFC.PadLeft(13) & "," &
                Me.ClaveCliente.PadLeft(10, "0") & "," &
                Me.NumeroUnicoVenta.PadLeft(10, "0") & "," &
                Me.NumeroDispensario & "," &
                Me.IdManguera & "," &
                Me.ClaveProducto & "," &
                String.Format("{0:#########.###;0;0}", Me.VolumenVenta) & "," &
                Me.PrecioUnitarioProducto & "," &
                String.Format("{0:##########.###;0;0}", Me.ImporteTotalVenta) & "," &
                Me.FechaTransaccion.ToString("yyyy-MM-dd HH:mm:ss.ff") & "," &
                Me.Generacion.ToString("yyyy-MM-dd HH:mm:ss.ff") & ","
        End Get
    End Property
    Private _TipoRegistro As String
    Public Property TipoRegistro As String
        Set(value As String)
            _TipoRegistro = value
        End Set
        Get
            Return Me._TipoRegistro
        End Get
    End Property
    Private _RFC As String
    Public Property RFC As String
        Set(value As String)
            _RFC = value
        End Set
        Get
            Return Me._RFC
        End Get
    End Property
    Private _ClaveCliente As String
    Public Property ClaveCliente As String
        Set(value As String)
            _ClaveCliente = value
        End Set
        Get
            Return Me._ClaveCliente
        End Get
    End Property
    Private _NumeroDispensario As String
    Public Property NumeroDispensario As String
        Set(value As String)
            _NumeroDispensario = value
        End Set
        Get
            Return Me._NumeroDispensario
        End Get
    End Property
    ''' <summary>
    ''' Zero-padded to ten characters in both outputs, and values longer than ten are kept whole.
    ''' </summary>
    Private _NumeroUnicoVenta As String
    Public Property NumeroUnicoVenta As String
        Set(value As String)
            _NumeroUnicoVenta = value
        End Set
        Get
            Return Me._NumeroUnicoVenta
        End Get
    End Property
    Private _IdManguera As String
    Public Property IdManguera As String
        Set(value As String)
            _IdManguera = value
        End Set
        Get
            Return Me._IdManguera
        End Get
    End Property
    Private _ClaveProducto As String
    Public Property ClaveProducto As String
        Set(value As String)
            _ClaveProducto = value
        End Set
        Get
            Return Me._ClaveProducto
        End Get
    End Property
    Private _VolumenVenta As Double
    Public Property VolumenVenta As Double
        Set(value As Double)
            _VolumenVenta = value
        End Set
        Get
            Return Me._VolumenVenta
        End Get
    End Property
    ''' <summary>
    ''' Unlike the volume and amount, the unit price is concatenated without a format pattern. It
    ''' therefore uses the default Double-to-string conversion of the current culture: 21.5 prints
    ''' 21.5, and a negative price keeps its minus sign.
    ''' </summary>
    Private _PrecioUnitarioProducto As Double
    Public Property PrecioUnitarioProducto As Double
        Set(value As Double)
            _PrecioUnitarioProducto = value
        End Set
        Get
            Return Me._PrecioUnitarioProducto
        End Get
    End Property
    ''' <summary>
    ''' Field 10, where both negative values and zero print as 0 through the second and third
    ''' pattern sections.
    ''' </summary>
    Private _ImporteTotalVenta As Double
    Public Property ImporteTotalVenta As Double
        Set(value As Double)
            _ImporteTotalVenta = value
        End Set
        Get
            Return Me._ImporteTotalVenta
        End Get
    End Property
    ''' <summary>
    ''' Field 11. A value never assigned keeps DateTime's default and prints as 0001-01-01
    ''' 00:00:00.00.
    ''' </summary>
    Private _FechaTransaccion As DateTime
    Public Property FechaTransaccion As DateTime
        Set(value As DateTime)
            _FechaTransaccion = value
        End Set
        Get
            Return Me._FechaTransaccion
        End Get
    End Property
    Private _Generacion As DateTime
    Public Property Generacion As DateTime
        Set(value As DateTime)
            _Generacion = value
        End Set
        Get
            Return Me._Generacion
        End Get
    End Property
End Class
