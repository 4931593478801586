Imports Telerik.WinControls
Imports Telerik.WinControls.UI
Partial Class frmFactura33
    Inherits Telerik.WinControls.UI.ShapedForm

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFactura33))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.cbTipoDocumento = New System.Windows.Forms.ComboBox()
        Me.btnAgregar = New Telerik.WinControls.UI.RadButton()
        Me.txtPorcentajeDescuento = New System.Windows.Forms.TextBox()
        Me.lblCantidadLetras = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.btnBuscarProducto = New Telerik.WinControls.UI.RadButton()
        Me.btnBuscarCliente = New Telerik.WinControls.UI.RadButton()
        Me.txtCodigoCliente = New System.Windows.Forms.TextBox()
        Me.btnCalculadora = New Telerik.WinControls.UI.RadButton()
        Me.btnLimpiar = New Telerik.WinControls.UI.RadButton()
        Me.btnEliminar = New Telerik.WinControls.UI.RadButton()
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton()
        Me.btnImprimir = New Telerik.WinControls.UI.RadButton()
        Me.txtDatosEnvio = New System.Windows.Forms.TextBox()
        Me.txtIVA = New System.Windows.Forms.TextBox()
        Me.txtISR = New System.Windows.Forms.TextBox()
        Me.txtRetIVA = New System.Windows.Forms.TextBox()
        Me.txtPrecio = New System.Windows.Forms.TextBox()
        Me.txtCantidad = New System.Windows.Forms.TextBox()
        Me.txtIdentificador = New System.Windows.Forms.TextBox()
        Me.txtIEPS = New System.Windows.Forms.TextBox()
        Me.txtIMCD = New System.Windows.Forms.TextBox()
        Me.btnGuardar = New Telerik.WinControls.UI.RadButton()
        Me.btnBuscar = New Telerik.WinControls.UI.RadButton()
        Me.btnMail = New Telerik.WinControls.UI.RadButton()
        Me.btnTimbrar = New Telerik.WinControls.UI.RadButton()
        Me.txtDescuento = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.cbSerie = New System.Windows.Forms.ComboBox()
        Me.txtPorcientoIEPS = New System.Windows.Forms.TextBox()
        Me.txtDescripcionImpuestoLocal = New System.Windows.Forms.TextBox()
        Me.btnCFDiRelacionados = New Telerik.WinControls.UI.RadButton()
        Me.txtImporteDescuento = New System.Windows.Forms.TextBox()
        Me.txtSelloDigital = New Telerik.WinControls.UI.RadTextBox()
        Me.txtTotal = New System.Windows.Forms.TextBox()
        Me.txtCadenaOriginal = New Telerik.WinControls.UI.RadTextBox()
        Me.txtTotalIVA = New System.Windows.Forms.TextBox()
        Me.txtSubTotalConDesc = New System.Windows.Forms.TextBox()
        Me.txtTotalDescuento = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtidFactura = New Telerik.WinControls.UI.RadTextBox()
        Me.lblEstatus = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtSerie = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.RadPanelBarGroupElement3 = New Telerik.WinControls.UI.RadPanelBarGroupElement()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.panelPie = New Telerik.WinControls.UI.RadPanel()
        Me.lblPorcientoImpLocRet = New System.Windows.Forms.Label()
        Me.lblNotasVenta = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.lblCantidadProductos = New System.Windows.Forms.Label()
        Me.txtUUID = New Telerik.WinControls.UI.RadTextBox()
        Me.txtTotalIMCD = New System.Windows.Forms.TextBox()
        Me.lblDescImpLocRet = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.txtTotalISR = New System.Windows.Forms.TextBox()
        Me.txtTotalRetIVA = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txtTotalIEPS = New System.Windows.Forms.TextBox()
        Me.txtSubTotalSinDesc = New System.Windows.Forms.TextBox()
        Me.txtCadenaOriginalTFD = New Telerik.WinControls.UI.RadTextBox()
        Me.PanelDetalle = New Telerik.WinControls.UI.RadPanel()
        Me.dgProductoPresentacion = New System.Windows.Forms.DataGridView()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.dgProductos = New System.Windows.Forms.DataGridView()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.lblRetIVA = New System.Windows.Forms.Label()
        Me.lblDescuento = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.dgDetalle = New System.Windows.Forms.DataGridView()
        Me.clidProducto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clIdentificador = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clModelo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clProducto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clCantidad = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clPrecioInicial = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clPrecioFinal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clPorcentajeDescuento = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clDescuento = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clIEPS = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clSubTotalSinDesc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clSubTotalConDesc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clIVA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clTotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clUnidadMedida = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clRetencionIVA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clISR = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clIMCD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clISSH = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clObservaciones = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clNombreAlumno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clCURP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clnivelEducativo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clautRVOE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clComplementoAduana = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clComplementoFechaPedimento = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clComplementoPedimento = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clPredial = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clIEPSUnitario = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clExistenciaFinal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clidProductoSeries = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clidProductoLotes = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clPorcientoIEPS = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clDescripcionImpuestoLocalTrasladado = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clClaveProdServ = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clPorcientoIVA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clPorcientoRetIVA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clPorcientoISR = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clExento = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clesPaquete = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clFechaInicialContrato = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clFechaFinalContrato = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clFactorExistencia = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clidMotivoDescuento = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clPlacasHolograma = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clFolioHolograma = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clidProductoTallas = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clPrecioCompra = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Eliminar = New System.Windows.Forms.DataGridViewImageColumn()
        Me.clComplemento = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.clInfoAduanera = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.clBtnSeries = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.clBtnLotes = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.clBtnTallas = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.clComplementoSAT = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.lblIMCD = New System.Windows.Forms.Label()
        Me.lblISR = New System.Windows.Forms.Label()
        Me.lnkPrecio = New System.Windows.Forms.LinkLabel()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.lblNombreProducto = New Telerik.WinControls.UI.RadLabel()
        Me.lblPreciosConImpuestos = New System.Windows.Forms.Label()
        Me.PanelEncabezado = New Telerik.WinControls.UI.RadPanel()
        Me.dgClientes = New System.Windows.Forms.DataGridView()
        Me.lblSaldo = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.cbMetodoPago = New System.Windows.Forms.ComboBox()
        Me.lblNombreCliente = New Telerik.WinControls.UI.RadLabel()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtTipoCambio = New System.Windows.Forms.TextBox()
        Me.cbMoneda = New System.Windows.Forms.ComboBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cbFormaPago = New System.Windows.Forms.ComboBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtFecha = New System.Windows.Forms.MaskedTextBox()
        Me.txtFolio = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lblSeleccione = New System.Windows.Forms.Label()
        Me.cbCondicionesPago = New System.Windows.Forms.ComboBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.cbComisionista = New System.Windows.Forms.ComboBox()
        Me.cbUsoCfdi = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.lblFechaVencimientoCredito = New System.Windows.Forms.Label()
        Me.txtFechaVencimientoCredito = New System.Windows.Forms.MaskedTextBox()
        Me.txtidPAC = New Telerik.WinControls.UI.RadTextBox()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.LimpiarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EliminarSeleccionadoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.txtFechaSat = New Telerik.WinControls.UI.RadTextBox()
        Me.RadPanelBar3 = New Telerik.WinControls.UI.RadPanelBar()
        Me.btnAcuse = New Telerik.WinControls.UI.RadButton()
        Me.btnAddendas = New Telerik.WinControls.UI.RadButton()
        Me.btnComplementos = New Telerik.WinControls.UI.RadButton()
        Me.btnOtrosDatos = New Telerik.WinControls.UI.RadButton()
        Me.btnCobros = New Telerik.WinControls.UI.RadButton()
        Me.txtidEmpresa = New Telerik.WinControls.UI.RadTextBox()
        Me.txtRutaXML = New Telerik.WinControls.UI.RadTextBox()
        Me.txtidCliente = New Telerik.WinControls.UI.RadTextBox()
        Me.txtFacturado = New Telerik.WinControls.UI.RadTextBox()
        Me.txtLlavePrivada = New Telerik.WinControls.UI.RadTextBox()
        Me.txtRutaCertificado = New Telerik.WinControls.UI.RadTextBox()
        Me.txtTipoRelacion = New Telerik.WinControls.UI.RadTextBox()
        Me.txtRFCPAC = New Telerik.WinControls.UI.RadTextBox()
        CType(Me.btnAgregar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnBuscarProducto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnBuscarCliente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnCalculadora, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnLimpiar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnEliminar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnImprimir, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnBuscar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnMail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnTimbrar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnCFDiRelacionados, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSelloDigital, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCadenaOriginal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtidFactura, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.panelPie, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelPie.SuspendLayout()
        CType(Me.txtUUID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCadenaOriginalTFD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelDetalle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelDetalle.SuspendLayout()
        CType(Me.dgProductoPresentacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgProductos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgDetalle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNombreProducto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelEncabezado, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEncabezado.SuspendLayout()
        CType(Me.dgClientes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNombreCliente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtidPAC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.txtFechaSat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadPanelBar3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadPanelBar3.SuspendLayout()
        CType(Me.btnAcuse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnAddendas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnComplementos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnOtrosDatos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnCobros, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtidEmpresa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRutaXML, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtidCliente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFacturado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLlavePrivada, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRutaCertificado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTipoRelacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRFCPAC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cbTipoDocumento
        '
        Me.cbTipoDocumento.BackColor = System.Drawing.Color.AliceBlue
        Me.cbTipoDocumento.DropDownHeight = 200
        Me.cbTipoDocumento.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbTipoDocumento.DropDownWidth = 450
        Me.cbTipoDocumento.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbTipoDocumento.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbTipoDocumento.FormattingEnabled = True
        Me.cbTipoDocumento.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbTipoDocumento.IntegralHeight = False
        Me.cbTipoDocumento.Location = New System.Drawing.Point(8, 23)
        Me.cbTipoDocumento.Name = "cbTipoDocumento"
        Me.cbTipoDocumento.Size = New System.Drawing.Size(171, 22)
        Me.cbTipoDocumento.TabIndex = 4
        Me.cbTipoDocumento.Tag = "TipoDocumento"
        '
        'btnAgregar
        '
        Me.btnAgregar.BackColor = System.Drawing.Color.Transparent
        Me.btnAgregar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAgregar.Font = New System.Drawing.Font("Calibri", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAgregar.Image = My.Resources.Resources.Agregar_venta32
        Me.btnAgregar.Location = New System.Drawing.Point(789, 51)
        Me.btnAgregar.Name = "btnAgregar"
        Me.btnAgregar.Size = New System.Drawing.Size(127, 36)
        Me.btnAgregar.TabIndex = 19
        Me.btnAgregar.TabStop = False
        Me.btnAgregar.Text = "Agregar al carrito"
        Me.btnAgregar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.btnAgregar, "Clic para agregar concepto al comprobante.")
        '
        'txtPorcentajeDescuento
        '
        Me.txtPorcentajeDescuento.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPorcentajeDescuento.Location = New System.Drawing.Point(300, 60)
        Me.txtPorcentajeDescuento.MaxLength = 20
        Me.txtPorcentajeDescuento.Name = "txtPorcentajeDescuento"
        Me.txtPorcentajeDescuento.Size = New System.Drawing.Size(56, 22)
        Me.txtPorcentajeDescuento.TabIndex = 10
        Me.txtPorcentajeDescuento.Tag = "PorcentajeDescuento"
        Me.txtPorcentajeDescuento.Text = "0"
        Me.txtPorcentajeDescuento.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtPorcentajeDescuento, "Ingrese el porcentaje de descuento a aplicar al concepto.")
        '
        'lblCantidadLetras
        '
        Me.lblCantidadLetras.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblCantidadLetras.AutoSize = True
        Me.lblCantidadLetras.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCantidadLetras.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblCantidadLetras.Location = New System.Drawing.Point(3, 49)
        Me.lblCantidadLetras.Name = "lblCantidadLetras"
        Me.lblCantidadLetras.Size = New System.Drawing.Size(138, 13)
        Me.lblCantidadLetras.TabIndex = 70
        Me.lblCantidadLetras.Text = "Sub Total c/Descuento:"
        Me.lblCantidadLetras.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolTip1
        '
        Me.ToolTip1.AutomaticDelay = 1000
        Me.ToolTip1.AutoPopDelay = 10000
        Me.ToolTip1.BackColor = System.Drawing.SystemColors.HotTrack
        Me.ToolTip1.InitialDelay = 10
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ReshowDelay = 100
        Me.ToolTip1.ShowAlways = True
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTip1.UseAnimation = False
        Me.ToolTip1.UseFading = False
        '
        'btnBuscarProducto
        '
        Me.btnBuscarProducto.BackColor = System.Drawing.Color.Silver
        Me.btnBuscarProducto.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBuscarProducto.Image = My.Resources.Resources.Package_add_icon
        Me.btnBuscarProducto.ImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnBuscarProducto.Location = New System.Drawing.Point(143, 14)
        Me.btnBuscarProducto.Name = "btnBuscarProducto"
        Me.btnBuscarProducto.Size = New System.Drawing.Size(43, 37)
        Me.btnBuscarProducto.TabIndex = 3
        Me.btnBuscarProducto.TabStop = False
        Me.btnBuscarProducto.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.btnBuscarProducto, "Clic para registrar un nuevo concepto.")
        '
        'btnBuscarCliente
        '
        Me.btnBuscarCliente.BackColor = System.Drawing.Color.Transparent
        Me.btnBuscarCliente.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBuscarCliente.Image = My.Resources.Resources.Notary_icon
        Me.btnBuscarCliente.ImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnBuscarCliente.Location = New System.Drawing.Point(185, 56)
        Me.btnBuscarCliente.Name = "btnBuscarCliente"
        Me.btnBuscarCliente.Size = New System.Drawing.Size(42, 40)
        Me.btnBuscarCliente.TabIndex = 15
        Me.btnBuscarCliente.TabStop = False
        Me.btnBuscarCliente.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.btnBuscarCliente, "Clic para registrar un nuevo cliente en su catalogo.")
        '
        'txtCodigoCliente
        '
        Me.txtCodigoCliente.AcceptsReturn = True
        Me.txtCodigoCliente.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCodigoCliente.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodigoCliente.Location = New System.Drawing.Point(16, 67)
        Me.txtCodigoCliente.MaxLength = 13
        Me.txtCodigoCliente.Name = "txtCodigoCliente"
        Me.txtCodigoCliente.Size = New System.Drawing.Size(163, 22)
        Me.txtCodigoCliente.TabIndex = 9
        Me.txtCodigoCliente.Tag = "CodigoCliente"
        Me.txtCodigoCliente.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtCodigoCliente, "Teclee  RFC o Nombre del cliente.")
        '
        'btnCalculadora
        '
        Me.btnCalculadora.BackColor = System.Drawing.Color.Transparent
        Me.btnCalculadora.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCalculadora.Image = My.Resources.Resources.onebit_28
        Me.btnCalculadora.ImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnCalculadora.Location = New System.Drawing.Point(260, 52)
        Me.btnCalculadora.Name = "btnCalculadora"
        Me.btnCalculadora.Size = New System.Drawing.Size(37, 37)
        Me.btnCalculadora.TabIndex = 4
        Me.btnCalculadora.TabStop = False
        Me.btnCalculadora.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.btnCalculadora, "Abrir la calculadora")
        '
        'btnLimpiar
        '
        Me.btnLimpiar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnLimpiar.BackColor = System.Drawing.Color.Transparent
        Me.btnLimpiar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnLimpiar.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLimpiar.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnLimpiar.Image = My.Resources.Resources._New
        Me.btnLimpiar.Location = New System.Drawing.Point(504, 37)
        Me.btnLimpiar.Name = "btnLimpiar"
        Me.btnLimpiar.RootElement.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnLimpiar.Size = New System.Drawing.Size(75, 35)
        Me.btnLimpiar.TabIndex = 1
        Me.btnLimpiar.Text = "&Nuevo"
        Me.btnLimpiar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.btnLimpiar, "Clic para generar un nuevo CFDi.")
        '
        'btnEliminar
        '
        Me.btnEliminar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEliminar.BackColor = System.Drawing.Color.Transparent
        Me.btnEliminar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnEliminar.Enabled = False
        Me.btnEliminar.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEliminar.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnEliminar.Image = My.Resources.Resources.Actions_trash_empty_icon
        Me.btnEliminar.Location = New System.Drawing.Point(917, 37)
        Me.btnEliminar.Name = "btnEliminar"
        Me.btnEliminar.RootElement.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnEliminar.Size = New System.Drawing.Size(83, 35)
        Me.btnEliminar.TabIndex = 6
        Me.btnEliminar.Text = "Cance&lar"
        Me.btnEliminar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.btnEliminar, "Una vez seleccionado el CFD, de clic para realizar la cancelación en el portal de" &
        "l SAT.")
        '
        'btnCerrar
        '
        Me.btnCerrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCerrar.BackColor = System.Drawing.Color.Transparent
        Me.btnCerrar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCerrar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCerrar.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCerrar.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnCerrar.Image = My.Resources.Resources.Close1
        Me.btnCerrar.Location = New System.Drawing.Point(1002, 37)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.RootElement.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnCerrar.Size = New System.Drawing.Size(83, 35)
        Me.btnCerrar.TabIndex = 5
        Me.btnCerrar.Text = "&Cerrar"
        Me.btnCerrar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.btnCerrar, "Cerrar ventana de facturación")
        '
        'btnImprimir
        '
        Me.btnImprimir.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnImprimir.BackColor = System.Drawing.Color.Transparent
        Me.btnImprimir.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnImprimir.Enabled = False
        Me.btnImprimir.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnImprimir.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnImprimir.Image = My.Resources.Resources.pdf_file
        Me.btnImprimir.Location = New System.Drawing.Point(752, 37)
        Me.btnImprimir.Name = "btnImprimir"
        Me.btnImprimir.RootElement.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnImprimir.Size = New System.Drawing.Size(83, 35)
        Me.btnImprimir.TabIndex = 4
        Me.btnImprimir.Text = "Generar"
        Me.btnImprimir.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.btnImprimir, "Clic para generar la representación impresa de su CFDi.")
        '
        'txtDatosEnvio
        '
        Me.txtDatosEnvio.AcceptsReturn = True
        Me.txtDatosEnvio.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDatosEnvio.Location = New System.Drawing.Point(9, 120)
        Me.txtDatosEnvio.MaxLength = 500
        Me.txtDatosEnvio.Multiline = True
        Me.txtDatosEnvio.Name = "txtDatosEnvio"
        Me.txtDatosEnvio.Size = New System.Drawing.Size(267, 47)
        Me.txtDatosEnvio.TabIndex = 33
        Me.txtDatosEnvio.Tag = "DatosEnvio"
        Me.ToolTip1.SetToolTip(Me.txtDatosEnvio, "Observaciones generarles a su comprobante.")
        '
        'txtIVA
        '
        Me.txtIVA.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIVA.Location = New System.Drawing.Point(364, 60)
        Me.txtIVA.MaxLength = 20
        Me.txtIVA.Name = "txtIVA"
        Me.txtIVA.Size = New System.Drawing.Size(56, 22)
        Me.txtIVA.TabIndex = 12
        Me.txtIVA.Tag = "IVA"
        Me.txtIVA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtIVA, "Ingrese el porcentaje de IVA a aplicar al concepto.")
        '
        'txtISR
        '
        Me.txtISR.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtISR.Location = New System.Drawing.Point(492, 60)
        Me.txtISR.MaxLength = 20
        Me.txtISR.Name = "txtISR"
        Me.txtISR.Size = New System.Drawing.Size(56, 22)
        Me.txtISR.TabIndex = 16
        Me.txtISR.Tag = "ISR"
        Me.txtISR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtISR, "Ingrese el porcentaje de retención de ISR a aplicar al concepto.")
        '
        'txtRetIVA
        '
        Me.txtRetIVA.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRetIVA.Location = New System.Drawing.Point(428, 60)
        Me.txtRetIVA.MaxLength = 20
        Me.txtRetIVA.Name = "txtRetIVA"
        Me.txtRetIVA.Size = New System.Drawing.Size(56, 22)
        Me.txtRetIVA.TabIndex = 14
        Me.txtRetIVA.Tag = "RetIVA"
        Me.txtRetIVA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtRetIVA, "Ingrese el porcentaje de retención de IVA a aplicar al concepto.")
        '
        'txtPrecio
        '
        Me.txtPrecio.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPrecio.Location = New System.Drawing.Point(168, 59)
        Me.txtPrecio.MaxLength = 20
        Me.txtPrecio.Name = "txtPrecio"
        Me.txtPrecio.Size = New System.Drawing.Size(86, 22)
        Me.txtPrecio.TabIndex = 8
        Me.txtPrecio.Tag = "Precio"
        Me.txtPrecio.Text = "0"
        Me.txtPrecio.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtPrecio, "Colocar el precio unitario antes de impuestos.")
        '
        'txtCantidad
        '
        Me.txtCantidad.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCantidad.Location = New System.Drawing.Point(67, 59)
        Me.txtCantidad.MaxLength = 20
        Me.txtCantidad.Name = "txtCantidad"
        Me.txtCantidad.Size = New System.Drawing.Size(54, 22)
        Me.txtCantidad.TabIndex = 6
        Me.txtCantidad.Tag = "Cantidad"
        Me.txtCantidad.Text = "0"
        Me.txtCantidad.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtCantidad, "Cantidad de productos o servicios a facturar.")
        '
        'txtIdentificador
        '
        Me.txtIdentificador.AcceptsReturn = True
        Me.txtIdentificador.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtIdentificador.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIdentificador.Location = New System.Drawing.Point(16, 22)
        Me.txtIdentificador.MaxLength = 50
        Me.txtIdentificador.Name = "txtIdentificador"
        Me.txtIdentificador.Size = New System.Drawing.Size(117, 22)
        Me.txtIdentificador.TabIndex = 1
        Me.txtIdentificador.Tag = "Identificador"
        Me.txtIdentificador.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtIdentificador, "Escriba parte de la descripción de su concepto o presione la tecla barra espaciad" &
        "ora para mostrar todos.")
        '
        'txtIEPS
        '
        Me.txtIEPS.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIEPS.Location = New System.Drawing.Point(620, 60)
        Me.txtIEPS.MaxLength = 20
        Me.txtIEPS.Name = "txtIEPS"
        Me.txtIEPS.Size = New System.Drawing.Size(56, 22)
        Me.txtIEPS.TabIndex = 26
        Me.txtIEPS.Tag = "IEPS"
        Me.txtIEPS.Text = "0"
        Me.txtIEPS.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtIEPS, "Ingrese la cantidad en pesos de IEPS.")
        '
        'txtIMCD
        '
        Me.txtIMCD.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIMCD.Location = New System.Drawing.Point(684, 60)
        Me.txtIMCD.MaxLength = 20
        Me.txtIMCD.Name = "txtIMCD"
        Me.txtIMCD.Size = New System.Drawing.Size(56, 22)
        Me.txtIMCD.TabIndex = 28
        Me.txtIMCD.Tag = "IMCD"
        Me.txtIMCD.Text = "0"
        Me.txtIMCD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtIMCD, "Ingrese el porcentaje correspondiente aplicable al concepto, en caso de no aplica" &
        "r colocar cero.")
        '
        'btnGuardar
        '
        Me.btnGuardar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnGuardar.BackColor = System.Drawing.Color.Transparent
        Me.btnGuardar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnGuardar.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGuardar.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnGuardar.Image = My.Resources.Resources.Save
        Me.btnGuardar.Location = New System.Drawing.Point(582, 37)
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.RootElement.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnGuardar.Size = New System.Drawing.Size(83, 35)
        Me.btnGuardar.TabIndex = 2
        Me.btnGuardar.Text = "&Guardar"
        Me.btnGuardar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.btnGuardar, "Presione para generar su archivo XML.")
        '
        'btnBuscar
        '
        Me.btnBuscar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBuscar.BackColor = System.Drawing.Color.Transparent
        Me.btnBuscar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBuscar.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBuscar.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnBuscar.Image = My.Resources.Resources.Buscar2uscar
        Me.btnBuscar.Location = New System.Drawing.Point(422, 37)
        Me.btnBuscar.Name = "btnBuscar"
        Me.btnBuscar.RootElement.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnBuscar.Size = New System.Drawing.Size(79, 35)
        Me.btnBuscar.TabIndex = 0
        Me.btnBuscar.Text = "&Buscar"
        Me.btnBuscar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.btnBuscar, "De clic para buscar algun CFDi, factura, honorarios etc.")
        '
        'btnMail
        '
        Me.btnMail.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMail.BackColor = System.Drawing.Color.Transparent
        Me.btnMail.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnMail.Enabled = False
        Me.btnMail.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMail.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnMail.Image = My.Resources.Resources.email_icon_32x32
        Me.btnMail.Location = New System.Drawing.Point(837, 37)
        Me.btnMail.Name = "btnMail"
        Me.btnMail.RootElement.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnMail.Size = New System.Drawing.Size(77, 35)
        Me.btnMail.TabIndex = 9
        Me.btnMail.Text = "En&viar"
        Me.btnMail.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.btnMail, "Clic para enviar su CFDi presione este botón le pedira en seguida la dirección de" &
        " correo electrónico.")
        '
        'btnTimbrar
        '
        Me.btnTimbrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTimbrar.BackColor = System.Drawing.Color.Transparent
        Me.btnTimbrar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnTimbrar.Enabled = False
        Me.btnTimbrar.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTimbrar.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnTimbrar.Image = My.Resources.Resources.cfdi
        Me.btnTimbrar.Location = New System.Drawing.Point(667, 37)
        Me.btnTimbrar.Name = "btnTimbrar"
        Me.btnTimbrar.RootElement.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnTimbrar.Size = New System.Drawing.Size(83, 35)
        Me.btnTimbrar.TabIndex = 8
        Me.btnTimbrar.Text = "&Timbrar"
        Me.btnTimbrar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.btnTimbrar, "Clic para realizar la certificación ante el SAT de su CFDi.")
        '
        'txtDescuento
        '
        Me.txtDescuento.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescuento.Location = New System.Drawing.Point(283, 140)
        Me.txtDescuento.MaxLength = 20
        Me.txtDescuento.Name = "txtDescuento"
        Me.txtDescuento.Size = New System.Drawing.Size(81, 22)
        Me.txtDescuento.TabIndex = 35
        Me.txtDescuento.Tag = "Descuento"
        Me.txtDescuento.Text = "0"
        Me.txtDescuento.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtDescuento, "Ingrese el porcentaje de descuento que desee aplicar a todo el comprobante.")
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Calibri", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label7.Location = New System.Drawing.Point(32, 4)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(69, 17)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "Concepto:"
        Me.ToolTip1.SetToolTip(Me.Label7, "Ingrese el identificador o descripción de su producto o servicio para realizar bú" &
        "squeda rapida.")
        '
        'cbSerie
        '
        Me.cbSerie.BackColor = System.Drawing.Color.AliceBlue
        Me.cbSerie.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbSerie.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbSerie.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbSerie.FormattingEnabled = True
        Me.cbSerie.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbSerie.Location = New System.Drawing.Point(718, 51)
        Me.cbSerie.Name = "cbSerie"
        Me.cbSerie.Size = New System.Drawing.Size(56, 22)
        Me.cbSerie.TabIndex = 22
        Me.cbSerie.Tag = "TipoDocumento"
        Me.ToolTip1.SetToolTip(Me.cbSerie, "Si tiene mas de una serie elija alguna del listado.")
        Me.cbSerie.Visible = False
        '
        'txtPorcientoIEPS
        '
        Me.txtPorcientoIEPS.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPorcientoIEPS.Location = New System.Drawing.Point(556, 60)
        Me.txtPorcientoIEPS.MaxLength = 20
        Me.txtPorcientoIEPS.Name = "txtPorcientoIEPS"
        Me.txtPorcientoIEPS.Size = New System.Drawing.Size(56, 22)
        Me.txtPorcientoIEPS.TabIndex = 31
        Me.txtPorcientoIEPS.Tag = "ISR"
        Me.txtPorcientoIEPS.Text = "0"
        Me.txtPorcientoIEPS.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtPorcientoIEPS, "Ingrese el porcentaje de retención de ISR a aplicar al concepto.")
        '
        'txtDescripcionImpuestoLocal
        '
        Me.txtDescripcionImpuestoLocal.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDescripcionImpuestoLocal.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescripcionImpuestoLocal.Location = New System.Drawing.Point(695, 35)
        Me.txtDescripcionImpuestoLocal.MaxLength = 100
        Me.txtDescripcionImpuestoLocal.Name = "txtDescripcionImpuestoLocal"
        Me.txtDescripcionImpuestoLocal.Size = New System.Drawing.Size(40, 22)
        Me.txtDescripcionImpuestoLocal.TabIndex = 34
        Me.txtDescripcionImpuestoLocal.Tag = "DescImpuesto"
        Me.txtDescripcionImpuestoLocal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtDescripcionImpuestoLocal, "Ingrese descripción del impuesto local (retenido) que corresponda")
        '
        'btnCFDiRelacionados
        '
        Me.btnCFDiRelacionados.BackColor = System.Drawing.Color.Transparent
        Me.btnCFDiRelacionados.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCFDiRelacionados.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCFDiRelacionados.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnCFDiRelacionados.Image = My.Resources.Resources._New
        Me.btnCFDiRelacionados.Location = New System.Drawing.Point(977, 10)
        Me.btnCFDiRelacionados.Name = "btnCFDiRelacionados"
        Me.btnCFDiRelacionados.RootElement.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnCFDiRelacionados.Size = New System.Drawing.Size(83, 35)
        Me.btnCFDiRelacionados.TabIndex = 36
        Me.btnCFDiRelacionados.Text = "CFdi Rel."
        Me.btnCFDiRelacionados.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.btnCFDiRelacionados, "Capturar documentos relacionados")
        '
        'txtImporteDescuento
        '
        Me.txtImporteDescuento.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtImporteDescuento.Location = New System.Drawing.Point(300, 60)
        Me.txtImporteDescuento.MaxLength = 20
        Me.txtImporteDescuento.Name = "txtImporteDescuento"
        Me.txtImporteDescuento.Size = New System.Drawing.Size(56, 22)
        Me.txtImporteDescuento.TabIndex = 10
        Me.txtImporteDescuento.Tag = "ImporteDescuento"
        Me.txtImporteDescuento.Text = "0"
        Me.txtImporteDescuento.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtImporteDescuento, "Ingrese el importe de descuento a aplicar al concepto.")
        Me.txtImporteDescuento.Visible = False
        '
        'txtSelloDigital
        '
        Me.txtSelloDigital.Location = New System.Drawing.Point(350, 5)
        Me.txtSelloDigital.Multiline = True
        Me.txtSelloDigital.Name = "txtSelloDigital"
        Me.txtSelloDigital.ReadOnly = True
        Me.txtSelloDigital.RootElement.StretchVertically = True
        Me.txtSelloDigital.Size = New System.Drawing.Size(29, 18)
        Me.txtSelloDigital.TabIndex = 19
        Me.txtSelloDigital.TabStop = False
        Me.txtSelloDigital.Tag = "SelloDigital"
        Me.txtSelloDigital.Visible = False
        '
        'txtTotal
        '
        Me.txtTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTotal.BackColor = System.Drawing.Color.AliceBlue
        Me.txtTotal.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTotal.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTotal.Enabled = False
        Me.txtTotal.Font = New System.Drawing.Font("Calibri", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotal.Location = New System.Drawing.Point(978, 41)
        Me.txtTotal.MaxLength = 20
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.ReadOnly = True
        Me.txtTotal.Size = New System.Drawing.Size(82, 17)
        Me.txtTotal.TabIndex = 68
        Me.txtTotal.TabStop = False
        Me.txtTotal.Tag = ""
        Me.txtTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCadenaOriginal
        '
        Me.txtCadenaOriginal.Location = New System.Drawing.Point(510, 6)
        Me.txtCadenaOriginal.Multiline = True
        Me.txtCadenaOriginal.Name = "txtCadenaOriginal"
        Me.txtCadenaOriginal.ReadOnly = True
        Me.txtCadenaOriginal.RootElement.StretchVertically = True
        Me.txtCadenaOriginal.Size = New System.Drawing.Size(32, 12)
        Me.txtCadenaOriginal.TabIndex = 34
        Me.txtCadenaOriginal.TabStop = False
        Me.txtCadenaOriginal.Tag = "cadenaoriginal"
        Me.txtCadenaOriginal.Visible = False
        '
        'txtTotalIVA
        '
        Me.txtTotalIVA.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTotalIVA.BackColor = System.Drawing.Color.AliceBlue
        Me.txtTotalIVA.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTotalIVA.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTotalIVA.Enabled = False
        Me.txtTotalIVA.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalIVA.Location = New System.Drawing.Point(978, 24)
        Me.txtTotalIVA.MaxLength = 20
        Me.txtTotalIVA.Name = "txtTotalIVA"
        Me.txtTotalIVA.ReadOnly = True
        Me.txtTotalIVA.Size = New System.Drawing.Size(82, 15)
        Me.txtTotalIVA.TabIndex = 67
        Me.txtTotalIVA.TabStop = False
        Me.txtTotalIVA.Tag = ""
        Me.txtTotalIVA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSubTotalConDesc
        '
        Me.txtSubTotalConDesc.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSubTotalConDesc.BackColor = System.Drawing.Color.AliceBlue
        Me.txtSubTotalConDesc.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSubTotalConDesc.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtSubTotalConDesc.Enabled = False
        Me.txtSubTotalConDesc.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSubTotalConDesc.Location = New System.Drawing.Point(978, 7)
        Me.txtSubTotalConDesc.MaxLength = 20
        Me.txtSubTotalConDesc.Name = "txtSubTotalConDesc"
        Me.txtSubTotalConDesc.ReadOnly = True
        Me.txtSubTotalConDesc.Size = New System.Drawing.Size(82, 15)
        Me.txtSubTotalConDesc.TabIndex = 66
        Me.txtSubTotalConDesc.TabStop = False
        Me.txtSubTotalConDesc.Tag = ""
        Me.txtSubTotalConDesc.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTotalDescuento
        '
        Me.txtTotalDescuento.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTotalDescuento.BackColor = System.Drawing.Color.AliceBlue
        Me.txtTotalDescuento.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTotalDescuento.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTotalDescuento.Enabled = False
        Me.txtTotalDescuento.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalDescuento.Location = New System.Drawing.Point(788, 26)
        Me.txtTotalDescuento.MaxLength = 20
        Me.txtTotalDescuento.Name = "txtTotalDescuento"
        Me.txtTotalDescuento.ReadOnly = True
        Me.txtTotalDescuento.Size = New System.Drawing.Size(82, 15)
        Me.txtTotalDescuento.TabIndex = 65
        Me.txtTotalDescuento.TabStop = False
        Me.txtTotalDescuento.Tag = ""
        Me.txtTotalDescuento.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label17
        '
        Me.Label17.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.ForestGreen
        Me.Label17.Location = New System.Drawing.Point(913, 41)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(47, 19)
        Me.Label17.TabIndex = 58
        Me.Label17.Text = "Total:"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label16
        '
        Me.Label16.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Calibri", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.ForestGreen
        Me.Label16.Location = New System.Drawing.Point(929, 24)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(31, 17)
        Me.Label16.TabIndex = 57
        Me.Label16.Text = "IVA:"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label15
        '
        Me.Label15.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label15.Location = New System.Drawing.Point(723, 9)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(55, 14)
        Me.Label15.TabIndex = 56
        Me.Label15.Text = "Sub Total:"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label14
        '
        Me.Label14.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label14.Location = New System.Drawing.Point(716, 26)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(62, 14)
        Me.Label14.TabIndex = 55
        Me.Label14.Text = "Descuento:"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Me.Label13.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Calibri", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.ForestGreen
        Me.Label13.Location = New System.Drawing.Point(893, 7)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(67, 17)
        Me.Label13.TabIndex = 54
        Me.Label13.Text = "Sub Total:"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtidFactura
        '
        Me.txtidFactura.Location = New System.Drawing.Point(23, 1)
        Me.txtidFactura.Name = "txtidFactura"
        Me.txtidFactura.ReadOnly = True
        Me.txtidFactura.Size = New System.Drawing.Size(55, 20)
        Me.txtidFactura.TabIndex = 39
        Me.txtidFactura.TabStop = False
        Me.txtidFactura.Tag = "idFactura"
        Me.txtidFactura.Visible = False
        '
        'lblEstatus
        '
        Me.lblEstatus.AutoSize = True
        Me.lblEstatus.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEstatus.ForeColor = System.Drawing.Color.Black
        Me.lblEstatus.Location = New System.Drawing.Point(77, 25)
        Me.lblEstatus.Name = "lblEstatus"
        Me.lblEstatus.Size = New System.Drawing.Size(43, 13)
        Me.lblEstatus.TabIndex = 0
        Me.lblEstatus.Text = "Activa"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Calibri", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Red
        Me.Label18.Location = New System.Drawing.Point(480, 49)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(41, 17)
        Me.Label18.TabIndex = 17
        Me.Label18.Text = "Serie:"
        '
        'txtSerie
        '
        Me.txtSerie.BackColor = System.Drawing.Color.AliceBlue
        Me.txtSerie.Enabled = False
        Me.txtSerie.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSerie.ForeColor = System.Drawing.Color.Red
        Me.txtSerie.Location = New System.Drawing.Point(527, 47)
        Me.txtSerie.MaxLength = 20
        Me.txtSerie.Name = "txtSerie"
        Me.txtSerie.ReadOnly = True
        Me.txtSerie.Size = New System.Drawing.Size(45, 23)
        Me.txtSerie.TabIndex = 18
        Me.txtSerie.TabStop = False
        Me.txtSerie.Tag = "Folio"
        Me.txtSerie.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label6.Location = New System.Drawing.Point(280, 123)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(74, 14)
        Me.Label6.TabIndex = 34
        Me.Label6.Text = "% Descuento:"
        '
        'RadPanelBarGroupElement3
        '
        Me.RadPanelBarGroupElement3.Caption = "Facturación                                            Ctrl+T = Traer cotización,    " &
    "   Ctrl+N = Traer nota de venta (Ticket),      Ctrl+D = Traer pedido,    Ctrl+F=Pre" &
    " cargar documento"
        Me.RadPanelBarGroupElement3.ContentPanel.BackColor = System.Drawing.SystemColors.Control
        Me.RadPanelBarGroupElement3.ContentPanel.CausesValidation = True
        Me.RadPanelBarGroupElement3.Expanded = True
        Me.RadPanelBarGroupElement3.Font = New System.Drawing.Font("Calibri", 10.2!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadPanelBarGroupElement3.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.RadPanelBarGroupElement3.GroupCollapseExplorerBarImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupCollapseExplorerBarImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.GroupCollapseVSImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupCollapseVSImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.GroupExpandExplorerBarImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupExpandExplorerBarImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.GroupExpandVSImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupExpandVSImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.Name = "RadPanelBarGroupElement3"
        Me.RadPanelBarGroupElement3.Selected = True
        Me.RadPanelBarGroupElement3.Text = "Facturación"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Calibri", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label3.Location = New System.Drawing.Point(8, 102)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(99, 17)
        Me.Label3.TabIndex = 32
        Me.Label3.Text = "Observaciones:"
        '
        'panelPie
        '
        Me.panelPie.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.panelPie.BackColor = System.Drawing.Color.AliceBlue
        Me.panelPie.Controls.Add(Me.lblPorcientoImpLocRet)
        Me.panelPie.Controls.Add(Me.lblNotasVenta)
        Me.panelPie.Controls.Add(Me.Label40)
        Me.panelPie.Controls.Add(Me.Label39)
        Me.panelPie.Controls.Add(Me.lblCantidadProductos)
        Me.panelPie.Controls.Add(Me.txtUUID)
        Me.panelPie.Controls.Add(Me.txtTotalIMCD)
        Me.panelPie.Controls.Add(Me.lblEstatus)
        Me.panelPie.Controls.Add(Me.lblDescImpLocRet)
        Me.panelPie.Controls.Add(Me.Label25)
        Me.panelPie.Controls.Add(Me.txtTotalISR)
        Me.panelPie.Controls.Add(Me.txtTotalRetIVA)
        Me.panelPie.Controls.Add(Me.Label26)
        Me.panelPie.Controls.Add(Me.Label22)
        Me.panelPie.Controls.Add(Me.txtTotalIEPS)
        Me.panelPie.Controls.Add(Me.lblCantidadLetras)
        Me.panelPie.Controls.Add(Me.txtTotal)
        Me.panelPie.Controls.Add(Me.txtTotalIVA)
        Me.panelPie.Controls.Add(Me.txtSubTotalConDesc)
        Me.panelPie.Controls.Add(Me.txtTotalDescuento)
        Me.panelPie.Controls.Add(Me.txtSubTotalSinDesc)
        Me.panelPie.Controls.Add(Me.Label17)
        Me.panelPie.Controls.Add(Me.Label16)
        Me.panelPie.Controls.Add(Me.Label15)
        Me.panelPie.Controls.Add(Me.Label14)
        Me.panelPie.Controls.Add(Me.Label13)
        Me.panelPie.ForeColor = System.Drawing.Color.MidnightBlue
        Me.panelPie.Location = New System.Drawing.Point(10, 463)
        Me.panelPie.Name = "panelPie"
        Me.panelPie.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.panelPie.Size = New System.Drawing.Size(1076, 66)
        Me.panelPie.TabIndex = 2
        '
        'lblPorcientoImpLocRet
        '
        Me.lblPorcientoImpLocRet.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPorcientoImpLocRet.AutoSize = True
        Me.lblPorcientoImpLocRet.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPorcientoImpLocRet.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblPorcientoImpLocRet.Location = New System.Drawing.Point(548, 5)
        Me.lblPorcientoImpLocRet.Name = "lblPorcientoImpLocRet"
        Me.lblPorcientoImpLocRet.Size = New System.Drawing.Size(16, 14)
        Me.lblPorcientoImpLocRet.TabIndex = 92
        Me.lblPorcientoImpLocRet.Text = "%"
        Me.lblPorcientoImpLocRet.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblNotasVenta
        '
        Me.lblNotasVenta.AutoSize = True
        Me.lblNotasVenta.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNotasVenta.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblNotasVenta.Location = New System.Drawing.Point(17, 37)
        Me.lblNotasVenta.Name = "lblNotasVenta"
        Me.lblNotasVenta.Size = New System.Drawing.Size(0, 9)
        Me.lblNotasVenta.TabIndex = 91
        Me.lblNotasVenta.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label40.Location = New System.Drawing.Point(17, 24)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(48, 12)
        Me.Label40.TabIndex = 90
        Me.Label40.Text = "Estatus:"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold)
        Me.Label39.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label39.Location = New System.Drawing.Point(4, 6)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(65, 12)
        Me.Label39.TabIndex = 89
        Me.Label39.Text = "Folio fiscal:"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCantidadProductos
        '
        Me.lblCantidadProductos.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCantidadProductos.AutoSize = True
        Me.lblCantidadProductos.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCantidadProductos.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblCantidadProductos.Location = New System.Drawing.Point(370, 8)
        Me.lblCantidadProductos.Name = "lblCantidadProductos"
        Me.lblCantidadProductos.Size = New System.Drawing.Size(119, 14)
        Me.lblCantidadProductos.TabIndex = 88
        Me.lblCantidadProductos.Text = "Cantidad de productos:"
        Me.lblCantidadProductos.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtUUID
        '
        Me.txtUUID.ForeColor = System.Drawing.Color.Red
        Me.txtUUID.Location = New System.Drawing.Point(73, 2)
        Me.txtUUID.Name = "txtUUID"
        Me.txtUUID.ReadOnly = True
        Me.txtUUID.RootElement.ForeColor = System.Drawing.Color.Red
        Me.txtUUID.Size = New System.Drawing.Size(268, 20)
        Me.txtUUID.TabIndex = 43
        Me.txtUUID.TabStop = False
        Me.txtUUID.Tag = "UUID"
        '
        'txtTotalIMCD
        '
        Me.txtTotalIMCD.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTotalIMCD.BackColor = System.Drawing.Color.AliceBlue
        Me.txtTotalIMCD.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTotalIMCD.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTotalIMCD.Enabled = False
        Me.txtTotalIMCD.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalIMCD.Location = New System.Drawing.Point(609, 4)
        Me.txtTotalIMCD.MaxLength = 20
        Me.txtTotalIMCD.Name = "txtTotalIMCD"
        Me.txtTotalIMCD.ReadOnly = True
        Me.txtTotalIMCD.Size = New System.Drawing.Size(82, 15)
        Me.txtTotalIMCD.TabIndex = 83
        Me.txtTotalIMCD.TabStop = False
        Me.txtTotalIMCD.Tag = ""
        Me.txtTotalIMCD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblDescImpLocRet
        '
        Me.lblDescImpLocRet.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDescImpLocRet.AutoSize = True
        Me.lblDescImpLocRet.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescImpLocRet.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblDescImpLocRet.Location = New System.Drawing.Point(590, 4)
        Me.lblDescImpLocRet.Name = "lblDescImpLocRet"
        Me.lblDescImpLocRet.Size = New System.Drawing.Size(10, 14)
        Me.lblDescImpLocRet.TabIndex = 82
        Me.lblDescImpLocRet.Text = ":"
        Me.lblDescImpLocRet.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label25
        '
        Me.Label25.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Calibri", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label25.Location = New System.Drawing.Point(546, 34)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(58, 17)
        Me.Label25.TabIndex = 81
        Me.Label25.Text = "Ret. ISR:"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtTotalISR
        '
        Me.txtTotalISR.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTotalISR.BackColor = System.Drawing.Color.AliceBlue
        Me.txtTotalISR.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTotalISR.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTotalISR.Enabled = False
        Me.txtTotalISR.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalISR.Location = New System.Drawing.Point(609, 34)
        Me.txtTotalISR.MaxLength = 20
        Me.txtTotalISR.Name = "txtTotalISR"
        Me.txtTotalISR.ReadOnly = True
        Me.txtTotalISR.Size = New System.Drawing.Size(82, 15)
        Me.txtTotalISR.TabIndex = 80
        Me.txtTotalISR.TabStop = False
        Me.txtTotalISR.Tag = ""
        Me.txtTotalISR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTotalRetIVA
        '
        Me.txtTotalRetIVA.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTotalRetIVA.BackColor = System.Drawing.Color.AliceBlue
        Me.txtTotalRetIVA.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTotalRetIVA.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTotalRetIVA.Enabled = False
        Me.txtTotalRetIVA.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalRetIVA.Location = New System.Drawing.Point(609, 19)
        Me.txtTotalRetIVA.MaxLength = 20
        Me.txtTotalRetIVA.Name = "txtTotalRetIVA"
        Me.txtTotalRetIVA.ReadOnly = True
        Me.txtTotalRetIVA.Size = New System.Drawing.Size(82, 15)
        Me.txtTotalRetIVA.TabIndex = 79
        Me.txtTotalRetIVA.TabStop = False
        Me.txtTotalRetIVA.Tag = ""
        Me.txtTotalRetIVA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label26
        '
        Me.Label26.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label26.Location = New System.Drawing.Point(558, 19)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(46, 14)
        Me.Label26.TabIndex = 78
        Me.Label26.Text = "Ret IVA:"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label22
        '
        Me.Label22.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label22.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label22.Location = New System.Drawing.Point(747, 43)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(31, 14)
        Me.Label22.TabIndex = 73
        Me.Label22.Text = "IEPS:"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtTotalIEPS
        '
        Me.txtTotalIEPS.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTotalIEPS.BackColor = System.Drawing.Color.AliceBlue
        Me.txtTotalIEPS.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTotalIEPS.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTotalIEPS.Enabled = False
        Me.txtTotalIEPS.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalIEPS.Location = New System.Drawing.Point(788, 43)
        Me.txtTotalIEPS.MaxLength = 20
        Me.txtTotalIEPS.Name = "txtTotalIEPS"
        Me.txtTotalIEPS.ReadOnly = True
        Me.txtTotalIEPS.Size = New System.Drawing.Size(82, 15)
        Me.txtTotalIEPS.TabIndex = 72
        Me.txtTotalIEPS.TabStop = False
        Me.txtTotalIEPS.Tag = ""
        Me.txtTotalIEPS.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSubTotalSinDesc
        '
        Me.txtSubTotalSinDesc.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSubTotalSinDesc.BackColor = System.Drawing.Color.AliceBlue
        Me.txtSubTotalSinDesc.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSubTotalSinDesc.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtSubTotalSinDesc.Enabled = False
        Me.txtSubTotalSinDesc.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSubTotalSinDesc.Location = New System.Drawing.Point(788, 9)
        Me.txtSubTotalSinDesc.MaxLength = 20
        Me.txtSubTotalSinDesc.Name = "txtSubTotalSinDesc"
        Me.txtSubTotalSinDesc.ReadOnly = True
        Me.txtSubTotalSinDesc.Size = New System.Drawing.Size(82, 15)
        Me.txtSubTotalSinDesc.TabIndex = 64
        Me.txtSubTotalSinDesc.TabStop = False
        Me.txtSubTotalSinDesc.Tag = ""
        Me.txtSubTotalSinDesc.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCadenaOriginalTFD
        '
        Me.txtCadenaOriginalTFD.Location = New System.Drawing.Point(469, 5)
        Me.txtCadenaOriginalTFD.Multiline = True
        Me.txtCadenaOriginalTFD.Name = "txtCadenaOriginalTFD"
        Me.txtCadenaOriginalTFD.ReadOnly = True
        Me.txtCadenaOriginalTFD.RootElement.StretchVertically = True
        Me.txtCadenaOriginalTFD.Size = New System.Drawing.Size(30, 13)
        Me.txtCadenaOriginalTFD.TabIndex = 87
        Me.txtCadenaOriginalTFD.TabStop = False
        Me.txtCadenaOriginalTFD.Tag = "cadenaoriginalTFD"
        Me.txtCadenaOriginalTFD.Visible = False
        '
        'PanelDetalle
        '
        Me.PanelDetalle.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelDetalle.BackColor = System.Drawing.Color.AliceBlue
        Me.PanelDetalle.Controls.Add(Me.dgProductoPresentacion)
        Me.PanelDetalle.Controls.Add(Me.Label44)
        Me.PanelDetalle.Controls.Add(Me.btnBuscarProducto)
        Me.PanelDetalle.Controls.Add(Me.dgProductos)
        Me.PanelDetalle.Controls.Add(Me.txtIVA)
        Me.PanelDetalle.Controls.Add(Me.Label12)
        Me.PanelDetalle.Controls.Add(Me.txtISR)
        Me.PanelDetalle.Controls.Add(Me.txtRetIVA)
        Me.PanelDetalle.Controls.Add(Me.lblRetIVA)
        Me.PanelDetalle.Controls.Add(Me.lblDescuento)
        Me.PanelDetalle.Controls.Add(Me.txtPrecio)
        Me.PanelDetalle.Controls.Add(Me.Label9)
        Me.PanelDetalle.Controls.Add(Me.txtCantidad)
        Me.PanelDetalle.Controls.Add(Me.txtIdentificador)
        Me.PanelDetalle.Controls.Add(Me.Label7)
        Me.PanelDetalle.Controls.Add(Me.dgDetalle)
        Me.PanelDetalle.Controls.Add(Me.txtIEPS)
        Me.PanelDetalle.Controls.Add(Me.Label21)
        Me.PanelDetalle.Controls.Add(Me.txtIMCD)
        Me.PanelDetalle.Controls.Add(Me.lblIMCD)
        Me.PanelDetalle.Controls.Add(Me.btnCalculadora)
        Me.PanelDetalle.Controls.Add(Me.btnAgregar)
        Me.PanelDetalle.Controls.Add(Me.lblISR)
        Me.PanelDetalle.Controls.Add(Me.lnkPrecio)
        Me.PanelDetalle.Controls.Add(Me.Label46)
        Me.PanelDetalle.Controls.Add(Me.txtPorcientoIEPS)
        Me.PanelDetalle.Controls.Add(Me.txtDescripcionImpuestoLocal)
        Me.PanelDetalle.Controls.Add(Me.lblNombreProducto)
        Me.PanelDetalle.Controls.Add(Me.lblPreciosConImpuestos)
        Me.PanelDetalle.Controls.Add(Me.txtImporteDescuento)
        Me.PanelDetalle.Controls.Add(Me.txtPorcentajeDescuento)
        Me.PanelDetalle.Location = New System.Drawing.Point(10, 199)
        Me.PanelDetalle.Name = "PanelDetalle"
        Me.PanelDetalle.Size = New System.Drawing.Size(1076, 264)
        Me.PanelDetalle.TabIndex = 1
        '
        'dgProductoPresentacion
        '
        Me.dgProductoPresentacion.AllowUserToAddRows = False
        Me.dgProductoPresentacion.AllowUserToDeleteRows = False
        Me.dgProductoPresentacion.AllowUserToOrderColumns = True
        Me.dgProductoPresentacion.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.White
        Me.dgProductoPresentacion.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgProductoPresentacion.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgProductoPresentacion.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgProductoPresentacion.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.dgProductoPresentacion.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgProductoPresentacion.DefaultCellStyle = DataGridViewCellStyle3
        Me.dgProductoPresentacion.GridColor = System.Drawing.SystemColors.HotTrack
        Me.dgProductoPresentacion.Location = New System.Drawing.Point(200, 4)
        Me.dgProductoPresentacion.MultiSelect = False
        Me.dgProductoPresentacion.Name = "dgProductoPresentacion"
        Me.dgProductoPresentacion.ReadOnly = True
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgProductoPresentacion.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.dgProductoPresentacion.RowHeadersVisible = False
        Me.dgProductoPresentacion.RowTemplate.Height = 24
        Me.dgProductoPresentacion.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgProductoPresentacion.Size = New System.Drawing.Size(527, 208)
        Me.dgProductoPresentacion.TabIndex = 36
        Me.dgProductoPresentacion.Visible = False
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label44.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.Maroon
        Me.Label44.Location = New System.Drawing.Point(11, 81)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(102, 16)
        Me.Label44.TabIndex = 30
        Me.Label44.Text = "Carrito de compras"
        '
        'dgProductos
        '
        Me.dgProductos.AllowUserToAddRows = False
        Me.dgProductos.AllowUserToDeleteRows = False
        Me.dgProductos.AllowUserToOrderColumns = True
        Me.dgProductos.AllowUserToResizeRows = False
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.White
        Me.dgProductos.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle5
        Me.dgProductos.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgProductos.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgProductos.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.dgProductos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgProductos.DefaultCellStyle = DataGridViewCellStyle7
        Me.dgProductos.GridColor = System.Drawing.SystemColors.HotTrack
        Me.dgProductos.Location = New System.Drawing.Point(191, 4)
        Me.dgProductos.MultiSelect = False
        Me.dgProductos.Name = "dgProductos"
        Me.dgProductos.ReadOnly = True
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgProductos.RowHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.dgProductos.RowHeadersVisible = False
        Me.dgProductos.RowTemplate.Height = 24
        Me.dgProductos.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgProductos.Size = New System.Drawing.Size(879, 254)
        Me.dgProductos.TabIndex = 2
        Me.dgProductos.Visible = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label12.Location = New System.Drawing.Point(374, 47)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(38, 14)
        Me.Label12.TabIndex = 11
        Me.Label12.Text = "% IVA:"
        '
        'lblRetIVA
        '
        Me.lblRetIVA.AutoSize = True
        Me.lblRetIVA.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRetIVA.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblRetIVA.Location = New System.Drawing.Point(423, 47)
        Me.lblRetIVA.Name = "lblRetIVA"
        Me.lblRetIVA.Size = New System.Drawing.Size(58, 14)
        Me.lblRetIVA.TabIndex = 13
        Me.lblRetIVA.Text = "% Ret IVA:"
        '
        'lblDescuento
        '
        Me.lblDescuento.AutoSize = True
        Me.lblDescuento.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescuento.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblDescuento.Location = New System.Drawing.Point(298, 47)
        Me.lblDescuento.Name = "lblDescuento"
        Me.lblDescuento.Size = New System.Drawing.Size(49, 14)
        Me.lblDescuento.TabIndex = 9
        Me.lblDescuento.Text = "% Desc.:"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label9.Location = New System.Drawing.Point(13, 62)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(53, 14)
        Me.Label9.TabIndex = 5
        Me.Label9.Text = "Cantidad:"
        '
        'dgDetalle
        '
        Me.dgDetalle.AllowDrop = True
        Me.dgDetalle.AllowUserToAddRows = False
        Me.dgDetalle.AllowUserToDeleteRows = False
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.Color.White
        Me.dgDetalle.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle9
        Me.dgDetalle.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgDetalle.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgDetalle.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.dgDetalle.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgDetalle.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.clidProducto, Me.clIdentificador, Me.clModelo, Me.clProducto, Me.clCantidad, Me.clPrecioInicial, Me.clPrecioFinal, Me.clPorcentajeDescuento, Me.clDescuento, Me.clIEPS, Me.clSubTotalSinDesc, Me.clSubTotalConDesc, Me.clIVA, Me.clTotal, Me.clUnidadMedida, Me.clRetencionIVA, Me.clISR, Me.clIMCD, Me.clISSH, Me.clObservaciones, Me.clNombreAlumno, Me.clCURP, Me.clnivelEducativo, Me.clautRVOE, Me.clComplementoAduana, Me.clComplementoFechaPedimento, Me.clComplementoPedimento, Me.clPredial, Me.clIEPSUnitario, Me.clExistenciaFinal, Me.clidProductoSeries, Me.clidProductoLotes, Me.clPorcientoIEPS, Me.clDescripcionImpuestoLocalTrasladado, Me.clClaveProdServ, Me.clPorcientoIVA, Me.clPorcientoRetIVA, Me.clPorcientoISR, Me.clExento, Me.clesPaquete, Me.clFechaInicialContrato, Me.clFechaFinalContrato, Me.clFactorExistencia, Me.clidMotivoDescuento, Me.clPlacasHolograma, Me.clFolioHolograma, Me.clidProductoTallas, Me.clPrecioCompra, Me.Eliminar, Me.clComplemento, Me.clInfoAduanera, Me.clBtnSeries, Me.clBtnLotes, Me.clBtnTallas, Me.clComplementoSAT})
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle30.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle30.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle30.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle30.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle30.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgDetalle.DefaultCellStyle = DataGridViewCellStyle30
        Me.dgDetalle.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnKeystroke
        Me.dgDetalle.GridColor = System.Drawing.SystemColors.HotTrack
        Me.dgDetalle.Location = New System.Drawing.Point(11, 97)
        Me.dgDetalle.Name = "dgDetalle"
        Me.dgDetalle.ReadOnly = True
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle31.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle31.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle31.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle31.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle31.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgDetalle.RowHeadersDefaultCellStyle = DataGridViewCellStyle31
        Me.dgDetalle.RowTemplate.Height = 24
        Me.dgDetalle.Size = New System.Drawing.Size(1057, 165)
        Me.dgDetalle.TabIndex = 20
        '
        'clidProducto
        '
        Me.clidProducto.Frozen = True
        Me.clidProducto.HeaderText = "idProducto"
        Me.clidProducto.Name = "clidProducto"
        Me.clidProducto.ReadOnly = True
        Me.clidProducto.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.clidProducto.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.clidProducto.Visible = False
        '
        'clIdentificador
        '
        Me.clIdentificador.HeaderText = "Serie"
        Me.clIdentificador.Name = "clIdentificador"
        Me.clIdentificador.ReadOnly = True
        Me.clIdentificador.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.clIdentificador.Width = 70
        '
        'clModelo
        '
        Me.clModelo.HeaderText = "Modelo"
        Me.clModelo.Name = "clModelo"
        Me.clModelo.ReadOnly = True
        Me.clModelo.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.clModelo.Width = 70
        '
        'clProducto
        '
        Me.clProducto.HeaderText = "Producto"
        Me.clProducto.Name = "clProducto"
        Me.clProducto.ReadOnly = True
        Me.clProducto.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.clProducto.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.clProducto.Width = 170
        '
        'clCantidad
        '
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Format = "N6"
        DataGridViewCellStyle11.NullValue = Nothing
        Me.clCantidad.DefaultCellStyle = DataGridViewCellStyle11
        Me.clCantidad.HeaderText = "Cantidad"
        Me.clCantidad.Name = "clCantidad"
        Me.clCantidad.ReadOnly = True
        Me.clCantidad.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.clCantidad.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.clCantidad.Width = 60
        '
        'clPrecioInicial
        '
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.Format = "c2"
        DataGridViewCellStyle12.NullValue = Nothing
        Me.clPrecioInicial.DefaultCellStyle = DataGridViewCellStyle12
        Me.clPrecioInicial.HeaderText = "Precio"
        Me.clPrecioInicial.Name = "clPrecioInicial"
        Me.clPrecioInicial.ReadOnly = True
        Me.clPrecioInicial.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.clPrecioInicial.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.clPrecioInicial.Visible = False
        Me.clPrecioInicial.Width = 60
        '
        'clPrecioFinal
        '
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle13.Format = "c2"
        Me.clPrecioFinal.DefaultCellStyle = DataGridViewCellStyle13
        Me.clPrecioFinal.HeaderText = "Precio"
        Me.clPrecioFinal.Name = "clPrecioFinal"
        Me.clPrecioFinal.ReadOnly = True
        Me.clPrecioFinal.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.clPrecioFinal.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.clPrecioFinal.Width = 60
        '
        'clPorcentajeDescuento
        '
        Me.clPorcentajeDescuento.HeaderText = "% Desc"
        Me.clPorcentajeDescuento.Name = "clPorcentajeDescuento"
        Me.clPorcentajeDescuento.ReadOnly = True
        Me.clPorcentajeDescuento.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.clPorcentajeDescuento.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.clPorcentajeDescuento.Visible = False
        Me.clPorcentajeDescuento.Width = 60
        '
        'clDescuento
        '
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.Format = "C2"
        DataGridViewCellStyle14.NullValue = Nothing
        Me.clDescuento.DefaultCellStyle = DataGridViewCellStyle14
        Me.clDescuento.HeaderText = "Descuento"
        Me.clDescuento.Name = "clDescuento"
        Me.clDescuento.ReadOnly = True
        Me.clDescuento.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.clDescuento.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.clDescuento.Width = 60
        '
        'clIEPS
        '
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15.Format = "C2"
        Me.clIEPS.DefaultCellStyle = DataGridViewCellStyle15
        Me.clIEPS.HeaderText = "IEPS"
        Me.clIEPS.Name = "clIEPS"
        Me.clIEPS.ReadOnly = True
        Me.clIEPS.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.clIEPS.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.clIEPS.Width = 60
        '
        'clSubTotalSinDesc
        '
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle16.Format = "C2"
        DataGridViewCellStyle16.NullValue = Nothing
        Me.clSubTotalSinDesc.DefaultCellStyle = DataGridViewCellStyle16
        Me.clSubTotalSinDesc.HeaderText = "SubTotalSinDesc"
        Me.clSubTotalSinDesc.Name = "clSubTotalSinDesc"
        Me.clSubTotalSinDesc.ReadOnly = True
        Me.clSubTotalSinDesc.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.clSubTotalSinDesc.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.clSubTotalSinDesc.Visible = False
        Me.clSubTotalSinDesc.Width = 80
        '
        'clSubTotalConDesc
        '
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle17.Format = "C2"
        DataGridViewCellStyle17.NullValue = Nothing
        Me.clSubTotalConDesc.DefaultCellStyle = DataGridViewCellStyle17
        Me.clSubTotalConDesc.HeaderText = "SubTotal"
        Me.clSubTotalConDesc.Name = "clSubTotalConDesc"
        Me.clSubTotalConDesc.ReadOnly = True
        Me.clSubTotalConDesc.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.clSubTotalConDesc.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.clSubTotalConDesc.Width = 80
        '
        'clIVA
        '
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle18.Format = "C2"
        DataGridViewCellStyle18.NullValue = Nothing
        Me.clIVA.DefaultCellStyle = DataGridViewCellStyle18
        Me.clIVA.HeaderText = "IVA"
        Me.clIVA.Name = "clIVA"
        Me.clIVA.ReadOnly = True
        Me.clIVA.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.clIVA.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.clIVA.Width = 60
        '
        'clTotal
        '
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle19.Format = "C2"
        DataGridViewCellStyle19.NullValue = Nothing
        Me.clTotal.DefaultCellStyle = DataGridViewCellStyle19
        Me.clTotal.HeaderText = "Total"
        Me.clTotal.Name = "clTotal"
        Me.clTotal.ReadOnly = True
        Me.clTotal.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.clTotal.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.clTotal.Width = 80
        '
        'clUnidadMedida
        '
        Me.clUnidadMedida.HeaderText = "U.Medida"
        Me.clUnidadMedida.Name = "clUnidadMedida"
        Me.clUnidadMedida.ReadOnly = True
        Me.clUnidadMedida.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.clUnidadMedida.Width = 80
        '
        'clRetencionIVA
        '
        Me.clRetencionIVA.HeaderText = "RetIVA"
        Me.clRetencionIVA.Name = "clRetencionIVA"
        Me.clRetencionIVA.ReadOnly = True
        Me.clRetencionIVA.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.clRetencionIVA.Visible = False
        '
        'clISR
        '
        Me.clISR.HeaderText = "ISR"
        Me.clISR.Name = "clISR"
        Me.clISR.ReadOnly = True
        Me.clISR.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.clISR.Visible = False
        '
        'clIMCD
        '
        Me.clIMCD.HeaderText = "IMCD"
        Me.clIMCD.Name = "clIMCD"
        Me.clIMCD.ReadOnly = True
        Me.clIMCD.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.clIMCD.Visible = False
        '
        'clISSH
        '
        Me.clISSH.HeaderText = "ISSH"
        Me.clISSH.Name = "clISSH"
        Me.clISSH.ReadOnly = True
        Me.clISSH.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.clISSH.Visible = False
        '
        'clObservaciones
        '
        DataGridViewCellStyle20.NullValue = """"""
        Me.clObservaciones.DefaultCellStyle = DataGridViewCellStyle20
        Me.clObservaciones.HeaderText = "Observaciones"
        Me.clObservaciones.Name = "clObservaciones"
        Me.clObservaciones.ReadOnly = True
        Me.clObservaciones.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.clObservaciones.ToolTipText = "Dar doble clic sobre linea producto para agregar observaciones."
        '
        'clNombreAlumno
        '
        DataGridViewCellStyle21.NullValue = """"""
        Me.clNombreAlumno.DefaultCellStyle = DataGridViewCellStyle21
        Me.clNombreAlumno.HeaderText = "nombreAlumno"
        Me.clNombreAlumno.Name = "clNombreAlumno"
        Me.clNombreAlumno.ReadOnly = True
        Me.clNombreAlumno.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.clNombreAlumno.Visible = False
        '
        'clCURP
        '
        DataGridViewCellStyle22.NullValue = """"""
        Me.clCURP.DefaultCellStyle = DataGridViewCellStyle22
        Me.clCURP.HeaderText = "CURP"
        Me.clCURP.Name = "clCURP"
        Me.clCURP.ReadOnly = True
        Me.clCURP.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.clCURP.Visible = False
        '
        'clnivelEducativo
        '
        DataGridViewCellStyle23.NullValue = "0"
        Me.clnivelEducativo.DefaultCellStyle = DataGridViewCellStyle23
        Me.clnivelEducativo.HeaderText = "nivelEducativo"
        Me.clnivelEducativo.Name = "clnivelEducativo"
        Me.clnivelEducativo.ReadOnly = True
        Me.clnivelEducativo.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.clnivelEducativo.Visible = False
        '
        'clautRVOE
        '
        DataGridViewCellStyle24.NullValue = """"""
        Me.clautRVOE.DefaultCellStyle = DataGridViewCellStyle24
        Me.clautRVOE.HeaderText = "autRVOE"
        Me.clautRVOE.Name = "clautRVOE"
        Me.clautRVOE.ReadOnly = True
        Me.clautRVOE.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.clautRVOE.Visible = False
        '
        'clComplementoAduana
        '
        DataGridViewCellStyle25.NullValue = """"""
        Me.clComplementoAduana.DefaultCellStyle = DataGridViewCellStyle25
        Me.clComplementoAduana.HeaderText = "Aduana"
        Me.clComplementoAduana.Name = "clComplementoAduana"
        Me.clComplementoAduana.ReadOnly = True
        Me.clComplementoAduana.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.clComplementoAduana.Visible = False
        '
        'clComplementoFechaPedimento
        '
        Me.clComplementoFechaPedimento.HeaderText = "FechaPedimento"
        Me.clComplementoFechaPedimento.Name = "clComplementoFechaPedimento"
        Me.clComplementoFechaPedimento.ReadOnly = True
        Me.clComplementoFechaPedimento.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.clComplementoFechaPedimento.Visible = False
        '
        'clComplementoPedimento
        '
        DataGridViewCellStyle26.NullValue = """"""
        Me.clComplementoPedimento.DefaultCellStyle = DataGridViewCellStyle26
        Me.clComplementoPedimento.HeaderText = "Pedimento"
        Me.clComplementoPedimento.Name = "clComplementoPedimento"
        Me.clComplementoPedimento.ReadOnly = True
        Me.clComplementoPedimento.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.clComplementoPedimento.Visible = False
        '
        'clPredial
        '
        DataGridViewCellStyle27.NullValue = """"""
        Me.clPredial.DefaultCellStyle = DataGridViewCellStyle27
        Me.clPredial.HeaderText = "Predial"
        Me.clPredial.Name = "clPredial"
        Me.clPredial.ReadOnly = True
        Me.clPredial.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.clPredial.Visible = False
        '
        'clIEPSUnitario
        '
        Me.clIEPSUnitario.HeaderText = "IEPSUnitario"
        Me.clIEPSUnitario.Name = "clIEPSUnitario"
        Me.clIEPSUnitario.ReadOnly = True
        Me.clIEPSUnitario.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.clIEPSUnitario.Visible = False
        '
        'clExistenciaFinal
        '
        Me.clExistenciaFinal.HeaderText = "Existencia"
        Me.clExistenciaFinal.Name = "clExistenciaFinal"
        Me.clExistenciaFinal.ReadOnly = True
        Me.clExistenciaFinal.Visible = False
        '
        'clidProductoSeries
        '
        Me.clidProductoSeries.HeaderText = "idProductoSeries"
        Me.clidProductoSeries.Name = "clidProductoSeries"
        Me.clidProductoSeries.ReadOnly = True
        Me.clidProductoSeries.Visible = False
        '
        'clidProductoLotes
        '
        Me.clidProductoLotes.HeaderText = "idProductoLotes"
        Me.clidProductoLotes.Name = "clidProductoLotes"
        Me.clidProductoLotes.ReadOnly = True
        Me.clidProductoLotes.Visible = False
        '
        'clPorcientoIEPS
        '
        Me.clPorcientoIEPS.HeaderText = "PorcientoIEPS"
        Me.clPorcientoIEPS.Name = "clPorcientoIEPS"
        Me.clPorcientoIEPS.ReadOnly = True
        Me.clPorcientoIEPS.Visible = False
        '
        'clDescripcionImpuestoLocalTrasladado
        '
        Me.clDescripcionImpuestoLocalTrasladado.HeaderText = "DescImpLocTras"
        Me.clDescripcionImpuestoLocalTrasladado.Name = "clDescripcionImpuestoLocalTrasladado"
        Me.clDescripcionImpuestoLocalTrasladado.ReadOnly = True
        Me.clDescripcionImpuestoLocalTrasladado.Visible = False
        '
        'clClaveProdServ
        '
        Me.clClaveProdServ.HeaderText = "ClaveProdServ"
        Me.clClaveProdServ.Name = "clClaveProdServ"
        Me.clClaveProdServ.ReadOnly = True
        Me.clClaveProdServ.Width = 80
        '
        'clPorcientoIVA
        '
        Me.clPorcientoIVA.HeaderText = "PorcientoIVA"
        Me.clPorcientoIVA.Name = "clPorcientoIVA"
        Me.clPorcientoIVA.ReadOnly = True
        Me.clPorcientoIVA.Visible = False
        '
        'clPorcientoRetIVA
        '
        Me.clPorcientoRetIVA.HeaderText = "PorcientoRetIVA"
        Me.clPorcientoRetIVA.Name = "clPorcientoRetIVA"
        Me.clPorcientoRetIVA.ReadOnly = True
        Me.clPorcientoRetIVA.Visible = False
        '
        'clPorcientoISR
        '
        Me.clPorcientoISR.HeaderText = "PorcientoISR"
        Me.clPorcientoISR.Name = "clPorcientoISR"
        Me.clPorcientoISR.ReadOnly = True
        Me.clPorcientoISR.Visible = False
        '
        'clExento
        '
        Me.clExento.HeaderText = "Exento"
        Me.clExento.Name = "clExento"
        Me.clExento.ReadOnly = True
        Me.clExento.Visible = False
        '
        'clesPaquete
        '
        Me.clesPaquete.HeaderText = "esPaquete"
        Me.clesPaquete.Name = "clesPaquete"
        Me.clesPaquete.ReadOnly = True
        Me.clesPaquete.Visible = False
        '
        'clFechaInicialContrato
        '
        DataGridViewCellStyle28.Format = "d"
        Me.clFechaInicialContrato.DefaultCellStyle = DataGridViewCellStyle28
        Me.clFechaInicialContrato.HeaderText = "F. Inicial"
        Me.clFechaInicialContrato.Name = "clFechaInicialContrato"
        Me.clFechaInicialContrato.ReadOnly = True
        Me.clFechaInicialContrato.Visible = False
        '
        'clFechaFinalContrato
        '
        DataGridViewCellStyle29.Format = "d"
        DataGridViewCellStyle29.NullValue = Nothing
        Me.clFechaFinalContrato.DefaultCellStyle = DataGridViewCellStyle29
        Me.clFechaFinalContrato.HeaderText = "F. Final"
        Me.clFechaFinalContrato.Name = "clFechaFinalContrato"
        Me.clFechaFinalContrato.ReadOnly = True
        Me.clFechaFinalContrato.Visible = False
        '
        'clFactorExistencia
        '
        Me.clFactorExistencia.HeaderText = "FactorExistencia"
        Me.clFactorExistencia.Name = "clFactorExistencia"
        Me.clFactorExistencia.ReadOnly = True
        Me.clFactorExistencia.Visible = False
        '
        'clidMotivoDescuento
        '
        Me.clidMotivoDescuento.HeaderText = "MotivoDescuento"
        Me.clidMotivoDescuento.Name = "clidMotivoDescuento"
        Me.clidMotivoDescuento.ReadOnly = True
        Me.clidMotivoDescuento.Visible = False
        '
        'clPlacasHolograma
        '
        Me.clPlacasHolograma.HeaderText = "Placas"
        Me.clPlacasHolograma.Name = "clPlacasHolograma"
        Me.clPlacasHolograma.ReadOnly = True
        Me.clPlacasHolograma.Visible = False
        '
        'clFolioHolograma
        '
        Me.clFolioHolograma.HeaderText = "Holograma"
        Me.clFolioHolograma.Name = "clFolioHolograma"
        Me.clFolioHolograma.ReadOnly = True
        Me.clFolioHolograma.Visible = False
        '
        'clidProductoTallas
        '
        Me.clidProductoTallas.HeaderText = "ProductoTallas"
        Me.clidProductoTallas.Name = "clidProductoTallas"
        Me.clidProductoTallas.ReadOnly = True
        Me.clidProductoTallas.Visible = False
        '
        'clPrecioCompra
        '
        Me.clPrecioCompra.HeaderText = "PrecioCompra"
        Me.clPrecioCompra.Name = "clPrecioCompra"
        Me.clPrecioCompra.ReadOnly = True
        Me.clPrecioCompra.Visible = False
        '
        'Eliminar
        '
        Me.Eliminar.HeaderText = "Eliminar"
        Me.Eliminar.Image = My.Resources.Resources.Eliminar24
        Me.Eliminar.Name = "Eliminar"
        Me.Eliminar.ReadOnly = True
        Me.Eliminar.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Eliminar.ToolTipText = "Click para eliminar la linea."
        Me.Eliminar.Width = 60
        '
        'clComplemento
        '
        Me.clComplemento.HeaderText = "Comp. Educ"
        Me.clComplemento.Name = "clComplemento"
        Me.clComplemento.ReadOnly = True
        Me.clComplemento.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.clComplemento.Text = "Comp. Educ"
        Me.clComplemento.ToolTipText = "Complemento solo para insituciones educativas."
        Me.clComplemento.UseColumnTextForButtonValue = True
        Me.clComplemento.Visible = False
        '
        'clInfoAduanera
        '
        Me.clInfoAduanera.HeaderText = "Pedimento"
        Me.clInfoAduanera.Name = "clInfoAduanera"
        Me.clInfoAduanera.ReadOnly = True
        Me.clInfoAduanera.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.clInfoAduanera.Text = "Pedimento"
        Me.clInfoAduanera.ToolTipText = "Información aduanera"
        Me.clInfoAduanera.UseColumnTextForButtonValue = True
        '
        'clBtnSeries
        '
        Me.clBtnSeries.HeaderText = "Series"
        Me.clBtnSeries.Name = "clBtnSeries"
        Me.clBtnSeries.ReadOnly = True
        Me.clBtnSeries.Text = "Series"
        Me.clBtnSeries.UseColumnTextForButtonValue = True
        Me.clBtnSeries.Visible = False
        '
        'clBtnLotes
        '
        Me.clBtnLotes.HeaderText = "Lotes"
        Me.clBtnLotes.Name = "clBtnLotes"
        Me.clBtnLotes.ReadOnly = True
        Me.clBtnLotes.Text = "Lotes"
        Me.clBtnLotes.UseColumnTextForButtonValue = True
        Me.clBtnLotes.Visible = False
        '
        'clBtnTallas
        '
        Me.clBtnTallas.HeaderText = "Tallas"
        Me.clBtnTallas.Name = "clBtnTallas"
        Me.clBtnTallas.ReadOnly = True
        Me.clBtnTallas.Text = "Tallas"
        Me.clBtnTallas.UseColumnTextForButtonValue = True
        Me.clBtnTallas.Visible = False
        '
        'clComplementoSAT
        '
        Me.clComplementoSAT.HeaderText = "ComplementoSAT"
        Me.clComplementoSAT.Name = "clComplementoSAT"
        Me.clComplementoSAT.ReadOnly = True
        Me.clComplementoSAT.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.clComplementoSAT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.clComplementoSAT.Text = "ComplementoSAT"
        Me.clComplementoSAT.Visible = False
        Me.clComplementoSAT.Width = 150
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label21.Location = New System.Drawing.Point(635, 47)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(31, 14)
        Me.Label21.TabIndex = 25
        Me.Label21.Text = "IEPS:"
        '
        'lblIMCD
        '
        Me.lblIMCD.AutoSize = True
        Me.lblIMCD.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIMCD.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblIMCD.Location = New System.Drawing.Point(679, 44)
        Me.lblIMCD.Name = "lblIMCD"
        Me.lblIMCD.Size = New System.Drawing.Size(16, 14)
        Me.lblIMCD.TabIndex = 27
        Me.lblIMCD.Text = "%"
        '
        'lblISR
        '
        Me.lblISR.AutoSize = True
        Me.lblISR.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblISR.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblISR.Location = New System.Drawing.Point(485, 47)
        Me.lblISR.Name = "lblISR"
        Me.lblISR.Size = New System.Drawing.Size(61, 14)
        Me.lblISR.TabIndex = 15
        Me.lblISR.Text = "% Ret. ISR:"
        '
        'lnkPrecio
        '
        Me.lnkPrecio.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.lnkPrecio.AutoSize = True
        Me.lnkPrecio.CausesValidation = False
        Me.lnkPrecio.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lnkPrecio.DisabledLinkColor = System.Drawing.Color.MidnightBlue
        Me.lnkPrecio.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkPrecio.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lnkPrecio.LinkColor = System.Drawing.Color.MidnightBlue
        Me.lnkPrecio.Location = New System.Drawing.Point(124, 63)
        Me.lnkPrecio.Name = "lnkPrecio"
        Me.lnkPrecio.Size = New System.Drawing.Size(37, 14)
        Me.lnkPrecio.TabIndex = 29
        Me.lnkPrecio.TabStop = True
        Me.lnkPrecio.Text = "Precio"
        Me.lnkPrecio.VisitedLinkColor = System.Drawing.Color.Black
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label46.Location = New System.Drawing.Point(563, 46)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(43, 14)
        Me.Label46.TabIndex = 32
        Me.Label46.Text = "% IEPS:"
        '
        'lblNombreProducto
        '
        Me.lblNombreProducto.AutoScroll = True
        Me.lblNombreProducto.AutoSize = False
        Me.lblNombreProducto.Location = New System.Drawing.Point(197, 17)
        Me.lblNombreProducto.Name = "lblNombreProducto"
        Me.lblNombreProducto.RootElement.StretchHorizontally = True
        Me.lblNombreProducto.RootElement.StretchVertically = True
        Me.lblNombreProducto.Size = New System.Drawing.Size(802, 28)
        Me.lblNombreProducto.TabIndex = 4
        '
        'lblPreciosConImpuestos
        '
        Me.lblPreciosConImpuestos.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPreciosConImpuestos.ForeColor = System.Drawing.Color.Maroon
        Me.lblPreciosConImpuestos.Location = New System.Drawing.Point(130, 82)
        Me.lblPreciosConImpuestos.Name = "lblPreciosConImpuestos"
        Me.lblPreciosConImpuestos.Size = New System.Drawing.Size(129, 15)
        Me.lblPreciosConImpuestos.TabIndex = 35
        Me.lblPreciosConImpuestos.Text = "Impuestos incluidos"
        '
        'PanelEncabezado
        '
        Me.PanelEncabezado.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelEncabezado.BackColor = System.Drawing.Color.AliceBlue
        Me.PanelEncabezado.Controls.Add(Me.dgClientes)
        Me.PanelEncabezado.Controls.Add(Me.lblSaldo)
        Me.PanelEncabezado.Controls.Add(Me.Label19)
        Me.PanelEncabezado.Controls.Add(Me.cbMetodoPago)
        Me.PanelEncabezado.Controls.Add(Me.Label18)
        Me.PanelEncabezado.Controls.Add(Me.Label3)
        Me.PanelEncabezado.Controls.Add(Me.txtDatosEnvio)
        Me.PanelEncabezado.Controls.Add(Me.txtSerie)
        Me.PanelEncabezado.Controls.Add(Me.lblNombreCliente)
        Me.PanelEncabezado.Controls.Add(Me.btnBuscarCliente)
        Me.PanelEncabezado.Controls.Add(Me.txtCodigoCliente)
        Me.PanelEncabezado.Controls.Add(Me.Label6)
        Me.PanelEncabezado.Controls.Add(Me.Label32)
        Me.PanelEncabezado.Controls.Add(Me.Label2)
        Me.PanelEncabezado.Controls.Add(Me.txtTipoCambio)
        Me.PanelEncabezado.Controls.Add(Me.cbMoneda)
        Me.PanelEncabezado.Controls.Add(Me.Label31)
        Me.PanelEncabezado.Controls.Add(Me.Label1)
        Me.PanelEncabezado.Controls.Add(Me.txtDescuento)
        Me.PanelEncabezado.Controls.Add(Me.cbFormaPago)
        Me.PanelEncabezado.Controls.Add(Me.Label20)
        Me.PanelEncabezado.Controls.Add(Me.Label5)
        Me.PanelEncabezado.Controls.Add(Me.txtFecha)
        Me.PanelEncabezado.Controls.Add(Me.txtFolio)
        Me.PanelEncabezado.Controls.Add(Me.Label4)
        Me.PanelEncabezado.Controls.Add(Me.lblSeleccione)
        Me.PanelEncabezado.Controls.Add(Me.cbTipoDocumento)
        Me.PanelEncabezado.Controls.Add(Me.cbCondicionesPago)
        Me.PanelEncabezado.Controls.Add(Me.Label33)
        Me.PanelEncabezado.Controls.Add(Me.Label11)
        Me.PanelEncabezado.Controls.Add(Me.Label30)
        Me.PanelEncabezado.Controls.Add(Me.cbSerie)
        Me.PanelEncabezado.Controls.Add(Me.cbComisionista)
        Me.PanelEncabezado.Controls.Add(Me.cbUsoCfdi)
        Me.PanelEncabezado.Controls.Add(Me.Label10)
        Me.PanelEncabezado.Controls.Add(Me.Label45)
        Me.PanelEncabezado.Controls.Add(Me.btnCFDiRelacionados)
        Me.PanelEncabezado.Controls.Add(Me.lblFechaVencimientoCredito)
        Me.PanelEncabezado.Controls.Add(Me.txtFechaVencimientoCredito)
        Me.PanelEncabezado.Location = New System.Drawing.Point(10, 27)
        Me.PanelEncabezado.Name = "PanelEncabezado"
        Me.PanelEncabezado.Size = New System.Drawing.Size(1075, 170)
        Me.PanelEncabezado.TabIndex = 0
        '
        'dgClientes
        '
        Me.dgClientes.AllowUserToAddRows = False
        Me.dgClientes.AllowUserToDeleteRows = False
        Me.dgClientes.AllowUserToOrderColumns = True
        Me.dgClientes.AllowUserToResizeRows = False
        DataGridViewCellStyle32.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle32.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle32.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle32.SelectionForeColor = System.Drawing.Color.White
        Me.dgClientes.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle32
        Me.dgClientes.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgClientes.BackgroundColor = System.Drawing.Color.White
        Me.dgClientes.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle33.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle33.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle33.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle33.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle33.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgClientes.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle33
        Me.dgClientes.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle34.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle34.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle34.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle34.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle34.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle34.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgClientes.DefaultCellStyle = DataGridViewCellStyle34
        Me.dgClientes.GridColor = System.Drawing.SystemColors.HotTrack
        Me.dgClientes.Location = New System.Drawing.Point(233, 5)
        Me.dgClientes.MultiSelect = False
        Me.dgClientes.Name = "dgClientes"
        Me.dgClientes.ReadOnly = True
        DataGridViewCellStyle35.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle35.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle35.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle35.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle35.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle35.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgClientes.RowHeadersDefaultCellStyle = DataGridViewCellStyle35
        Me.dgClientes.RowHeadersVisible = False
        Me.dgClientes.RowTemplate.Height = 24
        Me.dgClientes.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgClientes.Size = New System.Drawing.Size(836, 162)
        Me.dgClientes.TabIndex = 10
        Me.dgClientes.Visible = False
        '
        'lblSaldo
        '
        Me.lblSaldo.AutoSize = True
        Me.lblSaldo.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSaldo.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblSaldo.Location = New System.Drawing.Point(823, 87)
        Me.lblSaldo.Name = "lblSaldo"
        Me.lblSaldo.Size = New System.Drawing.Size(34, 14)
        Me.lblSaldo.TabIndex = 29
        Me.lblSaldo.Text = "$0.00"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Calibri", 10.2!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label19.Location = New System.Drawing.Point(412, 5)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(105, 17)
        Me.Label19.TabIndex = 2
        Me.Label19.Text = "Método de pago:"
        '
        'cbMetodoPago
        '
        Me.cbMetodoPago.BackColor = System.Drawing.Color.AliceBlue
        Me.cbMetodoPago.DropDownHeight = 200
        Me.cbMetodoPago.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbMetodoPago.DropDownWidth = 450
        Me.cbMetodoPago.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbMetodoPago.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbMetodoPago.FormattingEnabled = True
        Me.cbMetodoPago.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbMetodoPago.IntegralHeight = False
        Me.cbMetodoPago.Location = New System.Drawing.Point(373, 23)
        Me.cbMetodoPago.Name = "cbMetodoPago"
        Me.cbMetodoPago.Size = New System.Drawing.Size(171, 22)
        Me.cbMetodoPago.TabIndex = 6
        Me.cbMetodoPago.Tag = "MetodoPago"
        '
        'lblNombreCliente
        '
        Me.lblNombreCliente.AutoSize = False
        Me.lblNombreCliente.Location = New System.Drawing.Point(234, 72)
        Me.lblNombreCliente.Name = "lblNombreCliente"
        Me.lblNombreCliente.RootElement.StretchHorizontally = True
        Me.lblNombreCliente.RootElement.StretchVertically = True
        Me.lblNombreCliente.Size = New System.Drawing.Size(505, 27)
        Me.lblNombreCliente.TabIndex = 27
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Calibri", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label32.Location = New System.Drawing.Point(996, 61)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(25, 17)
        Me.Label32.TabIndex = 26
        Me.Label32.Text = "T.C"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Calibri", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label2.Location = New System.Drawing.Point(33, 51)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(76, 17)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "RFC Cliente:"
        '
        'txtTipoCambio
        '
        Me.txtTipoCambio.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTipoCambio.Location = New System.Drawing.Point(987, 79)
        Me.txtTipoCambio.MaxLength = 20
        Me.txtTipoCambio.Name = "txtTipoCambio"
        Me.txtTipoCambio.Size = New System.Drawing.Size(46, 22)
        Me.txtTipoCambio.TabIndex = 31
        Me.txtTipoCambio.Tag = "TipoCambio"
        Me.txtTipoCambio.Text = "0"
        Me.txtTipoCambio.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cbMoneda
        '
        Me.cbMoneda.BackColor = System.Drawing.Color.AliceBlue
        Me.cbMoneda.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbMoneda.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbMoneda.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbMoneda.FormattingEnabled = True
        Me.cbMoneda.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbMoneda.Location = New System.Drawing.Point(918, 79)
        Me.cbMoneda.Name = "cbMoneda"
        Me.cbMoneda.Size = New System.Drawing.Size(64, 22)
        Me.cbMoneda.TabIndex = 30
        Me.cbMoneda.Tag = "Moneda"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Calibri", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label31.Location = New System.Drawing.Point(914, 62)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(62, 17)
        Me.Label31.TabIndex = 25
        Me.Label31.Text = "Moneda:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calibri", 10.2!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label1.Location = New System.Drawing.Point(221, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(96, 17)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Forma de pago:"
        '
        'cbFormaPago
        '
        Me.cbFormaPago.BackColor = System.Drawing.Color.AliceBlue
        Me.cbFormaPago.DropDownHeight = 200
        Me.cbFormaPago.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbFormaPago.DropDownWidth = 450
        Me.cbFormaPago.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbFormaPago.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbFormaPago.FormattingEnabled = True
        Me.cbFormaPago.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbFormaPago.IntegralHeight = False
        Me.cbFormaPago.Location = New System.Drawing.Point(191, 23)
        Me.cbFormaPago.Name = "cbFormaPago"
        Me.cbFormaPago.Size = New System.Drawing.Size(171, 22)
        Me.cbFormaPago.TabIndex = 5
        Me.cbFormaPago.Tag = "Seleccione Forma Pago"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Calibri", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Red
        Me.Label20.Location = New System.Drawing.Point(576, 50)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(40, 17)
        Me.Label20.TabIndex = 19
        Me.Label20.Text = "Folio:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Calibri", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label5.Location = New System.Drawing.Point(778, 54)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(46, 17)
        Me.Label5.TabIndex = 23
        Me.Label5.Text = "Fecha:"
        '
        'txtFecha
        '
        Me.txtFecha.BackColor = System.Drawing.Color.AliceBlue
        Me.txtFecha.Font = New System.Drawing.Font("Calibri", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFecha.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.txtFecha.Location = New System.Drawing.Point(827, 50)
        Me.txtFecha.Mask = "00/00/0000"
        Me.txtFecha.Name = "txtFecha"
        Me.txtFecha.ReadOnly = True
        Me.txtFecha.Size = New System.Drawing.Size(78, 24)
        Me.txtFecha.TabIndex = 24
        Me.txtFecha.TabStop = False
        Me.txtFecha.Tag = "Fecha"
        Me.txtFecha.ValidatingType = GetType(Date)
        '
        'txtFolio
        '
        Me.txtFolio.BackColor = System.Drawing.Color.AliceBlue
        Me.txtFolio.Enabled = False
        Me.txtFolio.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFolio.ForeColor = System.Drawing.Color.Red
        Me.txtFolio.Location = New System.Drawing.Point(618, 47)
        Me.txtFolio.MaxLength = 20
        Me.txtFolio.Name = "txtFolio"
        Me.txtFolio.ReadOnly = True
        Me.txtFolio.Size = New System.Drawing.Size(61, 23)
        Me.txtFolio.TabIndex = 20
        Me.txtFolio.TabStop = False
        Me.txtFolio.Tag = "Folio"
        Me.txtFolio.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Calibri", 10.2!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label4.Location = New System.Drawing.Point(33, 4)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(103, 17)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Tipo documento:"
        '
        'lblSeleccione
        '
        Me.lblSeleccione.AutoSize = True
        Me.lblSeleccione.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSeleccione.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblSeleccione.Location = New System.Drawing.Point(683, 51)
        Me.lblSeleccione.Name = "lblSeleccione"
        Me.lblSeleccione.Size = New System.Drawing.Size(35, 14)
        Me.lblSeleccione.TabIndex = 21
        Me.lblSeleccione.Text = "Serie:"
        Me.lblSeleccione.Visible = False
        '
        'cbCondicionesPago
        '
        Me.cbCondicionesPago.BackColor = System.Drawing.Color.AliceBlue
        Me.cbCondicionesPago.DropDownHeight = 200
        Me.cbCondicionesPago.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbCondicionesPago.DropDownWidth = 450
        Me.cbCondicionesPago.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbCondicionesPago.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbCondicionesPago.FormattingEnabled = True
        Me.cbCondicionesPago.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbCondicionesPago.IntegralHeight = False
        Me.cbCondicionesPago.Location = New System.Drawing.Point(550, 23)
        Me.cbCondicionesPago.Name = "cbCondicionesPago"
        Me.cbCondicionesPago.Size = New System.Drawing.Size(171, 22)
        Me.cbCondicionesPago.TabIndex = 7
        Me.cbCondicionesPago.Tag = "CondicionesPago"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Calibri", 10.2!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label33.Location = New System.Drawing.Point(550, 5)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(127, 17)
        Me.Label33.TabIndex = 3
        Me.Label33.Text = "Condiciones de pago:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Calibri", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.ForestGreen
        Me.Label11.Location = New System.Drawing.Point(232, 53)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(203, 17)
        Me.Label11.TabIndex = 16
        Me.Label11.Text = "Nombre o razón social del cliente"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label30.Location = New System.Drawing.Point(754, 86)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(50, 14)
        Me.Label30.TabIndex = 28
        Me.Label30.Text = "Cobrado:"
        '
        'cbComisionista
        '
        Me.cbComisionista.BackColor = System.Drawing.Color.AliceBlue
        Me.cbComisionista.DropDownHeight = 200
        Me.cbComisionista.DropDownWidth = 450
        Me.cbComisionista.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbComisionista.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbComisionista.FormattingEnabled = True
        Me.cbComisionista.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbComisionista.IntegralHeight = False
        Me.cbComisionista.Location = New System.Drawing.Point(537, 94)
        Me.cbComisionista.Margin = New System.Windows.Forms.Padding(4)
        Me.cbComisionista.Name = "cbComisionista"
        Me.cbComisionista.Size = New System.Drawing.Size(210, 22)
        Me.cbComisionista.TabIndex = 12
        Me.cbComisionista.Tag = "Comisionista"
        '
        'cbUsoCfdi
        '
        Me.cbUsoCfdi.BackColor = System.Drawing.Color.AliceBlue
        Me.cbUsoCfdi.DropDownHeight = 200
        Me.cbUsoCfdi.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbUsoCfdi.DropDownWidth = 450
        Me.cbUsoCfdi.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbUsoCfdi.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbUsoCfdi.FormattingEnabled = True
        Me.cbUsoCfdi.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbUsoCfdi.IntegralHeight = False
        Me.cbUsoCfdi.Location = New System.Drawing.Point(234, 96)
        Me.cbUsoCfdi.Name = "cbUsoCfdi"
        Me.cbUsoCfdi.Size = New System.Drawing.Size(226, 22)
        Me.cbUsoCfdi.TabIndex = 11
        Me.cbUsoCfdi.Tag = "CondicionesPago"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Calibri", 10.2!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label10.Location = New System.Drawing.Point(151, 99)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(82, 17)
        Me.Label10.TabIndex = 13
        Me.Label10.Text = "Uso del CFDi:"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Calibri", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label45.Location = New System.Drawing.Point(464, 98)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(70, 17)
        Me.Label45.TabIndex = 14
        Me.Label45.Text = "Vendedor:"
        '
        'lblFechaVencimientoCredito
        '
        Me.lblFechaVencimientoCredito.AutoSize = True
        Me.lblFechaVencimientoCredito.Font = New System.Drawing.Font("Calibri", 10.2!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFechaVencimientoCredito.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblFechaVencimientoCredito.Location = New System.Drawing.Point(754, 5)
        Me.lblFechaVencimientoCredito.Name = "lblFechaVencimientoCredito"
        Me.lblFechaVencimientoCredito.Size = New System.Drawing.Size(118, 17)
        Me.lblFechaVencimientoCredito.TabIndex = 39
        Me.lblFechaVencimientoCredito.Text = "Fecha vencimiento:"
        Me.lblFechaVencimientoCredito.Visible = False
        '
        'txtFechaVencimientoCredito
        '
        Me.txtFechaVencimientoCredito.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFechaVencimientoCredito.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.txtFechaVencimientoCredito.Location = New System.Drawing.Point(781, 23)
        Me.txtFechaVencimientoCredito.Mask = "00/00/0000"
        Me.txtFechaVencimientoCredito.Name = "txtFechaVencimientoCredito"
        Me.txtFechaVencimientoCredito.Size = New System.Drawing.Size(70, 20)
        Me.txtFechaVencimientoCredito.TabIndex = 38
        Me.txtFechaVencimientoCredito.Tag = "FechaCobro"
        Me.txtFechaVencimientoCredito.ValidatingType = GetType(Date)
        Me.txtFechaVencimientoCredito.Visible = False
        '
        'txtidPAC
        '
        Me.txtidPAC.Location = New System.Drawing.Point(858, 6)
        Me.txtidPAC.Multiline = True
        Me.txtidPAC.Name = "txtidPAC"
        Me.txtidPAC.ReadOnly = True
        Me.txtidPAC.RootElement.StretchVertically = True
        Me.txtidPAC.Size = New System.Drawing.Size(43, 16)
        Me.txtidPAC.TabIndex = 89
        Me.txtidPAC.TabStop = False
        Me.txtidPAC.Tag = "idPAC"
        Me.txtidPAC.Visible = False
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LimpiarToolStripMenuItem, Me.EliminarSeleccionadoToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(190, 48)
        '
        'LimpiarToolStripMenuItem
        '
        Me.LimpiarToolStripMenuItem.Name = "LimpiarToolStripMenuItem"
        Me.LimpiarToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.LimpiarToolStripMenuItem.Text = "Limpiar"
        '
        'EliminarSeleccionadoToolStripMenuItem
        '
        Me.EliminarSeleccionadoToolStripMenuItem.Name = "EliminarSeleccionadoToolStripMenuItem"
        Me.EliminarSeleccionadoToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.EliminarSeleccionadoToolStripMenuItem.Text = "Eliminar seleccionado"
        '
        'txtFechaSat
        '
        Me.txtFechaSat.Location = New System.Drawing.Point(84, 2)
        Me.txtFechaSat.Name = "txtFechaSat"
        Me.txtFechaSat.ReadOnly = True
        Me.txtFechaSat.Size = New System.Drawing.Size(18, 20)
        Me.txtFechaSat.TabIndex = 37
        Me.txtFechaSat.TabStop = False
        Me.txtFechaSat.Visible = False
        '
        'RadPanelBar3
        '
        Me.RadPanelBar3.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.RadPanelBar3.Caption = "Default Caption"
        Me.RadPanelBar3.CaptionTextFont = New System.Drawing.Font("Calibri", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadPanelBar3.Controls.Add(Me.btnAcuse)
        Me.RadPanelBar3.Controls.Add(Me.btnAddendas)
        Me.RadPanelBar3.Controls.Add(Me.btnComplementos)
        Me.RadPanelBar3.Controls.Add(Me.btnCerrar)
        Me.RadPanelBar3.Controls.Add(Me.btnOtrosDatos)
        Me.RadPanelBar3.Controls.Add(Me.btnCobros)
        Me.RadPanelBar3.Controls.Add(Me.btnBuscar)
        Me.RadPanelBar3.Controls.Add(Me.btnGuardar)
        Me.RadPanelBar3.Controls.Add(Me.btnTimbrar)
        Me.RadPanelBar3.Controls.Add(Me.btnMail)
        Me.RadPanelBar3.Controls.Add(Me.btnLimpiar)
        Me.RadPanelBar3.Controls.Add(Me.btnImprimir)
        Me.RadPanelBar3.Controls.Add(Me.btnEliminar)
        Me.RadPanelBar3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RadPanelBar3.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.RadPanelBar3.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadPanelBarGroupElement3})
        Me.RadPanelBar3.Location = New System.Drawing.Point(0, 531)
        Me.RadPanelBar3.Name = "RadPanelBar3"
        Me.RadPanelBar3.RootElement.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.RadPanelBar3.Size = New System.Drawing.Size(1096, 82)
        Me.RadPanelBar3.TabIndex = 36
        Me.RadPanelBar3.Text = "RadPanelBar3"
        '
        'btnAcuse
        '
        Me.btnAcuse.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAcuse.BackColor = System.Drawing.Color.Transparent
        Me.btnAcuse.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAcuse.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAcuse.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnAcuse.Image = My.Resources.Resources.cfdi
        Me.btnAcuse.Location = New System.Drawing.Point(85, 37)
        Me.btnAcuse.Name = "btnAcuse"
        Me.btnAcuse.RootElement.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnAcuse.Size = New System.Drawing.Size(66, 35)
        Me.btnAcuse.TabIndex = 49
        Me.btnAcuse.Text = "&Acuse"
        Me.btnAcuse.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.btnAcuse.Visible = False
        '
        'btnAddendas
        '
        Me.btnAddendas.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAddendas.BackColor = System.Drawing.Color.Transparent
        Me.btnAddendas.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAddendas.Enabled = False
        Me.btnAddendas.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddendas.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnAddendas.Image = My.Resources.Resources.Codigo_Barra_Cliente
        Me.btnAddendas.Location = New System.Drawing.Point(331, 37)
        Me.btnAddendas.Name = "btnAddendas"
        Me.btnAddendas.RootElement.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnAddendas.Size = New System.Drawing.Size(86, 35)
        Me.btnAddendas.TabIndex = 50
        Me.btnAddendas.Text = "Addendas"
        Me.btnAddendas.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnComplementos
        '
        Me.btnComplementos.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnComplementos.BackColor = System.Drawing.Color.Transparent
        Me.btnComplementos.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnComplementos.Enabled = False
        Me.btnComplementos.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnComplementos.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnComplementos.Image = My.Resources.Resources.Codigo_Barra_Cliente
        Me.btnComplementos.Location = New System.Drawing.Point(212, 37)
        Me.btnComplementos.Name = "btnComplementos"
        Me.btnComplementos.RootElement.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnComplementos.Size = New System.Drawing.Size(115, 35)
        Me.btnComplementos.TabIndex = 49
        Me.btnComplementos.Text = "Complementos"
        Me.btnComplementos.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnOtrosDatos
        '
        Me.btnOtrosDatos.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnOtrosDatos.BackColor = System.Drawing.Color.Transparent
        Me.btnOtrosDatos.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnOtrosDatos.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOtrosDatos.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnOtrosDatos.Image = My.Resources.Resources.carrito
        Me.btnOtrosDatos.Location = New System.Drawing.Point(152, 37)
        Me.btnOtrosDatos.Name = "btnOtrosDatos"
        Me.btnOtrosDatos.RootElement.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnOtrosDatos.Size = New System.Drawing.Size(56, 35)
        Me.btnOtrosDatos.TabIndex = 48
        Me.btnOtrosDatos.Text = "&Otros "
        Me.btnOtrosDatos.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.btnOtrosDatos.Visible = False
        '
        'btnCobros
        '
        Me.btnCobros.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnCobros.BackColor = System.Drawing.Color.Transparent
        Me.btnCobros.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCobros.Enabled = False
        Me.btnCobros.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCobros.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnCobros.Image = My.Resources.Resources.coins_icon
        Me.btnCobros.Location = New System.Drawing.Point(11, 37)
        Me.btnCobros.Name = "btnCobros"
        Me.btnCobros.RootElement.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnCobros.Size = New System.Drawing.Size(71, 35)
        Me.btnCobros.TabIndex = 46
        Me.btnCobros.Text = "C&obros"
        Me.btnCobros.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtidEmpresa
        '
        Me.txtidEmpresa.Location = New System.Drawing.Point(164, 2)
        Me.txtidEmpresa.Name = "txtidEmpresa"
        Me.txtidEmpresa.ReadOnly = True
        Me.txtidEmpresa.Size = New System.Drawing.Size(42, 20)
        Me.txtidEmpresa.TabIndex = 41
        Me.txtidEmpresa.TabStop = False
        Me.txtidEmpresa.Tag = "idEmpresa"
        Me.txtidEmpresa.Visible = False
        '
        'txtRutaXML
        '
        Me.txtRutaXML.Location = New System.Drawing.Point(212, 2)
        Me.txtRutaXML.Name = "txtRutaXML"
        Me.txtRutaXML.ReadOnly = True
        Me.txtRutaXML.Size = New System.Drawing.Size(36, 20)
        Me.txtRutaXML.TabIndex = 42
        Me.txtRutaXML.TabStop = False
        Me.txtRutaXML.Tag = "RutaXML"
        Me.txtRutaXML.Visible = False
        '
        'txtidCliente
        '
        Me.txtidCliente.Location = New System.Drawing.Point(297, 2)
        Me.txtidCliente.Name = "txtidCliente"
        Me.txtidCliente.ReadOnly = True
        Me.txtidCliente.Size = New System.Drawing.Size(37, 20)
        Me.txtidCliente.TabIndex = 44
        Me.txtidCliente.TabStop = False
        Me.txtidCliente.Tag = "idCliente"
        Me.txtidCliente.Visible = False
        '
        'txtFacturado
        '
        Me.txtFacturado.Location = New System.Drawing.Point(111, 1)
        Me.txtFacturado.Name = "txtFacturado"
        Me.txtFacturado.ReadOnly = True
        Me.txtFacturado.Size = New System.Drawing.Size(47, 20)
        Me.txtFacturado.TabIndex = 45
        Me.txtFacturado.TabStop = False
        Me.txtFacturado.Tag = "Facturado"
        Me.txtFacturado.Visible = False
        '
        'txtLlavePrivada
        '
        Me.txtLlavePrivada.Location = New System.Drawing.Point(254, 1)
        Me.txtLlavePrivada.Name = "txtLlavePrivada"
        Me.txtLlavePrivada.ReadOnly = True
        Me.txtLlavePrivada.Size = New System.Drawing.Size(37, 20)
        Me.txtLlavePrivada.TabIndex = 45
        Me.txtLlavePrivada.TabStop = False
        Me.txtLlavePrivada.Tag = "LlavePrivada"
        Me.txtLlavePrivada.Visible = False
        '
        'txtRutaCertificado
        '
        Me.txtRutaCertificado.Location = New System.Drawing.Point(429, 6)
        Me.txtRutaCertificado.Multiline = True
        Me.txtRutaCertificado.Name = "txtRutaCertificado"
        Me.txtRutaCertificado.ReadOnly = True
        Me.txtRutaCertificado.RootElement.StretchVertically = True
        Me.txtRutaCertificado.Size = New System.Drawing.Size(33, 15)
        Me.txtRutaCertificado.TabIndex = 88
        Me.txtRutaCertificado.TabStop = False
        Me.txtRutaCertificado.Tag = "RutaCertificado"
        Me.txtRutaCertificado.Visible = False
        '
        'txtTipoRelacion
        '
        Me.txtTipoRelacion.Location = New System.Drawing.Point(594, 5)
        Me.txtTipoRelacion.Multiline = True
        Me.txtTipoRelacion.Name = "txtTipoRelacion"
        Me.txtTipoRelacion.ReadOnly = True
        Me.txtTipoRelacion.RootElement.StretchVertically = True
        Me.txtTipoRelacion.Size = New System.Drawing.Size(57, 16)
        Me.txtTipoRelacion.TabIndex = 35
        Me.txtTipoRelacion.TabStop = False
        Me.txtTipoRelacion.Tag = "TipoRelacion"
        Me.txtTipoRelacion.Text = "0"
        Me.txtTipoRelacion.Visible = False
        '
        'txtRFCPAC
        '
        Me.txtRFCPAC.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtRFCPAC.Location = New System.Drawing.Point(729, 5)
        Me.txtRFCPAC.Multiline = True
        Me.txtRFCPAC.Name = "txtRFCPAC"
        Me.txtRFCPAC.ReadOnly = True
        Me.txtRFCPAC.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtRFCPAC.RootElement.StretchVertically = True
        Me.txtRFCPAC.Size = New System.Drawing.Size(93, 21)
        Me.txtRFCPAC.TabIndex = 97
        Me.txtRFCPAC.TabStop = False
        Me.txtRFCPAC.Tag = "RFCPAC"
        Me.txtRFCPAC.Visible = False
        '
        'frmFactura33
        '
        Me.AllowResize = False
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.ClientSize = New System.Drawing.Size(1096, 613)
        Me.Controls.Add(Me.txtRFCPAC)
        Me.Controls.Add(Me.txtTipoRelacion)
        Me.Controls.Add(Me.txtRutaCertificado)
        Me.Controls.Add(Me.txtidPAC)
        Me.Controls.Add(Me.txtLlavePrivada)
        Me.Controls.Add(Me.txtFacturado)
        Me.Controls.Add(Me.txtCadenaOriginalTFD)
        Me.Controls.Add(Me.txtidCliente)
        Me.Controls.Add(Me.txtRutaXML)
        Me.Controls.Add(Me.txtidEmpresa)
        Me.Controls.Add(Me.txtidFactura)
        Me.Controls.Add(Me.panelPie)
        Me.Controls.Add(Me.PanelDetalle)
        Me.Controls.Add(Me.PanelEncabezado)
        Me.Controls.Add(Me.txtFechaSat)
        Me.Controls.Add(Me.RadPanelBar3)
        Me.Controls.Add(Me.txtCadenaOriginal)
        Me.Controls.Add(Me.txtSelloDigital)
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "frmFactura33"
        Me.Text = ""
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.btnAgregar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnBuscarProducto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnBuscarCliente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnCalculadora, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnLimpiar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnEliminar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnImprimir, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnBuscar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnMail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnTimbrar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnCFDiRelacionados, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSelloDigital, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCadenaOriginal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtidFactura, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.panelPie, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelPie.ResumeLayout(False)
        Me.panelPie.PerformLayout()
        CType(Me.txtUUID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCadenaOriginalTFD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelDetalle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelDetalle.ResumeLayout(False)
        Me.PanelDetalle.PerformLayout()
        CType(Me.dgProductoPresentacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgProductos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgDetalle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNombreProducto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelEncabezado, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEncabezado.ResumeLayout(False)
        Me.PanelEncabezado.PerformLayout()
        CType(Me.dgClientes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNombreCliente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtidPAC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.txtFechaSat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadPanelBar3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadPanelBar3.ResumeLayout(False)
        Me.RadPanelBar3.PerformLayout()
        CType(Me.btnAcuse, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnAddendas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnComplementos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnOtrosDatos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnCobros, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtidEmpresa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRutaXML, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtidCliente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFacturado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLlavePrivada, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRutaCertificado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTipoRelacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRFCPAC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Private components As System.ComponentModel.IContainer
    Friend WithEvents btnAgregar As Telerik.WinControls.UI.RadButton
    Friend WithEvents lblCantidadLetras As System.Windows.Forms.Label
    Friend WithEvents btnBuscarProducto As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnBuscarCliente As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnCalculadora As Telerik.WinControls.UI.RadButton
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cbSerie As System.Windows.Forms.ComboBox
    Friend WithEvents btnCFDiRelacionados As Telerik.WinControls.UI.RadButton
    Friend WithEvents txtImporteDescuento As System.Windows.Forms.TextBox
    Friend WithEvents txtCadenaOriginal As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtTotalIVA As System.Windows.Forms.TextBox
    Friend WithEvents txtSubTotalConDesc As System.Windows.Forms.TextBox
    Friend WithEvents txtTotalDescuento As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents RadPanelBarGroupElement3 As Telerik.WinControls.UI.RadPanelBarGroupElement
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents panelPie As Telerik.WinControls.UI.RadPanel
    Friend WithEvents lblNotasVenta As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents lblCantidadProductos As System.Windows.Forms.Label
    Friend WithEvents txtTotalIMCD As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents txtTotalISR As System.Windows.Forms.TextBox
    Friend WithEvents txtTotalRetIVA As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents txtTotalIEPS As System.Windows.Forms.TextBox
    Friend WithEvents txtSubTotalSinDesc As System.Windows.Forms.TextBox
    Friend WithEvents PanelDetalle As Telerik.WinControls.UI.RadPanel
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents lblRetIVA As System.Windows.Forms.Label
    Friend WithEvents lblDescuento As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents clModelo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clProducto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clDescuento As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clSubTotalSinDesc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clSubTotalConDesc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clTotal As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clUnidadMedida As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clRetencionIVA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clISR As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clIMCD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clISSH As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clNombreAlumno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clCURP As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clnivelEducativo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clautRVOE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clComplementoAduana As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clComplementoFechaPedimento As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clComplementoPedimento As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clIEPSUnitario As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clExistenciaFinal As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clDescripcionImpuestoLocalTrasladado As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clClaveProdServ As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clesPaquete As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clFactorExistencia As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clidMotivoDescuento As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clPlacasHolograma As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clFolioHolograma As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents lblIMCD As System.Windows.Forms.Label
    Friend WithEvents lblISR As System.Windows.Forms.Label
    Friend WithEvents lnkPrecio As System.Windows.Forms.LinkLabel
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents lblNombreProducto As Telerik.WinControls.UI.RadLabel
    Friend WithEvents lblPreciosConImpuestos As System.Windows.Forms.Label
    Friend WithEvents PanelEncabezado As Telerik.WinControls.UI.RadPanel
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtTipoCambio As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblSeleccione As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents LimpiarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EliminarSeleccionadoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents txtFechaSat As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadPanelBar3 As Telerik.WinControls.UI.RadPanelBar
    Friend WithEvents btnAcuse As Telerik.WinControls.UI.RadButton
    Friend WithEvents txtidEmpresa As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtidCliente As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtFacturado As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtLlavePrivada As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtRutaCertificado As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtRFCPAC As Telerik.WinControls.UI.RadTextBox
End Class
