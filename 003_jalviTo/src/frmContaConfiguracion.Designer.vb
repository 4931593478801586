<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmContaConfiguracion
    Inherits Telerik.WinControls.UI.ShapedForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmContaConfiguracion))
        Me.RadPanelBar1 = New Telerik.WinControls.UI.RadPanelBar()
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton()
        Me.btnEliminar = New Telerik.WinControls.UI.RadButton()
        Me.btnGuardar = New Telerik.WinControls.UI.RadButton()
        Me.RadPanelBarGroupElement1 = New Telerik.WinControls.UI.RadPanelBarGroupElement()
        Me.txtidEmpresa = New Telerik.WinControls.UI.RadTextBox()
        Me.btnBuscar = New Telerik.WinControls.UI.RadButton()
        Me.txtDecimalesCantidad = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel8 = New Telerik.WinControls.UI.RadLabel()
        Me.txtDecimalesPrecio = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel9 = New Telerik.WinControls.UI.RadLabel()
        Me.cbAplicaIVA = New System.Windows.Forms.ComboBox()
        Me.RadLabel33 = New Telerik.WinControls.UI.RadLabel()
        Me.cbManejaSerie = New System.Windows.Forms.ComboBox()
        Me.RadLabel10 = New Telerik.WinControls.UI.RadLabel()
        Me.txtProductosWEB = New Telerik.WinControls.UI.RadTextBox()
        Me.lblProductosWeb = New Telerik.WinControls.UI.RadLabel()
        Me.cbPermiteVentaNegativos = New System.Windows.Forms.ComboBox()
        Me.RadLabel13 = New Telerik.WinControls.UI.RadLabel()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.cbMetodoPago = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cbFormaPago = New System.Windows.Forms.ComboBox()
        Me.cbCondicionesPago = New System.Windows.Forms.ComboBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.cbImprimeDetallePaquete = New System.Windows.Forms.ComboBox()
        Me.RadLabel14 = New Telerik.WinControls.UI.RadLabel()
        Me.cbSeleccionarFormatoGas = New System.Windows.Forms.ComboBox()
        Me.RadLabel15 = New Telerik.WinControls.UI.RadLabel()
        Me.txtCantidadCopiasTicket = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel16 = New Telerik.WinControls.UI.RadLabel()
        Me.cbTieneNomina = New System.Windows.Forms.ComboBox()
        Me.lblTieneNomina = New Telerik.WinControls.UI.RadLabel()
        Me.cbSNCF = New System.Windows.Forms.ComboBox()
        Me.RadLabel18 = New Telerik.WinControls.UI.RadLabel()
        Me.cbRedondeaPrecio = New System.Windows.Forms.ComboBox()
        Me.lblRedondeaPrecios = New Telerik.WinControls.UI.RadLabel()
        Me.cbTieneComplemento = New System.Windows.Forms.ComboBox()
        Me.lblTieneComplemento = New Telerik.WinControls.UI.RadLabel()
        Me.cbTieneAddenda = New System.Windows.Forms.ComboBox()
        Me.lblTieneAddenda = New Telerik.WinControls.UI.RadLabel()
        Me.dgContaConfiguracion = New System.Windows.Forms.DataGridView()
        Me.cbTienePoliza = New System.Windows.Forms.ComboBox()
        Me.lblTienePoliza = New Telerik.WinControls.UI.RadLabel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cbusoCFDi = New System.Windows.Forms.ComboBox()
        Me.cbMostrarPreciosConImpuestos = New System.Windows.Forms.ComboBox()
        Me.RadLabel1 = New Telerik.WinControls.UI.RadLabel()
        Me.cbBusquedaPorCodigoBarras = New System.Windows.Forms.ComboBox()
        Me.RadLabel2 = New Telerik.WinControls.UI.RadLabel()
        Me.cbLeerXMLCompras = New System.Windows.Forms.ComboBox()
        Me.lbLeerXMLCompras = New Telerik.WinControls.UI.RadLabel()
        Me.cbCombosCliente = New System.Windows.Forms.ComboBox()
        Me.lblCombosCliente = New Telerik.WinControls.UI.RadLabel()
        Me.cbPedidosPuntoVenta = New System.Windows.Forms.ComboBox()
        Me.lblPedidosPuntoVenta = New Telerik.WinControls.UI.RadLabel()
        Me.cbFolioPedidoPorUsuario = New System.Windows.Forms.ComboBox()
        Me.lblFolioPedidoPorUsuario = New Telerik.WinControls.UI.RadLabel()
        Me.cbDescuentoPorImporte = New System.Windows.Forms.ComboBox()
        Me.lblDescuentoPorImporte = New Telerik.WinControls.UI.RadLabel()
        Me.cbFormatoCFDi = New System.Windows.Forms.ComboBox()
        Me.lblFormatoCFDi = New Telerik.WinControls.UI.RadLabel()
        Me.btnFormatoCFDi = New Telerik.WinControls.UI.RadButton()
        Me.cbComisionesFacturaPagada = New System.Windows.Forms.ComboBox()
        Me.RadLabel4 = New Telerik.WinControls.UI.RadLabel()
        Me.txtDiasVigenciaPedido = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel5 = New Telerik.WinControls.UI.RadLabel()
        Me.TabControlConfiguracion = New System.Windows.Forms.TabControl()
        Me.tpDefaults = New System.Windows.Forms.TabPage()
        Me.cbHuellaDigital = New System.Windows.Forms.ComboBox()
        Me.cbVentaPrecioCeros = New System.Windows.Forms.ComboBox()
        Me.RadLabel35 = New Telerik.WinControls.UI.RadLabel()
        Me.RadLabel34 = New Telerik.WinControls.UI.RadLabel()
        Me.txtComisionServicio = New Telerik.WinControls.UI.RadTextBox()
        Me.lblComisionServicio = New Telerik.WinControls.UI.RadLabel()
        Me.txtComisionTiempoAire = New Telerik.WinControls.UI.RadTextBox()
        Me.lblComisionTiempoAire = New Telerik.WinControls.UI.RadLabel()
        Me.txtPorcentajeMoratorio = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel31 = New Telerik.WinControls.UI.RadLabel()
        Me.RadLabel32 = New Telerik.WinControls.UI.RadLabel()
        Me.cbVendedorPorUsuario = New System.Windows.Forms.ComboBox()
        Me.RadLabel30 = New Telerik.WinControls.UI.RadLabel()
        Me.cbCantidadLetrasIngles = New System.Windows.Forms.ComboBox()
        Me.txtCantidadCaracteresBusqueda = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel29 = New Telerik.WinControls.UI.RadLabel()
        Me.RadLabel28 = New Telerik.WinControls.UI.RadLabel()
        Me.cbPrecioPorNumero = New System.Windows.Forms.ComboBox()
        Me.RadLabel27 = New Telerik.WinControls.UI.RadLabel()
        Me.cbConvertiraPesos = New System.Windows.Forms.ComboBox()
        Me.RadLabel26 = New Telerik.WinControls.UI.RadLabel()
        Me.cbModificarCosto = New System.Windows.Forms.ComboBox()
        Me.txtLimiteEfectivoCaja = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel25 = New Telerik.WinControls.UI.RadLabel()
        Me.txtPorcientoComisionTC = New Telerik.WinControls.UI.RadTextBox()
        Me.btnNombrePestanaPtoventa = New Telerik.WinControls.UI.RadButton()
        Me.RadLabel24 = New Telerik.WinControls.UI.RadLabel()
        Me.txtCantidadCopiasTicketPedido = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel23 = New Telerik.WinControls.UI.RadLabel()
        Me.cbActivarEdicionPOS = New System.Windows.Forms.ComboBox()
        Me.lblActivarEdicionPOS = New Telerik.WinControls.UI.RadLabel()
        Me.txtCantidadTickets = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel11 = New Telerik.WinControls.UI.RadLabel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.dgNombreListaPrecios = New System.Windows.Forms.DataGridView()
        Me.clPrecio1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clPrecio2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clPrecio3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clPrecio4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clPrecio5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clPrecio6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clPrecio7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clPrecio8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clPrecio9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clPrecio10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clPrecio11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clPrecio12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clPrecio13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clPrecio14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clPrecio15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clPrecio16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clPrecio17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clPrecio18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clPrecio19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clPrecio20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tpOcultos = New System.Windows.Forms.TabPage()
        Me.cbPagoServicios = New System.Windows.Forms.ComboBox()
        Me.btnConfigurarFTP = New Telerik.WinControls.UI.RadButton()
        Me.lblPagoServicios = New Telerik.WinControls.UI.RadLabel()
        Me.cbBaseDatosNube = New System.Windows.Forms.ComboBox()
        Me.cbPermiteExportarCambioPrecios = New System.Windows.Forms.ComboBox()
        Me.lblBaseDatosNube = New Telerik.WinControls.UI.RadLabel()
        Me.btnFormatoCompra = New Telerik.WinControls.UI.RadButton()
        Me.lblPermiteExportarCambioPrecios = New Telerik.WinControls.UI.RadLabel()
        Me.lblAutoFactura = New Telerik.WinControls.UI.RadLabel()
        Me.cbFormatoCompra = New System.Windows.Forms.ComboBox()
        Me.cbAutoFactura = New System.Windows.Forms.ComboBox()
        Me.lblFormatoCompra = New Telerik.WinControls.UI.RadLabel()
        Me.cbConectaInternet = New System.Windows.Forms.ComboBox()
        Me.lblMostrarTara = New Telerik.WinControls.UI.RadLabel()
        Me.lblConectaInternet = New Telerik.WinControls.UI.RadLabel()
        Me.cbMostrarTara = New System.Windows.Forms.ComboBox()
        Me.cbListarProductosClientes = New System.Windows.Forms.ComboBox()
        Me.lblListarProductosClientes = New Telerik.WinControls.UI.RadLabel()
        Me.cbEliminaPartePaquete = New System.Windows.Forms.ComboBox()
        Me.lblEliminaPartePaquete = New Telerik.WinControls.UI.RadLabel()
        Me.lblEliminaImpuestosFacturaGlobal = New Telerik.WinControls.UI.RadLabel()
        Me.cbEliminaImpuestosFacturaGlobal = New System.Windows.Forms.ComboBox()
        Me.cbFacturarNotasVenta = New System.Windows.Forms.ComboBox()
        Me.lblFacturarNotasVenta = New Telerik.WinControls.UI.RadLabel()
        Me.cbModuloRestaurante = New System.Windows.Forms.ComboBox()
        Me.lblModuloRestaurante = New Telerik.WinControls.UI.RadLabel()
        Me.cbSumarProductosIguales = New System.Windows.Forms.ComboBox()
        Me.cbModuloVehicular = New System.Windows.Forms.ComboBox()
        Me.lblSumarProductosIguales = New Telerik.WinControls.UI.RadLabel()
        Me.lblModuloVehicular = New Telerik.WinControls.UI.RadLabel()
        Me.btnFormatoRemision = New Telerik.WinControls.UI.RadButton()
        Me.cbImprimirSurtido = New System.Windows.Forms.ComboBox()
        Me.cbFormatoRemision = New System.Windows.Forms.ComboBox()
        Me.cbPonerMotivoDescuento = New System.Windows.Forms.ComboBox()
        Me.lblFormatoRemision = New Telerik.WinControls.UI.RadLabel()
        Me.lblImprimirSurtido = New Telerik.WinControls.UI.RadLabel()
        Me.lblPonerMotivoDescuento = New Telerik.WinControls.UI.RadLabel()
        Me.cbVentasDebajoCosto = New System.Windows.Forms.ComboBox()
        Me.lblVentasDebajoCosto = New Telerik.WinControls.UI.RadLabel()
        Me.lblPuertoBascula = New Telerik.WinControls.UI.RadLabel()
        Me.cbPuertoBascula = New System.Windows.Forms.ComboBox()
        Me.btnFormatoNotasVenta = New Telerik.WinControls.UI.RadButton()
        Me.lblEsTransportista = New Telerik.WinControls.UI.RadLabel()
        Me.cbFormatoNotasVenta = New System.Windows.Forms.ComboBox()
        Me.cbEsTransportista = New System.Windows.Forms.ComboBox()
        Me.lblFormatoNotasVenta = New Telerik.WinControls.UI.RadLabel()
        Me.cbMultiEmpresaCompartida = New System.Windows.Forms.ComboBox()
        Me.lblMultiEmpresaCompartida = New Telerik.WinControls.UI.RadLabel()
        Me.lblCostoPromedio = New Telerik.WinControls.UI.RadLabel()
        Me.cbCostoPromedio = New System.Windows.Forms.ComboBox()
        Me.lblControlObras = New Telerik.WinControls.UI.RadLabel()
        Me.cbControlObras = New System.Windows.Forms.ComboBox()
        Me.btnFormatoCotizaciones = New Telerik.WinControls.UI.RadButton()
        Me.btnFormatoEstimaciones = New Telerik.WinControls.UI.RadButton()
        Me.cbFormatoCotizaciones = New System.Windows.Forms.ComboBox()
        Me.btnFormatoTicket = New Telerik.WinControls.UI.RadButton()
        Me.lblFormatoCotizaciones = New Telerik.WinControls.UI.RadLabel()
        Me.cbFormatoEstimaciones = New System.Windows.Forms.ComboBox()
        Me.lblPremium = New Telerik.WinControls.UI.RadLabel()
        Me.lblFormatoEstimaciones = New Telerik.WinControls.UI.RadLabel()
        Me.cbFormatoImprimirTicket = New System.Windows.Forms.ComboBox()
        Me.cbPremium = New System.Windows.Forms.ComboBox()
        Me.lblFormatoTicket = New Telerik.WinControls.UI.RadLabel()
        Me.lblDividirFacturas = New Telerik.WinControls.UI.RadLabel()
        Me.cbDividirFacturas = New System.Windows.Forms.ComboBox()
        Me.lblComplementoPagoEnCobros = New Telerik.WinControls.UI.RadLabel()
        Me.cbComplementoPagoEnCobros = New System.Windows.Forms.ComboBox()
        Me.lblMostrarTimbres = New Telerik.WinControls.UI.RadLabel()
        Me.cbMostrarTimbres = New System.Windows.Forms.ComboBox()
        Me.cbOtrosPreciosPorciento = New System.Windows.Forms.ComboBox()
        Me.lblOtrosPreciosPorciento = New Telerik.WinControls.UI.RadLabel()
        Me.tpEjecutivo = New System.Windows.Forms.TabPage()
        Me.cbCostoVendido = New System.Windows.Forms.ComboBox()
        Me.cbResumenEjecutivo = New System.Windows.Forms.ComboBox()
        Me.cbCostoAlmacen = New System.Windows.Forms.ComboBox()
        Me.cbGraficaBancos = New System.Windows.Forms.ComboBox()
        Me.RadLabel22 = New Telerik.WinControls.UI.RadLabel()
        Me.RadLabel21 = New Telerik.WinControls.UI.RadLabel()
        Me.RadLabel19 = New Telerik.WinControls.UI.RadLabel()
        Me.RadLabel20 = New Telerik.WinControls.UI.RadLabel()
        Me.cbReporteFacturasEmitidas = New System.Windows.Forms.ComboBox()
        Me.RadLabel3 = New Telerik.WinControls.UI.RadLabel()
        Me.cbReportePagosRealizados = New System.Windows.Forms.ComboBox()
        Me.RadLabel6 = New Telerik.WinControls.UI.RadLabel()
        Me.cbReporteCobrosRealizados = New System.Windows.Forms.ComboBox()
        Me.RadLabel7 = New Telerik.WinControls.UI.RadLabel()
        Me.RadLabel12 = New Telerik.WinControls.UI.RadLabel()
        Me.cbReporteMovimientoProductos = New System.Windows.Forms.ComboBox()
        Me.RadLabel17 = New Telerik.WinControls.UI.RadLabel()
        Me.cbProductosDebajoMinimo = New System.Windows.Forms.ComboBox()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.cbGYM = New System.Windows.Forms.ComboBox()
        Me.lblGYM = New Telerik.WinControls.UI.RadLabel()
        CType(Me.RadPanelBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadPanelBar1.SuspendLayout()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnEliminar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtidEmpresa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnBuscar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDecimalesCantidad, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDecimalesPrecio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProductosWEB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblProductosWeb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCantidadCopiasTicket, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTieneNomina, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblRedondeaPrecios, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTieneComplemento, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTieneAddenda, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgContaConfiguracion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTienePoliza, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbLeerXMLCompras, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblCombosCliente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPedidosPuntoVenta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFolioPedidoPorUsuario, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDescuentoPorImporte, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFormatoCFDi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnFormatoCFDi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDiasVigenciaPedido, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControlConfiguracion.SuspendLayout()
        Me.tpDefaults.SuspendLayout()
        CType(Me.RadLabel35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtComisionServicio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblComisionServicio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtComisionTiempoAire, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblComisionTiempoAire, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPorcentajeMoratorio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCantidadCaracteresBusqueda, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLimiteEfectivoCaja, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPorcientoComisionTC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnNombrePestanaPtoventa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCantidadCopiasTicketPedido, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblActivarEdicionPOS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCantidadTickets, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgNombreListaPrecios, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpOcultos.SuspendLayout()
        CType(Me.btnConfigurarFTP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPagoServicios, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblBaseDatosNube, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnFormatoCompra, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPermiteExportarCambioPrecios, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAutoFactura, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFormatoCompra, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblMostrarTara, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblConectaInternet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblListarProductosClientes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblEliminaPartePaquete, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblEliminaImpuestosFacturaGlobal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFacturarNotasVenta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblModuloRestaurante, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSumarProductosIguales, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblModuloVehicular, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnFormatoRemision, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFormatoRemision, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblImprimirSurtido, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPonerMotivoDescuento, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblVentasDebajoCosto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPuertoBascula, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnFormatoNotasVenta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblEsTransportista, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFormatoNotasVenta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblMultiEmpresaCompartida, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblCostoPromedio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblControlObras, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnFormatoCotizaciones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnFormatoEstimaciones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnFormatoTicket, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFormatoCotizaciones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPremium, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFormatoEstimaciones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFormatoTicket, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDividirFacturas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblComplementoPagoEnCobros, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblMostrarTimbres, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblOtrosPreciosPorciento, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpEjecutivo.SuspendLayout()
        CType(Me.RadLabel22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblGYM, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'RadPanelBar1
        Me.RadPanelBar1.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.RadPanelBar1.Caption = "Default Caption"
        Me.RadPanelBar1.CaptionTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadPanelBar1.Controls.Add(Me.btnCerrar)
        Me.RadPanelBar1.Controls.Add(Me.btnEliminar)
        Me.RadPanelBar1.Controls.Add(Me.btnGuardar)
        Me.RadPanelBar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RadPanelBar1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadPanelBar1.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadPanelBarGroupElement1})
        Me.RadPanelBar1.Location = New System.Drawing.Point(0, 568)
        Me.RadPanelBar1.Name = "RadPanelBar1"
        Me.RadPanelBar1.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadPanelBar1.Size = New System.Drawing.Size(983, 91)
        Me.RadPanelBar1.TabIndex = 3
        Me.RadPanelBar1.Text = "RadPanelBar1"
        'btnCerrar
        Me.btnCerrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCerrar.BackColor = System.Drawing.Color.Transparent
        Me.btnCerrar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCerrar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCerrar.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnCerrar.Image = My.Resources.Resources.Close1
        Me.btnCerrar.Location = New System.Drawing.Point(881, 41)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnCerrar.Size = New System.Drawing.Size(84, 35)
        Me.btnCerrar.TabIndex = 2
        Me.btnCerrar.Text = "&Cerrar"
        Me.btnCerrar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        'btnEliminar
        Me.btnEliminar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEliminar.BackColor = System.Drawing.Color.Transparent
        Me.btnEliminar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnEliminar.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnEliminar.Image = My.Resources.Resources.Actions_trash_empty_icon
        Me.btnEliminar.Location = New System.Drawing.Point(366, 41)
        Me.btnEliminar.Name = "btnEliminar"
        Me.btnEliminar.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnEliminar.Size = New System.Drawing.Size(84, 35)
        Me.btnEliminar.TabIndex = 1
        Me.btnEliminar.Text = "&Eliminar"
        Me.btnEliminar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.btnEliminar.Visible = False
        'btnGuardar
        Me.btnGuardar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnGuardar.BackColor = System.Drawing.Color.Transparent
        Me.btnGuardar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnGuardar.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnGuardar.Image = My.Resources.Resources.Save
        Me.btnGuardar.Location = New System.Drawing.Point(791, 41)
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnGuardar.Size = New System.Drawing.Size(84, 35)
        Me.btnGuardar.TabIndex = 0
        Me.btnGuardar.Text = "&Guardar"
        Me.btnGuardar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        'RadPanelBarGroupElement1
        Me.RadPanelBarGroupElement1.Caption = "Configuraciones generales "
        Me.RadPanelBarGroupElement1.ContentPanel.BackColor = System.Drawing.SystemColors.Control
        Me.RadPanelBarGroupElement1.ContentPanel.CausesValidation = True
        Me.RadPanelBarGroupElement1.Expanded = True
        Me.RadPanelBarGroupElement1.GroupCollapseExplorerBarImage = CType(resources.GetObject("RadPanelBarGroupElement1.GroupCollapseExplorerBarImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement1.GroupCollapseVSImage = CType(resources.GetObject("RadPanelBarGroupElement1.GroupCollapseVSImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement1.GroupExpandExplorerBarImage = CType(resources.GetObject("RadPanelBarGroupElement1.GroupExpandExplorerBarImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement1.GroupExpandVSImage = CType(resources.GetObject("RadPanelBarGroupElement1.GroupExpandVSImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement1.Name = "RadPanelBarGroupElement1"
        Me.RadPanelBarGroupElement1.Text = "Configuraciones generales "
        'txtidEmpresa
        Me.txtidEmpresa.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtidEmpresa.Location = New System.Drawing.Point(897, 317)
        Me.txtidEmpresa.Name = "txtidEmpresa"
        Me.txtidEmpresa.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtidEmpresa.Size = New System.Drawing.Size(48, 20)
        Me.txtidEmpresa.TabIndex = 0
        Me.txtidEmpresa.TabStop = False
        Me.txtidEmpresa.Tag = "idEmpresa"
        Me.txtidEmpresa.Visible = False
        'btnBuscar
        Me.btnBuscar.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnBuscar.Location = New System.Drawing.Point(838, 12)
        Me.btnBuscar.Name = "btnBuscar"
        Me.btnBuscar.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnBuscar.Size = New System.Drawing.Size(75, 23)
        Me.btnBuscar.TabIndex = 2
        Me.btnBuscar.TabStop = False
        Me.btnBuscar.Text = "Buscar"
        Me.btnBuscar.Visible = False
        'txtDecimalesCantidad
        Me.txtDecimalesCantidad.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtDecimalesCantidad.Location = New System.Drawing.Point(198, 6)
        Me.txtDecimalesCantidad.MaxLength = 1
        Me.txtDecimalesCantidad.Name = "txtDecimalesCantidad"
        Me.txtDecimalesCantidad.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtDecimalesCantidad.Size = New System.Drawing.Size(32, 20)
        Me.txtDecimalesCantidad.TabIndex = 1
        Me.txtDecimalesCantidad.Tag = "DecimalesCantidad"
        Me.txtDecimalesCantidad.Text = "6"
        Me.txtDecimalesCantidad.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'RadLabel8
        Me.RadLabel8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel8.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel8.Location = New System.Drawing.Point(41, 9)
        Me.RadLabel8.Name = "RadLabel8"
        Me.RadLabel8.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel8.Size = New System.Drawing.Size(152, 14)
        Me.RadLabel8.TabIndex = 0
        Me.RadLabel8.Text = "Decimales para la Cantidad:"
        'txtDecimalesPrecio
        Me.txtDecimalesPrecio.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtDecimalesPrecio.Location = New System.Drawing.Point(198, 31)
        Me.txtDecimalesPrecio.MaxLength = 1
        Me.txtDecimalesPrecio.Name = "txtDecimalesPrecio"
        Me.txtDecimalesPrecio.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtDecimalesPrecio.Size = New System.Drawing.Size(32, 20)
        Me.txtDecimalesPrecio.TabIndex = 3
        Me.txtDecimalesPrecio.Tag = "DecimalesPrecio"
        Me.txtDecimalesPrecio.Text = "6"
        Me.txtDecimalesPrecio.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'RadLabel9
        Me.RadLabel9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel9.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel9.Location = New System.Drawing.Point(55, 34)
        Me.RadLabel9.Name = "RadLabel9"
        Me.RadLabel9.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel9.Size = New System.Drawing.Size(138, 14)
        Me.RadLabel9.TabIndex = 2
        Me.RadLabel9.Text = "Decimales para el Precio:"
        'cbAplicaIVA
        Me.cbAplicaIVA.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbAplicaIVA.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbAplicaIVA.FormattingEnabled = True
        Me.cbAplicaIVA.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbAplicaIVA.Location = New System.Drawing.Point(198, 56)
        Me.cbAplicaIVA.Name = "cbAplicaIVA"
        Me.cbAplicaIVA.Size = New System.Drawing.Size(55, 22)
        Me.cbAplicaIVA.TabIndex = 5
        Me.cbAplicaIVA.Tag = "esGas"
        'RadLabel33
        Me.RadLabel33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel33.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel33.Location = New System.Drawing.Point(135, 60)
        Me.RadLabel33.Name = "RadLabel33"
        Me.RadLabel33.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel33.Size = New System.Drawing.Size(58, 14)
        Me.RadLabel33.TabIndex = 4
        Me.RadLabel33.Text = "Aplica IVA"
        'cbManejaSerie
        Me.cbManejaSerie.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbManejaSerie.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbManejaSerie.FormattingEnabled = True
        Me.cbManejaSerie.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbManejaSerie.Location = New System.Drawing.Point(198, 83)
        Me.cbManejaSerie.Name = "cbManejaSerie"
        Me.cbManejaSerie.Size = New System.Drawing.Size(55, 22)
        Me.cbManejaSerie.TabIndex = 7
        Me.cbManejaSerie.Tag = "ManejaSerie"
        'RadLabel10
        Me.RadLabel10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel10.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel10.Location = New System.Drawing.Point(25, 86)
        Me.RadLabel10.Name = "RadLabel10"
        Me.RadLabel10.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel10.Size = New System.Drawing.Size(168, 14)
        Me.RadLabel10.TabIndex = 6
        Me.RadLabel10.Text = "Maneja Series en los productos"
        'txtProductosWEB
        Me.txtProductosWEB.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtProductosWEB.Location = New System.Drawing.Point(197, 7)
        Me.txtProductosWEB.MaxLength = 6
        Me.txtProductosWEB.Name = "txtProductosWEB"
        Me.txtProductosWEB.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtProductosWEB.Size = New System.Drawing.Size(32, 20)
        Me.txtProductosWEB.TabIndex = 1
        Me.txtProductosWEB.Tag = "ProductosWEB"
        Me.txtProductosWEB.Text = "0"
        Me.txtProductosWEB.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtProductosWEB.Visible = False
        'lblProductosWeb
        Me.lblProductosWeb.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProductosWeb.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblProductosWeb.Location = New System.Drawing.Point(40, 10)
        Me.lblProductosWeb.Name = "lblProductosWeb"
        Me.lblProductosWeb.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblProductosWeb.Size = New System.Drawing.Size(152, 14)
        Me.lblProductosWeb.TabIndex = 0
        Me.lblProductosWeb.Text = "Número sucursal para WEB:"
        Me.lblProductosWeb.Visible = False
        'cbPermiteVentaNegativos
        Me.cbPermiteVentaNegativos.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbPermiteVentaNegativos.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbPermiteVentaNegativos.FormattingEnabled = True
        Me.cbPermiteVentaNegativos.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbPermiteVentaNegativos.Location = New System.Drawing.Point(198, 160)
        Me.cbPermiteVentaNegativos.Name = "cbPermiteVentaNegativos"
        Me.cbPermiteVentaNegativos.Size = New System.Drawing.Size(55, 22)
        Me.cbPermiteVentaNegativos.TabIndex = 13
        Me.cbPermiteVentaNegativos.Tag = "PermiteVentaNegativos"
        'RadLabel13
        Me.RadLabel13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel13.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel13.Location = New System.Drawing.Point(65, 163)
        Me.RadLabel13.Name = "RadLabel13"
        Me.RadLabel13.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel13.Size = New System.Drawing.Size(130, 14)
        Me.RadLabel13.TabIndex = 12
        Me.RadLabel13.Text = "Permite venta negativos"
        'Label19
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Calibri", 10.2!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label19.Location = New System.Drawing.Point(250, 279)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(88, 17)
        Me.Label19.TabIndex = 30
        Me.Label19.Text = "Método pago:"
        'cbMetodoPago
        Me.cbMetodoPago.BackColor = System.Drawing.Color.AliceBlue
        Me.cbMetodoPago.DropDownHeight = 200
        Me.cbMetodoPago.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbMetodoPago.DropDownWidth = 450
        Me.cbMetodoPago.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbMetodoPago.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbMetodoPago.FormattingEnabled = True
        Me.cbMetodoPago.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbMetodoPago.IntegralHeight = False
        Me.cbMetodoPago.Location = New System.Drawing.Point(211, 297)
        Me.cbMetodoPago.Name = "cbMetodoPago"
        Me.cbMetodoPago.Size = New System.Drawing.Size(171, 22)
        Me.cbMetodoPago.TabIndex = 31
        Me.cbMetodoPago.Tag = "MetodoPago"
        'Label1
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calibri", 10.2!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label1.Location = New System.Drawing.Point(59, 278)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(96, 17)
        Me.Label1.TabIndex = 28
        Me.Label1.Text = "Forma de pago:"
        'cbFormaPago
        Me.cbFormaPago.BackColor = System.Drawing.Color.AliceBlue
        Me.cbFormaPago.DropDownHeight = 200
        Me.cbFormaPago.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbFormaPago.DropDownWidth = 450
        Me.cbFormaPago.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbFormaPago.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbFormaPago.FormattingEnabled = True
        Me.cbFormaPago.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbFormaPago.IntegralHeight = False
        Me.cbFormaPago.Location = New System.Drawing.Point(29, 297)
        Me.cbFormaPago.Name = "cbFormaPago"
        Me.cbFormaPago.Size = New System.Drawing.Size(171, 22)
        Me.cbFormaPago.TabIndex = 29
        Me.cbFormaPago.Tag = "Seleccione Forma Pago"
        'cbCondicionesPago
        Me.cbCondicionesPago.BackColor = System.Drawing.Color.AliceBlue
        Me.cbCondicionesPago.DropDownHeight = 200
        Me.cbCondicionesPago.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbCondicionesPago.DropDownWidth = 450
        Me.cbCondicionesPago.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbCondicionesPago.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbCondicionesPago.FormattingEnabled = True
        Me.cbCondicionesPago.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbCondicionesPago.IntegralHeight = False
        Me.cbCondicionesPago.Location = New System.Drawing.Point(388, 297)
        Me.cbCondicionesPago.Name = "cbCondicionesPago"
        Me.cbCondicionesPago.Size = New System.Drawing.Size(171, 22)
        Me.cbCondicionesPago.TabIndex = 33
        Me.cbCondicionesPago.Tag = "CondicionesPago"
        'Label33
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Calibri", 10.2!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label33.Location = New System.Drawing.Point(388, 279)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(127, 17)
        Me.Label33.TabIndex = 32
        Me.Label33.Text = "Condiciones de pago:"
        'cbImprimeDetallePaquete
        Me.cbImprimeDetallePaquete.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbImprimeDetallePaquete.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbImprimeDetallePaquete.FormattingEnabled = True
        Me.cbImprimeDetallePaquete.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbImprimeDetallePaquete.Location = New System.Drawing.Point(499, 6)
        Me.cbImprimeDetallePaquete.Name = "cbImprimeDetallePaquete"
        Me.cbImprimeDetallePaquete.Size = New System.Drawing.Size(55, 22)
        Me.cbImprimeDetallePaquete.TabIndex = 15
        Me.cbImprimeDetallePaquete.Tag = "cbImprimeDetallePaquete"
        'RadLabel14
        Me.RadLabel14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel14.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel14.Location = New System.Drawing.Point(358, 9)
        Me.RadLabel14.Name = "RadLabel14"
        Me.RadLabel14.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel14.Size = New System.Drawing.Size(137, 14)
        Me.RadLabel14.TabIndex = 14
        Me.RadLabel14.Text = "Imprimir detalle paquetes"
        'cbSeleccionarFormatoGas
        Me.cbSeleccionarFormatoGas.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbSeleccionarFormatoGas.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbSeleccionarFormatoGas.FormattingEnabled = True
        Me.cbSeleccionarFormatoGas.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbSeleccionarFormatoGas.Location = New System.Drawing.Point(500, 34)
        Me.cbSeleccionarFormatoGas.Name = "cbSeleccionarFormatoGas"
        Me.cbSeleccionarFormatoGas.Size = New System.Drawing.Size(55, 22)
        Me.cbSeleccionarFormatoGas.TabIndex = 17
        Me.cbSeleccionarFormatoGas.Tag = "SeleccionarFormatoGas"
        'RadLabel15
        Me.RadLabel15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel15.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel15.Location = New System.Drawing.Point(326, 38)
        Me.RadLabel15.Name = "RadLabel15"
        Me.RadLabel15.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel15.Size = New System.Drawing.Size(169, 14)
        Me.RadLabel15.TabIndex = 16
        Me.RadLabel15.Text = "Seleccionar formato gasolineria"
        'txtCantidadCopiasTicket
        Me.txtCantidadCopiasTicket.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtCantidadCopiasTicket.Location = New System.Drawing.Point(200, 109)
        Me.txtCantidadCopiasTicket.MaxLength = 3
        Me.txtCantidadCopiasTicket.Name = "txtCantidadCopiasTicket"
        Me.txtCantidadCopiasTicket.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtCantidadCopiasTicket.Size = New System.Drawing.Size(32, 20)
        Me.txtCantidadCopiasTicket.TabIndex = 11
        Me.txtCantidadCopiasTicket.Tag = "CantidadCopiasTicket"
        Me.txtCantidadCopiasTicket.Text = "1"
        Me.txtCantidadCopiasTicket.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'RadLabel16
        Me.RadLabel16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel16.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel16.Location = New System.Drawing.Point(72, 111)
        Me.RadLabel16.Name = "RadLabel16"
        Me.RadLabel16.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel16.Size = New System.Drawing.Size(123, 14)
        Me.RadLabel16.TabIndex = 10
        Me.RadLabel16.Text = "Cantidad copias ticket:"
        'cbTieneNomina
        Me.cbTieneNomina.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbTieneNomina.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbTieneNomina.FormattingEnabled = True
        Me.cbTieneNomina.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbTieneNomina.Location = New System.Drawing.Point(197, 34)
        Me.cbTieneNomina.Name = "cbTieneNomina"
        Me.cbTieneNomina.Size = New System.Drawing.Size(55, 22)
        Me.cbTieneNomina.TabIndex = 3
        Me.cbTieneNomina.Tag = "TieneNomina"
        Me.cbTieneNomina.Visible = False
        'lblTieneNomina
        Me.lblTieneNomina.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTieneNomina.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblTieneNomina.Location = New System.Drawing.Point(117, 37)
        Me.lblTieneNomina.Name = "lblTieneNomina"
        Me.lblTieneNomina.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblTieneNomina.Size = New System.Drawing.Size(75, 14)
        Me.lblTieneNomina.TabIndex = 2
        Me.lblTieneNomina.Text = "Tiene nómina"
        Me.lblTieneNomina.Visible = False
        'cbSNCF
        Me.cbSNCF.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbSNCF.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbSNCF.FormattingEnabled = True
        Me.cbSNCF.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbSNCF.Location = New System.Drawing.Point(499, 88)
        Me.cbSNCF.Name = "cbSNCF"
        Me.cbSNCF.Size = New System.Drawing.Size(55, 22)
        Me.cbSNCF.TabIndex = 21
        Me.cbSNCF.Tag = "SNCF"
        Me.InitializeDefaults()
        Me.InitializeOcultos()
        Me.InitializeFormatos()
        Me.InitializeEjecutivo()
    End Sub

    Friend WithEvents RadPanelBar1 As Telerik.WinControls.UI.RadPanelBar
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnEliminar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnGuardar As Telerik.WinControls.UI.RadButton
    Friend WithEvents RadPanelBarGroupElement1 As Telerik.WinControls.UI.RadPanelBarGroupElement
    Friend WithEvents txtidEmpresa As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents btnBuscar As Telerik.WinControls.UI.RadButton
    Friend WithEvents txtDecimalesCantidad As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel8 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txtDecimalesPrecio As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel9 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents cbAplicaIVA As System.Windows.Forms.ComboBox
    Friend WithEvents RadLabel33 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents cbManejaSerie As System.Windows.Forms.ComboBox
    Friend WithEvents RadLabel10 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txtProductosWEB As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents lblProductosWeb As Telerik.WinControls.UI.RadLabel
    Friend WithEvents cbPermiteVentaNegativos As System.Windows.Forms.ComboBox
    Friend WithEvents RadLabel13 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents cbMetodoPago As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cbFormaPago As System.Windows.Forms.ComboBox
    Friend WithEvents cbCondicionesPago As System.Windows.Forms.ComboBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents cbImprimeDetallePaquete As System.Windows.Forms.ComboBox
    Friend WithEvents RadLabel14 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents cbSeleccionarFormatoGas As System.Windows.Forms.ComboBox
    Friend WithEvents RadLabel15 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txtCantidadCopiasTicket As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel16 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents cbTieneNomina As System.Windows.Forms.ComboBox
    Friend WithEvents lblTieneNomina As Telerik.WinControls.UI.RadLabel
    Friend WithEvents cbSNCF As System.Windows.Forms.ComboBox
    Friend WithEvents RadLabel18 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents cbRedondeaPrecio As System.Windows.Forms.ComboBox
    Friend WithEvents lblRedondeaPrecios As Telerik.WinControls.UI.RadLabel
    Friend WithEvents cbTieneComplemento As System.Windows.Forms.ComboBox
    Friend WithEvents lblTieneComplemento As Telerik.WinControls.UI.RadLabel
    Friend WithEvents cbTieneAddenda As System.Windows.Forms.ComboBox
    Friend WithEvents lblTieneAddenda As Telerik.WinControls.UI.RadLabel
    Friend WithEvents dgContaConfiguracion As System.Windows.Forms.DataGridView
    Friend WithEvents cbTienePoliza As System.Windows.Forms.ComboBox
    Friend WithEvents lblTienePoliza As Telerik.WinControls.UI.RadLabel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cbusoCFDi As System.Windows.Forms.ComboBox
    Friend WithEvents cbMostrarPreciosConImpuestos As System.Windows.Forms.ComboBox
    Friend WithEvents RadLabel1 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents cbBusquedaPorCodigoBarras As System.Windows.Forms.ComboBox
    Friend WithEvents RadLabel2 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents cbLeerXMLCompras As System.Windows.Forms.ComboBox
    Friend WithEvents lbLeerXMLCompras As Telerik.WinControls.UI.RadLabel
    Friend WithEvents cbCombosCliente As System.Windows.Forms.ComboBox
    Friend WithEvents lblCombosCliente As Telerik.WinControls.UI.RadLabel
    Friend WithEvents cbPedidosPuntoVenta As System.Windows.Forms.ComboBox
    Friend WithEvents lblPedidosPuntoVenta As Telerik.WinControls.UI.RadLabel
    Friend WithEvents cbFolioPedidoPorUsuario As System.Windows.Forms.ComboBox
    Friend WithEvents lblFolioPedidoPorUsuario As Telerik.WinControls.UI.RadLabel
    Friend WithEvents cbDescuentoPorImporte As System.Windows.Forms.ComboBox
    Friend WithEvents lblDescuentoPorImporte As Telerik.WinControls.UI.RadLabel
    Friend WithEvents cbFormatoCFDi As System.Windows.Forms.ComboBox
    Friend WithEvents lblFormatoCFDi As Telerik.WinControls.UI.RadLabel
    Friend WithEvents btnFormatoCFDi As Telerik.WinControls.UI.RadButton
    Friend WithEvents cbComisionesFacturaPagada As System.Windows.Forms.ComboBox
    Friend WithEvents RadLabel4 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txtDiasVigenciaPedido As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel5 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents TabControlConfiguracion As System.Windows.Forms.TabControl
    Friend WithEvents tpDefaults As System.Windows.Forms.TabPage
    Friend WithEvents cbHuellaDigital As System.Windows.Forms.ComboBox
    Friend WithEvents cbVentaPrecioCeros As System.Windows.Forms.ComboBox
    Friend WithEvents RadLabel35 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel34 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txtComisionServicio As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents lblComisionServicio As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txtComisionTiempoAire As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents lblComisionTiempoAire As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txtPorcentajeMoratorio As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel31 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel32 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents cbVendedorPorUsuario As System.Windows.Forms.ComboBox
    Friend WithEvents RadLabel30 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents cbCantidadLetrasIngles As System.Windows.Forms.ComboBox
    Friend WithEvents txtCantidadCaracteresBusqueda As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel29 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel28 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents cbPrecioPorNumero As System.Windows.Forms.ComboBox
    Friend WithEvents RadLabel27 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents cbConvertiraPesos As System.Windows.Forms.ComboBox
    Friend WithEvents RadLabel26 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents cbModificarCosto As System.Windows.Forms.ComboBox
    Friend WithEvents txtLimiteEfectivoCaja As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel25 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txtPorcientoComisionTC As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents btnNombrePestanaPtoventa As Telerik.WinControls.UI.RadButton
    Friend WithEvents RadLabel24 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txtCantidadCopiasTicketPedido As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel23 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents cbActivarEdicionPOS As System.Windows.Forms.ComboBox
    Friend WithEvents lblActivarEdicionPOS As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txtCantidadTickets As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel11 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents dgNombreListaPrecios As System.Windows.Forms.DataGridView
    Friend WithEvents clPrecio1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clPrecio2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clPrecio3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clPrecio4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clPrecio5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clPrecio6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clPrecio7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clPrecio8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clPrecio9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clPrecio10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clPrecio11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clPrecio12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clPrecio13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clPrecio14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clPrecio15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clPrecio16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clPrecio17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clPrecio18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clPrecio19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clPrecio20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tpOcultos As System.Windows.Forms.TabPage
    Friend WithEvents cbPagoServicios As System.Windows.Forms.ComboBox
    Friend WithEvents lblPagoServicios As Telerik.WinControls.UI.RadLabel
    Friend WithEvents cbPermiteExportarCambioPrecios As System.Windows.Forms.ComboBox
    Friend WithEvents lblBaseDatosNube As Telerik.WinControls.UI.RadLabel
    Friend WithEvents btnFormatoCompra As Telerik.WinControls.UI.RadButton
    Friend WithEvents lblPermiteExportarCambioPrecios As Telerik.WinControls.UI.RadLabel
    Friend WithEvents lblAutoFactura As Telerik.WinControls.UI.RadLabel
    Friend WithEvents cbAutoFactura As System.Windows.Forms.ComboBox
    Friend WithEvents lblFormatoCompra As Telerik.WinControls.UI.RadLabel
    Friend WithEvents cbConectaInternet As System.Windows.Forms.ComboBox
    Friend WithEvents lblMostrarTara As Telerik.WinControls.UI.RadLabel
    Friend WithEvents lblConectaInternet As Telerik.WinControls.UI.RadLabel
    Friend WithEvents cbMostrarTara As System.Windows.Forms.ComboBox
    Friend WithEvents cbListarProductosClientes As System.Windows.Forms.ComboBox
    Friend WithEvents lblListarProductosClientes As Telerik.WinControls.UI.RadLabel
    Friend WithEvents cbEliminaPartePaquete As System.Windows.Forms.ComboBox
    Friend WithEvents lblEliminaPartePaquete As Telerik.WinControls.UI.RadLabel
    Friend WithEvents lblEliminaImpuestosFacturaGlobal As Telerik.WinControls.UI.RadLabel
    Friend WithEvents cbEliminaImpuestosFacturaGlobal As System.Windows.Forms.ComboBox
    Friend WithEvents cbFacturarNotasVenta As System.Windows.Forms.ComboBox
    Friend WithEvents lblFacturarNotasVenta As Telerik.WinControls.UI.RadLabel
    Friend WithEvents cbModuloRestaurante As System.Windows.Forms.ComboBox
    Friend WithEvents lblModuloRestaurante As Telerik.WinControls.UI.RadLabel
    Friend WithEvents cbSumarProductosIguales As System.Windows.Forms.ComboBox
    Friend WithEvents cbModuloVehicular As System.Windows.Forms.ComboBox
    Friend WithEvents lblSumarProductosIguales As Telerik.WinControls.UI.RadLabel
    Friend WithEvents lblModuloVehicular As Telerik.WinControls.UI.RadLabel
    Friend WithEvents btnFormatoRemision As Telerik.WinControls.UI.RadButton
    Friend WithEvents cbImprimirSurtido As System.Windows.Forms.ComboBox
    Friend WithEvents cbFormatoRemision As System.Windows.Forms.ComboBox
    Friend WithEvents cbPonerMotivoDescuento As System.Windows.Forms.ComboBox
    Friend WithEvents lblFormatoRemision As Telerik.WinControls.UI.RadLabel
    Friend WithEvents lblImprimirSurtido As Telerik.WinControls.UI.RadLabel
    Friend WithEvents lblPonerMotivoDescuento As Telerik.WinControls.UI.RadLabel
    Friend WithEvents cbVentasDebajoCosto As System.Windows.Forms.ComboBox
    Friend WithEvents lblVentasDebajoCosto As Telerik.WinControls.UI.RadLabel
    Friend WithEvents lblPuertoBascula As Telerik.WinControls.UI.RadLabel
    Friend WithEvents cbPuertoBascula As System.Windows.Forms.ComboBox
    Friend WithEvents btnFormatoNotasVenta As Telerik.WinControls.UI.RadButton
    Friend WithEvents lblEsTransportista As Telerik.WinControls.UI.RadLabel
    Friend WithEvents cbFormatoNotasVenta As System.Windows.Forms.ComboBox
    Friend WithEvents cbEsTransportista As System.Windows.Forms.ComboBox
    Friend WithEvents lblFormatoNotasVenta As Telerik.WinControls.UI.RadLabel
    Friend WithEvents cbMultiEmpresaCompartida As System.Windows.Forms.ComboBox
    Friend WithEvents lblMultiEmpresaCompartida As Telerik.WinControls.UI.RadLabel
    Friend WithEvents lblCostoPromedio As Telerik.WinControls.UI.RadLabel
    Friend WithEvents cbCostoPromedio As System.Windows.Forms.ComboBox
    Friend WithEvents lblControlObras As Telerik.WinControls.UI.RadLabel
    Friend WithEvents cbControlObras As System.Windows.Forms.ComboBox
    Friend WithEvents btnFormatoCotizaciones As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnFormatoEstimaciones As Telerik.WinControls.UI.RadButton
    Friend WithEvents cbFormatoCotizaciones As System.Windows.Forms.ComboBox
    Friend WithEvents btnFormatoTicket As Telerik.WinControls.UI.RadButton
    Friend WithEvents lblFormatoCotizaciones As Telerik.WinControls.UI.RadLabel
    Friend WithEvents cbFormatoEstimaciones As System.Windows.Forms.ComboBox
    Friend WithEvents lblPremium As Telerik.WinControls.UI.RadLabel
    Friend WithEvents lblFormatoEstimaciones As Telerik.WinControls.UI.RadLabel
    Friend WithEvents cbFormatoImprimirTicket As System.Windows.Forms.ComboBox
    Friend WithEvents cbPremium As System.Windows.Forms.ComboBox
    Friend WithEvents lblFormatoTicket As Telerik.WinControls.UI.RadLabel
    Friend WithEvents lblDividirFacturas As Telerik.WinControls.UI.RadLabel
    Friend WithEvents cbDividirFacturas As System.Windows.Forms.ComboBox
    Friend WithEvents lblComplementoPagoEnCobros As Telerik.WinControls.UI.RadLabel
    Friend WithEvents cbComplementoPagoEnCobros As System.Windows.Forms.ComboBox
    Friend WithEvents lblMostrarTimbres As Telerik.WinControls.UI.RadLabel
    Friend WithEvents cbMostrarTimbres As System.Windows.Forms.ComboBox
    Friend WithEvents cbOtrosPreciosPorciento As System.Windows.Forms.ComboBox
    Friend WithEvents lblOtrosPreciosPorciento As Telerik.WinControls.UI.RadLabel
    Friend WithEvents tpEjecutivo As System.Windows.Forms.TabPage
    Friend WithEvents cbCostoVendido As System.Windows.Forms.ComboBox
    Friend WithEvents cbResumenEjecutivo As System.Windows.Forms.ComboBox
    Friend WithEvents cbCostoAlmacen As System.Windows.Forms.ComboBox
    Friend WithEvents cbGraficaBancos As System.Windows.Forms.ComboBox
    Friend WithEvents RadLabel22 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel21 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel19 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel20 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents cbReporteFacturasEmitidas As System.Windows.Forms.ComboBox
    Friend WithEvents RadLabel3 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents cbReportePagosRealizados As System.Windows.Forms.ComboBox
    Friend WithEvents RadLabel6 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents cbReporteCobrosRealizados As System.Windows.Forms.ComboBox
    Friend WithEvents RadLabel7 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel12 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents cbReporteMovimientoProductos As System.Windows.Forms.ComboBox
    Friend WithEvents RadLabel17 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents cbProductosDebajoMinimo As System.Windows.Forms.ComboBox
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents cbGYM As System.Windows.Forms.ComboBox
    Friend WithEvents lblGYM As Telerik.WinControls.UI.RadLabel
End Class
