Partial Public Class dsPuntoVenta
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SPCuentaTicketDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnAlias = New Global.System.Data.DataColumn("Alias", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnAlias.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "AliasColumn")
            Me.columnAlias.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnAlias")
            Me.columnAlias.ExtendedProperties.Add("Generator_UserColumnName", "Alias")
            Me.Columns.Add(Me.columnAlias)
            Me.columnLogotipo = New Global.System.Data.DataColumn("Logotipo", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnLogotipo)
            Me.columnEmisorNombre = New Global.System.Data.DataColumn("EmisorNombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnEmisorNombre)
            Me.columnDireccionEmisor = New Global.System.Data.DataColumn("DireccionEmisor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDireccionEmisor)
            Me.columnNombreVendedor = New Global.System.Data.DataColumn("NombreVendedor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnNombreVendedor)
            Me.columnNombreTicket = New Global.System.Data.DataColumn("NombreTicket", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnNombreTicket)
            Me.columnFechaSAT = New Global.System.Data.DataColumn("FechaSAT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFechaSAT)
            Me.columnCantidadLetras = New Global.System.Data.DataColumn("CantidadLetras", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCantidadLetras)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFecha)
            Me.columnProducto = New Global.System.Data.DataColumn("Producto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnProducto)
            Me.columnCantidad = New Global.System.Data.DataColumn("Cantidad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCantidad)
            Me.columnPrecioFinal = New Global.System.Data.DataColumn("PrecioFinal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPrecioFinal)
            Me.columnAlias.ReadOnly = true
            Me.columnAlias.MaxLength = 300
            Me.columnEmisorNombre.AllowDBNull = false
            Me.columnEmisorNombre.MaxLength = 300
            Me.columnDireccionEmisor.ReadOnly = true
            Me.columnDireccionEmisor.MaxLength = 2147483647
            Me.columnNombreVendedor.ReadOnly = true
            Me.columnNombreVendedor.MaxLength = 300
            Me.columnNombreTicket.AllowDBNull = false
            Me.columnNombreTicket.MaxLength = 50
            Me.columnFechaSAT.MaxLength = 50
            Me.columnCantidadLetras.MaxLength = 500
            Me.columnFecha.MaxLength = 50
            Me.columnProducto.MaxLength = 5000
            Me.columnCantidad.MaxLength = 50
            Me.columnPrecioFinal.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSPCuentaTicketRow() As SPCuentaTicketRow
            Return CType(Me.NewRow,SPCuentaTicketRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SPCuentaTicketRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SPCuentaTicketRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SPCuentaTicketRowChangedEvent) Is Nothing) Then
                RaiseEvent SPCuentaTicketRowChanged(Me, New SPCuentaTicketRowChangeEvent(CType(e.Row,SPCuentaTicketRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SPCuentaTicketRowChangingEvent) Is Nothing) Then
                RaiseEvent SPCuentaTicketRowChanging(Me, New SPCuentaTicketRowChangeEvent(CType(e.Row,SPCuentaTicketRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SPCuentaTicketRowDeletedEvent) Is Nothing) Then
                RaiseEvent SPCuentaTicketRowDeleted(Me, New SPCuentaTicketRowChangeEvent(CType(e.Row,SPCuentaTicketRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SPCuentaTicketRowDeletingEvent) Is Nothing) Then
                RaiseEvent SPCuentaTicketRowDeleting(Me, New SPCuentaTicketRowChangeEvent(CType(e.Row,SPCuentaTicketRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSPCuentaTicketRow(ByVal row As SPCuentaTicketRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsPuntoVenta = New dsPuntoVenta()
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
            attribute2.FixedValue = "SPCuentaTicketDataTable"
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
    Partial Public Class SPTicketFormaPagoDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnidOperacionCaja As Global.System.Data.DataColumn
        
        Private columnNotaVenta As Global.System.Data.DataColumn
        
        Private columnOperacion As Global.System.Data.DataColumn
        
        Private columnFecha As Global.System.Data.DataColumn
        
        Private columnImporte As Global.System.Data.DataColumn
        
        Private columnMultiplicador As Global.System.Data.DataColumn
        
        Private columnidUsuario As Global.System.Data.DataColumn
        
        Private columnidFactura As Global.System.Data.DataColumn
        
        Private columnRecibido As Global.System.Data.DataColumn
        
        Private columnCambio As Global.System.Data.DataColumn
        
        Private columnidFormaPago As Global.System.Data.DataColumn
        
        Private columnFormaPago As Global.System.Data.DataColumn
        
        Private columnidMetodoPago As Global.System.Data.DataColumn
        
        Private columnidCondicionesPago As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SPTicketFormaPago"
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
        Public ReadOnly Property MultiplicadorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMultiplicador
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idUsuarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidUsuario
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idFacturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidFactura
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RecibidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecibido
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CambioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCambio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idFormaPagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidFormaPago
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FormaPagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFormaPago
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idMetodoPagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidMetodoPago
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idCondicionesPagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidCondicionesPago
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SPTicketFormaPagoRow
            Get
                Return CType(Me.Rows(index),SPTicketFormaPagoRow)
            End Get
        End Property
        
        Public Event SPTicketFormaPagoRowChanging As SPTicketFormaPagoRowChangeEventHandler
        
        Public Event SPTicketFormaPagoRowChanged As SPTicketFormaPagoRowChangeEventHandler
        
        Public Event SPTicketFormaPagoRowDeleting As SPTicketFormaPagoRowChangeEventHandler
        
        Public Event SPTicketFormaPagoRowDeleted As SPTicketFormaPagoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSPTicketFormaPagoRow(ByVal row As SPTicketFormaPagoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSPTicketFormaPagoRow(ByVal NotaVenta As String, ByVal Operacion As String, ByVal Fecha As Date, ByVal Importe As Decimal, ByVal Multiplicador As Integer, ByVal idUsuario As Integer, ByVal idFactura As Integer, ByVal Recibido As Decimal, ByVal Cambio As Decimal, ByVal idFormaPago As String, ByVal FormaPago As String, ByVal idMetodoPago As String, ByVal idCondicionesPago As Integer) As SPTicketFormaPagoRow
            Dim rowSPTicketFormaPagoRow As SPTicketFormaPagoRow = CType(Me.NewRow,SPTicketFormaPagoRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, NotaVenta, Operacion, Fecha, Importe, Multiplicador, idUsuario, idFactura, Recibido, Cambio, idFormaPago, FormaPago, idMetodoPago, idCondicionesPago}
            rowSPTicketFormaPagoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSPTicketFormaPagoRow)
            Return rowSPTicketFormaPagoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByidOperacionCaja(ByVal idOperacionCaja As Integer) As SPTicketFormaPagoRow
            Return CType(Me.Rows.Find(New Object() {idOperacionCaja}),SPTicketFormaPagoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SPTicketFormaPagoDataTable = CType(MyBase.Clone,SPTicketFormaPagoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SPTicketFormaPagoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidOperacionCaja = Me.Columns("idOperacionCaja")
            Me.columnNotaVenta = Me.Columns("NotaVenta")
            Me.columnOperacion = Me.Columns("Operacion")
            Me.columnFecha = Me.Columns("Fecha")
            Me.columnImporte = Me.Columns("Importe")
            Me.columnMultiplicador = Me.Columns("Multiplicador")
            Me.columnidUsuario = Me.Columns("idUsuario")
            Me.columnidFactura = Me.Columns("idFactura")
            Me.columnRecibido = Me.Columns("Recibido")
            Me.columnCambio = Me.Columns("Cambio")
            Me.columnidFormaPago = Me.Columns("idFormaPago")
            Me.columnFormaPago = Me.Columns("FormaPago")
            Me.columnidMetodoPago = Me.Columns("idMetodoPago")
            Me.columnidCondicionesPago = Me.Columns("idCondicionesPago")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnidOperacionCaja = New Global.System.Data.DataColumn("idOperacionCaja", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnidOperacionCaja)
            Me.columnNotaVenta = New Global.System.Data.DataColumn("NotaVenta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnNotaVenta)
            Me.columnOperacion = New Global.System.Data.DataColumn("Operacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnOperacion)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFecha)
            Me.columnImporte = New Global.System.Data.DataColumn("Importe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnImporte)
            Me.columnMultiplicador = New Global.System.Data.DataColumn("Multiplicador", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnMultiplicador)
            Me.columnidUsuario = New Global.System.Data.DataColumn("idUsuario", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnidUsuario)
            Me.columnidFactura = New Global.System.Data.DataColumn("idFactura", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnidFactura)
            Me.columnRecibido = New Global.System.Data.DataColumn("Recibido", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnRecibido)
            Me.columnCambio = New Global.System.Data.DataColumn("Cambio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCambio)
            Me.columnidFormaPago = New Global.System.Data.DataColumn("idFormaPago", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnidFormaPago)
            Me.columnFormaPago = New Global.System.Data.DataColumn("FormaPago", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFormaPago)
            Me.columnidMetodoPago = New Global.System.Data.DataColumn("idMetodoPago", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnidMetodoPago)
            Me.columnidCondicionesPago = New Global.System.Data.DataColumn("idCondicionesPago", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnidCondicionesPago)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidOperacionCaja}, true))
            Me.columnidOperacionCaja.AutoIncrement = true
            Me.columnidOperacionCaja.AllowDBNull = false
            Me.columnidOperacionCaja.ReadOnly = true
            Me.columnidOperacionCaja.Unique = true
            Me.columnNotaVenta.MaxLength = 50
            Me.columnOperacion.AllowDBNull = false
            Me.columnOperacion.MaxLength = 50
            Me.columnFecha.AllowDBNull = false
            Me.columnImporte.AllowDBNull = false
            Me.columnMultiplicador.AllowDBNull = false
            Me.columnidUsuario.AllowDBNull = false
            Me.columnidFormaPago.MaxLength = 10
            Me.columnFormaPago.AllowDBNull = false
            Me.columnFormaPago.MaxLength = 100
            Me.columnidMetodoPago.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSPTicketFormaPagoRow() As SPTicketFormaPagoRow
            Return CType(Me.NewRow,SPTicketFormaPagoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SPTicketFormaPagoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SPTicketFormaPagoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SPTicketFormaPagoRowChangedEvent) Is Nothing) Then
                RaiseEvent SPTicketFormaPagoRowChanged(Me, New SPTicketFormaPagoRowChangeEvent(CType(e.Row,SPTicketFormaPagoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SPTicketFormaPagoRowChangingEvent) Is Nothing) Then
                RaiseEvent SPTicketFormaPagoRowChanging(Me, New SPTicketFormaPagoRowChangeEvent(CType(e.Row,SPTicketFormaPagoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SPTicketFormaPagoRowDeletedEvent) Is Nothing) Then
                RaiseEvent SPTicketFormaPagoRowDeleted(Me, New SPTicketFormaPagoRowChangeEvent(CType(e.Row,SPTicketFormaPagoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SPTicketFormaPagoRowDeletingEvent) Is Nothing) Then
                RaiseEvent SPTicketFormaPagoRowDeleting(Me, New SPTicketFormaPagoRowChangeEvent(CType(e.Row,SPTicketFormaPagoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSPTicketFormaPagoRow(ByVal row As SPTicketFormaPagoRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
