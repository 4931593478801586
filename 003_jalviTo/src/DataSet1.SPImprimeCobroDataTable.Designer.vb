Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SPImprimeCobroDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSPImprimeCobroRow(ByVal idFactura As Integer, ByVal idTipoOperacion As Integer, ByVal EmisorNombre As String, ByVal Cliente As String, ByVal TipoOperacion As String, ByVal idBanco As Integer, ByVal TipoDocumento As String, ByVal Fecha As Date, ByVal Cantidad As Decimal, ByVal NumeroDocumento As String, ByVal idUsuario As Integer, ByVal Observaciones As String, ByVal idBancoOrigen As Integer, ByVal FechaCaptura As Date, ByVal idCuentaBanco As Integer, ByVal idNotaVenta As Integer, ByVal FoliosFacturas As String, ByVal RutaComprobante As String) As SPImprimeCobroRow
            Dim rowSPImprimeCobroRow As SPImprimeCobroRow = CType(Me.NewRow,SPImprimeCobroRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, idFactura, idTipoOperacion, EmisorNombre, Cliente, TipoOperacion, idBanco, TipoDocumento, Fecha, Cantidad, NumeroDocumento, idUsuario, Observaciones, idBancoOrigen, FechaCaptura, idCuentaBanco, idNotaVenta, FoliosFacturas, RutaComprobante}
            rowSPImprimeCobroRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSPImprimeCobroRow)
            Return rowSPImprimeCobroRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByidCobro(ByVal idCobro As Integer) As SPImprimeCobroRow
            Return CType(Me.Rows.Find(New Object() {idCobro}),SPImprimeCobroRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SPImprimeCobroDataTable = CType(MyBase.Clone,SPImprimeCobroDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SPImprimeCobroDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidCobro = MyBase.Columns("idCobro")
            Me.columnidFactura = MyBase.Columns("idFactura")
            Me.columnidTipoOperacion = MyBase.Columns("idTipoOperacion")
            Me.columnEmisorNombre = MyBase.Columns("EmisorNombre")
            Me.columnCliente = MyBase.Columns("Cliente")
            Me.columnTipoOperacion = MyBase.Columns("TipoOperacion")
            Me.columnidBanco = MyBase.Columns("idBanco")
            Me.columnTipoDocumento = MyBase.Columns("TipoDocumento")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnCantidad = MyBase.Columns("Cantidad")
            Me.columnNumeroDocumento = MyBase.Columns("NumeroDocumento")
            Me.columnidUsuario = MyBase.Columns("idUsuario")
            Me.columnObservaciones = MyBase.Columns("Observaciones")
            Me.columnidBancoOrigen = MyBase.Columns("idBancoOrigen")
            Me.columnFechaCaptura = MyBase.Columns("FechaCaptura")
            Me.columnidCuentaBanco = MyBase.Columns("idCuentaBanco")
            Me.columnidNotaVenta = MyBase.Columns("idNotaVenta")
            Me.columnFoliosFacturas = MyBase.Columns("FoliosFacturas")
            Me.columnRutaComprobante = MyBase.Columns("RutaComprobante")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnidCobro = New Global.System.Data.DataColumn("idCobro", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidCobro)
            Me.columnidFactura = New Global.System.Data.DataColumn("idFactura", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidFactura)
            Me.columnidTipoOperacion = New Global.System.Data.DataColumn("idTipoOperacion", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidTipoOperacion)
            Me.columnEmisorNombre = New Global.System.Data.DataColumn("EmisorNombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmisorNombre)
            Me.columnCliente = New Global.System.Data.DataColumn("Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCliente)
            Me.columnTipoOperacion = New Global.System.Data.DataColumn("TipoOperacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoOperacion)
            Me.columnidBanco = New Global.System.Data.DataColumn("idBanco", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidBanco)
            Me.columnTipoDocumento = New Global.System.Data.DataColumn("TipoDocumento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoDocumento)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnCantidad = New Global.System.Data.DataColumn("Cantidad", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCantidad)
            Me.columnNumeroDocumento = New Global.System.Data.DataColumn("NumeroDocumento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroDocumento)
            Me.columnidUsuario = New Global.System.Data.DataColumn("idUsuario", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidUsuario)
            Me.columnObservaciones = New Global.System.Data.DataColumn("Observaciones", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObservaciones)
            Me.columnidBancoOrigen = New Global.System.Data.DataColumn("idBancoOrigen", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidBancoOrigen)
            Me.columnFechaCaptura = New Global.System.Data.DataColumn("FechaCaptura", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaCaptura)
            Me.columnidCuentaBanco = New Global.System.Data.DataColumn("idCuentaBanco", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidCuentaBanco)
            Me.columnidNotaVenta = New Global.System.Data.DataColumn("idNotaVenta", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidNotaVenta)
            Me.columnFoliosFacturas = New Global.System.Data.DataColumn("FoliosFacturas", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFoliosFacturas)
            Me.columnRutaComprobante = New Global.System.Data.DataColumn("RutaComprobante", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRutaComprobante)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidCobro}, true))
            Me.columnidCobro.AutoIncrement = true
            Me.columnidCobro.AllowDBNull = false
            Me.columnidCobro.ReadOnly = true
            Me.columnidCobro.Unique = true
            Me.columnidFactura.AllowDBNull = false
            Me.columnEmisorNombre.MaxLength = 300
            Me.columnCliente.MaxLength = 300
            Me.columnTipoOperacion.ReadOnly = true
            Me.columnTipoOperacion.MaxLength = 100
            Me.columnTipoDocumento.AllowDBNull = false
            Me.columnTipoDocumento.MaxLength = 50
            Me.columnFecha.AllowDBNull = false
            Me.columnCantidad.AllowDBNull = false
            Me.columnNumeroDocumento.MaxLength = 50
            Me.columnObservaciones.MaxLength = 100
            Me.columnFoliosFacturas.MaxLength = 100
            Me.columnRutaComprobante.MaxLength = 1000
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSPImprimeCobroRow() As SPImprimeCobroRow
            Return CType(Me.NewRow,SPImprimeCobroRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SPImprimeCobroRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SPImprimeCobroRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SPImprimeCobroRowChangedEvent) Is Nothing) Then
                RaiseEvent SPImprimeCobroRowChanged(Me, New SPImprimeCobroRowChangeEvent(CType(e.Row,SPImprimeCobroRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SPImprimeCobroRowChangingEvent) Is Nothing) Then
                RaiseEvent SPImprimeCobroRowChanging(Me, New SPImprimeCobroRowChangeEvent(CType(e.Row,SPImprimeCobroRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SPImprimeCobroRowDeletedEvent) Is Nothing) Then
                RaiseEvent SPImprimeCobroRowDeleted(Me, New SPImprimeCobroRowChangeEvent(CType(e.Row,SPImprimeCobroRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SPImprimeCobroRowDeletingEvent) Is Nothing) Then
                RaiseEvent SPImprimeCobroRowDeleting(Me, New SPImprimeCobroRowChangeEvent(CType(e.Row,SPImprimeCobroRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSPImprimeCobroRow(ByVal row As SPImprimeCobroRow)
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
            attribute2.FixedValue = "SPImprimeCobroDataTable"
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
    Partial Public Class SPMovimientosProductoClienteDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnidFacturaDetalle As Global.System.Data.DataColumn
        
        Private columnidFactura As Global.System.Data.DataColumn
        
        Private columnidProducto As Global.System.Data.DataColumn
        
        Private columnidCliente As Global.System.Data.DataColumn
        
        Private columnNombre As Global.System.Data.DataColumn
        
        Private columnidTipoDocumento As Global.System.Data.DataColumn
        
        Private columnTipoDocumento As Global.System.Data.DataColumn
        
        Private columnProducto As Global.System.Data.DataColumn
        
        Private columnIdentificador As Global.System.Data.DataColumn
        
        Private columnSerie As Global.System.Data.DataColumn
        
        Private columnFolio As Global.System.Data.DataColumn
        
        Private columnFecha As Global.System.Data.DataColumn
        
        Private columnCantidad As Global.System.Data.DataColumn
        
        Private columnPrecioFinal As Global.System.Data.DataColumn
        
        Private columnTotalDetalle As Global.System.Data.DataColumn
        
        Private columnEstatus As Global.System.Data.DataColumn
        
        Private columnEmisorNombre As Global.System.Data.DataColumn
        
        Private columnFechaInicial As Global.System.Data.DataColumn
        
        Private columnFechaFinal As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SPMovimientosProductoCliente"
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
        Public ReadOnly Property idFacturaDetalleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidFacturaDetalle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idFacturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidFactura
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idProductoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidProducto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idTipoDocumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidTipoDocumento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TipoDocumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoDocumento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProductoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProducto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IdentificadorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdentificador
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
        Public ReadOnly Property CantidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCantidad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrecioFinalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecioFinal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TotalDetalleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalDetalle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EstatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEstatus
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SPMovimientosProductoClienteRow
            Get
                Return CType(Me.Rows(index),SPMovimientosProductoClienteRow)
            End Get
        End Property
        
        Public Event SPMovimientosProductoClienteRowChanging As SPMovimientosProductoClienteRowChangeEventHandler
        
        Public Event SPMovimientosProductoClienteRowChanged As SPMovimientosProductoClienteRowChangeEventHandler
        
        Public Event SPMovimientosProductoClienteRowDeleting As SPMovimientosProductoClienteRowChangeEventHandler
        
        Public Event SPMovimientosProductoClienteRowDeleted As SPMovimientosProductoClienteRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSPMovimientosProductoClienteRow(ByVal row As SPMovimientosProductoClienteRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSPMovimientosProductoClienteRow(ByVal idFactura As Integer, ByVal idProducto As Integer, ByVal idCliente As Integer, ByVal Nombre As String, ByVal idTipoDocumento As Integer, ByVal TipoDocumento As String, ByVal Producto As String, ByVal Identificador As String, ByVal Serie As String, ByVal Folio As Integer, ByVal Fecha As Date, ByVal Cantidad As Decimal, ByVal PrecioFinal As Decimal, ByVal TotalDetalle As Decimal, ByVal Estatus As String, ByVal EmisorNombre As String, ByVal FechaInicial As Date, ByVal FechaFinal As Date) As SPMovimientosProductoClienteRow
            Dim rowSPMovimientosProductoClienteRow As SPMovimientosProductoClienteRow = CType(Me.NewRow,SPMovimientosProductoClienteRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, idFactura, idProducto, idCliente, Nombre, idTipoDocumento, TipoDocumento, Producto, Identificador, Serie, Folio, Fecha, Cantidad, PrecioFinal, TotalDetalle, Estatus, EmisorNombre, FechaInicial, FechaFinal}
            rowSPMovimientosProductoClienteRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSPMovimientosProductoClienteRow)
            Return rowSPMovimientosProductoClienteRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByidFacturaDetalle(ByVal idFacturaDetalle As Integer) As SPMovimientosProductoClienteRow
            Return CType(Me.Rows.Find(New Object() {idFacturaDetalle}),SPMovimientosProductoClienteRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SPMovimientosProductoClienteDataTable = CType(MyBase.Clone,SPMovimientosProductoClienteDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SPMovimientosProductoClienteDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidFacturaDetalle = MyBase.Columns("idFacturaDetalle")
            Me.columnidFactura = MyBase.Columns("idFactura")
            Me.columnidProducto = MyBase.Columns("idProducto")
            Me.columnidCliente = MyBase.Columns("idCliente")
            Me.columnNombre = MyBase.Columns("Nombre")
            Me.columnidTipoDocumento = MyBase.Columns("idTipoDocumento")
            Me.columnTipoDocumento = MyBase.Columns("TipoDocumento")
            Me.columnProducto = MyBase.Columns("Producto")
            Me.columnIdentificador = MyBase.Columns("Identificador")
            Me.columnSerie = MyBase.Columns("Serie")
            Me.columnFolio = MyBase.Columns("Folio")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnCantidad = MyBase.Columns("Cantidad")
            Me.columnPrecioFinal = MyBase.Columns("PrecioFinal")
            Me.columnTotalDetalle = MyBase.Columns("TotalDetalle")
            Me.columnEstatus = MyBase.Columns("Estatus")
            Me.columnEmisorNombre = MyBase.Columns("EmisorNombre")
            Me.columnFechaInicial = MyBase.Columns("FechaInicial")
            Me.columnFechaFinal = MyBase.Columns("FechaFinal")
        End Sub
        
    End Class
    
End Class
