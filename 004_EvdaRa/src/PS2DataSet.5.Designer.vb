Option Strict Off
Option Explicit On

Partial Public Class PS2DataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class RecepcionEnTanqueDataTable
        Inherits Global.System.Data.TypedTableBase(Of RecepcionEnTanqueRow)
        
        Private columnRFC As Global.System.Data.DataColumn
        
        Private columnClaveCliente As Global.System.Data.DataColumn
        
        Private columnNoTanque As Global.System.Data.DataColumn
        
        Private columnClaveProducto As Global.System.Data.DataColumn
        
        Private columnVolumenInicial As Global.System.Data.DataColumn
        
        Private columnVolumenFinal As Global.System.Data.DataColumn
        
        Private columnVolumenRecepcion As Global.System.Data.DataColumn
        
        Private columnTemperatura As Global.System.Data.DataColumn
        
        Private columnTAD As Global.System.Data.DataColumn
        
        Private columnTipoDocumento As Global.System.Data.DataColumn
        
        Private columnFechaDocumento As Global.System.Data.DataColumn
        
        Private columnFolio As Global.System.Data.DataColumn
        
        Private columnVolumenPemex As Global.System.Data.DataColumn
        
        Private columnFechaLlegada As Global.System.Data.DataColumn
        
        Private columnArchivoGenerado As Global.System.Data.DataColumn
        
        Private columnfoliounico As Global.System.Data.DataColumn
        
        Private columnclaveVehiculo As Global.System.Data.DataColumn
        
        Private columnTotalDocumentos As Global.System.Data.DataColumn
        
        Private columnTotalRecepciones As Global.System.Data.DataColumn
        
        Private columnImporte As Global.System.Data.DataColumn
        
        Private columnfoliounico1 As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RecepcionEnTanqueRowChanged As RecepcionEnTanqueRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RecepcionEnTanqueRowDeleting As RecepcionEnTanqueRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RecepcionEnTanqueRowDeleted As RecepcionEnTanqueRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddRecepcionEnTanqueRow(ByVal row As RecepcionEnTanqueRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddRecepcionEnTanqueRow(ByVal RFC As String, ByVal ClaveCliente As String, ByVal NoTanque As String, ByVal ClaveProducto As String, ByVal VolumenInicial As Double, ByVal VolumenFinal As Double, ByVal VolumenRecepcion As Double, ByVal Temperatura As Double, ByVal TAD As String, ByVal TipoDocumento As String, ByVal FechaDocumento As Date, ByVal Folio As Decimal, ByVal VolumenPemex As Double, ByVal FechaLlegada As Date, ByVal ArchivoGenerado As Date, ByVal foliounico As ULong, ByVal claveVehiculo As String, ByVal TotalDocumentos As Integer, ByVal TotalRecepciones As Integer, ByVal Importe As Decimal) As RecepcionEnTanqueRow
            Dim rowRecepcionEnTanqueRow As RecepcionEnTanqueRow = CType(Me.NewRow,RecepcionEnTanqueRow)
            Dim columnValuesArray() As Object = New Object() {RFC, ClaveCliente, NoTanque, ClaveProducto, VolumenInicial, VolumenFinal, VolumenRecepcion, Temperatura, TAD, TipoDocumento, FechaDocumento, Folio, VolumenPemex, FechaLlegada, ArchivoGenerado, foliounico, claveVehiculo, TotalDocumentos, TotalRecepciones, Importe, Nothing}
            rowRecepcionEnTanqueRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowRecepcionEnTanqueRow)
            Return rowRecepcionEnTanqueRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByfoliounico(ByVal foliounico As ULong) As RecepcionEnTanqueRow
            Return CType(Me.Rows.Find(New Object() {foliounico}),RecepcionEnTanqueRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As RecepcionEnTanqueDataTable = CType(MyBase.Clone,RecepcionEnTanqueDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RecepcionEnTanqueDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnRFC = MyBase.Columns("RFC")
            Me.columnClaveCliente = MyBase.Columns("ClaveCliente")
            Me.columnNoTanque = MyBase.Columns("NoTanque")
            Me.columnClaveProducto = MyBase.Columns("ClaveProducto")
            Me.columnVolumenInicial = MyBase.Columns("VolumenInicial")
            Me.columnVolumenFinal = MyBase.Columns("VolumenFinal")
            Me.columnVolumenRecepcion = MyBase.Columns("VolumenRecepcion")
            Me.columnTemperatura = MyBase.Columns("Temperatura")
            Me.columnTAD = MyBase.Columns("TAD")
            Me.columnTipoDocumento = MyBase.Columns("TipoDocumento")
            Me.columnFechaDocumento = MyBase.Columns("FechaDocumento")
            Me.columnFolio = MyBase.Columns("Folio")
            Me.columnVolumenPemex = MyBase.Columns("VolumenPemex")
            Me.columnFechaLlegada = MyBase.Columns("FechaLlegada")
            Me.columnArchivoGenerado = MyBase.Columns("ArchivoGenerado")
            Me.columnfoliounico = MyBase.Columns("foliounico")
            Me.columnclaveVehiculo = MyBase.Columns("claveVehiculo")
            Me.columnTotalDocumentos = MyBase.Columns("TotalDocumentos")
            Me.columnTotalRecepciones = MyBase.Columns("TotalRecepciones")
            Me.columnImporte = MyBase.Columns("Importe")
            Me.columnfoliounico1 = MyBase.Columns("foliounico1")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnRFC = New Global.System.Data.DataColumn("RFC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFC)
            Me.columnClaveCliente = New Global.System.Data.DataColumn("ClaveCliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClaveCliente)
            Me.columnNoTanque = New Global.System.Data.DataColumn("NoTanque", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoTanque)
            Me.columnClaveProducto = New Global.System.Data.DataColumn("ClaveProducto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClaveProducto)
            Me.columnVolumenInicial = New Global.System.Data.DataColumn("VolumenInicial", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVolumenInicial)
            Me.columnVolumenFinal = New Global.System.Data.DataColumn("VolumenFinal", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVolumenFinal)
            Me.columnVolumenRecepcion = New Global.System.Data.DataColumn("VolumenRecepcion", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVolumenRecepcion)
            Me.columnTemperatura = New Global.System.Data.DataColumn("Temperatura", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTemperatura)
            Me.columnTAD = New Global.System.Data.DataColumn("TAD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTAD)
            Me.columnTipoDocumento = New Global.System.Data.DataColumn("TipoDocumento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoDocumento)
            Me.columnFechaDocumento = New Global.System.Data.DataColumn("FechaDocumento", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaDocumento)
            Me.columnFolio = New Global.System.Data.DataColumn("Folio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFolio)
            Me.columnVolumenPemex = New Global.System.Data.DataColumn("VolumenPemex", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVolumenPemex)
            Me.columnFechaLlegada = New Global.System.Data.DataColumn("FechaLlegada", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaLlegada)
            Me.columnArchivoGenerado = New Global.System.Data.DataColumn("ArchivoGenerado", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArchivoGenerado)
            Me.columnfoliounico = New Global.System.Data.DataColumn("foliounico", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfoliounico)
            Me.columnclaveVehiculo = New Global.System.Data.DataColumn("claveVehiculo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclaveVehiculo)
            Me.columnTotalDocumentos = New Global.System.Data.DataColumn("TotalDocumentos", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalDocumentos)
            Me.columnTotalRecepciones = New Global.System.Data.DataColumn("TotalRecepciones", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalRecepciones)
            Me.columnImporte = New Global.System.Data.DataColumn("Importe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte)
            Me.columnfoliounico1 = New Global.System.Data.DataColumn("foliounico1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfoliounico1)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnfoliounico}, true))
            Me.columnRFC.DefaultValue = CType("""""",String)
            Me.columnRFC.MaxLength = 13
            Me.columnClaveCliente.DefaultValue = CType("""""",String)
            Me.columnClaveCliente.MaxLength = 10
            Me.columnNoTanque.DefaultValue = CType("""""",String)
            Me.columnNoTanque.MaxLength = 2
            Me.columnClaveProducto.DefaultValue = CType("""""",String)
            Me.columnClaveProducto.MaxLength = 5
            Me.columnVolumenInicial.DefaultValue = CType(0,Double)
            Me.columnVolumenFinal.DefaultValue = CType(0,Double)
            Me.columnVolumenRecepcion.DefaultValue = CType(0,Double)
            Me.columnTemperatura.DefaultValue = CType(0,Double)
            Me.columnTAD.DefaultValue = CType("""""",String)
            Me.columnTAD.MaxLength = 3
            Me.columnTipoDocumento.DefaultValue = CType("""""",String)
            Me.columnTipoDocumento.MaxLength = 2
            Me.columnfoliounico.AutoIncrementSeed = 1
            Me.columnfoliounico.AutoIncrementStep = 3
            Me.columnfoliounico.AllowDBNull = false
            Me.columnfoliounico.Unique = true
            Me.columnclaveVehiculo.DefaultValue = CType("""""",String)
            Me.columnclaveVehiculo.MaxLength = 50
            Me.columnTotalDocumentos.DefaultValue = CType(1,Integer)
            Me.columnTotalRecepciones.DefaultValue = CType(1,Integer)
            Me.columnfoliounico1.AutoIncrement = true
            Me.columnfoliounico1.AutoIncrementSeed = -1
            Me.columnfoliounico1.AutoIncrementStep = -1
            Me.columnfoliounico1.AllowDBNull = false
            Me.columnfoliounico1.ReadOnly = true
            Me.columnfoliounico1.Caption = "foliounico"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewRecepcionEnTanqueRow() As RecepcionEnTanqueRow
            Return CType(Me.NewRow,RecepcionEnTanqueRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RecepcionEnTanqueRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RecepcionEnTanqueRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.RecepcionEnTanqueRowChangedEvent) Is Nothing) Then
                RaiseEvent RecepcionEnTanqueRowChanged(Me, New RecepcionEnTanqueRowChangeEvent(CType(e.Row,RecepcionEnTanqueRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.RecepcionEnTanqueRowChangingEvent) Is Nothing) Then
                RaiseEvent RecepcionEnTanqueRowChanging(Me, New RecepcionEnTanqueRowChangeEvent(CType(e.Row,RecepcionEnTanqueRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.RecepcionEnTanqueRowDeletedEvent) Is Nothing) Then
                RaiseEvent RecepcionEnTanqueRowDeleted(Me, New RecepcionEnTanqueRowChangeEvent(CType(e.Row,RecepcionEnTanqueRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.RecepcionEnTanqueRowDeletingEvent) Is Nothing) Then
                RaiseEvent RecepcionEnTanqueRowDeleting(Me, New RecepcionEnTanqueRowChangeEvent(CType(e.Row,RecepcionEnTanqueRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveRecepcionEnTanqueRow(ByVal row As RecepcionEnTanqueRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As PS2DataSet = New PS2DataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "RecepcionEnTanqueDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class AlarmaEnTanqueDataTable
        Inherits Global.System.Data.TypedTableBase(Of AlarmaEnTanqueRow)
        
        Private columnRFC As Global.System.Data.DataColumn
        
        Private columnClaveCliente As Global.System.Data.DataColumn
        
        Private columnNoTanque As Global.System.Data.DataColumn
        
        Private columnEstado As Global.System.Data.DataColumn
        
        Private columnCambioEstado As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AlarmaEnTanque"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RFCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRFC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClaveClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClaveCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NoTanqueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNoTanque
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EstadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEstado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CambioEstadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCambioEstado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AlarmaEnTanqueRow
            Get
                Return CType(Me.Rows(index),AlarmaEnTanqueRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AlarmaEnTanqueRowChanging As AlarmaEnTanqueRowChangeEventHandler
        
    End Class
    
End Class
