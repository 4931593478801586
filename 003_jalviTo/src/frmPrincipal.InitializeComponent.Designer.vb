<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPrincipal
    Inherits Telerik.WinControls.UI.ShapedForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    ' Each menu item's Tag is its permission id (UsuarioPermisos.tagMenu): the k-th item under
    ' the item with id n has n*10+k, or n*100+k past the ninth. AplicarPermiso shows an item
    ' when the user holds its id.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.rmenuPrincipal = New Telerik.WinControls.UI.RadMenu()
        Me.rMenuConfiguracion = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuDatosEmpresa = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuSelloLlave = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuFolios = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuUsuarios = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuTimbres = New Telerik.WinControls.UI.RadMenuItem()
        Me.MenuConsumoFinkok = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuRespaldo = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem25 = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuReindex = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuRemoto = New Telerik.WinControls.UI.RadMenuItem()
        Me.rMenuAcerca = New Telerik.WinControls.UI.RadMenuItem()
        Me.rMenuSalir = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuCatalogos = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuCatalogosCondicionesPago = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuCatalogosUnidadesMedida = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuCatalogosFamilias = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuCatalogosGiroComercial = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuCatalogoAlmacenes = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuCatalogoTipoGasto = New Telerik.WinControls.UI.RadMenuItem()
        Me.frmmenuCatalogosBancos = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuCatalogosEstados = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuCatalogosMas = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuCatalogosMasregimenFiscal = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuCatalogosMasMonedas = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuCatalogosMasMetodoPago = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuCatalogosMasFormaPago = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuCatalogosMasUsoCFDi = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuCatalogosMasTipoRelacion = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuClavesSAT = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuCatalogoEntidadFederativa = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuCatalogoPaises = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuCatalogosRestaurante = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuRestaurantZonasMesas = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuRestaurantMesas = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuRestaurantZonasImpresion = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuRestaurantMeseros = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuRestaurantComplementos = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuRestaurantModificadores = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuCatalogoCategoriasServicioCliente = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuCatalogoTipoInmueble = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuDatosNotario = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuCatalogoProcesoTempladora = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuCatalogoDoctores = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuMotivoDescuento = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem23 = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem24 = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem12 = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuClientes = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem1 = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuClientePedidos = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem65 = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem69 = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem72 = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuCotizaciones = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItemClientePoliza = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItemCapturaPolizas = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuCotizacionesCristal = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuBitacora = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuCantidadVentas = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuExportarClientesWEB = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem14 = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuProductos = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem17 = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem18 = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem19 = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem16 = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem27 = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem31 = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem98 = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuProductosPedaceria = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuPedaceriaMovimientos = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuPedaceriaInventario = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuProductosFabrica = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuProductosFabricaPlantillas = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuProductosFabricaCreacion = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem28 = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmanuCargarInventarios = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuProductosInventariosConteo = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuBuscaTallasColores = New Telerik.WinControls.UI.RadMenuItem()
        Me.rMenuProductosCostoInventariosFamilia = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuOperacionesCapturaRapidaProductos = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuExportarProductosWEB = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuActualizarExistenciasPedidosWEB = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuProveedores = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem3 = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem4 = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem5 = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem59 = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem60 = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem61 = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem62 = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuBancoChequesTransito = New Telerik.WinControls.UI.RadMenuItem()
        Me.rMenuOperaciones = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuOperacionesCFDiv33 = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuOperacionesRestaurant33 = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuOperacionesNotaria33 = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuOperacionesEstimaciones33 = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuOperacionesAduana33 = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuOperacionesRetenciones = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuOperacionesFacturaMasiva = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuFacturasMasivasPlantillaFacturas = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuFacturasMasivasElaborarFacturas = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuFacturaMasivaGAS = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuDividirFacturas = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuOperacionesComisionista = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuComisionistaCatalogo = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuComisionistaAsociarFactura = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuComisionistaAsociarMultiplesFactura = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuComisionistaPanel = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuSolicitudCancelacionEmitidas = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuSolicitudCancelacionRecibidas = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuOtrosAutofactura = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuDental = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuDentalOrdenesTrabajo = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuTransporteOrdenesCompra = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuTransporteUnidades = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuTransportistaOperadores = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuControlObras = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuControlObrasObras = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuControlObraTipoObra = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuControlObraViaticos = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuObraTipoViatico = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuObraReportes = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuObraReporteReporte1 = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuObraAsignarObra = New Telerik.WinControls.UI.RadMenuItem()
        Me.rMenuRentaAnual = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuCapturaRentaAnual = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuRentaAnualProximasVencer = New Telerik.WinControls.UI.RadMenuItem()
        Me.frmContratosProximosVencer = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuVehicular = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuVehicularHologramas = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuVehicularReportes = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuPuntodeVenta = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuPuntoVentaVentas = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuPuntoVentaMovimientosCaja = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuPuntoVentaReportes = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuPutoVentaCortesRealizados = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuPtoVentaMovimientoProductos = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuPtoVentaMinimos = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuPtoVentaMaximos = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuPtoVentaCostoVendido = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuPtoVentaMasVendidos = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuReportesCierreDia = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuTickets = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuPuntoVentaCorteZ = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuChecadorPrecios = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem68 = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuPtoVentaCargarInventarios = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuComandero = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuRestaurantAPP = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuPendienteCobroAPP = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuCobrosrealizadosAPP = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuReportesRestaurant = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuNomina = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuNominaEmpleados = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuNominaCatalogos = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem29 = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem30 = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem44 = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem45 = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem46 = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem47 = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem48 = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem49 = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem50 = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuNominaCatalogoTipoOtroPago = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuNomina33 = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuNomina33Nominas = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuNomina33Recibos = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem51 = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuNominaReporteFechaPago = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem52 = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem53 = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem67 = New Telerik.WinControls.UI.RadMenuItem()
        Me.rMenuReportes = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuReporteProductos = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem83 = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem84 = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem85 = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem86 = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem87 = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem88 = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem89 = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem90 = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem91 = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem92 = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem93 = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem2 = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem21 = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuGraficas = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuReporteCFDi = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuReporteCFDIPeriodo = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem10 = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem11 = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem106 = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem107 = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuNotasCredito = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem104 = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem105 = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuRetenciones = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem33 = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem34 = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuReporteCobranza = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuCuentasXCobrar = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuCobrosRealizados = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuPanelCuentasCobrar = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuClientesComprobantesPago = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuComprobantesPagoEmitidos = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuComprobantesPagoCancelados = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuReportesComplementoPagoPendientes = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuContabCompras = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuContabComprasPeriodo = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuContabComprasCuentasPagar = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuContabComprasPagos = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuContabOrdenesCompra = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuContabCotizacionesPeriodo = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuPanelCuentasPagar = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuProveedoresComprasMensuales = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuReportesClientesMas = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuReporteClienteSinVenta = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuReporteClientePriductosAgrupados = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuReporteClienteVentasGlobalesAgrupadas = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuReporteClientesNuevos = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuReporteArtesanos = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuClienteReporteUltimaVenta = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuClientesMejoresClientes = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuGYM = New Telerik.WinControls.UI.RadMenuItem()
        Me.rMenuReporteProductosMas = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuVentasFamiliaSubFamilia = New Telerik.WinControls.UI.RadMenuItem()
        Me.frmVentasConUnidadConversion = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuReporteEspecialUtilidad = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuVentasParaRutas = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuMedicamentoReceta = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem32 = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem35 = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuExistenciaCeros = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuContabComisionistas = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem7 = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem8 = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem9 = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem13 = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem64 = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem99 = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuReportesVendedorComisionFamilia = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuVendedoresProductosComision = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuReporteUsuarios = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem66 = New Telerik.WinControls.UI.RadMenuItem()
        Me.rmenuGraficaIngresos = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem55 = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem56 = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem57 = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem58 = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem6 = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem75 = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem76 = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem77 = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem78 = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem79 = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem80 = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem81 = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem94 = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenu1 = New Telerik.WinControls.UI.RadMenu()
        Me.RadStatusStrip1 = New Telerik.WinControls.UI.RadStatusStrip()
        Me.RadLabelElement1 = New Telerik.WinControls.UI.RadLabelElement()
        Me.RadTitleBar1 = New Telerik.WinControls.UI.RadTitleBar()
        Me.RadPanelBarGroupElement2 = New Telerik.WinControls.UI.RadPanelBarGroupElement()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        CType(Me.rmenuPrincipal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadStatusStrip1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadTitleBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'rmenuPrincipal
        '
        Me.rmenuPrincipal.Dock = System.Windows.Forms.DockStyle.Top
        Me.rmenuPrincipal.Items.AddRange(New Telerik.WinControls.RadItem() {Me.rMenuConfiguracion, Me.rmenuCatalogos, Me.rmenuClientes, Me.rmenuProductos, Me.rmenuProveedores, Me.rMenuOperaciones, Me.rmenuPuntodeVenta, Me.rmenuNomina, Me.rMenuReportes})
        Me.rmenuPrincipal.Location = New System.Drawing.Point(0, 0)
        Me.rmenuPrincipal.Name = "rmenuPrincipal"
        Me.rmenuPrincipal.Size = New System.Drawing.Size(1024, 24)
        Me.rmenuPrincipal.TabIndex = 0
        '
        'rMenuConfiguracion
        '
        Me.rMenuConfiguracion.Items.AddRange(New Telerik.WinControls.RadItem() {Me.rmenuDatosEmpresa, Me.rmenuSelloLlave, Me.rmenuFolios, Me.rmenuUsuarios, Me.rmenuTimbres, Me.MenuConsumoFinkok, Me.rmenuRespaldo, Me.rmenuRemoto, Me.RadMenuItem6, Me.rMenuAcerca, Me.rMenuSalir})
        Me.rMenuConfiguracion.Name = "rMenuConfiguracion"
        Me.rMenuConfiguracion.Tag = "1"
        Me.rMenuConfiguracion.Text = "Configuración"
        '
        'rmenuDatosEmpresa
        '
        Me.rmenuDatosEmpresa.Name = "rmenuDatosEmpresa"
        Me.rmenuDatosEmpresa.Tag = "11"
        Me.rmenuDatosEmpresa.Text = "Datos de la empresa"
        '
        'rmenuSelloLlave
        '
        Me.rmenuSelloLlave.Name = "rmenuSelloLlave"
        Me.rmenuSelloLlave.Tag = "12"
        Me.rmenuSelloLlave.Text = "Sello digital (CSD)"
        '
        'rmenuFolios
        '
        Me.rmenuFolios.Name = "rmenuFolios"
        Me.rmenuFolios.Tag = "13"
        Me.rmenuFolios.Text = "Folios"
        '
        'rmenuUsuarios
        '
        Me.rmenuUsuarios.Name = "rmenuUsuarios"
        Me.rmenuUsuarios.Tag = "14"
        Me.rmenuUsuarios.Text = "Usuarios y permisos"
        '
        'rmenuTimbres
        '
        Me.rmenuTimbres.Name = "rmenuTimbres"
        Me.rmenuTimbres.Tag = "17"
        Me.rmenuTimbres.Text = "Timbres"
        '
        'MenuConsumoFinkok
        '
        Me.MenuConsumoFinkok.Name = "MenuConsumoFinkok"
        Me.MenuConsumoFinkok.Tag = "18"
        Me.MenuConsumoFinkok.Text = "Consumo de timbres del PAC"
        '
        'rmenuRespaldo
        '
        Me.rmenuRespaldo.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadMenuItem25, Me.rmenuReindex})
        Me.rmenuRespaldo.Name = "rmenuRespaldo"
        Me.rmenuRespaldo.Tag = "15"
        Me.rmenuRespaldo.Text = "Respaldo"
        '
        'RadMenuItem25
        '
        Me.RadMenuItem25.Name = "RadMenuItem25"
        Me.RadMenuItem25.Tag = "151"
        Me.RadMenuItem25.Text = "Respaldar base de datos"
        '
        'rmenuReindex
        '
        Me.rmenuReindex.Name = "rmenuReindex"
        Me.rmenuReindex.Tag = "152"
        Me.rmenuReindex.Text = "Reindexar base de datos"
        '
        'rmenuRemoto
        '
        Me.rmenuRemoto.Name = "rmenuRemoto"
        Me.rmenuRemoto.Tag = "19"
        Me.rmenuRemoto.Text = "Soporte remoto"
        '
        'RadMenuItem6
        '
        Me.RadMenuItem6.Name = "RadMenuItem6"
        Me.RadMenuItem6.Tag = "110"
        Me.RadMenuItem6.Text = "Inicializar sistema"
        '
        'rMenuAcerca
        '
        Me.rMenuAcerca.Name = "rMenuAcerca"
        Me.rMenuAcerca.Tag = "10"
        Me.rMenuAcerca.Text = "Acerca de"
        '
        'rMenuSalir
        '
        Me.rMenuSalir.Name = "rMenuSalir"
        Me.rMenuSalir.Tag = "16"
        Me.rMenuSalir.Text = "Salir"
        '
        'rmenuCatalogos
        '
        Me.rmenuCatalogos.Items.AddRange(New Telerik.WinControls.RadItem() {Me.rmenuCatalogosCondicionesPago, Me.rmenuCatalogosUnidadesMedida, Me.rmenuCatalogosFamilias, Me.rmenuCatalogosGiroComercial, Me.rmenuCatalogoAlmacenes, Me.rmenuCatalogoTipoGasto, Me.frmmenuCatalogosBancos, Me.rmenuCatalogosEstados, Me.rmenuCatalogosMas, Me.rmenuCatalogosRestaurante, Me.rmenuCatalogoCategoriasServicioCliente, Me.rmenuCatalogoTipoInmueble, Me.rmenuDatosNotario, Me.rmenuCatalogoProcesoTempladora, Me.rmenuCatalogoDoctores, Me.rmenuMotivoDescuento, Me.RadMenuItem23, Me.RadMenuItem24, Me.RadMenuItem12})
        Me.rmenuCatalogos.Name = "rmenuCatalogos"
        Me.rmenuCatalogos.Tag = "9"
        Me.rmenuCatalogos.Text = "Catálogos"
        '
        'rmenuCatalogosCondicionesPago
        '
        Me.rmenuCatalogosCondicionesPago.Name = "rmenuCatalogosCondicionesPago"
        Me.rmenuCatalogosCondicionesPago.Tag = "91"
        Me.rmenuCatalogosCondicionesPago.Text = "Condiciones de pago"
        '
        'rmenuCatalogosUnidadesMedida
        '
        Me.rmenuCatalogosUnidadesMedida.Name = "rmenuCatalogosUnidadesMedida"
        Me.rmenuCatalogosUnidadesMedida.Tag = "92"
        Me.rmenuCatalogosUnidadesMedida.Text = "Unidades de medida"
        '
        'rmenuCatalogosFamilias
        '
        Me.rmenuCatalogosFamilias.Name = "rmenuCatalogosFamilias"
        Me.rmenuCatalogosFamilias.Tag = "93"
        Me.rmenuCatalogosFamilias.Text = "Familias de productos"
        '
        'rmenuCatalogosGiroComercial
        '
        Me.rmenuCatalogosGiroComercial.Name = "rmenuCatalogosGiroComercial"
        Me.rmenuCatalogosGiroComercial.Tag = "94"
        Me.rmenuCatalogosGiroComercial.Text = "Giros comerciales"
        '
        'rmenuCatalogoAlmacenes
        '
        Me.rmenuCatalogoAlmacenes.Name = "rmenuCatalogoAlmacenes"
        Me.rmenuCatalogoAlmacenes.Tag = "95"
        Me.rmenuCatalogoAlmacenes.Text = "Almacenes"
        '
        'rmenuCatalogoTipoGasto
        '
        Me.rmenuCatalogoTipoGasto.Name = "rmenuCatalogoTipoGasto"
        Me.rmenuCatalogoTipoGasto.Tag = "96"
        Me.rmenuCatalogoTipoGasto.Text = "Tipos de gasto"
        '
        'frmmenuCatalogosBancos
        '
        Me.frmmenuCatalogosBancos.Name = "frmmenuCatalogosBancos"
        Me.frmmenuCatalogosBancos.Tag = "97"
        Me.frmmenuCatalogosBancos.Text = "Bancos"
        '
        'rmenuCatalogosEstados
        '
        Me.rmenuCatalogosEstados.Name = "rmenuCatalogosEstados"
        Me.rmenuCatalogosEstados.Tag = "98"
        Me.rmenuCatalogosEstados.Text = "Estados"
        '
        'rmenuCatalogosMas
        '
        Me.rmenuCatalogosMas.Items.AddRange(New Telerik.WinControls.RadItem() {Me.rmenuCatalogosMasregimenFiscal, Me.rmenuCatalogosMasMonedas, Me.rmenuCatalogosMasMetodoPago, Me.rmenuCatalogosMasFormaPago, Me.rmenuCatalogosMasUsoCFDi, Me.rmenuCatalogosMasTipoRelacion, Me.rmenuClavesSAT, Me.rmenuCatalogoEntidadFederativa, Me.rmenuCatalogoPaises})
        Me.rmenuCatalogosMas.Name = "rmenuCatalogosMas"
        Me.rmenuCatalogosMas.Tag = "99"
        Me.rmenuCatalogosMas.Text = "Catálogos SAT"
        '
        'rmenuCatalogosMasregimenFiscal
        '
        Me.rmenuCatalogosMasregimenFiscal.Name = "rmenuCatalogosMasregimenFiscal"
        Me.rmenuCatalogosMasregimenFiscal.Tag = "991"
        Me.rmenuCatalogosMasregimenFiscal.Text = "Régimen fiscal"
        '
        'rmenuCatalogosMasMonedas
        '
        Me.rmenuCatalogosMasMonedas.Name = "rmenuCatalogosMasMonedas"
        Me.rmenuCatalogosMasMonedas.Tag = "992"
        Me.rmenuCatalogosMasMonedas.Text = "Monedas"
        '
        'rmenuCatalogosMasMetodoPago
        '
        Me.rmenuCatalogosMasMetodoPago.Name = "rmenuCatalogosMasMetodoPago"
        Me.rmenuCatalogosMasMetodoPago.Tag = "993"
        Me.rmenuCatalogosMasMetodoPago.Text = "Métodos de pago"
        '
        'rmenuCatalogosMasFormaPago
        '
        Me.rmenuCatalogosMasFormaPago.Name = "rmenuCatalogosMasFormaPago"
        Me.rmenuCatalogosMasFormaPago.Tag = "994"
        Me.rmenuCatalogosMasFormaPago.Text = "Formas de pago"
        '
        'rmenuCatalogosMasUsoCFDi
        '
        Me.rmenuCatalogosMasUsoCFDi.Name = "rmenuCatalogosMasUsoCFDi"
        Me.rmenuCatalogosMasUsoCFDi.Tag = "995"
        Me.rmenuCatalogosMasUsoCFDi.Text = "Uso del CFDI"
        '
        'rmenuCatalogosMasTipoRelacion
        '
        Me.rmenuCatalogosMasTipoRelacion.Name = "rmenuCatalogosMasTipoRelacion"
        Me.rmenuCatalogosMasTipoRelacion.Tag = "996"
        Me.rmenuCatalogosMasTipoRelacion.Text = "Tipos de relación CFDI"
        '
        'rmenuClavesSAT
        '
        Me.rmenuClavesSAT.Name = "rmenuClavesSAT"
        Me.rmenuClavesSAT.Tag = "997"
        Me.rmenuClavesSAT.Text = "Claves de productos y servicios"
        '
        'rmenuCatalogoEntidadFederativa
        '
        Me.rmenuCatalogoEntidadFederativa.Name = "rmenuCatalogoEntidadFederativa"
        Me.rmenuCatalogoEntidadFederativa.Tag = "998"
        Me.rmenuCatalogoEntidadFederativa.Text = "Entidades federativas"
        '
        'rmenuCatalogoPaises
        '
        Me.rmenuCatalogoPaises.Name = "rmenuCatalogoPaises"
        Me.rmenuCatalogoPaises.Tag = "999"
        Me.rmenuCatalogoPaises.Text = "Países"
        '
        'rmenuCatalogosRestaurante
        '
        Me.rmenuCatalogosRestaurante.Items.AddRange(New Telerik.WinControls.RadItem() {Me.rmenuRestaurantZonasMesas, Me.rmenuRestaurantMesas, Me.rmenuRestaurantZonasImpresion, Me.rmenuRestaurantMeseros, Me.rmenuRestaurantComplementos, Me.rmenuRestaurantModificadores})
        Me.rmenuCatalogosRestaurante.Name = "rmenuCatalogosRestaurante"
        Me.rmenuCatalogosRestaurante.Tag = "910"
        Me.rmenuCatalogosRestaurante.Text = "Restaurante"
        '
        'rmenuRestaurantZonasMesas
        '
        Me.rmenuRestaurantZonasMesas.Name = "rmenuRestaurantZonasMesas"
        Me.rmenuRestaurantZonasMesas.Tag = "9101"
        Me.rmenuRestaurantZonasMesas.Text = "Zonas de mesas"
        '
        'rmenuRestaurantMesas
        '
        Me.rmenuRestaurantMesas.Name = "rmenuRestaurantMesas"
        Me.rmenuRestaurantMesas.Tag = "9102"
        Me.rmenuRestaurantMesas.Text = "Mesas"
        '
        'rmenuRestaurantZonasImpresion
        '
        Me.rmenuRestaurantZonasImpresion.Name = "rmenuRestaurantZonasImpresion"
        Me.rmenuRestaurantZonasImpresion.Tag = "9103"
        Me.rmenuRestaurantZonasImpresion.Text = "Zonas de impresión"
        '
        'rmenuRestaurantMeseros
        '
        Me.rmenuRestaurantMeseros.Name = "rmenuRestaurantMeseros"
        Me.rmenuRestaurantMeseros.Tag = "9104"
        Me.rmenuRestaurantMeseros.Text = "Meseros"
        '
        'rmenuRestaurantComplementos
        '
        Me.rmenuRestaurantComplementos.Name = "rmenuRestaurantComplementos"
        Me.rmenuRestaurantComplementos.Tag = "9105"
        Me.rmenuRestaurantComplementos.Text = "Complementos"
        '
        'rmenuRestaurantModificadores
        '
        Me.rmenuRestaurantModificadores.Name = "rmenuRestaurantModificadores"
        Me.rmenuRestaurantModificadores.Tag = "9106"
        Me.rmenuRestaurantModificadores.Text = "Modificadores"
        '
        'rmenuCatalogoCategoriasServicioCliente
        '
        Me.rmenuCatalogoCategoriasServicioCliente.Name = "rmenuCatalogoCategoriasServicioCliente"
        Me.rmenuCatalogoCategoriasServicioCliente.Tag = "911"
        Me.rmenuCatalogoCategoriasServicioCliente.Text = "Categorías de servicio al cliente"
        '
        'rmenuCatalogoTipoInmueble
        '
        Me.rmenuCatalogoTipoInmueble.Name = "rmenuCatalogoTipoInmueble"
        Me.rmenuCatalogoTipoInmueble.Tag = "912"
        Me.rmenuCatalogoTipoInmueble.Text = "Tipos de inmueble"
        '
        'rmenuDatosNotario
        '
        Me.rmenuDatosNotario.Name = "rmenuDatosNotario"
        Me.rmenuDatosNotario.Tag = "913"
        Me.rmenuDatosNotario.Text = "Datos del notario"
        '
        'rmenuCatalogoProcesoTempladora
        '
        Me.rmenuCatalogoProcesoTempladora.Name = "rmenuCatalogoProcesoTempladora"
        Me.rmenuCatalogoProcesoTempladora.Tag = "914"
        Me.rmenuCatalogoProcesoTempladora.Text = "Procesos de templado"
        '
        'rmenuCatalogoDoctores
        '
        Me.rmenuCatalogoDoctores.Name = "rmenuCatalogoDoctores"
        Me.rmenuCatalogoDoctores.Tag = "915"
        Me.rmenuCatalogoDoctores.Text = "Doctores"
        '
        'rmenuMotivoDescuento
        '
        Me.rmenuMotivoDescuento.Name = "rmenuMotivoDescuento"
        Me.rmenuMotivoDescuento.Tag = "916"
        Me.rmenuMotivoDescuento.Text = "Motivos de descuento"
        '
        'RadMenuItem23
        '
        Me.RadMenuItem23.Name = "RadMenuItem23"
        Me.RadMenuItem23.Tag = "917"
        Me.RadMenuItem23.Text = "Tallas"
        '
        'RadMenuItem24
        '
        Me.RadMenuItem24.Name = "RadMenuItem24"
        Me.RadMenuItem24.Tag = "918"
        Me.RadMenuItem24.Text = "Colores"
        '
        'RadMenuItem12
        '
        Me.RadMenuItem12.Name = "RadMenuItem12"
        Me.RadMenuItem12.Tag = "919"
        Me.RadMenuItem12.Text = "Categorías de productos"
        '
        'rmenuClientes
        '
        Me.rmenuClientes.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadMenuItem1, Me.rmenuClientePedidos, Me.rmenuCotizaciones, Me.RadMenuItemClientePoliza, Me.rmenuCotizacionesCristal, Me.rmenuBitacora, Me.rmenuCantidadVentas, Me.rmenuExportarClientesWEB, Me.RadMenuItem14})
        Me.rmenuClientes.Name = "rmenuClientes"
        Me.rmenuClientes.Tag = "2"
        Me.rmenuClientes.Text = "Clientes"
        '
        'RadMenuItem1
        '
        Me.RadMenuItem1.Name = "RadMenuItem1"
        Me.RadMenuItem1.Tag = "21"
        Me.RadMenuItem1.Text = "Clientes"
        '
        'rmenuClientePedidos
        '
        Me.rmenuClientePedidos.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadMenuItem65, Me.RadMenuItem69, Me.RadMenuItem72})
        Me.rmenuClientePedidos.Name = "rmenuClientePedidos"
        Me.rmenuClientePedidos.Tag = "22"
        Me.rmenuClientePedidos.Text = "Pedidos"
        '
        'RadMenuItem65
        '
        Me.RadMenuItem65.Name = "RadMenuItem65"
        Me.RadMenuItem65.Tag = "221"
        Me.RadMenuItem65.Text = "Pedidos de clientes"
        '
        'RadMenuItem69
        '
        Me.RadMenuItem69.Name = "RadMenuItem69"
        Me.RadMenuItem69.Tag = "222"
        Me.RadMenuItem69.Text = "Series y folios de pedidos"
        '
        'RadMenuItem72
        '
        Me.RadMenuItem72.Name = "RadMenuItem72"
        Me.RadMenuItem72.Tag = "223"
        Me.RadMenuItem72.Text = "Pedidos por período"
        '
        'rmenuCotizaciones
        '
        Me.rmenuCotizaciones.Name = "rmenuCotizaciones"
        Me.rmenuCotizaciones.Tag = "23"
        Me.rmenuCotizaciones.Text = "Cotizaciones"
        '
        'RadMenuItemClientePoliza
        '
        Me.RadMenuItemClientePoliza.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadMenuItemCapturaPolizas})
        Me.RadMenuItemClientePoliza.Name = "RadMenuItemClientePoliza"
        Me.RadMenuItemClientePoliza.Tag = "24"
        Me.RadMenuItemClientePoliza.Text = "Pólizas"
        '
        'RadMenuItemCapturaPolizas
        '
        Me.RadMenuItemCapturaPolizas.Name = "RadMenuItemCapturaPolizas"
        Me.RadMenuItemCapturaPolizas.Tag = "241"
        Me.RadMenuItemCapturaPolizas.Text = "Captura de pólizas"
        '
        'rmenuCotizacionesCristal
        '
        Me.rmenuCotizacionesCristal.Name = "rmenuCotizacionesCristal"
        Me.rmenuCotizacionesCristal.Tag = "25"
        Me.rmenuCotizacionesCristal.Text = "Cotizaciones de cristal"
        '
        'rmenuBitacora
        '
        Me.rmenuBitacora.Name = "rmenuBitacora"
        Me.rmenuBitacora.Tag = "26"
        Me.rmenuBitacora.Text = "Bitácora de clientes"
        '
        'rmenuCantidadVentas
        '
        Me.rmenuCantidadVentas.Name = "rmenuCantidadVentas"
        Me.rmenuCantidadVentas.Tag = "27"
        Me.rmenuCantidadVentas.Text = "Ventas por cliente"
        '
        'rmenuExportarClientesWEB
        '
        Me.rmenuExportarClientesWEB.Name = "rmenuExportarClientesWEB"
        Me.rmenuExportarClientesWEB.Tag = "28"
        Me.rmenuExportarClientesWEB.Text = "Exportar clientes a pedidos WEB"
        '
        'RadMenuItem14
        '
        Me.RadMenuItem14.Name = "RadMenuItem14"
        Me.RadMenuItem14.Tag = "29"
        Me.RadMenuItem14.Text = "Territorio"
        '
        'rmenuProductos
        '
        Me.rmenuProductos.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadMenuItem17, Me.RadMenuItem18, Me.RadMenuItem19, Me.RadMenuItem16, Me.RadMenuItem27, Me.RadMenuItem31, Me.RadMenuItem98, Me.rmenuProductosPedaceria, Me.rmenuProductosFabrica, Me.RadMenuItem28, Me.rmanuCargarInventarios, Me.rmenuProductosInventariosConteo, Me.rmenuBuscaTallasColores, Me.rMenuProductosCostoInventariosFamilia, Me.rmenuOperacionesCapturaRapidaProductos, Me.rmenuExportarProductosWEB, Me.rmenuActualizarExistenciasPedidosWEB})
        Me.rmenuProductos.Name = "rmenuProductos"
        Me.rmenuProductos.Tag = "3"
        Me.rmenuProductos.Text = "Productos"
        '
        'RadMenuItem17
        '
        Me.RadMenuItem17.Name = "RadMenuItem17"
        Me.RadMenuItem17.Tag = "31"
        Me.RadMenuItem17.Text = "Productos"
        '
        'RadMenuItem18
        '
        Me.RadMenuItem18.Name = "RadMenuItem18"
        Me.RadMenuItem18.Tag = "32"
        Me.RadMenuItem18.Text = "Almacenes"
        '
        'RadMenuItem19
        '
        Me.RadMenuItem19.Name = "RadMenuItem19"
        Me.RadMenuItem19.Tag = "33"
        Me.RadMenuItem19.Text = "Transferencias entre almacenes"
        '
        'RadMenuItem16
        '
        Me.RadMenuItem16.Name = "RadMenuItem16"
        Me.RadMenuItem16.Tag = "34"
        Me.RadMenuItem16.Text = "Actualización masiva de precios"
        '
        'RadMenuItem27
        '
        Me.RadMenuItem27.Name = "RadMenuItem27"
        Me.RadMenuItem27.Tag = "35"
        Me.RadMenuItem27.Text = "Actualizar precios en sucursales"
        '
        'RadMenuItem31
        '
        Me.RadMenuItem31.Name = "RadMenuItem31"
        Me.RadMenuItem31.Tag = "36"
        Me.RadMenuItem31.Text = "Lista de precios"
        '
        'RadMenuItem98
        '
        Me.RadMenuItem98.Name = "RadMenuItem98"
        Me.RadMenuItem98.Tag = "37"
        Me.RadMenuItem98.Text = "Códigos de barras"
        '
        'rmenuProductosPedaceria
        '
        Me.rmenuProductosPedaceria.Items.AddRange(New Telerik.WinControls.RadItem() {Me.rmenuPedaceriaMovimientos, Me.rmenuPedaceriaInventario})
        Me.rmenuProductosPedaceria.Name = "rmenuProductosPedaceria"
        Me.rmenuProductosPedaceria.Tag = "38"
        Me.rmenuProductosPedaceria.Text = "Pedacería"
        '
        'rmenuPedaceriaMovimientos
        '
        Me.rmenuPedaceriaMovimientos.Name = "rmenuPedaceriaMovimientos"
        Me.rmenuPedaceriaMovimientos.Tag = "381"
        Me.rmenuPedaceriaMovimientos.Text = "Movimientos de pedacería"
        '
        'rmenuPedaceriaInventario
        '
        Me.rmenuPedaceriaInventario.Name = "rmenuPedaceriaInventario"
        Me.rmenuPedaceriaInventario.Tag = "382"
        Me.rmenuPedaceriaInventario.Text = "Inventario de pedacería"
        '
        'rmenuProductosFabrica
        '
        Me.rmenuProductosFabrica.Items.AddRange(New Telerik.WinControls.RadItem() {Me.rmenuProductosFabricaPlantillas, Me.rmenuProductosFabricaCreacion})
        Me.rmenuProductosFabrica.Name = "rmenuProductosFabrica"
        Me.rmenuProductosFabrica.Tag = "39"
        Me.rmenuProductosFabrica.Text = "Fábrica"
        '
        'rmenuProductosFabricaPlantillas
        '
        Me.rmenuProductosFabricaPlantillas.Name = "rmenuProductosFabricaPlantillas"
        Me.rmenuProductosFabricaPlantillas.Tag = "391"
        Me.rmenuProductosFabricaPlantillas.Text = "Plantillas de fabricación"
        '
        'rmenuProductosFabricaCreacion
        '
        Me.rmenuProductosFabricaCreacion.Name = "rmenuProductosFabricaCreacion"
        Me.rmenuProductosFabricaCreacion.Tag = "392"
        Me.rmenuProductosFabricaCreacion.Text = "Creación de productos"
        '
        'RadMenuItem28
        '
        Me.RadMenuItem28.Name = "RadMenuItem28"
        Me.RadMenuItem28.Tag = "310"
        Me.RadMenuItem28.Text = "Inventario físico"
        '
        'rmanuCargarInventarios
        '
        Me.rmanuCargarInventarios.Name = "rmanuCargarInventarios"
        Me.rmanuCargarInventarios.Tag = "311"
        Me.rmanuCargarInventarios.Text = "Cargar inventarios"
        '
        'rmenuProductosInventariosConteo
        '
        Me.rmenuProductosInventariosConteo.Name = "rmenuProductosInventariosConteo"
        Me.rmenuProductosInventariosConteo.Tag = "312"
        Me.rmenuProductosInventariosConteo.Text = "Cargar conteo de inventario"
        '
        'rmenuBuscaTallasColores
        '
        Me.rmenuBuscaTallasColores.Name = "rmenuBuscaTallasColores"
        Me.rmenuBuscaTallasColores.Tag = "313"
        Me.rmenuBuscaTallasColores.Text = "Buscar tallas y colores"
        '
        'rMenuProductosCostoInventariosFamilia
        '
        Me.rMenuProductosCostoInventariosFamilia.Name = "rMenuProductosCostoInventariosFamilia"
        Me.rMenuProductosCostoInventariosFamilia.Tag = "314"
        Me.rMenuProductosCostoInventariosFamilia.Text = "Costo de inventario por familia"
        '
        'rmenuOperacionesCapturaRapidaProductos
        '
        Me.rmenuOperacionesCapturaRapidaProductos.Name = "rmenuOperacionesCapturaRapidaProductos"
        Me.rmenuOperacionesCapturaRapidaProductos.Tag = "315"
        Me.rmenuOperacionesCapturaRapidaProductos.Text = "Captura rápida de productos"
        '
        'rmenuExportarProductosWEB
        '
        Me.rmenuExportarProductosWEB.Name = "rmenuExportarProductosWEB"
        Me.rmenuExportarProductosWEB.Tag = "316"
        Me.rmenuExportarProductosWEB.Text = "Exportar productos a WEB"
        '
        'rmenuActualizarExistenciasPedidosWEB
        '
        Me.rmenuActualizarExistenciasPedidosWEB.Name = "rmenuActualizarExistenciasPedidosWEB"
        Me.rmenuActualizarExistenciasPedidosWEB.Tag = "317"
        Me.rmenuActualizarExistenciasPedidosWEB.Text = "Actualizar existencias de pedidos WEB"
        '
        'rmenuProveedores
        '
        Me.rmenuProveedores.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadMenuItem3, Me.RadMenuItem4, Me.RadMenuItem5, Me.RadMenuItem59})
        Me.rmenuProveedores.Name = "rmenuProveedores"
        Me.rmenuProveedores.Tag = "5"
        Me.rmenuProveedores.Text = "Proveedores"
        '
        'RadMenuItem3
        '
        Me.RadMenuItem3.Name = "RadMenuItem3"
        Me.RadMenuItem3.Tag = "51"
        Me.RadMenuItem3.Text = "Proveedores"
        '
        'RadMenuItem4
        '
        Me.RadMenuItem4.Name = "RadMenuItem4"
        Me.RadMenuItem4.Tag = "52"
        Me.RadMenuItem4.Text = "Compras"
        '
        'RadMenuItem5
        '
        Me.RadMenuItem5.Name = "RadMenuItem5"
        Me.RadMenuItem5.Tag = "53"
        Me.RadMenuItem5.Text = "Órdenes de compra"
        '
        'RadMenuItem59
        '
        Me.RadMenuItem59.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadMenuItem60, Me.RadMenuItem61, Me.RadMenuItem62, Me.rmenuBancoChequesTransito})
        Me.RadMenuItem59.Name = "RadMenuItem59"
        Me.RadMenuItem59.Tag = "54"
        Me.RadMenuItem59.Text = "Bancos"
        '
        'RadMenuItem60
        '
        Me.RadMenuItem60.Name = "RadMenuItem60"
        Me.RadMenuItem60.Tag = "541"
        Me.RadMenuItem60.Text = "Cuentas bancarias"
        '
        'RadMenuItem61
        '
        Me.RadMenuItem61.Name = "RadMenuItem61"
        Me.RadMenuItem61.Tag = "542"
        Me.RadMenuItem61.Text = "Movimientos de cuenta"
        '
        'RadMenuItem62
        '
        Me.RadMenuItem62.Name = "RadMenuItem62"
        Me.RadMenuItem62.Tag = "543"
        Me.RadMenuItem62.Text = "Transferencias entre cuentas"
        '
        'rmenuBancoChequesTransito
        '
        Me.rmenuBancoChequesTransito.Name = "rmenuBancoChequesTransito"
        Me.rmenuBancoChequesTransito.Tag = "544"
        Me.rmenuBancoChequesTransito.Text = "Cheques en tránsito"
        '
        'rMenuOperaciones
        '
        Me.rMenuOperaciones.Items.AddRange(New Telerik.WinControls.RadItem() {Me.rmenuOperacionesCFDiv33, Me.rmenuOperacionesRestaurant33, Me.rmenuOperacionesNotaria33, Me.rmenuOperacionesEstimaciones33, Me.rmenuOperacionesAduana33, Me.rmenuOperacionesRetenciones, Me.rmenuOperacionesFacturaMasiva, Me.rmenuDividirFacturas, Me.rmenuOperacionesComisionista, Me.rmenuSolicitudCancelacionEmitidas, Me.rmenuSolicitudCancelacionRecibidas, Me.rmenuOtrosAutofactura, Me.rmenuDental, Me.rmenuControlObras, Me.rMenuRentaAnual, Me.rmenuVehicular})
        Me.rMenuOperaciones.Name = "rMenuOperaciones"
        Me.rMenuOperaciones.Tag = "6"
        Me.rMenuOperaciones.Text = "Operaciones"
        '
        'rmenuOperacionesCFDiv33
        '
        Me.rmenuOperacionesCFDiv33.Name = "rmenuOperacionesCFDiv33"
        Me.rmenuOperacionesCFDiv33.Tag = "61"
        Me.rmenuOperacionesCFDiv33.Text = "Factura CFDI 3.3"
        '
        'rmenuOperacionesRestaurant33
        '
        Me.rmenuOperacionesRestaurant33.Name = "rmenuOperacionesRestaurant33"
        Me.rmenuOperacionesRestaurant33.Tag = "62"
        Me.rmenuOperacionesRestaurant33.Text = "Factura de restaurante"
        '
        'rmenuOperacionesNotaria33
        '
        Me.rmenuOperacionesNotaria33.Name = "rmenuOperacionesNotaria33"
        Me.rmenuOperacionesNotaria33.Tag = "63"
        Me.rmenuOperacionesNotaria33.Text = "Factura de notaría"
        '
        'rmenuOperacionesEstimaciones33
        '
        Me.rmenuOperacionesEstimaciones33.Name = "rmenuOperacionesEstimaciones33"
        Me.rmenuOperacionesEstimaciones33.Tag = "64"
        Me.rmenuOperacionesEstimaciones33.Text = "Estimaciones de obra"
        '
        'rmenuOperacionesAduana33
        '
        Me.rmenuOperacionesAduana33.Name = "rmenuOperacionesAduana33"
        Me.rmenuOperacionesAduana33.Tag = "65"
        Me.rmenuOperacionesAduana33.Text = "Factura de agencia aduanal"
        '
        'rmenuOperacionesRetenciones
        '
        Me.rmenuOperacionesRetenciones.Name = "rmenuOperacionesRetenciones"
        Me.rmenuOperacionesRetenciones.Tag = "66"
        Me.rmenuOperacionesRetenciones.Text = "Retenciones"
        '
        'rmenuOperacionesFacturaMasiva
        '
        Me.rmenuOperacionesFacturaMasiva.Items.AddRange(New Telerik.WinControls.RadItem() {Me.rmenuFacturasMasivasPlantillaFacturas, Me.rmenuFacturasMasivasElaborarFacturas, Me.rmenuFacturaMasivaGAS})
        Me.rmenuOperacionesFacturaMasiva.Name = "rmenuOperacionesFacturaMasiva"
        Me.rmenuOperacionesFacturaMasiva.Tag = "67"
        Me.rmenuOperacionesFacturaMasiva.Text = "Facturación masiva"
        '
        'rmenuFacturasMasivasPlantillaFacturas
        '
        Me.rmenuFacturasMasivasPlantillaFacturas.Name = "rmenuFacturasMasivasPlantillaFacturas"
        Me.rmenuFacturasMasivasPlantillaFacturas.Tag = "671"
        Me.rmenuFacturasMasivasPlantillaFacturas.Text = "Plantillas de facturas"
        '
        'rmenuFacturasMasivasElaborarFacturas
        '
        Me.rmenuFacturasMasivasElaborarFacturas.Name = "rmenuFacturasMasivasElaborarFacturas"
        Me.rmenuFacturasMasivasElaborarFacturas.Tag = "672"
        Me.rmenuFacturasMasivasElaborarFacturas.Text = "Elaborar facturas"
        '
        'rmenuFacturaMasivaGAS
        '
        Me.rmenuFacturaMasivaGAS.Name = "rmenuFacturaMasivaGAS"
        Me.rmenuFacturaMasivaGAS.Tag = "673"
        Me.rmenuFacturaMasivaGAS.Text = "Facturación masiva de gas"
        '
        'rmenuDividirFacturas
        '
        Me.rmenuDividirFacturas.Name = "rmenuDividirFacturas"
        Me.rmenuDividirFacturas.Tag = "68"
        Me.rmenuDividirFacturas.Text = "Dividir factura"
        '
        'rmenuOperacionesComisionista
        '
        Me.rmenuOperacionesComisionista.Items.AddRange(New Telerik.WinControls.RadItem() {Me.rmenuComisionistaCatalogo, Me.rmenuComisionistaAsociarFactura, Me.rmenuComisionistaAsociarMultiplesFactura, Me.rmenuComisionistaPanel})
        Me.rmenuOperacionesComisionista.Name = "rmenuOperacionesComisionista"
        Me.rmenuOperacionesComisionista.Tag = "69"
        Me.rmenuOperacionesComisionista.Text = "Comisionistas"
        '
        'rmenuComisionistaCatalogo
        '
        Me.rmenuComisionistaCatalogo.Name = "rmenuComisionistaCatalogo"
        Me.rmenuComisionistaCatalogo.Tag = "691"
        Me.rmenuComisionistaCatalogo.Text = "Comisionistas"
        '
        'rmenuComisionistaAsociarFactura
        '
        Me.rmenuComisionistaAsociarFactura.Name = "rmenuComisionistaAsociarFactura"
        Me.rmenuComisionistaAsociarFactura.Tag = "692"
        Me.rmenuComisionistaAsociarFactura.Text = "Asociar factura a comisionista"
        '
        'rmenuComisionistaAsociarMultiplesFactura
        '
        Me.rmenuComisionistaAsociarMultiplesFactura.Name = "rmenuComisionistaAsociarMultiplesFactura"
        Me.rmenuComisionistaAsociarMultiplesFactura.Tag = "693"
        Me.rmenuComisionistaAsociarMultiplesFactura.Text = "Asociar varias facturas a comisionista"
        '
        'rmenuComisionistaPanel
        '
        Me.rmenuComisionistaPanel.Name = "rmenuComisionistaPanel"
        Me.rmenuComisionistaPanel.Tag = "694"
        Me.rmenuComisionistaPanel.Text = "Panel del comisionista"
        '
        'rmenuSolicitudCancelacionEmitidas
        '
        Me.rmenuSolicitudCancelacionEmitidas.Name = "rmenuSolicitudCancelacionEmitidas"
        Me.rmenuSolicitudCancelacionEmitidas.Tag = "610"
        Me.rmenuSolicitudCancelacionEmitidas.Text = "Solicitudes de cancelación emitidas"
        '
        'rmenuSolicitudCancelacionRecibidas
        '
        Me.rmenuSolicitudCancelacionRecibidas.Name = "rmenuSolicitudCancelacionRecibidas"
        Me.rmenuSolicitudCancelacionRecibidas.Tag = "611"
        Me.rmenuSolicitudCancelacionRecibidas.Text = "Solicitudes de cancelación recibidas"
        '
        'rmenuOtrosAutofactura
        '
        Me.rmenuOtrosAutofactura.Name = "rmenuOtrosAutofactura"
        Me.rmenuOtrosAutofactura.Tag = "612"
        Me.rmenuOtrosAutofactura.Text = "Autofactura"
        '
        'rmenuDental
        '
        Me.rmenuDental.Items.AddRange(New Telerik.WinControls.RadItem() {Me.rmenuDentalOrdenesTrabajo, Me.rmenuTransporteOrdenesCompra, Me.rmenuTransporteUnidades, Me.rmenuTransportistaOperadores})
        Me.rmenuDental.Name = "rmenuDental"
        Me.rmenuDental.Tag = "613"
        Me.rmenuDental.Text = "Dental"
        '
        'rmenuDentalOrdenesTrabajo
        '
        Me.rmenuDentalOrdenesTrabajo.Name = "rmenuDentalOrdenesTrabajo"
        Me.rmenuDentalOrdenesTrabajo.Tag = "6131"
        Me.rmenuDentalOrdenesTrabajo.Text = "Órdenes de trabajo"
        '
        'rmenuTransporteOrdenesCompra
        '
        Me.rmenuTransporteOrdenesCompra.Name = "rmenuTransporteOrdenesCompra"
        Me.rmenuTransporteOrdenesCompra.Tag = "6132"
        Me.rmenuTransporteOrdenesCompra.Text = "Órdenes de transporte"
        '
        'rmenuTransporteUnidades
        '
        Me.rmenuTransporteUnidades.Name = "rmenuTransporteUnidades"
        Me.rmenuTransporteUnidades.Tag = "6133"
        Me.rmenuTransporteUnidades.Text = "Unidades"
        '
        'rmenuTransportistaOperadores
        '
        Me.rmenuTransportistaOperadores.Name = "rmenuTransportistaOperadores"
        Me.rmenuTransportistaOperadores.Tag = "6134"
        Me.rmenuTransportistaOperadores.Text = "Operadores"
        '
        'rmenuControlObras
        '
        Me.rmenuControlObras.Items.AddRange(New Telerik.WinControls.RadItem() {Me.rmenuControlObrasObras, Me.rmenuControlObraTipoObra, Me.rmenuControlObraViaticos, Me.rmenuObraTipoViatico, Me.rmenuObraReportes})
        Me.rmenuControlObras.Name = "rmenuControlObras"
        Me.rmenuControlObras.Tag = "614"
        Me.rmenuControlObras.Text = "Control de obras"
        '
        'rmenuControlObrasObras
        '
        Me.rmenuControlObrasObras.Name = "rmenuControlObrasObras"
        Me.rmenuControlObrasObras.Tag = "6141"
        Me.rmenuControlObrasObras.Text = "Obras"
        '
        'rmenuControlObraTipoObra
        '
        Me.rmenuControlObraTipoObra.Name = "rmenuControlObraTipoObra"
        Me.rmenuControlObraTipoObra.Tag = "6142"
        Me.rmenuControlObraTipoObra.Text = "Tipos de obra"
        '
        'rmenuControlObraViaticos
        '
        Me.rmenuControlObraViaticos.Name = "rmenuControlObraViaticos"
        Me.rmenuControlObraViaticos.Tag = "6143"
        Me.rmenuControlObraViaticos.Text = "Viáticos"
        '
        'rmenuObraTipoViatico
        '
        Me.rmenuObraTipoViatico.Name = "rmenuObraTipoViatico"
        Me.rmenuObraTipoViatico.Tag = "6144"
        Me.rmenuObraTipoViatico.Text = "Tipos de viático"
        '
        'rmenuObraReportes
        '
        Me.rmenuObraReportes.Items.AddRange(New Telerik.WinControls.RadItem() {Me.rmenuObraReporteReporte1, Me.rmenuObraAsignarObra})
        Me.rmenuObraReportes.Name = "rmenuObraReportes"
        Me.rmenuObraReportes.Tag = "6145"
        Me.rmenuObraReportes.Text = "Reportes de obras"
        '
        'rmenuObraReporteReporte1
        '
        Me.rmenuObraReporteReporte1.Name = "rmenuObraReporteReporte1"
        Me.rmenuObraReporteReporte1.Tag = "61451"
        Me.rmenuObraReporteReporte1.Text = "Obras y presupuestos"
        '
        'rmenuObraAsignarObra
        '
        Me.rmenuObraAsignarObra.Name = "rmenuObraAsignarObra"
        Me.rmenuObraAsignarObra.Tag = "61452"
        Me.rmenuObraAsignarObra.Text = "Asignar obra"
        '
        'rMenuRentaAnual
        '
        Me.rMenuRentaAnual.Items.AddRange(New Telerik.WinControls.RadItem() {Me.rmenuCapturaRentaAnual, Me.rmenuRentaAnualProximasVencer, Me.frmContratosProximosVencer})
        Me.rMenuRentaAnual.Name = "rMenuRentaAnual"
        Me.rMenuRentaAnual.Tag = "615"
        Me.rMenuRentaAnual.Text = "Renta anual"
        '
        'rmenuCapturaRentaAnual
        '
        Me.rmenuCapturaRentaAnual.Name = "rmenuCapturaRentaAnual"
        Me.rmenuCapturaRentaAnual.Tag = "6151"
        Me.rmenuCapturaRentaAnual.Text = "Captura de renta anual"
        '
        'rmenuRentaAnualProximasVencer
        '
        Me.rmenuRentaAnualProximasVencer.Name = "rmenuRentaAnualProximasVencer"
        Me.rmenuRentaAnualProximasVencer.Tag = "6152"
        Me.rmenuRentaAnualProximasVencer.Text = "Rentas próximas a vencer"
        '
        'frmContratosProximosVencer
        '
        Me.frmContratosProximosVencer.Name = "frmContratosProximosVencer"
        Me.frmContratosProximosVencer.Tag = "6153"
        Me.frmContratosProximosVencer.Text = "Contratos próximos a vencer"
        '
        'rmenuVehicular
        '
        Me.rmenuVehicular.Items.AddRange(New Telerik.WinControls.RadItem() {Me.rmenuVehicularHologramas, Me.rmenuVehicularReportes})
        Me.rmenuVehicular.Name = "rmenuVehicular"
        Me.rmenuVehicular.Tag = "616"
        Me.rmenuVehicular.Text = "Vehicular"
        '
        'rmenuVehicularHologramas
        '
        Me.rmenuVehicularHologramas.Name = "rmenuVehicularHologramas"
        Me.rmenuVehicularHologramas.Tag = "6161"
        Me.rmenuVehicularHologramas.Text = "Folios de hologramas"
        '
        'rmenuVehicularReportes
        '
        Me.rmenuVehicularReportes.Name = "rmenuVehicularReportes"
        Me.rmenuVehicularReportes.Tag = "6162"
        Me.rmenuVehicularReportes.Text = "Reportes vehiculares"
        '
        'rmenuPuntodeVenta
        '
        Me.rmenuPuntodeVenta.Items.AddRange(New Telerik.WinControls.RadItem() {Me.rmenuPuntoVentaVentas, Me.rmenuPuntoVentaMovimientosCaja, Me.rmenuPuntoVentaReportes, Me.rmenuPuntoVentaCorteZ, Me.rmenuChecadorPrecios, Me.RadMenuItem68, Me.rmenuPtoVentaCargarInventarios, Me.rmenuComandero, Me.rmenuRestaurantAPP, Me.rmenuReportesRestaurant})
        Me.rmenuPuntodeVenta.Name = "rmenuPuntodeVenta"
        Me.rmenuPuntodeVenta.Tag = "7"
        Me.rmenuPuntodeVenta.Text = "Punto de venta"
        '
        'rmenuPuntoVentaVentas
        '
        Me.rmenuPuntoVentaVentas.Name = "rmenuPuntoVentaVentas"
        Me.rmenuPuntoVentaVentas.Tag = "71"
        Me.rmenuPuntoVentaVentas.Text = "Ventas"
        '
        'rmenuPuntoVentaMovimientosCaja
        '
        Me.rmenuPuntoVentaMovimientosCaja.Name = "rmenuPuntoVentaMovimientosCaja"
        Me.rmenuPuntoVentaMovimientosCaja.Tag = "72"
        Me.rmenuPuntoVentaMovimientosCaja.Text = "Movimientos de caja"
        '
        'rmenuPuntoVentaReportes
        '
        Me.rmenuPuntoVentaReportes.Items.AddRange(New Telerik.WinControls.RadItem() {Me.rmenuPutoVentaCortesRealizados, Me.rmenuPtoVentaMovimientoProductos, Me.rmenuPtoVentaMinimos, Me.rmenuPtoVentaMaximos, Me.rmenuPtoVentaCostoVendido, Me.rmenuPtoVentaMasVendidos, Me.rmenuReportesCierreDia, Me.rmenuTickets})
        Me.rmenuPuntoVentaReportes.Name = "rmenuPuntoVentaReportes"
        Me.rmenuPuntoVentaReportes.Tag = "73"
        Me.rmenuPuntoVentaReportes.Text = "Reportes"
        '
        'rmenuPutoVentaCortesRealizados
        '
        Me.rmenuPutoVentaCortesRealizados.Name = "rmenuPutoVentaCortesRealizados"
        Me.rmenuPutoVentaCortesRealizados.Tag = "731"
        Me.rmenuPutoVentaCortesRealizados.Text = "Cortes realizados"
        '
        'rmenuPtoVentaMovimientoProductos
        '
        Me.rmenuPtoVentaMovimientoProductos.Name = "rmenuPtoVentaMovimientoProductos"
        Me.rmenuPtoVentaMovimientoProductos.Tag = "732"
        Me.rmenuPtoVentaMovimientoProductos.Text = "Productos vendidos"
        '
        'rmenuPtoVentaMinimos
        '
        Me.rmenuPtoVentaMinimos.Name = "rmenuPtoVentaMinimos"
        Me.rmenuPtoVentaMinimos.Tag = "733"
        Me.rmenuPtoVentaMinimos.Text = "Mínimos"
        '
        'rmenuPtoVentaMaximos
        '
        Me.rmenuPtoVentaMaximos.Name = "rmenuPtoVentaMaximos"
        Me.rmenuPtoVentaMaximos.Tag = "734"
        Me.rmenuPtoVentaMaximos.Text = "Máximos"
        '
        'rmenuPtoVentaCostoVendido
        '
        Me.rmenuPtoVentaCostoVendido.Name = "rmenuPtoVentaCostoVendido"
        Me.rmenuPtoVentaCostoVendido.Tag = "735"
        Me.rmenuPtoVentaCostoVendido.Text = "Costo de lo vendido"
        '
        'rmenuPtoVentaMasVendidos
        '
        Me.rmenuPtoVentaMasVendidos.Name = "rmenuPtoVentaMasVendidos"
        Me.rmenuPtoVentaMasVendidos.Tag = "736"
        Me.rmenuPtoVentaMasVendidos.Text = "Más vendidos"
        '
        'rmenuReportesCierreDia
        '
        Me.rmenuReportesCierreDia.Name = "rmenuReportesCierreDia"
        Me.rmenuReportesCierreDia.Tag = "737"
        Me.rmenuReportesCierreDia.Text = "Cierre del día"
        '
        'rmenuTickets
        '
        Me.rmenuTickets.Name = "rmenuTickets"
        Me.rmenuTickets.Tag = "738"
        Me.rmenuTickets.Text = "Tickets"
        '
        'rmenuPuntoVentaCorteZ
        '
        Me.rmenuPuntoVentaCorteZ.Name = "rmenuPuntoVentaCorteZ"
        Me.rmenuPuntoVentaCorteZ.Tag = "74"
        Me.rmenuPuntoVentaCorteZ.Text = "Corte Z"
        '
        'rmenuChecadorPrecios
        '
        Me.rmenuChecadorPrecios.Name = "rmenuChecadorPrecios"
        Me.rmenuChecadorPrecios.Tag = "75"
        Me.rmenuChecadorPrecios.Text = "Verificador de precios"
        '
        'RadMenuItem68
        '
        Me.RadMenuItem68.Name = "RadMenuItem68"
        Me.RadMenuItem68.Tag = "76"
        Me.RadMenuItem68.Text = "Billetes"
        '
        'rmenuPtoVentaCargarInventarios
        '
        Me.rmenuPtoVentaCargarInventarios.Name = "rmenuPtoVentaCargarInventarios"
        Me.rmenuPtoVentaCargarInventarios.Tag = "77"
        Me.rmenuPtoVentaCargarInventarios.Text = "Cargar inventarios"
        '
        'rmenuComandero
        '
        Me.rmenuComandero.Name = "rmenuComandero"
        Me.rmenuComandero.Tag = "78"
        Me.rmenuComandero.Text = "Comandero"
        '
        'rmenuRestaurantAPP
        '
        Me.rmenuRestaurantAPP.Items.AddRange(New Telerik.WinControls.RadItem() {Me.rmenuPendienteCobroAPP, Me.rmenuCobrosrealizadosAPP})
        Me.rmenuRestaurantAPP.Name = "rmenuRestaurantAPP"
        Me.rmenuRestaurantAPP.Tag = "79"
        Me.rmenuRestaurantAPP.Text = "Restaurante APP"
        '
        'rmenuPendienteCobroAPP
        '
        Me.rmenuPendienteCobroAPP.Name = "rmenuPendienteCobroAPP"
        Me.rmenuPendienteCobroAPP.Tag = "791"
        Me.rmenuPendienteCobroAPP.Text = "Pendientes de cobro APP"
        '
        'rmenuCobrosrealizadosAPP
        '
        Me.rmenuCobrosrealizadosAPP.Name = "rmenuCobrosrealizadosAPP"
        Me.rmenuCobrosrealizadosAPP.Tag = "792"
        Me.rmenuCobrosrealizadosAPP.Text = "Cobros realizados APP"
        '
        'rmenuReportesRestaurant
        '
        Me.rmenuReportesRestaurant.Name = "rmenuReportesRestaurant"
        Me.rmenuReportesRestaurant.Tag = "710"
        Me.rmenuReportesRestaurant.Text = "Reportes de restaurante"
        '
        'rmenuNomina
        '
        Me.rmenuNomina.Items.AddRange(New Telerik.WinControls.RadItem() {Me.rmenuNominaEmpleados, Me.rmenuNominaCatalogos, Me.rmenuNomina33, Me.rmenuNominaReporteFechaPago, Me.RadMenuItem52, Me.RadMenuItem53, Me.RadMenuItem67})
        Me.rmenuNomina.Name = "rmenuNomina"
        Me.rmenuNomina.Tag = "8"
        Me.rmenuNomina.Text = "Nómina"
        '
        'rmenuNominaEmpleados
        '
        Me.rmenuNominaEmpleados.Name = "rmenuNominaEmpleados"
        Me.rmenuNominaEmpleados.Tag = "81"
        Me.rmenuNominaEmpleados.Text = "Empleados"
        '
        'rmenuNominaCatalogos
        '
        Me.rmenuNominaCatalogos.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadMenuItem29, Me.RadMenuItem30, Me.RadMenuItem44, Me.RadMenuItem45, Me.RadMenuItem46, Me.RadMenuItem47, Me.RadMenuItem48, Me.RadMenuItem49, Me.RadMenuItem50, Me.rmenuNominaCatalogoTipoOtroPago})
        Me.rmenuNominaCatalogos.Name = "rmenuNominaCatalogos"
        Me.rmenuNominaCatalogos.Tag = "82"
        Me.rmenuNominaCatalogos.Text = "Catálogos de nómina"
        '
        'RadMenuItem29
        '
        Me.RadMenuItem29.Name = "RadMenuItem29"
        Me.RadMenuItem29.Tag = "821"
        Me.RadMenuItem29.Text = "Departamentos"
        '
        'RadMenuItem30
        '
        Me.RadMenuItem30.Name = "RadMenuItem30"
        Me.RadMenuItem30.Tag = "822"
        Me.RadMenuItem30.Text = "Periodicidad de pago"
        '
        'RadMenuItem44
        '
        Me.RadMenuItem44.Name = "RadMenuItem44"
        Me.RadMenuItem44.Tag = "823"
        Me.RadMenuItem44.Text = "Riesgo de puesto"
        '
        'RadMenuItem45
        '
        Me.RadMenuItem45.Name = "RadMenuItem45"
        Me.RadMenuItem45.Tag = "824"
        Me.RadMenuItem45.Text = "Tipos de contrato"
        '
        'RadMenuItem46
        '
        Me.RadMenuItem46.Name = "RadMenuItem46"
        Me.RadMenuItem46.Tag = "825"
        Me.RadMenuItem46.Text = "Tipos de jornada"
        '
        'RadMenuItem47
        '
        Me.RadMenuItem47.Name = "RadMenuItem47"
        Me.RadMenuItem47.Tag = "826"
        Me.RadMenuItem47.Text = "Tipos de régimen"
        '
        'RadMenuItem48
        '
        Me.RadMenuItem48.Name = "RadMenuItem48"
        Me.RadMenuItem48.Tag = "827"
        Me.RadMenuItem48.Text = "Tipos de percepción"
        '
        'RadMenuItem49
        '
        Me.RadMenuItem49.Name = "RadMenuItem49"
        Me.RadMenuItem49.Tag = "828"
        Me.RadMenuItem49.Text = "Tipos de deducción"
        '
        'RadMenuItem50
        '
        Me.RadMenuItem50.Name = "RadMenuItem50"
        Me.RadMenuItem50.Tag = "829"
        Me.RadMenuItem50.Text = "Tipos de incapacidad"
        '
        'rmenuNominaCatalogoTipoOtroPago
        '
        Me.rmenuNominaCatalogoTipoOtroPago.Name = "rmenuNominaCatalogoTipoOtroPago"
        Me.rmenuNominaCatalogoTipoOtroPago.Tag = "8210"
        Me.rmenuNominaCatalogoTipoOtroPago.Text = "Tipos de otro pago"
        '
        'rmenuNomina33
        '
        Me.rmenuNomina33.Items.AddRange(New Telerik.WinControls.RadItem() {Me.rmenuNomina33Nominas, Me.rmenuNomina33Recibos, Me.RadMenuItem51})
        Me.rmenuNomina33.Name = "rmenuNomina33"
        Me.rmenuNomina33.Tag = "83"
        Me.rmenuNomina33.Text = "Nómina CFDI 3.3"
        '
        'rmenuNomina33Nominas
        '
        Me.rmenuNomina33Nominas.Name = "rmenuNomina33Nominas"
        Me.rmenuNomina33Nominas.Tag = "831"
        Me.rmenuNomina33Nominas.Text = "Nóminas"
        '
        'rmenuNomina33Recibos
        '
        Me.rmenuNomina33Recibos.Name = "rmenuNomina33Recibos"
        Me.rmenuNomina33Recibos.Tag = "832"
        Me.rmenuNomina33Recibos.Text = "Recibos de nómina"
        '
        'RadMenuItem51
        '
        Me.RadMenuItem51.Name = "RadMenuItem51"
        Me.RadMenuItem51.Tag = "833"
        Me.RadMenuItem51.Text = "Plantilla de recibos"
        '
        'rmenuNominaReporteFechaPago
        '
        Me.rmenuNominaReporteFechaPago.Name = "rmenuNominaReporteFechaPago"
        Me.rmenuNominaReporteFechaPago.Tag = "84"
        Me.rmenuNominaReporteFechaPago.Text = "Recibos por fecha de pago"
        '
        'RadMenuItem52
        '
        Me.RadMenuItem52.Name = "RadMenuItem52"
        Me.RadMenuItem52.Tag = "85"
        Me.RadMenuItem52.Text = "Recibos cancelados por fecha de pago"
        '
        'RadMenuItem53
        '
        Me.RadMenuItem53.Name = "RadMenuItem53"
        Me.RadMenuItem53.Tag = "86"
        Me.RadMenuItem53.Text = "Checador"
        '
        'RadMenuItem67
        '
        Me.RadMenuItem67.Name = "RadMenuItem67"
        Me.RadMenuItem67.Tag = "87"
        Me.RadMenuItem67.Text = "Imprimir checador"
        '
        'rMenuReportes
        '
        Me.rMenuReportes.Items.AddRange(New Telerik.WinControls.RadItem() {Me.rmenuReporteProductos, Me.rmenuGraficas, Me.rmenuReporteCFDi, Me.rmenuReporteCobranza, Me.rmenuContabCompras, Me.rmenuReportesClientesMas, Me.rMenuReporteProductosMas, Me.rmenuContabComisionistas, Me.rmenuReporteUsuarios, Me.rmenuGraficaIngresos})
        Me.rMenuReportes.Name = "rMenuReportes"
        Me.rMenuReportes.Tag = "4"
        Me.rMenuReportes.Text = "Reportes"
        '
        'rmenuReporteProductos
        '
        Me.rmenuReporteProductos.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadMenuItem83, Me.RadMenuItem75, Me.RadMenuItem84, Me.RadMenuItem85, Me.RadMenuItem86, Me.RadMenuItem87, Me.RadMenuItem88, Me.RadMenuItem89, Me.RadMenuItem90, Me.RadMenuItem91, Me.RadMenuItem92, Me.RadMenuItem93, Me.RadMenuItem94, Me.RadMenuItem2, Me.RadMenuItem21})
        Me.rmenuReporteProductos.Name = "rmenuReporteProductos"
        Me.rmenuReporteProductos.Tag = "41"
        Me.rmenuReporteProductos.Text = "Productos e inventarios"
        '
        'RadMenuItem83
        '
        Me.RadMenuItem83.Name = "RadMenuItem83"
        Me.RadMenuItem83.Tag = "411"
        Me.RadMenuItem83.Text = "Inventario general"
        '
        'RadMenuItem75
        '
        Me.RadMenuItem75.Name = "RadMenuItem75"
        Me.RadMenuItem75.Tag = "424"
        Me.RadMenuItem75.Text = "Kardex"
        '
        'RadMenuItem84
        '
        Me.RadMenuItem84.Name = "RadMenuItem84"
        Me.RadMenuItem84.Tag = "412"
        Me.RadMenuItem84.Text = "Inventario de máximos"
        '
        'RadMenuItem85
        '
        Me.RadMenuItem85.Name = "RadMenuItem85"
        Me.RadMenuItem85.Tag = "413"
        Me.RadMenuItem85.Text = "Inventario de mínimos"
        '
        'RadMenuItem86
        '
        Me.RadMenuItem86.Name = "RadMenuItem86"
        Me.RadMenuItem86.Tag = "414"
        Me.RadMenuItem86.Text = "Inventario negativo"
        '
        'RadMenuItem87
        '
        Me.RadMenuItem87.Name = "RadMenuItem87"
        Me.RadMenuItem87.Tag = "415"
        Me.RadMenuItem87.Text = "Resumen por familia"
        '
        'RadMenuItem88
        '
        Me.RadMenuItem88.Name = "RadMenuItem88"
        Me.RadMenuItem88.Tag = "416"
        Me.RadMenuItem88.Text = "Movimiento de productos"
        '
        'RadMenuItem89
        '
        Me.RadMenuItem89.Name = "RadMenuItem89"
        Me.RadMenuItem89.Tag = "417"
        Me.RadMenuItem89.Text = "Costo de lo vendido"
        '
        'RadMenuItem90
        '
        Me.RadMenuItem90.Name = "RadMenuItem90"
        Me.RadMenuItem90.Tag = "418"
        Me.RadMenuItem90.Text = "Costo de lo comprado"
        '
        'RadMenuItem91
        '
        Me.RadMenuItem91.Name = "RadMenuItem91"
        Me.RadMenuItem91.Tag = "419"
        Me.RadMenuItem91.Text = "Ajustes de productos"
        '
        'RadMenuItem92
        '
        Me.RadMenuItem92.Name = "RadMenuItem92"
        Me.RadMenuItem92.Tag = "420"
        Me.RadMenuItem92.Text = "Inventario con existencias"
        '
        'RadMenuItem93
        '
        Me.RadMenuItem93.Name = "RadMenuItem93"
        Me.RadMenuItem93.Tag = "421"
        Me.RadMenuItem93.Text = "Costo de inventario por familia"
        '
        'RadMenuItem94
        '
        Me.RadMenuItem94.Name = "RadMenuItem94"
        Me.RadMenuItem94.Tag = "425"
        Me.RadMenuItem94.Text = "Inventarios para contabilidad"
        '
        'RadMenuItem2
        '
        Me.RadMenuItem2.Name = "RadMenuItem2"
        Me.RadMenuItem2.Tag = "422"
        Me.RadMenuItem2.Text = "Ventas con existencias"
        '
        'RadMenuItem21
        '
        Me.RadMenuItem21.Name = "RadMenuItem21"
        Me.RadMenuItem21.Tag = "423"
        Me.RadMenuItem21.Text = "Ventas mensuales"
        '
        'rmenuGraficas
        '
        Me.rmenuGraficas.Name = "rmenuGraficas"
        Me.rmenuGraficas.Tag = "42"
        Me.rmenuGraficas.Text = "Gráficas"
        '
        'rmenuReporteCFDi
        '
        Me.rmenuReporteCFDi.Items.AddRange(New Telerik.WinControls.RadItem() {Me.rmenuReporteCFDIPeriodo, Me.RadMenuItem106, Me.RadMenuItem107, Me.rmenuNotasCredito, Me.rmenuRetenciones})
        Me.rmenuReporteCFDi.Name = "rmenuReporteCFDi"
        Me.rmenuReporteCFDi.Tag = "43"
        Me.rmenuReporteCFDi.Text = "CFDI"
        '
        'rmenuReporteCFDIPeriodo
        '
        Me.rmenuReporteCFDIPeriodo.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadMenuItem10, Me.RadMenuItem11})
        Me.rmenuReporteCFDIPeriodo.Name = "rmenuReporteCFDIPeriodo"
        Me.rmenuReporteCFDIPeriodo.Tag = "431"
        Me.rmenuReporteCFDIPeriodo.Text = "CFDI por período"
        '
        'RadMenuItem10
        '
        Me.RadMenuItem10.Name = "RadMenuItem10"
        Me.RadMenuItem10.Tag = "4311"
        Me.RadMenuItem10.Text = "CFDI emitidos por período"
        '
        'RadMenuItem11
        '
        Me.RadMenuItem11.Name = "RadMenuItem11"
        Me.RadMenuItem11.Tag = "4312"
        Me.RadMenuItem11.Text = "CFDI cancelados por período"
        '
        'RadMenuItem106
        '
        Me.RadMenuItem106.Name = "RadMenuItem106"
        Me.RadMenuItem106.Tag = "432"
        Me.RadMenuItem106.Text = "Ventas por período"
        '
        'RadMenuItem107
        '
        Me.RadMenuItem107.Name = "RadMenuItem107"
        Me.RadMenuItem107.Tag = "433"
        Me.RadMenuItem107.Text = "Ventas canceladas por período"
        '
        'rmenuNotasCredito
        '
        Me.rmenuNotasCredito.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadMenuItem104, Me.RadMenuItem105})
        Me.rmenuNotasCredito.Name = "rmenuNotasCredito"
        Me.rmenuNotasCredito.Tag = "434"
        Me.rmenuNotasCredito.Text = "Notas de crédito"
        '
        'RadMenuItem104
        '
        Me.RadMenuItem104.Name = "RadMenuItem104"
        Me.RadMenuItem104.Tag = "4341"
        Me.RadMenuItem104.Text = "Notas de crédito por período"
        '
        'RadMenuItem105
        '
        Me.RadMenuItem105.Name = "RadMenuItem105"
        Me.RadMenuItem105.Tag = "4342"
        Me.RadMenuItem105.Text = "Notas de crédito canceladas"
        '
        'rmenuRetenciones
        '
        Me.rmenuRetenciones.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadMenuItem33, Me.RadMenuItem34})
        Me.rmenuRetenciones.Name = "rmenuRetenciones"
        Me.rmenuRetenciones.Tag = "435"
        Me.rmenuRetenciones.Text = "Retenciones"
        '
        'RadMenuItem33
        '
        Me.RadMenuItem33.Name = "RadMenuItem33"
        Me.RadMenuItem33.Tag = "4351"
        Me.RadMenuItem33.Text = "Retenciones por período"
        '
        'RadMenuItem34
        '
        Me.RadMenuItem34.Name = "RadMenuItem34"
        Me.RadMenuItem34.Tag = "4352"
        Me.RadMenuItem34.Text = "Retenciones canceladas"
        '
        'rmenuReporteCobranza
        '
        Me.rmenuReporteCobranza.Items.AddRange(New Telerik.WinControls.RadItem() {Me.rmenuCuentasXCobrar, Me.rmenuCobrosRealizados, Me.rmenuPanelCuentasCobrar, Me.rmenuClientesComprobantesPago})
        Me.rmenuReporteCobranza.Name = "rmenuReporteCobranza"
        Me.rmenuReporteCobranza.Tag = "44"
        Me.rmenuReporteCobranza.Text = "Cobranza"
        '
        'rmenuCuentasXCobrar
        '
        Me.rmenuCuentasXCobrar.Name = "rmenuCuentasXCobrar"
        Me.rmenuCuentasXCobrar.Tag = "441"
        Me.rmenuCuentasXCobrar.Text = "Cuentas por cobrar"
        '
        'rmenuCobrosRealizados
        '
        Me.rmenuCobrosRealizados.Name = "rmenuCobrosRealizados"
        Me.rmenuCobrosRealizados.Tag = "442"
        Me.rmenuCobrosRealizados.Text = "Cobros realizados"
        '
        'rmenuPanelCuentasCobrar
        '
        Me.rmenuPanelCuentasCobrar.Name = "rmenuPanelCuentasCobrar"
        Me.rmenuPanelCuentasCobrar.Tag = "443"
        Me.rmenuPanelCuentasCobrar.Text = "Panel de cuentas por cobrar"
        '
        'rmenuClientesComprobantesPago
        '
        Me.rmenuClientesComprobantesPago.Items.AddRange(New Telerik.WinControls.RadItem() {Me.rmenuComprobantesPagoEmitidos, Me.rmenuComprobantesPagoCancelados, Me.rmenuReportesComplementoPagoPendientes})
        Me.rmenuClientesComprobantesPago.Name = "rmenuClientesComprobantesPago"
        Me.rmenuClientesComprobantesPago.Tag = "444"
        Me.rmenuClientesComprobantesPago.Text = "Comprobantes de pago"
        '
        'rmenuComprobantesPagoEmitidos
        '
        Me.rmenuComprobantesPagoEmitidos.Name = "rmenuComprobantesPagoEmitidos"
        Me.rmenuComprobantesPagoEmitidos.Tag = "4441"
        Me.rmenuComprobantesPagoEmitidos.Text = "Comprobantes de pago emitidos"
        '
        'rmenuComprobantesPagoCancelados
        '
        Me.rmenuComprobantesPagoCancelados.Name = "rmenuComprobantesPagoCancelados"
        Me.rmenuComprobantesPagoCancelados.Tag = "4442"
        Me.rmenuComprobantesPagoCancelados.Text = "Comprobantes de pago cancelados"
        '
        'rmenuReportesComplementoPagoPendientes
        '
        Me.rmenuReportesComplementoPagoPendientes.Name = "rmenuReportesComplementoPagoPendientes"
        Me.rmenuReportesComplementoPagoPendientes.Tag = "4443"
        Me.rmenuReportesComplementoPagoPendientes.Text = "Complementos de pago pendientes"
        '
        'rmenuContabCompras
        '
        Me.rmenuContabCompras.Items.AddRange(New Telerik.WinControls.RadItem() {Me.rmenuContabComprasPeriodo, Me.rmenuContabComprasCuentasPagar, Me.rmenuContabComprasPagos, Me.rmenuContabOrdenesCompra, Me.rmenuContabCotizacionesPeriodo, Me.rmenuPanelCuentasPagar, Me.rmenuProveedoresComprasMensuales})
        Me.rmenuContabCompras.Name = "rmenuContabCompras"
        Me.rmenuContabCompras.Tag = "45"
        Me.rmenuContabCompras.Text = "Compras"
        '
        'rmenuContabComprasPeriodo
        '
        Me.rmenuContabComprasPeriodo.Name = "rmenuContabComprasPeriodo"
        Me.rmenuContabComprasPeriodo.Tag = "451"
        Me.rmenuContabComprasPeriodo.Text = "Compras por período"
        '
        'rmenuContabComprasCuentasPagar
        '
        Me.rmenuContabComprasCuentasPagar.Name = "rmenuContabComprasCuentasPagar"
        Me.rmenuContabComprasCuentasPagar.Tag = "452"
        Me.rmenuContabComprasCuentasPagar.Text = "Cuentas por pagar"
        '
        'rmenuContabComprasPagos
        '
        Me.rmenuContabComprasPagos.Name = "rmenuContabComprasPagos"
        Me.rmenuContabComprasPagos.Tag = "453"
        Me.rmenuContabComprasPagos.Text = "Pagos a proveedores"
        '
        'rmenuContabOrdenesCompra
        '
        Me.rmenuContabOrdenesCompra.Name = "rmenuContabOrdenesCompra"
        Me.rmenuContabOrdenesCompra.Tag = "454"
        Me.rmenuContabOrdenesCompra.Text = "Órdenes de compra por período"
        '
        'rmenuContabCotizacionesPeriodo
        '
        Me.rmenuContabCotizacionesPeriodo.Name = "rmenuContabCotizacionesPeriodo"
        Me.rmenuContabCotizacionesPeriodo.Tag = "455"
        Me.rmenuContabCotizacionesPeriodo.Text = "Cotizaciones por período"
        '
        'rmenuPanelCuentasPagar
        '
        Me.rmenuPanelCuentasPagar.Name = "rmenuPanelCuentasPagar"
        Me.rmenuPanelCuentasPagar.Tag = "456"
        Me.rmenuPanelCuentasPagar.Text = "Panel de cuentas por pagar"
        '
        'rmenuProveedoresComprasMensuales
        '
        Me.rmenuProveedoresComprasMensuales.Name = "rmenuProveedoresComprasMensuales"
        Me.rmenuProveedoresComprasMensuales.Tag = "457"
        Me.rmenuProveedoresComprasMensuales.Text = "Compras mensuales por proveedor"
        '
        'rmenuReportesClientesMas
        '
        Me.rmenuReportesClientesMas.Items.AddRange(New Telerik.WinControls.RadItem() {Me.rmenuReporteClienteSinVenta, Me.rmenuReporteClientePriductosAgrupados, Me.rmenuReporteClienteVentasGlobalesAgrupadas, Me.rmenuReporteClientesNuevos, Me.rmenuReporteArtesanos, Me.rmenuClienteReporteUltimaVenta, Me.rmenuClientesMejoresClientes, Me.rmenuGYM})
        Me.rmenuReportesClientesMas.Name = "rmenuReportesClientesMas"
        Me.rmenuReportesClientesMas.Tag = "46"
        Me.rmenuReportesClientesMas.Text = "Clientes"
        '
        'rmenuReporteClienteSinVenta
        '
        Me.rmenuReporteClienteSinVenta.Name = "rmenuReporteClienteSinVenta"
        Me.rmenuReporteClienteSinVenta.Tag = "461"
        Me.rmenuReporteClienteSinVenta.Text = "Clientes sin ventas"
        '
        'rmenuReporteClientePriductosAgrupados
        '
        Me.rmenuReporteClientePriductosAgrupados.Name = "rmenuReporteClientePriductosAgrupados"
        Me.rmenuReporteClientePriductosAgrupados.Tag = "462"
        Me.rmenuReporteClientePriductosAgrupados.Text = "Productos agrupados por cliente"
        '
        'rmenuReporteClienteVentasGlobalesAgrupadas
        '
        Me.rmenuReporteClienteVentasGlobalesAgrupadas.Name = "rmenuReporteClienteVentasGlobalesAgrupadas"
        Me.rmenuReporteClienteVentasGlobalesAgrupadas.Tag = "463"
        Me.rmenuReporteClienteVentasGlobalesAgrupadas.Text = "Ventas globales por cliente"
        '
        'rmenuReporteClientesNuevos
        '
        Me.rmenuReporteClientesNuevos.Name = "rmenuReporteClientesNuevos"
        Me.rmenuReporteClientesNuevos.Tag = "464"
        Me.rmenuReporteClientesNuevos.Text = "Clientes nuevos"
        '
        'rmenuReporteArtesanos
        '
        Me.rmenuReporteArtesanos.Name = "rmenuReporteArtesanos"
        Me.rmenuReporteArtesanos.Tag = "465"
        Me.rmenuReporteArtesanos.Text = "Artesanos"
        '
        'rmenuClienteReporteUltimaVenta
        '
        Me.rmenuClienteReporteUltimaVenta.Name = "rmenuClienteReporteUltimaVenta"
        Me.rmenuClienteReporteUltimaVenta.Tag = "466"
        Me.rmenuClienteReporteUltimaVenta.Text = "Última venta por cliente"
        '
        'rmenuClientesMejoresClientes
        '
        Me.rmenuClientesMejoresClientes.Name = "rmenuClientesMejoresClientes"
        Me.rmenuClientesMejoresClientes.Tag = "467"
        Me.rmenuClientesMejoresClientes.Text = "Mejores clientes"
        '
        'rmenuGYM
        '
        Me.rmenuGYM.Name = "rmenuGYM"
        Me.rmenuGYM.Tag = "468"
        Me.rmenuGYM.Text = "Membresías por vencer"
        '
        'rMenuReporteProductosMas
        '
        Me.rMenuReporteProductosMas.Items.AddRange(New Telerik.WinControls.RadItem() {Me.rmenuVentasFamiliaSubFamilia, Me.frmVentasConUnidadConversion, Me.rmenuReporteEspecialUtilidad, Me.rmenuVentasParaRutas, Me.rmenuMedicamentoReceta, Me.RadMenuItem32, Me.RadMenuItem35, Me.rmenuExistenciaCeros})
        Me.rMenuReporteProductosMas.Name = "rMenuReporteProductosMas"
        Me.rMenuReporteProductosMas.Tag = "47"
        Me.rMenuReporteProductosMas.Text = "Ventas de productos"
        '
        'rmenuVentasFamiliaSubFamilia
        '
        Me.rmenuVentasFamiliaSubFamilia.Name = "rmenuVentasFamiliaSubFamilia"
        Me.rmenuVentasFamiliaSubFamilia.Tag = "471"
        Me.rmenuVentasFamiliaSubFamilia.Text = "Ventas por familia y subfamilia"
        '
        'frmVentasConUnidadConversion
        '
        Me.frmVentasConUnidadConversion.Name = "frmVentasConUnidadConversion"
        Me.frmVentasConUnidadConversion.Tag = "472"
        Me.frmVentasConUnidadConversion.Text = "Ventas con unidad de conversión"
        '
        'rmenuReporteEspecialUtilidad
        '
        Me.rmenuReporteEspecialUtilidad.Name = "rmenuReporteEspecialUtilidad"
        Me.rmenuReporteEspecialUtilidad.Tag = "473"
        Me.rmenuReporteEspecialUtilidad.Text = "Reporte especial de utilidad"
        '
        'rmenuVentasParaRutas
        '
        Me.rmenuVentasParaRutas.Name = "rmenuVentasParaRutas"
        Me.rmenuVentasParaRutas.Tag = "474"
        Me.rmenuVentasParaRutas.Text = "Ventas para rutas"
        '
        'rmenuMedicamentoReceta
        '
        Me.rmenuMedicamentoReceta.Name = "rmenuMedicamentoReceta"
        Me.rmenuMedicamentoReceta.Tag = "475"
        Me.rmenuMedicamentoReceta.Text = "Medicamentos con receta"
        '
        'RadMenuItem32
        '
        Me.RadMenuItem32.Name = "RadMenuItem32"
        Me.RadMenuItem32.Tag = "476"
        Me.RadMenuItem32.Text = "Lotes caducos"
        '
        'RadMenuItem35
        '
        Me.RadMenuItem35.Name = "RadMenuItem35"
        Me.RadMenuItem35.Tag = "477"
        Me.RadMenuItem35.Text = "Existencias por talla y color"
        '
        'rmenuExistenciaCeros
        '
        Me.rmenuExistenciaCeros.Name = "rmenuExistenciaCeros"
        Me.rmenuExistenciaCeros.Tag = "478"
        Me.rmenuExistenciaCeros.Text = "Existencias en ceros"
        '
        'rmenuContabComisionistas
        '
        Me.rmenuContabComisionistas.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadMenuItem7, Me.RadMenuItem8, Me.RadMenuItem9, Me.RadMenuItem13, Me.RadMenuItem64, Me.RadMenuItem99, Me.rmenuReportesVendedorComisionFamilia, Me.rmenuVendedoresProductosComision})
        Me.rmenuContabComisionistas.Name = "rmenuContabComisionistas"
        Me.rmenuContabComisionistas.Tag = "48"
        Me.rmenuContabComisionistas.Text = "Comisionistas"
        '
        'RadMenuItem7
        '
        Me.RadMenuItem7.Name = "RadMenuItem7"
        Me.RadMenuItem7.Tag = "481"
        Me.RadMenuItem7.Text = "Comisiones generadas"
        '
        'RadMenuItem8
        '
        Me.RadMenuItem8.Name = "RadMenuItem8"
        Me.RadMenuItem8.Tag = "482"
        Me.RadMenuItem8.Text = "Comisiones por pagar"
        '
        'RadMenuItem9
        '
        Me.RadMenuItem9.Name = "RadMenuItem9"
        Me.RadMenuItem9.Tag = "483"
        Me.RadMenuItem9.Text = "Comisiones pagadas"
        '
        'RadMenuItem13
        '
        Me.RadMenuItem13.Name = "RadMenuItem13"
        Me.RadMenuItem13.Tag = "484"
        Me.RadMenuItem13.Text = "Pagos de comisiones"
        '
        'RadMenuItem64
        '
        Me.RadMenuItem64.Name = "RadMenuItem64"
        Me.RadMenuItem64.Tag = "485"
        Me.RadMenuItem64.Text = "Ventas por comisionista"
        '
        'RadMenuItem99
        '
        Me.RadMenuItem99.Name = "RadMenuItem99"
        Me.RadMenuItem99.Tag = "486"
        Me.RadMenuItem99.Text = "Bitácora de comisionistas"
        '
        'rmenuReportesVendedorComisionFamilia
        '
        Me.rmenuReportesVendedorComisionFamilia.Name = "rmenuReportesVendedorComisionFamilia"
        Me.rmenuReportesVendedorComisionFamilia.Tag = "487"
        Me.rmenuReportesVendedorComisionFamilia.Text = "Vendedores y comisión por familia"
        '
        'rmenuVendedoresProductosComision
        '
        Me.rmenuVendedoresProductosComision.Name = "rmenuVendedoresProductosComision"
        Me.rmenuVendedoresProductosComision.Tag = "488"
        Me.rmenuVendedoresProductosComision.Text = "Vendedores y productos con comisión"
        '
        'rmenuReporteUsuarios
        '
        Me.rmenuReporteUsuarios.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadMenuItem66})
        Me.rmenuReporteUsuarios.Name = "rmenuReporteUsuarios"
        Me.rmenuReporteUsuarios.Tag = "49"
        Me.rmenuReporteUsuarios.Text = "Usuarios"
        '
        'RadMenuItem66
        '
        Me.RadMenuItem66.Name = "RadMenuItem66"
        Me.RadMenuItem66.Tag = "491"
        Me.RadMenuItem66.Text = "Ventas por usuario"
        '
        'rmenuGraficaIngresos
        '
        Me.rmenuGraficaIngresos.Name = "rmenuGraficaIngresos"
        Me.rmenuGraficaIngresos.Tag = "410"
        Me.rmenuGraficaIngresos.Text = "Estadística de ventas"
        '
        'RadMenu1
        '
        Me.RadMenu1.Dock = System.Windows.Forms.DockStyle.Top
        Me.RadMenu1.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadMenuItem55, Me.RadMenuItem56, Me.RadMenuItem57, Me.RadMenuItem58})
        Me.RadMenu1.Location = New System.Drawing.Point(0, 24)
        Me.RadMenu1.Name = "RadMenu1"
        Me.RadMenu1.Size = New System.Drawing.Size(1024, 24)
        Me.RadMenu1.TabIndex = 1
        '
        'RadMenuItem55
        '
        Me.RadMenuItem55.Name = "RadMenuItem55"
        Me.RadMenuItem55.Text = "Clientes"
        '
        'RadMenuItem56
        '
        Me.RadMenuItem56.Name = "RadMenuItem56"
        Me.RadMenuItem56.Text = "Productos"
        '
        'RadMenuItem57
        '
        Me.RadMenuItem57.Name = "RadMenuItem57"
        Me.RadMenuItem57.Text = "Factura"
        '
        'RadMenuItem58
        '
        Me.RadMenuItem58.Name = "RadMenuItem58"
        Me.RadMenuItem58.Text = "Reporte de CFDI"
        '
        ' Items whose role is unknown: created, in no menu.
        '
        Me.RadMenuItem76.Name = "RadMenuItem76"
        Me.RadMenuItem77.Name = "RadMenuItem77"
        Me.RadMenuItem78.Name = "RadMenuItem78"
        Me.RadMenuItem79.Name = "RadMenuItem79"
        Me.RadMenuItem80.Name = "RadMenuItem80"
        Me.RadMenuItem81.Name = "RadMenuItem81"
        '
        'RadStatusStrip1
        '
        Me.RadStatusStrip1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RadStatusStrip1.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadLabelElement1})
        Me.RadStatusStrip1.Location = New System.Drawing.Point(0, 744)
        Me.RadStatusStrip1.Name = "RadStatusStrip1"
        Me.RadStatusStrip1.Size = New System.Drawing.Size(1024, 24)
        Me.RadStatusStrip1.TabIndex = 2
        '
        'RadLabelElement1
        '
        Me.RadLabelElement1.Name = "RadLabelElement1"
        Me.RadLabelElement1.Text = "Usuario: "
        '
        'RadTitleBar1
        '
        Me.RadTitleBar1.Name = "RadTitleBar1"
        '
        'RadPanelBarGroupElement2
        '
        Me.RadPanelBarGroupElement2.Name = "RadPanelBarGroupElement2"
        '
        'frmPrincipal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ClientSize = New System.Drawing.Size(1024, 768)
        Me.Controls.Add(Me.RadStatusStrip1)
        Me.Controls.Add(Me.RadMenu1)
        Me.Controls.Add(Me.rmenuPrincipal)
        Me.IsMdiContainer = True
        Me.KeyPreview = True
        Me.MainMenuStrip = Me.rmenuPrincipal
        Me.Name = "frmPrincipal"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "jalviTo"
        CType(Me.rmenuPrincipal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadStatusStrip1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadTitleBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
