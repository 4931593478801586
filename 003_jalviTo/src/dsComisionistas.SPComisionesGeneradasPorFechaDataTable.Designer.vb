Partial Public Class dsComisionistas
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SPComisionesGeneradasPorFechaDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSPComisionesGeneradasPorFechaRow(ByVal Serie As String, ByVal Folio As String, ByVal Fecha As Date, ByVal Comisionista As String, ByVal TipoComisionista As String, ByVal Cliente As String, ByVal MontoOriginal As Decimal, ByVal MontoBase As Decimal, ByVal PorcentajeComision As Decimal, ByVal ImporteComision As Decimal, ByVal Comentarios As String, ByVal RutaXML As String, ByVal EmisorNombre As String, ByVal FechaInicial As Date, ByVal FechaFinal As Date) As SPComisionesGeneradasPorFechaRow
            Dim rowSPComisionesGeneradasPorFechaRow As SPComisionesGeneradasPorFechaRow = CType(Me.NewRow,SPComisionesGeneradasPorFechaRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Serie, Folio, Fecha, Comisionista, TipoComisionista, Cliente, MontoOriginal, MontoBase, PorcentajeComision, ImporteComision, Comentarios, RutaXML, EmisorNombre, FechaInicial, FechaFinal}
            rowSPComisionesGeneradasPorFechaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSPComisionesGeneradasPorFechaRow)
            Return rowSPComisionesGeneradasPorFechaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByidFacturaComisionista(ByVal idFacturaComisionista As Integer) As SPComisionesGeneradasPorFechaRow
            Return CType(Me.Rows.Find(New Object() {idFacturaComisionista}),SPComisionesGeneradasPorFechaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SPComisionesGeneradasPorFechaDataTable = CType(MyBase.Clone,SPComisionesGeneradasPorFechaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SPComisionesGeneradasPorFechaDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidFacturaComisionista = MyBase.Columns("idFacturaComisionista")
            Me.columnSerie = MyBase.Columns("Serie")
            Me.columnFolio = MyBase.Columns("Folio")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnComisionista = MyBase.Columns("Comisionista")
            Me.columnTipoComisionista = MyBase.Columns("TipoComisionista")
            Me.columnCliente = MyBase.Columns("Cliente")
            Me.columnMontoOriginal = MyBase.Columns("MontoOriginal")
            Me.columnMontoBase = MyBase.Columns("MontoBase")
            Me.columnPorcentajeComision = MyBase.Columns("PorcentajeComision")
            Me.columnImporteComision = MyBase.Columns("ImporteComision")
            Me.columnComentarios = MyBase.Columns("Comentarios")
            Me.columnRutaXML = MyBase.Columns("RutaXML")
            Me.columnEmisorNombre = MyBase.Columns("EmisorNombre")
            Me.columnFechaInicial = MyBase.Columns("FechaInicial")
            Me.columnFechaFinal = MyBase.Columns("FechaFinal")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnidFacturaComisionista = New Global.System.Data.DataColumn("idFacturaComisionista", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidFacturaComisionista)
            Me.columnSerie = New Global.System.Data.DataColumn("Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie)
            Me.columnFolio = New Global.System.Data.DataColumn("Folio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFolio)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnComisionista = New Global.System.Data.DataColumn("Comisionista", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComisionista)
            Me.columnTipoComisionista = New Global.System.Data.DataColumn("TipoComisionista", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoComisionista)
            Me.columnCliente = New Global.System.Data.DataColumn("Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCliente)
            Me.columnMontoOriginal = New Global.System.Data.DataColumn("MontoOriginal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMontoOriginal)
            Me.columnMontoBase = New Global.System.Data.DataColumn("MontoBase", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMontoBase)
            Me.columnPorcentajeComision = New Global.System.Data.DataColumn("PorcentajeComision", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcentajeComision)
            Me.columnImporteComision = New Global.System.Data.DataColumn("ImporteComision", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporteComision)
            Me.columnComentarios = New Global.System.Data.DataColumn("Comentarios", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComentarios)
            Me.columnRutaXML = New Global.System.Data.DataColumn("RutaXML", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRutaXML)
            Me.columnEmisorNombre = New Global.System.Data.DataColumn("EmisorNombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmisorNombre)
            Me.columnFechaInicial = New Global.System.Data.DataColumn("FechaInicial", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaInicial)
            Me.columnFechaFinal = New Global.System.Data.DataColumn("FechaFinal", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaFinal)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidFacturaComisionista}, true))
            Me.columnidFacturaComisionista.AutoIncrement = true
            Me.columnidFacturaComisionista.AllowDBNull = false
            Me.columnidFacturaComisionista.ReadOnly = true
            Me.columnidFacturaComisionista.Unique = true
            Me.columnSerie.MaxLength = 20
            Me.columnFolio.MaxLength = 20
            Me.columnFecha.AllowDBNull = false
            Me.columnComisionista.AllowDBNull = false
            Me.columnComisionista.MaxLength = 300
            Me.columnCliente.MaxLength = 300
            Me.columnMontoOriginal.AllowDBNull = false
            Me.columnMontoBase.AllowDBNull = false
            Me.columnPorcentajeComision.AllowDBNull = false
            Me.columnImporteComision.AllowDBNull = false
            Me.columnComentarios.MaxLength = 250
            Me.columnRutaXML.MaxLength = 500
            Me.columnEmisorNombre.AllowDBNull = false
            Me.columnEmisorNombre.MaxLength = 300
            Me.columnFechaInicial.ReadOnly = true
            Me.columnFechaFinal.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSPComisionesGeneradasPorFechaRow() As SPComisionesGeneradasPorFechaRow
            Return CType(Me.NewRow,SPComisionesGeneradasPorFechaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SPComisionesGeneradasPorFechaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SPComisionesGeneradasPorFechaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent SPComisionesGeneradasPorFechaRowChanged(Me, New SPComisionesGeneradasPorFechaRowChangeEvent(CType(e.Row,SPComisionesGeneradasPorFechaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent SPComisionesGeneradasPorFechaRowChanging(Me, New SPComisionesGeneradasPorFechaRowChangeEvent(CType(e.Row,SPComisionesGeneradasPorFechaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent SPComisionesGeneradasPorFechaRowDeleted(Me, New SPComisionesGeneradasPorFechaRowChangeEvent(CType(e.Row,SPComisionesGeneradasPorFechaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent SPComisionesGeneradasPorFechaRowDeleting(Me, New SPComisionesGeneradasPorFechaRowChangeEvent(CType(e.Row,SPComisionesGeneradasPorFechaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSPComisionesGeneradasPorFechaRow(ByVal row As SPComisionesGeneradasPorFechaRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsComisionistas = New dsComisionistas()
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
            attribute2.FixedValue = "SPComisionesGeneradasPorFechaDataTable"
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class SPComisionesPagadasDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnidFacturaComisionista As Global.System.Data.DataColumn
        
        Private columnSerie As Global.System.Data.DataColumn
        
        Private columnFolio As Global.System.Data.DataColumn
        
        Private columnFecha As Global.System.Data.DataColumn
        
        Private columnComisionista As Global.System.Data.DataColumn
        
        Private columnTipoComisionista As Global.System.Data.DataColumn
        
        Private columnCliente As Global.System.Data.DataColumn
        
        Private columnMontoOriginal As Global.System.Data.DataColumn
        
        Private columnMontoBase As Global.System.Data.DataColumn
        
        Private columnPorcentajeComision As Global.System.Data.DataColumn
        
        Private columnImporteComision As Global.System.Data.DataColumn
        
        Private columnComentarios As Global.System.Data.DataColumn
        
        Private columnRutaXML As Global.System.Data.DataColumn
        
        Private columnPagado As Global.System.Data.DataColumn
        
        Private columnEmisorNombre As Global.System.Data.DataColumn
        
        Private columnFechaInicial As Global.System.Data.DataColumn
        
        Private columnFechaFinal As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SPComisionesPagadas"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idFacturaComisionistaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidFacturaComisionista
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SerieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerie
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FolioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFolio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ComisionistaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComisionista
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TipoComisionistaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoComisionista
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MontoOriginalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMontoOriginal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MontoBaseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMontoBase
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PorcentajeComisionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcentajeComision
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImporteComisionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporteComision
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ComentariosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComentarios
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RutaXMLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRutaXML
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PagadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPagado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EmisorNombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmisorNombre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FechaInicialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaInicial
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FechaFinalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaFinal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As SPComisionesPagadasRow
            Get
                Return CType(Me.Rows(index),SPComisionesPagadasRow)
            End Get
        End Property
        
        Public Event SPComisionesPagadasRowChanging As SPComisionesPagadasRowChangeEventHandler
        
        Public Event SPComisionesPagadasRowChanged As SPComisionesPagadasRowChangeEventHandler
        
        Public Event SPComisionesPagadasRowDeleting As SPComisionesPagadasRowChangeEventHandler
        
        Public Event SPComisionesPagadasRowDeleted As SPComisionesPagadasRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSPComisionesPagadasRow(ByVal row As SPComisionesPagadasRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSPComisionesPagadasRow(ByVal Serie As String, ByVal Folio As String, ByVal Fecha As Date, ByVal Comisionista As String, ByVal TipoComisionista As String, ByVal Cliente As String, ByVal MontoOriginal As Decimal, ByVal MontoBase As Decimal, ByVal PorcentajeComision As Decimal, ByVal ImporteComision As Decimal, ByVal Comentarios As String, ByVal RutaXML As String, ByVal Pagado As Decimal, ByVal EmisorNombre As String, ByVal FechaInicial As Date, ByVal FechaFinal As Date) As SPComisionesPagadasRow
            Dim rowSPComisionesPagadasRow As SPComisionesPagadasRow = CType(Me.NewRow,SPComisionesPagadasRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Serie, Folio, Fecha, Comisionista, TipoComisionista, Cliente, MontoOriginal, MontoBase, PorcentajeComision, ImporteComision, Comentarios, RutaXML, Pagado, EmisorNombre, FechaInicial, FechaFinal}
            rowSPComisionesPagadasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSPComisionesPagadasRow)
            Return rowSPComisionesPagadasRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByidFacturaComisionista(ByVal idFacturaComisionista As Integer) As SPComisionesPagadasRow
            Return CType(Me.Rows.Find(New Object() {idFacturaComisionista}),SPComisionesPagadasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SPComisionesPagadasDataTable = CType(MyBase.Clone,SPComisionesPagadasDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SPComisionesPagadasDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidFacturaComisionista = MyBase.Columns("idFacturaComisionista")
            Me.columnSerie = MyBase.Columns("Serie")
            Me.columnFolio = MyBase.Columns("Folio")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnComisionista = MyBase.Columns("Comisionista")
            Me.columnTipoComisionista = MyBase.Columns("TipoComisionista")
            Me.columnCliente = MyBase.Columns("Cliente")
            Me.columnMontoOriginal = MyBase.Columns("MontoOriginal")
            Me.columnMontoBase = MyBase.Columns("MontoBase")
            Me.columnPorcentajeComision = MyBase.Columns("PorcentajeComision")
            Me.columnImporteComision = MyBase.Columns("ImporteComision")
            Me.columnComentarios = MyBase.Columns("Comentarios")
            Me.columnRutaXML = MyBase.Columns("RutaXML")
            Me.columnPagado = MyBase.Columns("Pagado")
            Me.columnEmisorNombre = MyBase.Columns("EmisorNombre")
            Me.columnFechaInicial = MyBase.Columns("FechaInicial")
            Me.columnFechaFinal = MyBase.Columns("FechaFinal")
        End Sub
        
    End Class
    
End Class
