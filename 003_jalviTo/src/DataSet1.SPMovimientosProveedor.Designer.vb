Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPMovimientosProveedor() As SPMovimientosProveedorDataTable
        Get
            Return Me.tableSPMovimientosProveedor
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPBuscarTallaColor() As SPBuscarTallaColorDataTable
        Get
            Return Me.tableSPBuscarTallaColor
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPFactura() As SPFacturaDataTable
        Get
            Return Me.tableSPFactura
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPObrasMovimientosCuenta() As SPObrasMovimientosCuentaDataTable
        Get
            Return Me.tableSPObrasMovimientosCuenta
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPPedidosCliente() As SPPedidosClienteDataTable
        Get
            Return Me.tableSPPedidosCliente
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPTransferencia() As SPTransferenciaDataTable
        Get
            Return Me.tableSPTransferencia
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPPrueba() As SPPruebaDataTable
        Get
            Return Me.tableSPPrueba
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPFacturaAduana() As SPFacturaAduanaDataTable
        Get
            Return Me.tableSPFacturaAduana
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DataSet1 = CType(MyBase.Clone,DataSet1)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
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
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableSPComprasPorPagar = CType(MyBase.Tables("SPComprasPorPagar"),SPComprasPorPagarDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPComprasPorPagar) Is Nothing) Then
                Me.tableSPComprasPorPagar.InitVars
            End If
        End If
        Me.tableSPPoliza = CType(MyBase.Tables("SPPoliza"),SPPolizaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPPoliza) Is Nothing) Then
                Me.tableSPPoliza.InitVars
            End If
        End If
        Me.tableSPImprimeComprobante = CType(MyBase.Tables("SPImprimeComprobante"),SPImprimeComprobanteDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPImprimeComprobante) Is Nothing) Then
                Me.tableSPImprimeComprobante.InitVars
            End If
        End If
        Me.tableSPEstadisticaVentas = CType(MyBase.Tables("SPEstadisticaVentas"),SPEstadisticaVentasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPEstadisticaVentas) Is Nothing) Then
                Me.tableSPEstadisticaVentas.InitVars
            End If
        End If
        Me.tableSPChecador = CType(MyBase.Tables("SPChecador"),SPChecadorDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPChecador) Is Nothing) Then
                Me.tableSPChecador.InitVars
            End If
        End If
        Me.tableSPVentasPorComisionista = CType(MyBase.Tables("SPVentasPorComisionista"),SPVentasPorComisionistaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPVentasPorComisionista) Is Nothing) Then
                Me.tableSPVentasPorComisionista.InitVars
            End If
        End If
        Me.tableSPDalmero = CType(MyBase.Tables("SPDalmero"),SPDalmeroDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPDalmero) Is Nothing) Then
                Me.tableSPDalmero.InitVars
            End If
        End If
        Me.tableSPMovimientosCuenta = CType(MyBase.Tables("SPMovimientosCuenta"),SPMovimientosCuentaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPMovimientosCuenta) Is Nothing) Then
                Me.tableSPMovimientosCuenta.InitVars
            End If
        End If
        Me.tableSPMovimientosProducto = CType(MyBase.Tables("SPMovimientosProducto"),SPMovimientosProductoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPMovimientosProducto) Is Nothing) Then
                Me.tableSPMovimientosProducto.InitVars
            End If
        End If
        Me.tableSPFacturaComplementoLeyendasFiscales = CType(MyBase.Tables("SPFacturaComplementoLeyendasFiscales"),SPFacturaComplementoLeyendasFiscalesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPFacturaComplementoLeyendasFiscales) Is Nothing) Then
                Me.tableSPFacturaComplementoLeyendasFiscales.InitVars
            End If
        End If
        Me.tableSPPagos = CType(MyBase.Tables("SPPagos"),SPPagosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPPagos) Is Nothing) Then
                Me.tableSPPagos.InitVars
            End If
        End If
        Me.tableSPImprimePolizaServicio = CType(MyBase.Tables("SPImprimePolizaServicio"),SPImprimePolizaServicioDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPImprimePolizaServicio) Is Nothing) Then
                Me.tableSPImprimePolizaServicio.InitVars
            End If
        End If
        Me.tableSPImprimeCartaPorte = CType(MyBase.Tables("SPImprimeCartaPorte"),SPImprimeCartaPorteDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPImprimeCartaPorte) Is Nothing) Then
                Me.tableSPImprimeCartaPorte.InitVars
            End If
        End If
        Me.tableSPFacturaCFDiRelacionado = CType(MyBase.Tables("SPFacturaCFDiRelacionado"),SPFacturaCFDiRelacionadoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPFacturaCFDiRelacionado) Is Nothing) Then
                Me.tableSPFacturaCFDiRelacionado.InitVars
            End If
        End If
        Me.tableSPCanceladasPorFecha = CType(MyBase.Tables("SPCanceladasPorFecha"),SPCanceladasPorFechaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPCanceladasPorFecha) Is Nothing) Then
                Me.tableSPCanceladasPorFecha.InitVars
            End If
        End If
        Me.tableSPVentasPorFecha = CType(MyBase.Tables("SPVentasPorFecha"),SPVentasPorFechaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPVentasPorFecha) Is Nothing) Then
                Me.tableSPVentasPorFecha.InitVars
            End If
        End If
        Me.tableSPResumenEjecutivo = CType(MyBase.Tables("SPResumenEjecutivo"),SPResumenEjecutivoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPResumenEjecutivo) Is Nothing) Then
                Me.tableSPResumenEjecutivo.InitVars
            End If
        End If
        Me.tableSPGraficaBancos = CType(MyBase.Tables("SPGraficaBancos"),SPGraficaBancosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPGraficaBancos) Is Nothing) Then
                Me.tableSPGraficaBancos.InitVars
            End If
        End If
        Me.tableSPImprimeComplementoPagos = CType(MyBase.Tables("SPImprimeComplementoPagos"),SPImprimeComplementoPagosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPImprimeComplementoPagos) Is Nothing) Then
                Me.tableSPImprimeComplementoPagos.InitVars
            End If
        End If
        Me.tableSPComprasPorFecha = CType(MyBase.Tables("SPComprasPorFecha"),SPComprasPorFechaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPComprasPorFecha) Is Nothing) Then
                Me.tableSPComprasPorFecha.InitVars
            End If
        End If
        Me.tableSPPedaceriaMovimiento = CType(MyBase.Tables("SPPedaceriaMovimiento"),SPPedaceriaMovimientoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPPedaceriaMovimiento) Is Nothing) Then
                Me.tableSPPedaceriaMovimiento.InitVars
            End If
        End If
        Me.tableSPCotizacionesPorFecha = CType(MyBase.Tables("SPCotizacionesPorFecha"),SPCotizacionesPorFechaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPCotizacionesPorFecha) Is Nothing) Then
                Me.tableSPCotizacionesPorFecha.InitVars
            End If
        End If
        Me.tableSPFacturaConstConDetalle = CType(MyBase.Tables("SPFacturaConstConDetalle"),SPFacturaConstConDetalleDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPFacturaConstConDetalle) Is Nothing) Then
                Me.tableSPFacturaConstConDetalle.InitVars
            End If
        End If
        Me.tableSPCotizacion = CType(MyBase.Tables("SPCotizacion"),SPCotizacionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPCotizacion) Is Nothing) Then
                Me.tableSPCotizacion.InitVars
            End If
        End If
        Me.tableSPFacturasPorCobrarGeneralServicentro = CType(MyBase.Tables("SPFacturasPorCobrarGeneralServicentro"),SPFacturasPorCobrarGeneralServicentroDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPFacturasPorCobrarGeneralServicentro) Is Nothing) Then
                Me.tableSPFacturasPorCobrarGeneralServicentro.InitVars
            End If
        End If
        Me.tableSPImprimeCobro = CType(MyBase.Tables("SPImprimeCobro"),SPImprimeCobroDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPImprimeCobro) Is Nothing) Then
                Me.tableSPImprimeCobro.InitVars
            End If
        End If
        Me.tableSPMovimientosProductoCliente = CType(MyBase.Tables("SPMovimientosProductoCliente"),SPMovimientosProductoClienteDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPMovimientosProductoCliente) Is Nothing) Then
                Me.tableSPMovimientosProductoCliente.InitVars
            End If
        End If
        Me.tableSPCobros = CType(MyBase.Tables("SPCobros"),SPCobrosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPCobros) Is Nothing) Then
                Me.tableSPCobros.InitVars
            End If
        End If
        Me.tableSPPedido = CType(MyBase.Tables("SPPedido"),SPPedidoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPPedido) Is Nothing) Then
                Me.tableSPPedido.InitVars
            End If
        End If
        Me.tableSPfacturasCliente = CType(MyBase.Tables("SPfacturasCliente"),SPfacturasClienteDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPfacturasCliente) Is Nothing) Then
                Me.tableSPfacturasCliente.InitVars
            End If
        End If
        Me.tableSPFacturasPorCobrar = CType(MyBase.Tables("SPFacturasPorCobrar"),SPFacturasPorCobrarDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPFacturasPorCobrar) Is Nothing) Then
                Me.tableSPFacturasPorCobrar.InitVars
            End If
        End If
        Me.tableSPMovimientosCliente = CType(MyBase.Tables("SPMovimientosCliente"),SPMovimientosClienteDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPMovimientosCliente) Is Nothing) Then
                Me.tableSPMovimientosCliente.InitVars
            End If
        End If
        Me.tableSPFacturasPorCobrarGeneral = CType(MyBase.Tables("SPFacturasPorCobrarGeneral"),SPFacturasPorCobrarGeneralDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPFacturasPorCobrarGeneral) Is Nothing) Then
                Me.tableSPFacturasPorCobrarGeneral.InitVars
            End If
        End If
        Me.tableSPFacturasPorPagar = CType(MyBase.Tables("SPFacturasPorPagar"),SPFacturasPorPagarDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPFacturasPorPagar) Is Nothing) Then
                Me.tableSPFacturasPorPagar.InitVars
            End If
        End If
        Me.tableSPfacturasProveedor = CType(MyBase.Tables("SPfacturasProveedor"),SPfacturasProveedorDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPfacturasProveedor) Is Nothing) Then
                Me.tableSPfacturasProveedor.InitVars
            End If
        End If
        Me.tableSPCompra = CType(MyBase.Tables("SPCompra"),SPCompraDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPCompra) Is Nothing) Then
                Me.tableSPCompra.InitVars
            End If
        End If
        Me.tableSPMovimientosProveedor = CType(MyBase.Tables("SPMovimientosProveedor"),SPMovimientosProveedorDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPMovimientosProveedor) Is Nothing) Then
                Me.tableSPMovimientosProveedor.InitVars
            End If
        End If
        Me.tableSPBuscarTallaColor = CType(MyBase.Tables("SPBuscarTallaColor"),SPBuscarTallaColorDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPBuscarTallaColor) Is Nothing) Then
                Me.tableSPBuscarTallaColor.InitVars
            End If
        End If
        Me.tableSPFactura = CType(MyBase.Tables("SPFactura"),SPFacturaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPFactura) Is Nothing) Then
                Me.tableSPFactura.InitVars
            End If
        End If
        Me.tableSPObrasMovimientosCuenta = CType(MyBase.Tables("SPObrasMovimientosCuenta"),SPObrasMovimientosCuentaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPObrasMovimientosCuenta) Is Nothing) Then
                Me.tableSPObrasMovimientosCuenta.InitVars
            End If
        End If
        Me.tableSPPedidosCliente = CType(MyBase.Tables("SPPedidosCliente"),SPPedidosClienteDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPPedidosCliente) Is Nothing) Then
                Me.tableSPPedidosCliente.InitVars
            End If
        End If
        Me.tableSPTransferencia = CType(MyBase.Tables("SPTransferencia"),SPTransferenciaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPTransferencia) Is Nothing) Then
                Me.tableSPTransferencia.InitVars
            End If
        End If
        Me.tableSPPrueba = CType(MyBase.Tables("SPPrueba"),SPPruebaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPPrueba) Is Nothing) Then
                Me.tableSPPrueba.InitVars
            End If
        End If
        Me.tableSPFacturaAduana = CType(MyBase.Tables("SPFacturaAduana"),SPFacturaAduanaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPFacturaAduana) Is Nothing) Then
                Me.tableSPFacturaAduana.InitVars
            End If
        End If
    End Sub
    
End Class
