Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "DataSet1"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DataSet1.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableSPComprasPorPagar = New SPComprasPorPagarDataTable()
        MyBase.Tables.Add(Me.tableSPComprasPorPagar)
        Me.tableSPPoliza = New SPPolizaDataTable()
        MyBase.Tables.Add(Me.tableSPPoliza)
        Me.tableSPImprimeComprobante = New SPImprimeComprobanteDataTable()
        MyBase.Tables.Add(Me.tableSPImprimeComprobante)
        Me.tableSPEstadisticaVentas = New SPEstadisticaVentasDataTable()
        MyBase.Tables.Add(Me.tableSPEstadisticaVentas)
        Me.tableSPChecador = New SPChecadorDataTable()
        MyBase.Tables.Add(Me.tableSPChecador)
        Me.tableSPVentasPorComisionista = New SPVentasPorComisionistaDataTable()
        MyBase.Tables.Add(Me.tableSPVentasPorComisionista)
        Me.tableSPDalmero = New SPDalmeroDataTable()
        MyBase.Tables.Add(Me.tableSPDalmero)
        Me.tableSPMovimientosCuenta = New SPMovimientosCuentaDataTable()
        MyBase.Tables.Add(Me.tableSPMovimientosCuenta)
        Me.tableSPMovimientosProducto = New SPMovimientosProductoDataTable()
        MyBase.Tables.Add(Me.tableSPMovimientosProducto)
        Me.tableSPFacturaComplementoLeyendasFiscales = New SPFacturaComplementoLeyendasFiscalesDataTable()
        MyBase.Tables.Add(Me.tableSPFacturaComplementoLeyendasFiscales)
        Me.tableSPPagos = New SPPagosDataTable()
        MyBase.Tables.Add(Me.tableSPPagos)
        Me.tableSPImprimePolizaServicio = New SPImprimePolizaServicioDataTable()
        MyBase.Tables.Add(Me.tableSPImprimePolizaServicio)
        Me.tableSPImprimeCartaPorte = New SPImprimeCartaPorteDataTable()
        MyBase.Tables.Add(Me.tableSPImprimeCartaPorte)
        Me.tableSPFacturaCFDiRelacionado = New SPFacturaCFDiRelacionadoDataTable()
        MyBase.Tables.Add(Me.tableSPFacturaCFDiRelacionado)
        Me.tableSPCanceladasPorFecha = New SPCanceladasPorFechaDataTable()
        MyBase.Tables.Add(Me.tableSPCanceladasPorFecha)
        Me.tableSPVentasPorFecha = New SPVentasPorFechaDataTable()
        MyBase.Tables.Add(Me.tableSPVentasPorFecha)
        Me.tableSPResumenEjecutivo = New SPResumenEjecutivoDataTable()
        MyBase.Tables.Add(Me.tableSPResumenEjecutivo)
        Me.tableSPGraficaBancos = New SPGraficaBancosDataTable()
        MyBase.Tables.Add(Me.tableSPGraficaBancos)
        Me.tableSPImprimeComplementoPagos = New SPImprimeComplementoPagosDataTable()
        MyBase.Tables.Add(Me.tableSPImprimeComplementoPagos)
        Me.tableSPComprasPorFecha = New SPComprasPorFechaDataTable()
        MyBase.Tables.Add(Me.tableSPComprasPorFecha)
        Me.tableSPPedaceriaMovimiento = New SPPedaceriaMovimientoDataTable()
        MyBase.Tables.Add(Me.tableSPPedaceriaMovimiento)
        Me.tableSPCotizacionesPorFecha = New SPCotizacionesPorFechaDataTable()
        MyBase.Tables.Add(Me.tableSPCotizacionesPorFecha)
        Me.tableSPFacturaConstConDetalle = New SPFacturaConstConDetalleDataTable()
        MyBase.Tables.Add(Me.tableSPFacturaConstConDetalle)
        Me.tableSPCotizacion = New SPCotizacionDataTable()
        MyBase.Tables.Add(Me.tableSPCotizacion)
        Me.tableSPFacturasPorCobrarGeneralServicentro = New SPFacturasPorCobrarGeneralServicentroDataTable()
        MyBase.Tables.Add(Me.tableSPFacturasPorCobrarGeneralServicentro)
        Me.tableSPImprimeCobro = New SPImprimeCobroDataTable()
        MyBase.Tables.Add(Me.tableSPImprimeCobro)
        Me.tableSPMovimientosProductoCliente = New SPMovimientosProductoClienteDataTable()
        MyBase.Tables.Add(Me.tableSPMovimientosProductoCliente)
        Me.tableSPCobros = New SPCobrosDataTable()
        MyBase.Tables.Add(Me.tableSPCobros)
        Me.tableSPPedido = New SPPedidoDataTable()
        MyBase.Tables.Add(Me.tableSPPedido)
        Me.tableSPfacturasCliente = New SPfacturasClienteDataTable()
        MyBase.Tables.Add(Me.tableSPfacturasCliente)
        Me.tableSPFacturasPorCobrar = New SPFacturasPorCobrarDataTable()
        MyBase.Tables.Add(Me.tableSPFacturasPorCobrar)
        Me.tableSPMovimientosCliente = New SPMovimientosClienteDataTable()
        MyBase.Tables.Add(Me.tableSPMovimientosCliente)
        Me.tableSPFacturasPorCobrarGeneral = New SPFacturasPorCobrarGeneralDataTable()
        MyBase.Tables.Add(Me.tableSPFacturasPorCobrarGeneral)
        Me.tableSPFacturasPorPagar = New SPFacturasPorPagarDataTable()
        MyBase.Tables.Add(Me.tableSPFacturasPorPagar)
        Me.tableSPfacturasProveedor = New SPfacturasProveedorDataTable()
        MyBase.Tables.Add(Me.tableSPfacturasProveedor)
        Me.tableSPCompra = New SPCompraDataTable()
        MyBase.Tables.Add(Me.tableSPCompra)
        Me.tableSPMovimientosProveedor = New SPMovimientosProveedorDataTable()
        MyBase.Tables.Add(Me.tableSPMovimientosProveedor)
        Me.tableSPBuscarTallaColor = New SPBuscarTallaColorDataTable()
        MyBase.Tables.Add(Me.tableSPBuscarTallaColor)
        Me.tableSPFactura = New SPFacturaDataTable()
        MyBase.Tables.Add(Me.tableSPFactura)
        Me.tableSPObrasMovimientosCuenta = New SPObrasMovimientosCuentaDataTable()
        MyBase.Tables.Add(Me.tableSPObrasMovimientosCuenta)
        Me.tableSPPedidosCliente = New SPPedidosClienteDataTable()
        MyBase.Tables.Add(Me.tableSPPedidosCliente)
        Me.tableSPTransferencia = New SPTransferenciaDataTable()
        MyBase.Tables.Add(Me.tableSPTransferencia)
        Me.tableSPPrueba = New SPPruebaDataTable()
        MyBase.Tables.Add(Me.tableSPPrueba)
        Me.tableSPFacturaAduana = New SPFacturaAduanaDataTable()
        MyBase.Tables.Add(Me.tableSPFacturaAduana)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPComprasPorPagar() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPPoliza() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPImprimeComprobante() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPEstadisticaVentas() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPChecador() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPVentasPorComisionista() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPDalmero() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPMovimientosCuenta() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPMovimientosProducto() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPFacturaComplementoLeyendasFiscales() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPPagos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPImprimePolizaServicio() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPImprimeCartaPorte() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPFacturaCFDiRelacionado() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPCanceladasPorFecha() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPVentasPorFecha() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPResumenEjecutivo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPGraficaBancos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPImprimeComplementoPagos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPComprasPorFecha() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPPedaceriaMovimiento() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPCotizacionesPorFecha() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPFacturaConstConDetalle() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPCotizacion() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPFacturasPorCobrarGeneralServicentro() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPImprimeCobro() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPMovimientosProductoCliente() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPCobros() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPPedido() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPfacturasCliente() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPFacturasPorCobrar() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPMovimientosCliente() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPFacturasPorCobrarGeneral() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPFacturasPorPagar() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPfacturasProveedor() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPCompra() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPMovimientosProveedor() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPBuscarTallaColor() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPFactura() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPObrasMovimientosCuenta() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPPedidosCliente() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPTransferencia() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPPrueba() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPFacturaAduana() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As DataSet1 = New DataSet1()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class SPComprasPorPagarDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnidCompra As Global.System.Data.DataColumn
        
        Private columnFecha As Global.System.Data.DataColumn
        
        Private columnNombre As Global.System.Data.DataColumn
        
        Private columnRFC As Global.System.Data.DataColumn
        
        Private columnTipoDocumento As Global.System.Data.DataColumn
        
        Private columnFolio As Global.System.Data.DataColumn
        
        Private columnMetodoPago As Global.System.Data.DataColumn
        
        Private columnFormaPago As Global.System.Data.DataColumn
        
        Private columnPagado As Global.System.Data.DataColumn
        
        Private columnSaldo As Global.System.Data.DataColumn
        
        Private columnTotal As Global.System.Data.DataColumn
        
        Private columnEmisorNombre As Global.System.Data.DataColumn
        
        Private columnLogotipo As Global.System.Data.DataColumn
        
        Private columnDias As Global.System.Data.DataColumn
        
        Private columnFechaInicial As Global.System.Data.DataColumn
        
        Private columnFechaFinal As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SPComprasPorPagar"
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
        Public ReadOnly Property idCompraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidCompra
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RFCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRFC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TipoDocumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoDocumento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FolioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFolio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MetodoPagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMetodoPago
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FormaPagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFormaPago
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PagadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPagado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SaldoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaldo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EmisorNombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmisorNombre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LogotipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLogotipo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DiasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDias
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SPComprasPorPagarRow
            Get
                Return CType(Me.Rows(index),SPComprasPorPagarRow)
            End Get
        End Property
        
        Public Event SPComprasPorPagarRowChanging As SPComprasPorPagarRowChangeEventHandler
        
        Public Event SPComprasPorPagarRowChanged As SPComprasPorPagarRowChangeEventHandler
        
        Public Event SPComprasPorPagarRowDeleting As SPComprasPorPagarRowChangeEventHandler
        
        Public Event SPComprasPorPagarRowDeleted As SPComprasPorPagarRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSPComprasPorPagarRow(ByVal row As SPComprasPorPagarRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSPComprasPorPagarRow( _
                    ByVal Fecha As Date,  _
                    ByVal Nombre As String,  _
                    ByVal RFC As String,  _
                    ByVal TipoDocumento As String,  _
                    ByVal Folio As String,  _
                    ByVal MetodoPago As String,  _
                    ByVal FormaPago As String,  _
                    ByVal Pagado As Decimal,  _
                    ByVal Saldo As Decimal,  _
                    ByVal Total As Decimal,  _
                    ByVal EmisorNombre As String,  _
                    ByVal Logotipo() As Byte,  _
                    ByVal Dias As Integer,  _
                    ByVal FechaInicial As Date,  _
                    ByVal FechaFinal As Date) As SPComprasPorPagarRow
            Dim rowSPComprasPorPagarRow As SPComprasPorPagarRow = CType(Me.NewRow,SPComprasPorPagarRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Fecha, Nombre, RFC, TipoDocumento, Folio, MetodoPago, FormaPago, Pagado, Saldo, Total, EmisorNombre, Logotipo, Dias, FechaInicial, FechaFinal}
            rowSPComprasPorPagarRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSPComprasPorPagarRow)
            Return rowSPComprasPorPagarRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByidCompra(ByVal idCompra As Integer) As SPComprasPorPagarRow
            Return CType(Me.Rows.Find(New Object() {idCompra}),SPComprasPorPagarRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SPComprasPorPagarDataTable = CType(MyBase.Clone,SPComprasPorPagarDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SPComprasPorPagarDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidCompra = MyBase.Columns("idCompra")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnNombre = MyBase.Columns("Nombre")
            Me.columnRFC = MyBase.Columns("RFC")
            Me.columnTipoDocumento = MyBase.Columns("TipoDocumento")
            Me.columnFolio = MyBase.Columns("Folio")
            Me.columnMetodoPago = MyBase.Columns("MetodoPago")
            Me.columnFormaPago = MyBase.Columns("FormaPago")
            Me.columnPagado = MyBase.Columns("Pagado")
            Me.columnSaldo = MyBase.Columns("Saldo")
            Me.columnTotal = MyBase.Columns("Total")
            Me.columnEmisorNombre = MyBase.Columns("EmisorNombre")
            Me.columnLogotipo = MyBase.Columns("Logotipo")
            Me.columnDias = MyBase.Columns("Dias")
            Me.columnFechaInicial = MyBase.Columns("FechaInicial")
            Me.columnFechaFinal = MyBase.Columns("FechaFinal")
        End Sub
        
    End Class
    
End Class
