Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SPPedaceriaMovimientoDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event SPPedaceriaMovimientoRowDeleted As SPPedaceriaMovimientoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSPPedaceriaMovimientoRow(ByVal row As SPPedaceriaMovimientoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSPPedaceriaMovimientoRow( _
                    ByVal idProductoPedaceria As Integer,  _
                    ByVal Operacion As String,  _
                    ByVal Estatus As String,  _
                    ByVal Numero As Integer,  _
                    ByVal NumeroNotaVenta As Integer,  _
                    ByVal Fecha As Global.System.DateTime,  _
                    ByVal Observaciones As String,  _
                    ByVal SubTotal As Decimal,  _
                    ByVal IVA As Decimal,  _
                    ByVal Total As Decimal,  _
                    ByVal idProducto As Integer,  _
                    ByVal Producto As String,  _
                    ByVal Descripcion As String,  _
                    ByVal Cantidad As Decimal,  _
                    ByVal PrecioFinal As Decimal,  _
                    ByVal SubTotalDetalle As Decimal,  _
                    ByVal IVADetalle As Decimal,  _
                    ByVal TotalDetalle As Decimal) As SPPedaceriaMovimientoRow
            Dim rowSPPedaceriaMovimientoRow As SPPedaceriaMovimientoRow = CType(Me.NewRow,SPPedaceriaMovimientoRow)
            Dim columnValuesArray() As Object = New Object() {idProductoPedaceria, Operacion, Estatus, Numero, NumeroNotaVenta, Fecha, Observaciones, SubTotal, IVA, Total, idProducto, Producto, Descripcion, Cantidad, PrecioFinal, SubTotalDetalle, IVADetalle, TotalDetalle}
            rowSPPedaceriaMovimientoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSPPedaceriaMovimientoRow)
            Return rowSPPedaceriaMovimientoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SPPedaceriaMovimientoDataTable = CType(MyBase.Clone,SPPedaceriaMovimientoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SPPedaceriaMovimientoDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidProductoPedaceria = Me.Columns("idProductoPedaceria")
            Me.columnOperacion = Me.Columns("Operacion")
            Me.columnEstatus = Me.Columns("Estatus")
            Me.columnNumero = Me.Columns("Numero")
            Me.columnNumeroNotaVenta = Me.Columns("NumeroNotaVenta")
            Me.columnFecha = Me.Columns("Fecha")
            Me.columnObservaciones = Me.Columns("Observaciones")
            Me.columnSubTotal = Me.Columns("SubTotal")
            Me.columnIVA = Me.Columns("IVA")
            Me.columnTotal = Me.Columns("Total")
            Me.columnidProducto = Me.Columns("idProducto")
            Me.columnProducto = Me.Columns("Producto")
            Me.columnDescripcion = Me.Columns("Descripcion")
            Me.columnCantidad = Me.Columns("Cantidad")
            Me.columnPrecioFinal = Me.Columns("PrecioFinal")
            Me.columnSubTotalDetalle = Me.Columns("SubTotalDetalle")
            Me.columnIVADetalle = Me.Columns("IVADetalle")
            Me.columnTotalDetalle = Me.Columns("TotalDetalle")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnidProductoPedaceria = New Global.System.Data.DataColumn("idProductoPedaceria", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnidProductoPedaceria)
            Me.columnOperacion = New Global.System.Data.DataColumn("Operacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnOperacion)
            Me.columnEstatus = New Global.System.Data.DataColumn("Estatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnEstatus)
            Me.columnNumero = New Global.System.Data.DataColumn("Numero", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnNumero)
            Me.columnNumeroNotaVenta = New Global.System.Data.DataColumn("NumeroNotaVenta", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnNumeroNotaVenta)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFecha)
            Me.columnObservaciones = New Global.System.Data.DataColumn("Observaciones", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnObservaciones)
            Me.columnSubTotal = New Global.System.Data.DataColumn("SubTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnSubTotal)
            Me.columnIVA = New Global.System.Data.DataColumn("IVA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnIVA)
            Me.columnTotal = New Global.System.Data.DataColumn("Total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTotal)
            Me.columnidProducto = New Global.System.Data.DataColumn("idProducto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnidProducto)
            Me.columnProducto = New Global.System.Data.DataColumn("Producto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnProducto)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDescripcion)
            Me.columnCantidad = New Global.System.Data.DataColumn("Cantidad", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCantidad)
            Me.columnPrecioFinal = New Global.System.Data.DataColumn("PrecioFinal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPrecioFinal)
            Me.columnSubTotalDetalle = New Global.System.Data.DataColumn("SubTotalDetalle", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnSubTotalDetalle)
            Me.columnIVADetalle = New Global.System.Data.DataColumn("IVADetalle", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnIVADetalle)
            Me.columnTotalDetalle = New Global.System.Data.DataColumn("TotalDetalle", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTotalDetalle)
            Me.columnidProductoPedaceria.AllowDBNull = false
            Me.columnOperacion.ReadOnly = true
            Me.columnOperacion.MaxLength = 7
            Me.columnEstatus.ReadOnly = true
            Me.columnEstatus.MaxLength = 9
            Me.columnNumero.AllowDBNull = false
            Me.columnNumeroNotaVenta.ReadOnly = true
            Me.columnFecha.AllowDBNull = false
            Me.columnObservaciones.AllowDBNull = false
            Me.columnObservaciones.MaxLength = 1000
            Me.columnSubTotal.AllowDBNull = false
            Me.columnIVA.AllowDBNull = false
            Me.columnTotal.AllowDBNull = false
            Me.columnidProducto.AllowDBNull = false
            Me.columnProducto.AllowDBNull = false
            Me.columnProducto.MaxLength = 1000
            Me.columnDescripcion.AllowDBNull = false
            Me.columnDescripcion.MaxLength = 1000
            Me.columnCantidad.AllowDBNull = false
            Me.columnPrecioFinal.AllowDBNull = false
            Me.columnSubTotalDetalle.AllowDBNull = false
            Me.columnIVADetalle.AllowDBNull = false
            Me.columnTotalDetalle.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSPPedaceriaMovimientoRow() As SPPedaceriaMovimientoRow
            Return CType(Me.NewRow,SPPedaceriaMovimientoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SPPedaceriaMovimientoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SPPedaceriaMovimientoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SPPedaceriaMovimientoRowChangedEvent) Is Nothing) Then
                RaiseEvent SPPedaceriaMovimientoRowChanged(Me, New SPPedaceriaMovimientoRowChangeEvent(CType(e.Row,SPPedaceriaMovimientoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SPPedaceriaMovimientoRowChangingEvent) Is Nothing) Then
                RaiseEvent SPPedaceriaMovimientoRowChanging(Me, New SPPedaceriaMovimientoRowChangeEvent(CType(e.Row,SPPedaceriaMovimientoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SPPedaceriaMovimientoRowDeletedEvent) Is Nothing) Then
                RaiseEvent SPPedaceriaMovimientoRowDeleted(Me, New SPPedaceriaMovimientoRowChangeEvent(CType(e.Row,SPPedaceriaMovimientoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SPPedaceriaMovimientoRowDeletingEvent) Is Nothing) Then
                RaiseEvent SPPedaceriaMovimientoRowDeleting(Me, New SPPedaceriaMovimientoRowChangeEvent(CType(e.Row,SPPedaceriaMovimientoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSPPedaceriaMovimientoRow(ByVal row As SPPedaceriaMovimientoRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As DataSet1 = New DataSet1
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "SPPedaceriaMovimientoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    Partial Public Class SPCotizacionesPorFechaDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnidCotizacion As Global.System.Data.DataColumn
        
        Private columnNumeroCotizacion As Global.System.Data.DataColumn
        
        Private columnFecha As Global.System.Data.DataColumn
        
        Private columnSubTotal As Global.System.Data.DataColumn
        
        Private columnImporteDescuento As Global.System.Data.DataColumn
        
        Private columnImporteIVA As Global.System.Data.DataColumn
        
        Private columnTotal As Global.System.Data.DataColumn
        
        Private columnSerie As Global.System.Data.DataColumn
        
        Private columnFolio As Global.System.Data.DataColumn
        
        Private columnTotalFactura As Global.System.Data.DataColumn
        
        Private columnClienteNombre As Global.System.Data.DataColumn
        
        Private columnRFC As Global.System.Data.DataColumn
        
        Private columnEmisorNombre As Global.System.Data.DataColumn
        
        Private columnNombreVendedor As Global.System.Data.DataColumn
        
        Private columnidProcesoTempladora As Global.System.Data.DataColumn
        
        Private columnEstatus As Global.System.Data.DataColumn
        
        Private columnColor As Global.System.Data.DataColumn
        
        Private columnFechaInicial As Global.System.Data.DataColumn
        
        Private columnFechaFinal As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SPCotizacionesPorFecha"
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
        Public ReadOnly Property idCotizacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidCotizacion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NumeroCotizacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroCotizacion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SubTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImporteDescuentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporteDescuento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImporteIVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporteIVA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal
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
        Public ReadOnly Property TotalFacturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalFactura
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ClienteNombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClienteNombre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RFCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRFC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EmisorNombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmisorNombre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NombreVendedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombreVendedor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idProcesoTempladoraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidProcesoTempladora
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EstatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEstatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SPCotizacionesPorFechaRow
            Get
                Return CType(Me.Rows(index),SPCotizacionesPorFechaRow)
            End Get
        End Property
        
        Public Event SPCotizacionesPorFechaRowChanging As SPCotizacionesPorFechaRowChangeEventHandler
        
        Public Event SPCotizacionesPorFechaRowChanged As SPCotizacionesPorFechaRowChangeEventHandler
        
        Public Event SPCotizacionesPorFechaRowDeleting As SPCotizacionesPorFechaRowChangeEventHandler
        
        Public Event SPCotizacionesPorFechaRowDeleted As SPCotizacionesPorFechaRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSPCotizacionesPorFechaRow(ByVal row As SPCotizacionesPorFechaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSPCotizacionesPorFechaRow( _
                    ByVal NumeroCotizacion As Integer,  _
                    ByVal Fecha As Global.System.DateTime,  _
                    ByVal SubTotal As Decimal,  _
                    ByVal ImporteDescuento As Decimal,  _
                    ByVal ImporteIVA As Decimal,  _
                    ByVal Total As Decimal,  _
                    ByVal Serie As String,  _
                    ByVal Folio As Integer,  _
                    ByVal TotalFactura As Decimal,  _
                    ByVal ClienteNombre As String,  _
                    ByVal RFC As String,  _
                    ByVal EmisorNombre As String,  _
                    ByVal NombreVendedor As String,  _
                    ByVal idProcesoTempladora As Integer,  _
                    ByVal Estatus As String,  _
                    ByVal Color As Integer,  _
                    ByVal FechaInicial As Global.System.DateTime,  _
                    ByVal FechaFinal As Global.System.DateTime) As SPCotizacionesPorFechaRow
            Dim rowSPCotizacionesPorFechaRow As SPCotizacionesPorFechaRow = CType(Me.NewRow,SPCotizacionesPorFechaRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, NumeroCotizacion, Fecha, SubTotal, ImporteDescuento, ImporteIVA, Total, Serie, Folio, TotalFactura, ClienteNombre, RFC, EmisorNombre, NombreVendedor, idProcesoTempladora, Estatus, Color, FechaInicial, FechaFinal}
            rowSPCotizacionesPorFechaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSPCotizacionesPorFechaRow)
            Return rowSPCotizacionesPorFechaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByidCotizacion(ByVal idCotizacion As Integer) As SPCotizacionesPorFechaRow
            Return CType(Me.Rows.Find(New Object() {idCotizacion}),SPCotizacionesPorFechaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SPCotizacionesPorFechaDataTable = CType(MyBase.Clone,SPCotizacionesPorFechaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SPCotizacionesPorFechaDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidCotizacion = Me.Columns("idCotizacion")
            Me.columnNumeroCotizacion = Me.Columns("NumeroCotizacion")
            Me.columnFecha = Me.Columns("Fecha")
            Me.columnSubTotal = Me.Columns("SubTotal")
            Me.columnImporteDescuento = Me.Columns("ImporteDescuento")
            Me.columnImporteIVA = Me.Columns("ImporteIVA")
            Me.columnTotal = Me.Columns("Total")
            Me.columnSerie = Me.Columns("Serie")
            Me.columnFolio = Me.Columns("Folio")
            Me.columnTotalFactura = Me.Columns("TotalFactura")
            Me.columnClienteNombre = Me.Columns("ClienteNombre")
            Me.columnRFC = Me.Columns("RFC")
            Me.columnEmisorNombre = Me.Columns("EmisorNombre")
            Me.columnNombreVendedor = Me.Columns("NombreVendedor")
            Me.columnidProcesoTempladora = Me.Columns("idProcesoTempladora")
            Me.columnEstatus = Me.Columns("Estatus")
            Me.columnColor = Me.Columns("Color")
            Me.columnFechaInicial = Me.Columns("FechaInicial")
            Me.columnFechaFinal = Me.Columns("FechaFinal")
        End Sub
        
    End Class
    
End Class
