Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DataSet1"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Private tableSPComprasPorPagar As SPComprasPorPagarDataTable
    
    Private tableSPPoliza As SPPolizaDataTable
    
    Private tableSPImprimeComprobante As SPImprimeComprobanteDataTable
    
    Private tableSPEstadisticaVentas As SPEstadisticaVentasDataTable
    
    Private tableSPChecador As SPChecadorDataTable
    
    Private tableSPVentasPorComisionista As SPVentasPorComisionistaDataTable
    
    Private tableSPDalmero As SPDalmeroDataTable
    
    Private tableSPMovimientosCuenta As SPMovimientosCuentaDataTable
    
    Private tableSPMovimientosProducto As SPMovimientosProductoDataTable
    
    Private tableSPFacturaComplementoLeyendasFiscales As SPFacturaComplementoLeyendasFiscalesDataTable
    
    Private tableSPPagos As SPPagosDataTable
    
    Private tableSPImprimePolizaServicio As SPImprimePolizaServicioDataTable
    
    Private tableSPImprimeCartaPorte As SPImprimeCartaPorteDataTable
    
    Private tableSPFacturaCFDiRelacionado As SPFacturaCFDiRelacionadoDataTable
    
    Private tableSPCanceladasPorFecha As SPCanceladasPorFechaDataTable
    
    Private tableSPVentasPorFecha As SPVentasPorFechaDataTable
    
    Private tableSPResumenEjecutivo As SPResumenEjecutivoDataTable
    
    Private tableSPGraficaBancos As SPGraficaBancosDataTable
    
    Private tableSPImprimeComplementoPagos As SPImprimeComplementoPagosDataTable
    
    Private tableSPComprasPorFecha As SPComprasPorFechaDataTable
    
    Private tableSPPedaceriaMovimiento As SPPedaceriaMovimientoDataTable
    
    Private tableSPCotizacionesPorFecha As SPCotizacionesPorFechaDataTable
    
    Private tableSPFacturaConstConDetalle As SPFacturaConstConDetalleDataTable
    
    Private tableSPCotizacion As SPCotizacionDataTable
    
    Private tableSPFacturasPorCobrarGeneralServicentro As SPFacturasPorCobrarGeneralServicentroDataTable
    
    Private tableSPImprimeCobro As SPImprimeCobroDataTable
    
    Private tableSPMovimientosProductoCliente As SPMovimientosProductoClienteDataTable
    
    Private tableSPCobros As SPCobrosDataTable
    
    Private tableSPPedido As SPPedidoDataTable
    
    Private tableSPfacturasCliente As SPfacturasClienteDataTable
    
    Private tableSPFacturasPorCobrar As SPFacturasPorCobrarDataTable
    
    Private tableSPMovimientosCliente As SPMovimientosClienteDataTable
    
    Private tableSPFacturasPorCobrarGeneral As SPFacturasPorCobrarGeneralDataTable
    
    Private tableSPFacturasPorPagar As SPFacturasPorPagarDataTable
    
    Private tableSPfacturasProveedor As SPfacturasProveedorDataTable
    
    Private tableSPCompra As SPCompraDataTable
    
    Private tableSPMovimientosProveedor As SPMovimientosProveedorDataTable
    
    Private tableSPBuscarTallaColor As SPBuscarTallaColorDataTable
    
    Private tableSPFactura As SPFacturaDataTable
    
    Private tableSPObrasMovimientosCuenta As SPObrasMovimientosCuentaDataTable
    
    Private tableSPPedidosCliente As SPPedidosClienteDataTable
    
    Private tableSPTransferencia As SPTransferenciaDataTable
    
    Private tableSPPrueba As SPPruebaDataTable
    
    Private tableSPFacturaAduana As SPFacturaAduanaDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("SPComprasPorPagar")) Is Nothing) Then
                MyBase.Tables.Add(New SPComprasPorPagarDataTable(ds.Tables("SPComprasPorPagar")))
            End If
            If (Not (ds.Tables("SPPoliza")) Is Nothing) Then
                MyBase.Tables.Add(New SPPolizaDataTable(ds.Tables("SPPoliza")))
            End If
            If (Not (ds.Tables("SPImprimeComprobante")) Is Nothing) Then
                MyBase.Tables.Add(New SPImprimeComprobanteDataTable(ds.Tables("SPImprimeComprobante")))
            End If
            If (Not (ds.Tables("SPEstadisticaVentas")) Is Nothing) Then
                MyBase.Tables.Add(New SPEstadisticaVentasDataTable(ds.Tables("SPEstadisticaVentas")))
            End If
            If (Not (ds.Tables("SPChecador")) Is Nothing) Then
                MyBase.Tables.Add(New SPChecadorDataTable(ds.Tables("SPChecador")))
            End If
            If (Not (ds.Tables("SPVentasPorComisionista")) Is Nothing) Then
                MyBase.Tables.Add(New SPVentasPorComisionistaDataTable(ds.Tables("SPVentasPorComisionista")))
            End If
            If (Not (ds.Tables("SPDalmero")) Is Nothing) Then
                MyBase.Tables.Add(New SPDalmeroDataTable(ds.Tables("SPDalmero")))
            End If
            If (Not (ds.Tables("SPMovimientosCuenta")) Is Nothing) Then
                MyBase.Tables.Add(New SPMovimientosCuentaDataTable(ds.Tables("SPMovimientosCuenta")))
            End If
            If (Not (ds.Tables("SPMovimientosProducto")) Is Nothing) Then
                MyBase.Tables.Add(New SPMovimientosProductoDataTable(ds.Tables("SPMovimientosProducto")))
            End If
            If (Not (ds.Tables("SPFacturaComplementoLeyendasFiscales")) Is Nothing) Then
                MyBase.Tables.Add(New SPFacturaComplementoLeyendasFiscalesDataTable(ds.Tables("SPFacturaComplementoLeyendasFiscales")))
            End If
            If (Not (ds.Tables("SPPagos")) Is Nothing) Then
                MyBase.Tables.Add(New SPPagosDataTable(ds.Tables("SPPagos")))
            End If
            If (Not (ds.Tables("SPImprimePolizaServicio")) Is Nothing) Then
                MyBase.Tables.Add(New SPImprimePolizaServicioDataTable(ds.Tables("SPImprimePolizaServicio")))
            End If
            If (Not (ds.Tables("SPImprimeCartaPorte")) Is Nothing) Then
                MyBase.Tables.Add(New SPImprimeCartaPorteDataTable(ds.Tables("SPImprimeCartaPorte")))
            End If
            If (Not (ds.Tables("SPFacturaCFDiRelacionado")) Is Nothing) Then
                MyBase.Tables.Add(New SPFacturaCFDiRelacionadoDataTable(ds.Tables("SPFacturaCFDiRelacionado")))
            End If
            If (Not (ds.Tables("SPCanceladasPorFecha")) Is Nothing) Then
                MyBase.Tables.Add(New SPCanceladasPorFechaDataTable(ds.Tables("SPCanceladasPorFecha")))
            End If
            If (Not (ds.Tables("SPVentasPorFecha")) Is Nothing) Then
                MyBase.Tables.Add(New SPVentasPorFechaDataTable(ds.Tables("SPVentasPorFecha")))
            End If
            If (Not (ds.Tables("SPResumenEjecutivo")) Is Nothing) Then
                MyBase.Tables.Add(New SPResumenEjecutivoDataTable(ds.Tables("SPResumenEjecutivo")))
            End If
            If (Not (ds.Tables("SPGraficaBancos")) Is Nothing) Then
                MyBase.Tables.Add(New SPGraficaBancosDataTable(ds.Tables("SPGraficaBancos")))
            End If
            If (Not (ds.Tables("SPImprimeComplementoPagos")) Is Nothing) Then
                MyBase.Tables.Add(New SPImprimeComplementoPagosDataTable(ds.Tables("SPImprimeComplementoPagos")))
            End If
            If (Not (ds.Tables("SPComprasPorFecha")) Is Nothing) Then
                MyBase.Tables.Add(New SPComprasPorFechaDataTable(ds.Tables("SPComprasPorFecha")))
            End If
            If (Not (ds.Tables("SPPedaceriaMovimiento")) Is Nothing) Then
                MyBase.Tables.Add(New SPPedaceriaMovimientoDataTable(ds.Tables("SPPedaceriaMovimiento")))
            End If
            If (Not (ds.Tables("SPCotizacionesPorFecha")) Is Nothing) Then
                MyBase.Tables.Add(New SPCotizacionesPorFechaDataTable(ds.Tables("SPCotizacionesPorFecha")))
            End If
            If (Not (ds.Tables("SPFacturaConstConDetalle")) Is Nothing) Then
                MyBase.Tables.Add(New SPFacturaConstConDetalleDataTable(ds.Tables("SPFacturaConstConDetalle")))
            End If
            If (Not (ds.Tables("SPCotizacion")) Is Nothing) Then
                MyBase.Tables.Add(New SPCotizacionDataTable(ds.Tables("SPCotizacion")))
            End If
            If (Not (ds.Tables("SPFacturasPorCobrarGeneralServicentro")) Is Nothing) Then
                MyBase.Tables.Add(New SPFacturasPorCobrarGeneralServicentroDataTable(ds.Tables("SPFacturasPorCobrarGeneralServicentro")))
            End If
            If (Not (ds.Tables("SPImprimeCobro")) Is Nothing) Then
                MyBase.Tables.Add(New SPImprimeCobroDataTable(ds.Tables("SPImprimeCobro")))
            End If
            If (Not (ds.Tables("SPMovimientosProductoCliente")) Is Nothing) Then
                MyBase.Tables.Add(New SPMovimientosProductoClienteDataTable(ds.Tables("SPMovimientosProductoCliente")))
            End If
            If (Not (ds.Tables("SPCobros")) Is Nothing) Then
                MyBase.Tables.Add(New SPCobrosDataTable(ds.Tables("SPCobros")))
            End If
            If (Not (ds.Tables("SPPedido")) Is Nothing) Then
                MyBase.Tables.Add(New SPPedidoDataTable(ds.Tables("SPPedido")))
            End If
            If (Not (ds.Tables("SPfacturasCliente")) Is Nothing) Then
                MyBase.Tables.Add(New SPfacturasClienteDataTable(ds.Tables("SPfacturasCliente")))
            End If
            If (Not (ds.Tables("SPFacturasPorCobrar")) Is Nothing) Then
                MyBase.Tables.Add(New SPFacturasPorCobrarDataTable(ds.Tables("SPFacturasPorCobrar")))
            End If
            If (Not (ds.Tables("SPMovimientosCliente")) Is Nothing) Then
                MyBase.Tables.Add(New SPMovimientosClienteDataTable(ds.Tables("SPMovimientosCliente")))
            End If
            If (Not (ds.Tables("SPFacturasPorCobrarGeneral")) Is Nothing) Then
                MyBase.Tables.Add(New SPFacturasPorCobrarGeneralDataTable(ds.Tables("SPFacturasPorCobrarGeneral")))
            End If
            If (Not (ds.Tables("SPFacturasPorPagar")) Is Nothing) Then
                MyBase.Tables.Add(New SPFacturasPorPagarDataTable(ds.Tables("SPFacturasPorPagar")))
            End If
            If (Not (ds.Tables("SPfacturasProveedor")) Is Nothing) Then
                MyBase.Tables.Add(New SPfacturasProveedorDataTable(ds.Tables("SPfacturasProveedor")))
            End If
            If (Not (ds.Tables("SPCompra")) Is Nothing) Then
                MyBase.Tables.Add(New SPCompraDataTable(ds.Tables("SPCompra")))
            End If
            If (Not (ds.Tables("SPMovimientosProveedor")) Is Nothing) Then
                MyBase.Tables.Add(New SPMovimientosProveedorDataTable(ds.Tables("SPMovimientosProveedor")))
            End If
            If (Not (ds.Tables("SPBuscarTallaColor")) Is Nothing) Then
                MyBase.Tables.Add(New SPBuscarTallaColorDataTable(ds.Tables("SPBuscarTallaColor")))
            End If
            If (Not (ds.Tables("SPFactura")) Is Nothing) Then
                MyBase.Tables.Add(New SPFacturaDataTable(ds.Tables("SPFactura")))
            End If
            If (Not (ds.Tables("SPObrasMovimientosCuenta")) Is Nothing) Then
                MyBase.Tables.Add(New SPObrasMovimientosCuentaDataTable(ds.Tables("SPObrasMovimientosCuenta")))
            End If
            If (Not (ds.Tables("SPPedidosCliente")) Is Nothing) Then
                MyBase.Tables.Add(New SPPedidosClienteDataTable(ds.Tables("SPPedidosCliente")))
            End If
            If (Not (ds.Tables("SPTransferencia")) Is Nothing) Then
                MyBase.Tables.Add(New SPTransferenciaDataTable(ds.Tables("SPTransferencia")))
            End If
            If (Not (ds.Tables("SPPrueba")) Is Nothing) Then
                MyBase.Tables.Add(New SPPruebaDataTable(ds.Tables("SPPrueba")))
            End If
            If (Not (ds.Tables("SPFacturaAduana")) Is Nothing) Then
                MyBase.Tables.Add(New SPFacturaAduanaDataTable(ds.Tables("SPFacturaAduana")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPComprasPorPagar() As SPComprasPorPagarDataTable
        Get
            Return Me.tableSPComprasPorPagar
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPPoliza() As SPPolizaDataTable
        Get
            Return Me.tableSPPoliza
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPImprimeComprobante() As SPImprimeComprobanteDataTable
        Get
            Return Me.tableSPImprimeComprobante
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPEstadisticaVentas() As SPEstadisticaVentasDataTable
        Get
            Return Me.tableSPEstadisticaVentas
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPChecador() As SPChecadorDataTable
        Get
            Return Me.tableSPChecador
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPVentasPorComisionista() As SPVentasPorComisionistaDataTable
        Get
            Return Me.tableSPVentasPorComisionista
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPDalmero() As SPDalmeroDataTable
        Get
            Return Me.tableSPDalmero
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPMovimientosCuenta() As SPMovimientosCuentaDataTable
        Get
            Return Me.tableSPMovimientosCuenta
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPMovimientosProducto() As SPMovimientosProductoDataTable
        Get
            Return Me.tableSPMovimientosProducto
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPFacturaComplementoLeyendasFiscales() As SPFacturaComplementoLeyendasFiscalesDataTable
        Get
            Return Me.tableSPFacturaComplementoLeyendasFiscales
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPPagos() As SPPagosDataTable
        Get
            Return Me.tableSPPagos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPImprimePolizaServicio() As SPImprimePolizaServicioDataTable
        Get
            Return Me.tableSPImprimePolizaServicio
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPImprimeCartaPorte() As SPImprimeCartaPorteDataTable
        Get
            Return Me.tableSPImprimeCartaPorte
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPFacturaCFDiRelacionado() As SPFacturaCFDiRelacionadoDataTable
        Get
            Return Me.tableSPFacturaCFDiRelacionado
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPCanceladasPorFecha() As SPCanceladasPorFechaDataTable
        Get
            Return Me.tableSPCanceladasPorFecha
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPVentasPorFecha() As SPVentasPorFechaDataTable
        Get
            Return Me.tableSPVentasPorFecha
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPResumenEjecutivo() As SPResumenEjecutivoDataTable
        Get
            Return Me.tableSPResumenEjecutivo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPGraficaBancos() As SPGraficaBancosDataTable
        Get
            Return Me.tableSPGraficaBancos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPImprimeComplementoPagos() As SPImprimeComplementoPagosDataTable
        Get
            Return Me.tableSPImprimeComplementoPagos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPComprasPorFecha() As SPComprasPorFechaDataTable
        Get
            Return Me.tableSPComprasPorFecha
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPPedaceriaMovimiento() As SPPedaceriaMovimientoDataTable
        Get
            Return Me.tableSPPedaceriaMovimiento
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPCotizacionesPorFecha() As SPCotizacionesPorFechaDataTable
        Get
            Return Me.tableSPCotizacionesPorFecha
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPFacturaConstConDetalle() As SPFacturaConstConDetalleDataTable
        Get
            Return Me.tableSPFacturaConstConDetalle
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPCotizacion() As SPCotizacionDataTable
        Get
            Return Me.tableSPCotizacion
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPFacturasPorCobrarGeneralServicentro() As SPFacturasPorCobrarGeneralServicentroDataTable
        Get
            Return Me.tableSPFacturasPorCobrarGeneralServicentro
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPImprimeCobro() As SPImprimeCobroDataTable
        Get
            Return Me.tableSPImprimeCobro
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPMovimientosProductoCliente() As SPMovimientosProductoClienteDataTable
        Get
            Return Me.tableSPMovimientosProductoCliente
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPCobros() As SPCobrosDataTable
        Get
            Return Me.tableSPCobros
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPPedido() As SPPedidoDataTable
        Get
            Return Me.tableSPPedido
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPfacturasCliente() As SPfacturasClienteDataTable
        Get
            Return Me.tableSPfacturasCliente
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPFacturasPorCobrar() As SPFacturasPorCobrarDataTable
        Get
            Return Me.tableSPFacturasPorCobrar
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPMovimientosCliente() As SPMovimientosClienteDataTable
        Get
            Return Me.tableSPMovimientosCliente
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPFacturasPorCobrarGeneral() As SPFacturasPorCobrarGeneralDataTable
        Get
            Return Me.tableSPFacturasPorCobrarGeneral
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPFacturasPorPagar() As SPFacturasPorPagarDataTable
        Get
            Return Me.tableSPFacturasPorPagar
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPfacturasProveedor() As SPfacturasProveedorDataTable
        Get
            Return Me.tableSPfacturasProveedor
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPCompra() As SPCompraDataTable
        Get
            Return Me.tableSPCompra
        End Get
    End Property
    
End Class
