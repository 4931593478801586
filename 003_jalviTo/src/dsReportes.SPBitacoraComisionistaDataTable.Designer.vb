Option Strict Off
Option Explicit On

Partial Public Class dsReportes
    Inherits Global.System.Data.DataSet
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class SPBitacoraComisionistaDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnidComisionistaObservaciones As Global.System.Data.DataColumn
        
        Private columnidComisionista As Global.System.Data.DataColumn
        
        Private columnNombre As Global.System.Data.DataColumn
        
        Private columnObservaciones As Global.System.Data.DataColumn
        
        Private columnFecha As Global.System.Data.DataColumn
        
        Private columnidUsuario As Global.System.Data.DataColumn
        
        Private columnNombreCompleto As Global.System.Data.DataColumn
        
        Private columnEmisorNombre As Global.System.Data.DataColumn
        
        Private columnFechaInicial As Global.System.Data.DataColumn
        
        Private columnFechaFinal As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SPBitacoraComisionista"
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
        Public ReadOnly Property idComisionistaObservacionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidComisionistaObservaciones
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idComisionistaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidComisionista
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ObservacionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObservaciones
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idUsuarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidUsuario
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NombreCompletoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombreCompleto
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SPBitacoraComisionistaRow
            Get
                Return CType(Me.Rows(index),SPBitacoraComisionistaRow)
            End Get
        End Property
        
        Public Event SPBitacoraComisionistaRowChanging As SPBitacoraComisionistaRowChangeEventHandler
        
        Public Event SPBitacoraComisionistaRowChanged As SPBitacoraComisionistaRowChangeEventHandler
        
        Public Event SPBitacoraComisionistaRowDeleting As SPBitacoraComisionistaRowChangeEventHandler
        
        Public Event SPBitacoraComisionistaRowDeleted As SPBitacoraComisionistaRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSPBitacoraComisionistaRow(ByVal row As SPBitacoraComisionistaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSPBitacoraComisionistaRow(ByVal idComisionista As Integer, ByVal Nombre As String, ByVal Observaciones As String, ByVal Fecha As Date, ByVal idUsuario As Integer, ByVal NombreCompleto As String, ByVal EmisorNombre As String, ByVal FechaInicial As Date, ByVal FechaFinal As Date) As SPBitacoraComisionistaRow
            Dim rowSPBitacoraComisionistaRow As SPBitacoraComisionistaRow = CType(Me.NewRow,SPBitacoraComisionistaRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, idComisionista, Nombre, Observaciones, Fecha, idUsuario, NombreCompleto, EmisorNombre, FechaInicial, FechaFinal}
            rowSPBitacoraComisionistaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSPBitacoraComisionistaRow)
            Return rowSPBitacoraComisionistaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByidComisionistaObservaciones(ByVal idComisionistaObservaciones As Integer) As SPBitacoraComisionistaRow
            Return CType(Me.Rows.Find(New Object() {idComisionistaObservaciones}),SPBitacoraComisionistaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SPBitacoraComisionistaDataTable = CType(MyBase.Clone,SPBitacoraComisionistaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SPBitacoraComisionistaDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidComisionistaObservaciones = MyBase.Columns("idComisionistaObservaciones")
            Me.columnidComisionista = MyBase.Columns("idComisionista")
            Me.columnNombre = MyBase.Columns("Nombre")
            Me.columnObservaciones = MyBase.Columns("Observaciones")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnidUsuario = MyBase.Columns("idUsuario")
            Me.columnNombreCompleto = MyBase.Columns("NombreCompleto")
            Me.columnEmisorNombre = MyBase.Columns("EmisorNombre")
            Me.columnFechaInicial = MyBase.Columns("FechaInicial")
            Me.columnFechaFinal = MyBase.Columns("FechaFinal")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnidComisionistaObservaciones = New Global.System.Data.DataColumn("idComisionistaObservaciones", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidComisionistaObservaciones)
            Me.columnidComisionista = New Global.System.Data.DataColumn("idComisionista", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidComisionista)
            Me.columnNombre = New Global.System.Data.DataColumn("Nombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre)
            Me.columnObservaciones = New Global.System.Data.DataColumn("Observaciones", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObservaciones)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnidUsuario = New Global.System.Data.DataColumn("idUsuario", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidUsuario)
            Me.columnNombreCompleto = New Global.System.Data.DataColumn("NombreCompleto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombreCompleto)
            Me.columnEmisorNombre = New Global.System.Data.DataColumn("EmisorNombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmisorNombre)
            Me.columnFechaInicial = New Global.System.Data.DataColumn("FechaInicial", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaInicial)
            Me.columnFechaFinal = New Global.System.Data.DataColumn("FechaFinal", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaFinal)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidComisionistaObservaciones}, true))
            Me.columnidComisionistaObservaciones.AutoIncrement = true
            Me.columnidComisionistaObservaciones.AllowDBNull = false
            Me.columnidComisionistaObservaciones.ReadOnly = true
            Me.columnidComisionistaObservaciones.Unique = true
            Me.columnidComisionista.AllowDBNull = false
            Me.columnNombre.AllowDBNull = false
            Me.columnNombre.MaxLength = 300
            Me.columnObservaciones.AllowDBNull = false
            Me.columnObservaciones.MaxLength = 250
            Me.columnFecha.AllowDBNull = false
            Me.columnidUsuario.AllowDBNull = false
            Me.columnNombreCompleto.ReadOnly = true
            Me.columnNombreCompleto.MaxLength = 65
            Me.columnEmisorNombre.AllowDBNull = false
            Me.columnEmisorNombre.MaxLength = 300
            Me.columnFechaInicial.ReadOnly = true
            Me.columnFechaFinal.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSPBitacoraComisionistaRow() As SPBitacoraComisionistaRow
            Return CType(Me.NewRow,SPBitacoraComisionistaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SPBitacoraComisionistaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SPBitacoraComisionistaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent SPBitacoraComisionistaRowChanged(Me, New SPBitacoraComisionistaRowChangeEvent(CType(e.Row,SPBitacoraComisionistaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent SPBitacoraComisionistaRowChanging(Me, New SPBitacoraComisionistaRowChangeEvent(CType(e.Row,SPBitacoraComisionistaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent SPBitacoraComisionistaRowDeleted(Me, New SPBitacoraComisionistaRowChangeEvent(CType(e.Row,SPBitacoraComisionistaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent SPBitacoraComisionistaRowDeleting(Me, New SPBitacoraComisionistaRowChangeEvent(CType(e.Row,SPBitacoraComisionistaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSPBitacoraComisionistaRow(ByVal row As SPBitacoraComisionistaRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsReportes = New dsReportes()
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
            attribute2.FixedValue = "SPBitacoraComisionistaDataTable"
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
    
    Public Delegate Sub SPBitacoraComisionistaRowChangeEventHandler(ByVal sender As Object, ByVal e As SPBitacoraComisionistaRowChangeEvent)
    
    Public Delegate Sub SPOperacionesCajaPorFechaRowChangeEventHandler(ByVal sender As Object, ByVal e As SPOperacionesCajaPorFechaRowChangeEvent)
    
    Public Delegate Sub SPLotesCaducosRowChangeEventHandler(ByVal sender As Object, ByVal e As SPLotesCaducosRowChangeEvent)
    
    Public Delegate Sub SPExistenciaTallaColorRowChangeEventHandler(ByVal sender As Object, ByVal e As SPExistenciaTallaColorRowChangeEvent)
    
    Public Delegate Sub SPComprobantesPagoEmitidosYCanceladosRowChangeEventHandler(ByVal sender As Object, ByVal e As SPComprobantesPagoEmitidosYCanceladosRowChangeEvent)
    
    Public Delegate Sub SPClientesSinVentasRowChangeEventHandler(ByVal sender As Object, ByVal e As SPClientesSinVentasRowChangeEvent)
    
    Public Delegate Sub SPContratosProximosVencerRowChangeEventHandler(ByVal sender As Object, ByVal e As SPContratosProximosVencerRowChangeEvent)
    
    Public Delegate Sub SPVentasArtesanosRowChangeEventHandler(ByVal sender As Object, ByVal e As SPVentasArtesanosRowChangeEvent)
    
    Public Delegate Sub SPVentasGlobalesAgrupadasPorClienteRowChangeEventHandler(ByVal sender As Object, ByVal e As SPVentasGlobalesAgrupadasPorClienteRowChangeEvent)
    
    Public Delegate Sub SPVentasProductosConExistenciaRowChangeEventHandler(ByVal sender As Object, ByVal e As SPVentasProductosConExistenciaRowChangeEvent)
    
    Public Delegate Sub SPVentasProductosAgrupadasPorClienteRowChangeEventHandler(ByVal sender As Object, ByVal e As SPVentasProductosAgrupadasPorClienteRowChangeEvent)
    
    Public Delegate Sub SPVentasPorFamiliaAgrupadoRowChangeEventHandler(ByVal sender As Object, ByVal e As SPVentasPorFamiliaAgrupadoRowChangeEvent)
    
    Public Delegate Sub SPSolicitudCancelacionesEmitidasRowChangeEventHandler(ByVal sender As Object, ByVal e As SPSolicitudCancelacionesEmitidasRowChangeEvent)
    
    Public Delegate Sub SPVentasNoCFDiPorFechaRowChangeEventHandler(ByVal sender As Object, ByVal e As SPVentasNoCFDiPorFechaRowChangeEvent)
    
    Public Delegate Sub SPReporteContabilidadInventariosRowChangeEventHandler(ByVal sender As Object, ByVal e As SPReporteContabilidadInventariosRowChangeEvent)
    
    Public Delegate Sub SPBitacoraClienteRowChangeEventHandler(ByVal sender As Object, ByVal e As SPBitacoraClienteRowChangeEvent)
    
    Public Delegate Sub SPReporteEspecialUtilidadRowChangeEventHandler(ByVal sender As Object, ByVal e As SPReporteEspecialUtilidadRowChangeEvent)
    
    Public Delegate Sub SPProductosMasVendidosRowChangeEventHandler(ByVal sender As Object, ByVal e As SPProductosMasVendidosRowChangeEvent)
    
    Public Delegate Sub SPPedidosPorFechaRowChangeEventHandler(ByVal sender As Object, ByVal e As SPPedidosPorFechaRowChangeEvent)
    
    Public Delegate Sub SPVentasProductosUnidadConversionRowChangeEventHandler(ByVal sender As Object, ByVal e As SPVentasProductosUnidadConversionRowChangeEvent)
    
    Public Delegate Sub SPCostoDeLoCompradoRowChangeEventHandler(ByVal sender As Object, ByVal e As SPCostoDeLoCompradoRowChangeEvent)
    
    Public Delegate Sub SPProductosMasVendidosNuevoRowChangeEventHandler(ByVal sender As Object, ByVal e As SPProductosMasVendidosNuevoRowChangeEvent)
    
    Public Delegate Sub SPComprasMensualesRowChangeEventHandler(ByVal sender As Object, ByVal e As SPComprasMensualesRowChangeEvent)
    
    Public Delegate Sub SPCostoDeLoVendidoRowChangeEventHandler(ByVal sender As Object, ByVal e As SPCostoDeLoVendidoRowChangeEvent)
    
    Public Delegate Sub SPreporteMejoresClientesRowChangeEventHandler(ByVal sender As Object, ByVal e As SPreporteMejoresClientesRowChangeEvent)
    
    Public Delegate Sub SPImprimeCodigoBarrasComprasRowChangeEventHandler(ByVal sender As Object, ByVal e As SPImprimeCodigoBarrasComprasRowChangeEvent)
    
    Public Delegate Sub SPMovimientosPorFamiliaRowChangeEventHandler(ByVal sender As Object, ByVal e As SPMovimientosPorFamiliaRowChangeEvent)
    
    Public Delegate Sub SPReporteProductosConExistenciaRowChangeEventHandler(ByVal sender As Object, ByVal e As SPReporteProductosConExistenciaRowChangeEvent)
    
    Public Delegate Sub SPClientesNuevosRowChangeEventHandler(ByVal sender As Object, ByVal e As SPClientesNuevosRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class SPOperacionesCajaPorFechaDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnidOperacionCaja As Global.System.Data.DataColumn
        
        Private columnNotaVenta As Global.System.Data.DataColumn
        
        Private columnSerie As Global.System.Data.DataColumn
        
        Private columnFolio As Global.System.Data.DataColumn
        
        Private columnOperacion As Global.System.Data.DataColumn
        
        Private columnFecha As Global.System.Data.DataColumn
        
        Private columnImporte As Global.System.Data.DataColumn
        
        Private columnMetodoPago As Global.System.Data.DataColumn
        
        Private columnidUsuario As Global.System.Data.DataColumn
        
        Private columnUsuario As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SPOperacionesCajaPorFecha"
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
        Public ReadOnly Property idOperacionCajaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidOperacionCaja
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NotaVentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotaVenta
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
        Public ReadOnly Property OperacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOperacion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImporteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MetodoPagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMetodoPago
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idUsuarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidUsuario
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UsuarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUsuario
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SPOperacionesCajaPorFechaRow
            Get
                Return CType(Me.Rows(index),SPOperacionesCajaPorFechaRow)
            End Get
        End Property
        
        Public Event SPOperacionesCajaPorFechaRowChanging As SPOperacionesCajaPorFechaRowChangeEventHandler
        
        Public Event SPOperacionesCajaPorFechaRowChanged As SPOperacionesCajaPorFechaRowChangeEventHandler
        
        Public Event SPOperacionesCajaPorFechaRowDeleting As SPOperacionesCajaPorFechaRowChangeEventHandler
        
        Public Event SPOperacionesCajaPorFechaRowDeleted As SPOperacionesCajaPorFechaRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSPOperacionesCajaPorFechaRow(ByVal row As SPOperacionesCajaPorFechaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSPOperacionesCajaPorFechaRow(ByVal NotaVenta As String, ByVal Serie As String, ByVal Folio As String, ByVal Operacion As String, ByVal Fecha As Date, ByVal Importe As Decimal, ByVal MetodoPago As String, ByVal idUsuario As Integer, ByVal Usuario As String) As SPOperacionesCajaPorFechaRow
            Dim rowSPOperacionesCajaPorFechaRow As SPOperacionesCajaPorFechaRow = CType(Me.NewRow,SPOperacionesCajaPorFechaRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, NotaVenta, Serie, Folio, Operacion, Fecha, Importe, MetodoPago, idUsuario, Usuario}
            rowSPOperacionesCajaPorFechaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSPOperacionesCajaPorFechaRow)
            Return rowSPOperacionesCajaPorFechaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByidOperacionCaja(ByVal idOperacionCaja As Integer) As SPOperacionesCajaPorFechaRow
            Return CType(Me.Rows.Find(New Object() {idOperacionCaja}),SPOperacionesCajaPorFechaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
    End Class
    
End Class
