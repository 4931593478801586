<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFacturaNotaria33
    Inherits Telerik.WinControls.UI.ShapedForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFacturaNotaria33))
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
        Me.cbTipoDocumento = New System.Windows.Forms.ComboBox()
        Me.btnAgregar = New Telerik.WinControls.UI.RadButton()
        Me.txtPorcentajeDescuento = New System.Windows.Forms.TextBox()
        Me.lblCantidadLetras = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.btnBuscarProducto = New Telerik.WinControls.UI.RadButton()
        Me.btnBuscarCliente = New Telerik.WinControls.UI.RadButton()
        Me.txtCodigoCliente = New System.Windows.Forms.TextBox()
        Me.btnCalculadora = New Telerik.WinControls.UI.RadButton()
        Me.btnCFDiRelacionados = New Telerik.WinControls.UI.RadButton()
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
        Me.txtidFacturaNotaria = New Telerik.WinControls.UI.RadTextBox()
        Me.btnEliminar = New Telerik.WinControls.UI.RadButton()
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton()
        Me.btnImprimir = New Telerik.WinControls.UI.RadButton()
        Me.lblEstatus = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtSerie = New System.Windows.Forms.TextBox()
        Me.RadPanelBarGroupElement3 = New Telerik.WinControls.UI.RadPanelBarGroupElement()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtDatosEnvio = New System.Windows.Forms.TextBox()
        Me.btnLimpiar = New Telerik.WinControls.UI.RadButton()
        Me.panelPie = New Telerik.WinControls.UI.RadPanel()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.lblCantidadProductos = New System.Windows.Forms.Label()
        Me.txtUUID = New Telerik.WinControls.UI.RadTextBox()
        Me.txtTotalIMCD = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.txtTotalISR = New System.Windows.Forms.TextBox()
        Me.txtTotalRetIVA = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.txtSubTotalSinDesc = New System.Windows.Forms.TextBox()
        Me.txtCadenaOriginalTFD = New Telerik.WinControls.UI.RadTextBox()
        Me.PanelDetalle = New Telerik.WinControls.UI.RadPanel()
        Me.dgProductos = New System.Windows.Forms.DataGridView()
        Me.txtIVA = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtISR = New System.Windows.Forms.TextBox()
        Me.lblISR = New System.Windows.Forms.Label()
        Me.txtRetIVA = New System.Windows.Forms.TextBox()
        Me.lblRetIVA = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtPrecio = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtCantidad = New System.Windows.Forms.TextBox()
        Me.lblNombreProducto = New Telerik.WinControls.UI.RadLabel()
        Me.txtIdentificador = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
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
        Me.clSubTotalSinDesc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clSubTotalConDesc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clIVA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clTotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clUnidadMedida = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clRetencionIVA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clISR = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clIMCD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clObservaciones = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clClaveProdServ = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clPorcientoIVA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clPorcientoRetIVA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clPorcientoISR = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clExento = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Eliminar = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.clComplemento = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.txtIMCD = New System.Windows.Forms.TextBox()
        Me.lblIMCD = New System.Windows.Forms.Label()
        Me.PanelEncabezado = New Telerik.WinControls.UI.RadPanel()
        Me.dgClientes = New System.Windows.Forms.DataGridView()
        Me.lblNombreCliente = New Telerik.WinControls.UI.RadLabel()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtTipoCambio = New System.Windows.Forms.TextBox()
        Me.cbMoneda = New System.Windows.Forms.ComboBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txtFolio = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtFecha = New System.Windows.Forms.MaskedTextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lblSeleccione = New System.Windows.Forms.Label()
        Me.cbSerie = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtEscritura = New Telerik.WinControls.UI.RadTextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.cbMetodoPago = New System.Windows.Forms.ComboBox()
        Me.cbFormaPago = New System.Windows.Forms.ComboBox()
        Me.cbCondicionesPago = New System.Windows.Forms.ComboBox()
        Me.cbUsoCfdi = New System.Windows.Forms.ComboBox()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.LimpiarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EliminarSeleccionadoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.txtFechaSat = New Telerik.WinControls.UI.RadTextBox()
        Me.btnGuardar = New Telerik.WinControls.UI.RadButton()
        Me.RadPanelBar3 = New Telerik.WinControls.UI.RadPanelBar()
        Me.btnComplementos = New Telerik.WinControls.UI.RadButton()
        Me.btnProvision = New Telerik.WinControls.UI.RadButton()
        Me.btnCobros = New Telerik.WinControls.UI.RadButton()
        Me.btnTimbrar = New Telerik.WinControls.UI.RadButton()
        Me.btnMail = New Telerik.WinControls.UI.RadButton()
        Me.btnBuscar = New Telerik.WinControls.UI.RadButton()
        Me.txtidEmpresa = New Telerik.WinControls.UI.RadTextBox()
        Me.txtRutaXML = New Telerik.WinControls.UI.RadTextBox()
        Me.txtidCliente = New Telerik.WinControls.UI.RadTextBox()
        Me.txtLlavePrivada = New Telerik.WinControls.UI.RadTextBox()
        Me.txtRutaCertificado = New Telerik.WinControls.UI.RadTextBox()
        Me.txtidPAC = New Telerik.WinControls.UI.RadTextBox()
        Me.txtTipoRelacion = New Telerik.WinControls.UI.RadTextBox()
        Me.txtRFCPAC = New Telerik.WinControls.UI.RadTextBox()
        CType(Me.btnAgregar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnBuscarProducto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnBuscarCliente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnCalculadora, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnCFDiRelacionados, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSelloDigital, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCadenaOriginal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtidFacturaNotaria, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnEliminar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnImprimir, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnLimpiar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.panelPie, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelPie.SuspendLayout()
        CType(Me.txtUUID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCadenaOriginalTFD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelDetalle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelDetalle.SuspendLayout()
        CType(Me.dgProductos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNombreProducto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgDetalle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelEncabezado, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEncabezado.SuspendLayout()
        CType(Me.dgClientes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNombreCliente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEscritura, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.txtFechaSat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadPanelBar3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadPanelBar3.SuspendLayout()
        CType(Me.btnComplementos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnProvision, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnCobros, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnTimbrar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnMail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnBuscar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtidEmpresa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRutaXML, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtidCliente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLlavePrivada, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRutaCertificado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtidPAC, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.cbTipoDocumento.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbTipoDocumento.FormattingEnabled = True
        Me.cbTipoDocumento.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbTipoDocumento.IntegralHeight = False
        Me.cbTipoDocumento.Location = New System.Drawing.Point(74, 18)
        Me.cbTipoDocumento.Name = "cbTipoDocumento"
        Me.cbTipoDocumento.Size = New System.Drawing.Size(99, 22)
        Me.cbTipoDocumento.TabIndex = 2
        Me.cbTipoDocumento.Tag = "TipoDocumento"
        '
        'btnAgregar
        '
        Me.btnAgregar.BackColor = System.Drawing.Color.Transparent
        Me.btnAgregar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAgregar.Image = My.Resources.Resources.Compras
        Me.btnAgregar.Location = New System.Drawing.Point(739, 29)
        Me.btnAgregar.Name = "btnAgregar"
        Me.btnAgregar.Size = New System.Drawing.Size(79, 35)
        Me.btnAgregar.TabIndex = 19
        Me.btnAgregar.TabStop = False
        Me.btnAgregar.Text = "Agregar"
        Me.btnAgregar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.btnAgregar, "Agregar venta")
        '
        'txtPorcentajeDescuento
        '
        Me.txtPorcentajeDescuento.Location = New System.Drawing.Point(360, 38)
        Me.txtPorcentajeDescuento.MaxLength = 20
        Me.txtPorcentajeDescuento.Name = "txtPorcentajeDescuento"
        Me.txtPorcentajeDescuento.Size = New System.Drawing.Size(36, 20)
        Me.txtPorcentajeDescuento.TabIndex = 10
        Me.txtPorcentajeDescuento.Tag = "PorcentajeDescuento"
        Me.txtPorcentajeDescuento.Text = "0"
        Me.txtPorcentajeDescuento.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblCantidadLetras
        '
        Me.lblCantidadLetras.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblCantidadLetras.AutoSize = True
        Me.lblCantidadLetras.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCantidadLetras.Location = New System.Drawing.Point(20, 43)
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
        Me.ToolTip1.InitialDelay = 500
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ReshowDelay = 100
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTip1.UseAnimation = False
        Me.ToolTip1.UseFading = False
        '
        'btnBuscarProducto
        '
        Me.btnBuscarProducto.BackColor = System.Drawing.Color.Transparent
        Me.btnBuscarProducto.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBuscarProducto.Image = My.Resources.Resources.Add
        Me.btnBuscarProducto.ImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnBuscarProducto.Location = New System.Drawing.Point(163, 3)
        Me.btnBuscarProducto.Name = "btnBuscarProducto"
        Me.btnBuscarProducto.Size = New System.Drawing.Size(31, 32)
        Me.btnBuscarProducto.TabIndex = 3
        Me.btnBuscarProducto.TabStop = False
        Me.btnBuscarProducto.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.btnBuscarProducto, "Agregar producto o servicio")
        '
        'btnBuscarCliente
        '
        Me.btnBuscarCliente.BackColor = System.Drawing.Color.Transparent
        Me.btnBuscarCliente.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBuscarCliente.Image = My.Resources.Resources.Add
        Me.btnBuscarCliente.ImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnBuscarCliente.Location = New System.Drawing.Point(229, 65)
        Me.btnBuscarCliente.Name = "btnBuscarCliente"
        Me.btnBuscarCliente.Size = New System.Drawing.Size(31, 32)
        Me.btnBuscarCliente.TabIndex = 28
        Me.btnBuscarCliente.TabStop = False
        Me.btnBuscarCliente.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.btnBuscarCliente, "Agregar cliente")
        '
        'txtCodigoCliente
        '
        Me.txtCodigoCliente.AcceptsReturn = True
        Me.txtCodigoCliente.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCodigoCliente.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodigoCliente.Location = New System.Drawing.Point(101, 70)
        Me.txtCodigoCliente.MaxLength = 13
        Me.txtCodigoCliente.Name = "txtCodigoCliente"
        Me.txtCodigoCliente.Size = New System.Drawing.Size(122, 20)
        Me.txtCodigoCliente.TabIndex = 27
        Me.txtCodigoCliente.Tag = "CodigoCliente"
        Me.txtCodigoCliente.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtCodigoCliente, "Teclee  RFC del cliente")
        '
        'btnCalculadora
        '
        Me.btnCalculadora.BackColor = System.Drawing.Color.Transparent
        Me.btnCalculadora.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCalculadora.Image = CType(resources.GetObject("btnCalculadora.Image"), System.Drawing.Image)
        Me.btnCalculadora.ImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnCalculadora.Location = New System.Drawing.Point(260, 31)
        Me.btnCalculadora.Name = "btnCalculadora"
        Me.btnCalculadora.Size = New System.Drawing.Size(34, 32)
        Me.btnCalculadora.TabIndex = 4
        Me.btnCalculadora.TabStop = False
        Me.btnCalculadora.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.btnCalculadora, "Abrir la calculadora")
        '
        'btnCFDiRelacionados
        '
        Me.btnCFDiRelacionados.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCFDiRelacionados.BackColor = System.Drawing.Color.Transparent
        Me.btnCFDiRelacionados.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCFDiRelacionados.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCFDiRelacionados.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnCFDiRelacionados.Image = My.Resources.Resources._New
        Me.btnCFDiRelacionados.Location = New System.Drawing.Point(735, 6)
        Me.btnCFDiRelacionados.Name = "btnCFDiRelacionados"
        Me.btnCFDiRelacionados.RootElement.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnCFDiRelacionados.Size = New System.Drawing.Size(83, 35)
        Me.btnCFDiRelacionados.TabIndex = 56
        Me.btnCFDiRelacionados.Text = "CFdi Rel."
        Me.btnCFDiRelacionados.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.btnCFDiRelacionados, "Capturar documentos relacionados")
        '
        'txtSelloDigital
        '
        Me.txtSelloDigital.Location = New System.Drawing.Point(356, 5)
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
        Me.txtTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotal.Location = New System.Drawing.Point(949, 41)
        Me.txtTotal.MaxLength = 20
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.ReadOnly = True
        Me.txtTotal.Size = New System.Drawing.Size(82, 13)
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
        Me.txtTotalIVA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalIVA.Location = New System.Drawing.Point(949, 24)
        Me.txtTotalIVA.MaxLength = 20
        Me.txtTotalIVA.Name = "txtTotalIVA"
        Me.txtTotalIVA.ReadOnly = True
        Me.txtTotalIVA.Size = New System.Drawing.Size(82, 13)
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
        Me.txtSubTotalConDesc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSubTotalConDesc.Location = New System.Drawing.Point(949, 7)
        Me.txtSubTotalConDesc.MaxLength = 20
        Me.txtSubTotalConDesc.Name = "txtSubTotalConDesc"
        Me.txtSubTotalConDesc.ReadOnly = True
        Me.txtSubTotalConDesc.Size = New System.Drawing.Size(82, 13)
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
        Me.txtTotalDescuento.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalDescuento.Location = New System.Drawing.Point(759, 24)
        Me.txtTotalDescuento.MaxLength = 20
        Me.txtTotalDescuento.Name = "txtTotalDescuento"
        Me.txtTotalDescuento.ReadOnly = True
        Me.txtTotalDescuento.Size = New System.Drawing.Size(82, 13)
        Me.txtTotalDescuento.TabIndex = 65
        Me.txtTotalDescuento.TabStop = False
        Me.txtTotalDescuento.Tag = ""
        Me.txtTotalDescuento.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label17
        '
        Me.Label17.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(888, 41)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(39, 13)
        Me.Label17.TabIndex = 58
        Me.Label17.Text = "Total:"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label16
        '
        Me.Label16.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(897, 24)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(30, 13)
        Me.Label16.TabIndex = 57
        Me.Label16.Text = "IVA:"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label15
        '
        Me.Label15.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(694, 7)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(63, 13)
        Me.Label15.TabIndex = 56
        Me.Label15.Text = "Sub Total:"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label14
        '
        Me.Label14.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(687, 24)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(70, 13)
        Me.Label14.TabIndex = 55
        Me.Label14.Text = "Descuento:"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Me.Label13.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(864, 7)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(66, 13)
        Me.Label13.TabIndex = 54
        Me.Label13.Text = "Sub Total:"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtidFacturaNotaria
        '
        Me.txtidFacturaNotaria.Location = New System.Drawing.Point(23, 1)
        Me.txtidFacturaNotaria.Name = "txtidFacturaNotaria"
        Me.txtidFacturaNotaria.ReadOnly = True
        Me.txtidFacturaNotaria.Size = New System.Drawing.Size(55, 20)
        Me.txtidFacturaNotaria.TabIndex = 39
        Me.txtidFacturaNotaria.TabStop = False
        Me.txtidFacturaNotaria.Tag = "idFactura"
        Me.txtidFacturaNotaria.Visible = False
        '
        'btnEliminar
        '
        Me.btnEliminar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEliminar.BackColor = System.Drawing.Color.Transparent
        Me.btnEliminar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnEliminar.Image = My.Resources.Resources.Actions_trash_empty_icon
        Me.btnEliminar.Location = New System.Drawing.Point(903, 42)
        Me.btnEliminar.Name = "btnEliminar"
        Me.btnEliminar.Size = New System.Drawing.Size(80, 35)
        Me.btnEliminar.TabIndex = 6
        Me.btnEliminar.Text = "Cance&lar"
        Me.btnEliminar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnCerrar
        '
        Me.btnCerrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCerrar.BackColor = System.Drawing.Color.Transparent
        Me.btnCerrar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCerrar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCerrar.Image = My.Resources.Resources.Close1
        Me.btnCerrar.Location = New System.Drawing.Point(986, 42)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.Size = New System.Drawing.Size(80, 35)
        Me.btnCerrar.TabIndex = 5
        Me.btnCerrar.Text = "&Cerrar"
        Me.btnCerrar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnImprimir
        '
        Me.btnImprimir.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnImprimir.BackColor = System.Drawing.Color.Transparent
        Me.btnImprimir.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnImprimir.Image = My.Resources.Resources.pdf_file
        Me.btnImprimir.Location = New System.Drawing.Point(737, 42)
        Me.btnImprimir.Name = "btnImprimir"
        Me.btnImprimir.Size = New System.Drawing.Size(80, 35)
        Me.btnImprimir.TabIndex = 4
        Me.btnImprimir.Text = "Generar"
        Me.btnImprimir.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblEstatus
        '
        Me.lblEstatus.AutoSize = True
        Me.lblEstatus.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEstatus.Location = New System.Drawing.Point(73, 26)
        Me.lblEstatus.Name = "lblEstatus"
        Me.lblEstatus.Size = New System.Drawing.Size(43, 13)
        Me.lblEstatus.TabIndex = 0
        Me.lblEstatus.Text = "Activa"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(308, 47)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(39, 13)
        Me.Label18.TabIndex = 16
        Me.Label18.Text = "Serie:"
        '
        'txtSerie
        '
        Me.txtSerie.BackColor = System.Drawing.Color.AliceBlue
        Me.txtSerie.Location = New System.Drawing.Point(352, 44)
        Me.txtSerie.MaxLength = 20
        Me.txtSerie.Name = "txtSerie"
        Me.txtSerie.ReadOnly = True
        Me.txtSerie.Size = New System.Drawing.Size(52, 20)
        Me.txtSerie.TabIndex = 17
        Me.txtSerie.TabStop = False
        Me.txtSerie.Tag = "Folio"
        Me.txtSerie.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RadPanelBarGroupElement3
        '
        Me.RadPanelBarGroupElement3.Caption = "Facturación  para Notarías"
        Me.RadPanelBarGroupElement3.ContentPanel.BackColor = System.Drawing.SystemColors.Control
        Me.RadPanelBarGroupElement3.ContentPanel.CausesValidation = True
        Me.RadPanelBarGroupElement3.Expanded = True
        Me.RadPanelBarGroupElement3.GroupCollapseExplorerBarImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupCollapseExplorerBarImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.GroupCollapseVSImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupCollapseVSImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.GroupExpandExplorerBarImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupExpandExplorerBarImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.GroupExpandVSImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupExpandVSImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.Name = "RadPanelBarGroupElement3"
        Me.RadPanelBarGroupElement3.Text = "Facturación"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(26, 94)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(93, 13)
        Me.Label3.TabIndex = 31
        Me.Label3.Text = "Observaciones:"
        '
        'txtDatosEnvio
        '
        Me.txtDatosEnvio.AcceptsReturn = True
        Me.txtDatosEnvio.Location = New System.Drawing.Point(29, 110)
        Me.txtDatosEnvio.MaxLength = 500
        Me.txtDatosEnvio.Multiline = True
        Me.txtDatosEnvio.Name = "txtDatosEnvio"
        Me.txtDatosEnvio.Size = New System.Drawing.Size(590, 29)
        Me.txtDatosEnvio.TabIndex = 32
        Me.txtDatosEnvio.Tag = "DatosEnvio"
        '
        'btnLimpiar
        '
        Me.btnLimpiar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnLimpiar.BackColor = System.Drawing.Color.Transparent
        Me.btnLimpiar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnLimpiar.Image = My.Resources.Resources._New
        Me.btnLimpiar.Location = New System.Drawing.Point(488, 42)
        Me.btnLimpiar.Name = "btnLimpiar"
        Me.btnLimpiar.Size = New System.Drawing.Size(80, 35)
        Me.btnLimpiar.TabIndex = 1
        Me.btnLimpiar.Text = "&Nueva"
        Me.btnLimpiar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'panelPie
        '
        Me.panelPie.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.panelPie.Controls.Add(Me.Label40)
        Me.panelPie.Controls.Add(Me.Label39)
        Me.panelPie.Controls.Add(Me.lblCantidadProductos)
        Me.panelPie.Controls.Add(Me.txtUUID)
        Me.panelPie.Controls.Add(Me.txtTotalIMCD)
        Me.panelPie.Controls.Add(Me.lblEstatus)
        Me.panelPie.Controls.Add(Me.Label36)
        Me.panelPie.Controls.Add(Me.Label25)
        Me.panelPie.Controls.Add(Me.txtTotalISR)
        Me.panelPie.Controls.Add(Me.txtTotalRetIVA)
        Me.panelPie.Controls.Add(Me.Label26)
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
        Me.panelPie.Location = New System.Drawing.Point(25, 450)
        Me.panelPie.Name = "panelPie"
        Me.panelPie.Size = New System.Drawing.Size(1042, 62)
        Me.panelPie.TabIndex = 2
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(20, 26)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(48, 12)
        Me.Label40.TabIndex = 90
        Me.Label40.Text = "Estatus:"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(4, 7)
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
        Me.lblCantidadProductos.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCantidadProductos.Location = New System.Drawing.Point(329, 2)
        Me.lblCantidadProductos.Name = "lblCantidadProductos"
        Me.lblCantidadProductos.Size = New System.Drawing.Size(124, 12)
        Me.lblCantidadProductos.TabIndex = 88
        Me.lblCantidadProductos.Text = "Cantidad de conceptos:"
        Me.lblCantidadProductos.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtUUID
        '
        Me.txtUUID.ForeColor = System.Drawing.Color.Red
        Me.txtUUID.Location = New System.Drawing.Point(73, 3)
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
        Me.txtTotalIMCD.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalIMCD.Location = New System.Drawing.Point(580, 2)
        Me.txtTotalIMCD.MaxLength = 20
        Me.txtTotalIMCD.Name = "txtTotalIMCD"
        Me.txtTotalIMCD.ReadOnly = True
        Me.txtTotalIMCD.Size = New System.Drawing.Size(82, 11)
        Me.txtTotalIMCD.TabIndex = 83
        Me.txtTotalIMCD.TabStop = False
        Me.txtTotalIMCD.Tag = ""
        Me.txtTotalIMCD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label36
        '
        Me.Label36.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(540, 2)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(39, 12)
        Me.Label36.TabIndex = 82
        Me.Label36.Text = "IMCD:"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label25
        '
        Me.Label25.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label25.Location = New System.Drawing.Point(548, 32)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(32, 13)
        Me.Label25.TabIndex = 81
        Me.Label25.Text = "ISR:"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtTotalISR
        '
        Me.txtTotalISR.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTotalISR.BackColor = System.Drawing.Color.AliceBlue
        Me.txtTotalISR.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTotalISR.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTotalISR.Enabled = False
        Me.txtTotalISR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtTotalISR.Location = New System.Drawing.Point(580, 32)
        Me.txtTotalISR.MaxLength = 20
        Me.txtTotalISR.Name = "txtTotalISR"
        Me.txtTotalISR.ReadOnly = True
        Me.txtTotalISR.Size = New System.Drawing.Size(82, 13)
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
        Me.txtTotalRetIVA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtTotalRetIVA.Location = New System.Drawing.Point(580, 17)
        Me.txtTotalRetIVA.MaxLength = 20
        Me.txtTotalRetIVA.Name = "txtTotalRetIVA"
        Me.txtTotalRetIVA.ReadOnly = True
        Me.txtTotalRetIVA.Size = New System.Drawing.Size(82, 13)
        Me.txtTotalRetIVA.TabIndex = 79
        Me.txtTotalRetIVA.TabStop = False
        Me.txtTotalRetIVA.Tag = ""
        Me.txtTotalRetIVA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label26
        '
        Me.Label26.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label26.Location = New System.Drawing.Point(527, 17)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(55, 13)
        Me.Label26.TabIndex = 78
        Me.Label26.Text = "Ret IVA:"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtSubTotalSinDesc
        '
        Me.txtSubTotalSinDesc.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSubTotalSinDesc.BackColor = System.Drawing.Color.AliceBlue
        Me.txtSubTotalSinDesc.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSubTotalSinDesc.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtSubTotalSinDesc.Enabled = False
        Me.txtSubTotalSinDesc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSubTotalSinDesc.Location = New System.Drawing.Point(759, 7)
        Me.txtSubTotalSinDesc.MaxLength = 20
        Me.txtSubTotalSinDesc.Name = "txtSubTotalSinDesc"
        Me.txtSubTotalSinDesc.ReadOnly = True
        Me.txtSubTotalSinDesc.Size = New System.Drawing.Size(82, 13)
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
        Me.PanelDetalle.Controls.Add(Me.dgProductos)
        Me.PanelDetalle.Controls.Add(Me.txtIVA)
        Me.PanelDetalle.Controls.Add(Me.Label12)
        Me.PanelDetalle.Controls.Add(Me.txtISR)
        Me.PanelDetalle.Controls.Add(Me.lblISR)
        Me.PanelDetalle.Controls.Add(Me.txtRetIVA)
        Me.PanelDetalle.Controls.Add(Me.lblRetIVA)
        Me.PanelDetalle.Controls.Add(Me.txtPorcentajeDescuento)
        Me.PanelDetalle.Controls.Add(Me.Label8)
        Me.PanelDetalle.Controls.Add(Me.Label11)
        Me.PanelDetalle.Controls.Add(Me.txtPrecio)
        Me.PanelDetalle.Controls.Add(Me.Label9)
        Me.PanelDetalle.Controls.Add(Me.txtCantidad)
        Me.PanelDetalle.Controls.Add(Me.lblNombreProducto)
        Me.PanelDetalle.Controls.Add(Me.btnBuscarProducto)
        Me.PanelDetalle.Controls.Add(Me.txtIdentificador)
        Me.PanelDetalle.Controls.Add(Me.Label7)
        Me.PanelDetalle.Controls.Add(Me.dgDetalle)
        Me.PanelDetalle.Controls.Add(Me.txtIMCD)
        Me.PanelDetalle.Controls.Add(Me.lblIMCD)
        Me.PanelDetalle.Controls.Add(Me.btnAgregar)
        Me.PanelDetalle.Controls.Add(Me.btnCalculadora)
        Me.PanelDetalle.Location = New System.Drawing.Point(25, 176)
        Me.PanelDetalle.Name = "PanelDetalle"
        Me.PanelDetalle.Size = New System.Drawing.Size(1042, 270)
        Me.PanelDetalle.TabIndex = 1
        '
        'dgProductos
        '
        Me.dgProductos.AllowUserToAddRows = False
        Me.dgProductos.AllowUserToDeleteRows = False
        Me.dgProductos.AllowUserToOrderColumns = True
        Me.dgProductos.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.MenuHighlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.White
        Me.dgProductos.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgProductos.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgProductos.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgProductos.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.dgProductos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgProductos.DefaultCellStyle = DataGridViewCellStyle3
        Me.dgProductos.Location = New System.Drawing.Point(195, 3)
        Me.dgProductos.MultiSelect = False
        Me.dgProductos.Name = "dgProductos"
        Me.dgProductos.ReadOnly = True
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgProductos.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.dgProductos.RowHeadersVisible = False
        Me.dgProductos.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgProductos.Size = New System.Drawing.Size(844, 265)
        Me.dgProductos.TabIndex = 2
        Me.dgProductos.Visible = False
        '
        'txtIVA
        '
        Me.txtIVA.Location = New System.Drawing.Point(444, 38)
        Me.txtIVA.MaxLength = 20
        Me.txtIVA.Name = "txtIVA"
        Me.txtIVA.Size = New System.Drawing.Size(36, 20)
        Me.txtIVA.TabIndex = 12
        Me.txtIVA.Tag = "IVA"
        Me.txtIVA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(405, 41)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(30, 13)
        Me.Label12.TabIndex = 11
        Me.Label12.Text = "IVA:"
        '
        'txtISR
        '
        Me.txtISR.Location = New System.Drawing.Point(616, 38)
        Me.txtISR.MaxLength = 20
        Me.txtISR.Name = "txtISR"
        Me.txtISR.Size = New System.Drawing.Size(36, 20)
        Me.txtISR.TabIndex = 16
        Me.txtISR.Tag = "ISR"
        Me.txtISR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblISR
        '
        Me.lblISR.AutoSize = True
        Me.lblISR.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblISR.Location = New System.Drawing.Point(583, 41)
        Me.lblISR.Name = "lblISR"
        Me.lblISR.Size = New System.Drawing.Size(30, 13)
        Me.lblISR.TabIndex = 15
        Me.lblISR.Text = "ISR:"
        '
        'txtRetIVA
        '
        Me.txtRetIVA.Location = New System.Drawing.Point(541, 38)
        Me.txtRetIVA.MaxLength = 20
        Me.txtRetIVA.Name = "txtRetIVA"
        Me.txtRetIVA.Size = New System.Drawing.Size(36, 20)
        Me.txtRetIVA.TabIndex = 14
        Me.txtRetIVA.Tag = "RetIVA"
        Me.txtRetIVA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblRetIVA
        '
        Me.lblRetIVA.AutoSize = True
        Me.lblRetIVA.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRetIVA.Location = New System.Drawing.Point(489, 41)
        Me.lblRetIVA.Name = "lblRetIVA"
        Me.lblRetIVA.Size = New System.Drawing.Size(53, 13)
        Me.lblRetIVA.TabIndex = 13
        Me.lblRetIVA.Text = "Ret IVA:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(301, 41)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(56, 13)
        Me.Label8.TabIndex = 9
        Me.Label8.Text = "% Desc.:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(121, 41)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(45, 13)
        Me.Label11.TabIndex = 7
        Me.Label11.Text = "Precio:"
        '
        'txtPrecio
        '
        Me.txtPrecio.Location = New System.Drawing.Point(170, 38)
        Me.txtPrecio.MaxLength = 20
        Me.txtPrecio.Name = "txtPrecio"
        Me.txtPrecio.Size = New System.Drawing.Size(86, 20)
        Me.txtPrecio.TabIndex = 8
        Me.txtPrecio.Tag = "Precio"
        Me.txtPrecio.Text = "0"
        Me.txtPrecio.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(13, 41)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(60, 13)
        Me.Label9.TabIndex = 5
        Me.Label9.Text = "Cantidad:"
        '
        'txtCantidad
        '
        Me.txtCantidad.Location = New System.Drawing.Point(76, 38)
        Me.txtCantidad.MaxLength = 20
        Me.txtCantidad.Name = "txtCantidad"
        Me.txtCantidad.Size = New System.Drawing.Size(43, 20)
        Me.txtCantidad.TabIndex = 6
        Me.txtCantidad.Tag = "Cantidad"
        Me.txtCantidad.Text = "0"
        Me.txtCantidad.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblNombreProducto
        '
        Me.lblNombreProducto.AutoScroll = True
        Me.lblNombreProducto.AutoSize = False
        Me.lblNombreProducto.Location = New System.Drawing.Point(200, 8)
        Me.lblNombreProducto.Name = "lblNombreProducto"
        Me.lblNombreProducto.RootElement.StretchHorizontally = True
        Me.lblNombreProducto.RootElement.StretchVertically = True
        Me.lblNombreProducto.Size = New System.Drawing.Size(675, 20)
        Me.lblNombreProducto.TabIndex = 4
        '
        'txtIdentificador
        '
        Me.txtIdentificador.AcceptsReturn = True
        Me.txtIdentificador.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtIdentificador.Location = New System.Drawing.Point(76, 8)
        Me.txtIdentificador.MaxLength = 15
        Me.txtIdentificador.Name = "txtIdentificador"
        Me.txtIdentificador.Size = New System.Drawing.Size(82, 20)
        Me.txtIdentificador.TabIndex = 1
        Me.txtIdentificador.Tag = "Identificador"
        Me.txtIdentificador.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(10, 11)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(61, 13)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "Producto:"
        '
        'dgDetalle
        '
        Me.dgDetalle.AllowDrop = True
        Me.dgDetalle.AllowUserToAddRows = False
        Me.dgDetalle.AllowUserToDeleteRows = False
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.MenuHighlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.White
        Me.dgDetalle.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle5
        Me.dgDetalle.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgDetalle.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgDetalle.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.dgDetalle.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgDetalle.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.clidProducto, Me.clIdentificador, Me.clModelo, Me.clProducto, Me.clCantidad, Me.clPrecioInicial, Me.clPrecioFinal, Me.clPorcentajeDescuento, Me.clDescuento, Me.clSubTotalSinDesc, Me.clSubTotalConDesc, Me.clIVA, Me.clTotal, Me.clUnidadMedida, Me.clRetencionIVA, Me.clISR, Me.clIMCD, Me.clObservaciones, Me.clClaveProdServ, Me.clPorcientoIVA, Me.clPorcientoRetIVA, Me.clPorcientoISR, Me.clExento, Me.Eliminar, Me.clComplemento})
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgDetalle.DefaultCellStyle = DataGridViewCellStyle7
        Me.dgDetalle.Location = New System.Drawing.Point(11, 64)
        Me.dgDetalle.Name = "dgDetalle"
        Me.dgDetalle.ReadOnly = True
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgDetalle.RowHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.dgDetalle.Size = New System.Drawing.Size(1022, 203)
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
        '
        'clModelo
        '
        Me.clModelo.HeaderText = "Modelo"
        Me.clModelo.Name = "clModelo"
        Me.clModelo.ReadOnly = True
        Me.clModelo.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'clProducto
        '
        Me.clProducto.HeaderText = "Producto"
        Me.clProducto.Name = "clProducto"
        Me.clProducto.ReadOnly = True
        Me.clProducto.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.clProducto.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.clProducto.Width = 200
        '
        'clCantidad
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "N4"
        DataGridViewCellStyle9.NullValue = Nothing
        Me.clCantidad.DefaultCellStyle = DataGridViewCellStyle9
        Me.clCantidad.HeaderText = "Cantidad"
        Me.clCantidad.Name = "clCantidad"
        Me.clCantidad.ReadOnly = True
        Me.clCantidad.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.clCantidad.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.clCantidad.Width = 60
        '
        'clPrecioInicial
        '
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "c2"
        DataGridViewCellStyle10.NullValue = Nothing
        Me.clPrecioInicial.DefaultCellStyle = DataGridViewCellStyle10
        Me.clPrecioInicial.HeaderText = "Precio"
        Me.clPrecioInicial.Name = "clPrecioInicial"
        Me.clPrecioInicial.ReadOnly = True
        Me.clPrecioInicial.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.clPrecioInicial.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.clPrecioInicial.Width = 60
        '
        'clPrecioFinal
        '
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Format = "c2"
        Me.clPrecioFinal.DefaultCellStyle = DataGridViewCellStyle11
        Me.clPrecioFinal.HeaderText = "PrecioFinal"
        Me.clPrecioFinal.Name = "clPrecioFinal"
        Me.clPrecioFinal.ReadOnly = True
        Me.clPrecioFinal.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.clPrecioFinal.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.clPrecioFinal.Visible = False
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
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.Format = "C2"
        DataGridViewCellStyle12.NullValue = Nothing
        Me.clDescuento.DefaultCellStyle = DataGridViewCellStyle12
        Me.clDescuento.HeaderText = "Descuento"
        Me.clDescuento.Name = "clDescuento"
        Me.clDescuento.ReadOnly = True
        Me.clDescuento.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.clDescuento.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.clDescuento.Visible = False
        Me.clDescuento.Width = 60
        '
        'clSubTotalSinDesc
        '
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle13.Format = "C2"
        DataGridViewCellStyle13.NullValue = Nothing
        Me.clSubTotalSinDesc.DefaultCellStyle = DataGridViewCellStyle13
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
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.Format = "C2"
        DataGridViewCellStyle14.NullValue = Nothing
        Me.clSubTotalConDesc.DefaultCellStyle = DataGridViewCellStyle14
        Me.clSubTotalConDesc.HeaderText = "SubTotal"
        Me.clSubTotalConDesc.Name = "clSubTotalConDesc"
        Me.clSubTotalConDesc.ReadOnly = True
        Me.clSubTotalConDesc.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.clSubTotalConDesc.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.clSubTotalConDesc.Width = 80
        '
        'clIVA
        '
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15.Format = "C2"
        DataGridViewCellStyle15.NullValue = Nothing
        Me.clIVA.DefaultCellStyle = DataGridViewCellStyle15
        Me.clIVA.HeaderText = "IVA"
        Me.clIVA.Name = "clIVA"
        Me.clIVA.ReadOnly = True
        Me.clIVA.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.clIVA.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.clIVA.Visible = False
        Me.clIVA.Width = 60
        '
        'clTotal
        '
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle16.Format = "C2"
        DataGridViewCellStyle16.NullValue = Nothing
        Me.clTotal.DefaultCellStyle = DataGridViewCellStyle16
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
        'clObservaciones
        '
        Me.clObservaciones.HeaderText = "Observaciones"
        Me.clObservaciones.Name = "clObservaciones"
        Me.clObservaciones.ReadOnly = True
        Me.clObservaciones.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'clClaveProdServ
        '
        Me.clClaveProdServ.HeaderText = "ClaveProdServ"
        Me.clClaveProdServ.Name = "clClaveProdServ"
        Me.clClaveProdServ.ReadOnly = True
        Me.clClaveProdServ.Visible = False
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
        'Eliminar
        '
        Me.Eliminar.HeaderText = "Eliminar"
        Me.Eliminar.Name = "Eliminar"
        Me.Eliminar.ReadOnly = True
        Me.Eliminar.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Eliminar.Text = "Eliminar"
        Me.Eliminar.UseColumnTextForButtonValue = True
        '
        'clComplemento
        '
        Me.clComplemento.HeaderText = "Complemento"
        Me.clComplemento.Name = "clComplemento"
        Me.clComplemento.ReadOnly = True
        Me.clComplemento.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.clComplemento.Text = "Complemento"
        Me.clComplemento.UseColumnTextForButtonValue = True
        '
        'txtIMCD
        '
        Me.txtIMCD.Location = New System.Drawing.Point(697, 38)
        Me.txtIMCD.MaxLength = 20
        Me.txtIMCD.Name = "txtIMCD"
        Me.txtIMCD.Size = New System.Drawing.Size(36, 20)
        Me.txtIMCD.TabIndex = 28
        Me.txtIMCD.Tag = "IMCD"
        Me.txtIMCD.Text = "0"
        Me.txtIMCD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblIMCD
        '
        Me.lblIMCD.AutoSize = True
        Me.lblIMCD.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIMCD.Location = New System.Drawing.Point(657, 41)
        Me.lblIMCD.Name = "lblIMCD"
        Me.lblIMCD.Size = New System.Drawing.Size(40, 13)
        Me.lblIMCD.TabIndex = 27
        Me.lblIMCD.Text = "IMCD:"
        '
        'PanelEncabezado
        '
        Me.PanelEncabezado.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelEncabezado.Controls.Add(Me.dgClientes)
        Me.PanelEncabezado.Controls.Add(Me.Label18)
        Me.PanelEncabezado.Controls.Add(Me.txtSerie)
        Me.PanelEncabezado.Controls.Add(Me.Label3)
        Me.PanelEncabezado.Controls.Add(Me.txtDatosEnvio)
        Me.PanelEncabezado.Controls.Add(Me.lblNombreCliente)
        Me.PanelEncabezado.Controls.Add(Me.btnBuscarCliente)
        Me.PanelEncabezado.Controls.Add(Me.txtCodigoCliente)
        Me.PanelEncabezado.Controls.Add(Me.Label32)
        Me.PanelEncabezado.Controls.Add(Me.Label2)
        Me.PanelEncabezado.Controls.Add(Me.txtTipoCambio)
        Me.PanelEncabezado.Controls.Add(Me.cbMoneda)
        Me.PanelEncabezado.Controls.Add(Me.Label31)
        Me.PanelEncabezado.Controls.Add(Me.Label20)
        Me.PanelEncabezado.Controls.Add(Me.txtFolio)
        Me.PanelEncabezado.Controls.Add(Me.Label5)
        Me.PanelEncabezado.Controls.Add(Me.txtFecha)
        Me.PanelEncabezado.Controls.Add(Me.Label4)
        Me.PanelEncabezado.Controls.Add(Me.cbTipoDocumento)
        Me.PanelEncabezado.Controls.Add(Me.lblSeleccione)
        Me.PanelEncabezado.Controls.Add(Me.cbSerie)
        Me.PanelEncabezado.Controls.Add(Me.Label6)
        Me.PanelEncabezado.Controls.Add(Me.txtEscritura)
        Me.PanelEncabezado.Controls.Add(Me.Label19)
        Me.PanelEncabezado.Controls.Add(Me.Label1)
        Me.PanelEncabezado.Controls.Add(Me.Label33)
        Me.PanelEncabezado.Controls.Add(Me.Label10)
        Me.PanelEncabezado.Controls.Add(Me.cbMetodoPago)
        Me.PanelEncabezado.Controls.Add(Me.cbFormaPago)
        Me.PanelEncabezado.Controls.Add(Me.cbCondicionesPago)
        Me.PanelEncabezado.Controls.Add(Me.cbUsoCfdi)
        Me.PanelEncabezado.Controls.Add(Me.btnCFDiRelacionados)
        Me.PanelEncabezado.Location = New System.Drawing.Point(25, 24)
        Me.PanelEncabezado.Name = "PanelEncabezado"
        Me.PanelEncabezado.Size = New System.Drawing.Size(1042, 148)
        Me.PanelEncabezado.TabIndex = 0
        '
        'dgClientes
        '
        Me.dgClientes.AllowUserToAddRows = False
        Me.dgClientes.AllowUserToDeleteRows = False
        Me.dgClientes.AllowUserToOrderColumns = True
        Me.dgClientes.AllowUserToResizeRows = False
        DataGridViewCellStyle17.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle17.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.SystemColors.MenuHighlight
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.Color.White
        Me.dgClientes.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle17
        Me.dgClientes.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgClientes.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle18.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgClientes.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle18
        Me.dgClientes.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle19.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle19.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle19.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle19.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle19.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgClientes.DefaultCellStyle = DataGridViewCellStyle19
        Me.dgClientes.Location = New System.Drawing.Point(269, 3)
        Me.dgClientes.MultiSelect = False
        Me.dgClientes.Name = "dgClientes"
        Me.dgClientes.ReadOnly = True
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle20.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle20.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle20.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle20.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle20.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgClientes.RowHeadersDefaultCellStyle = DataGridViewCellStyle20
        Me.dgClientes.RowHeadersVisible = False
        Me.dgClientes.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgClientes.Size = New System.Drawing.Size(770, 139)
        Me.dgClientes.TabIndex = 29
        Me.dgClientes.Visible = False
        '
        'lblNombreCliente
        '
        Me.lblNombreCliente.AutoScroll = True
        Me.lblNombreCliente.AutoSize = False
        Me.lblNombreCliente.Location = New System.Drawing.Point(271, 70)
        Me.lblNombreCliente.Name = "lblNombreCliente"
        Me.lblNombreCliente.RootElement.StretchHorizontally = True
        Me.lblNombreCliente.RootElement.StretchVertically = True
        Me.lblNombreCliente.Size = New System.Drawing.Size(595, 20)
        Me.lblNombreCliente.TabIndex = 30
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(872, 74)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(76, 13)
        Me.Label32.TabIndex = 22
        Me.Label32.Text = "Tipo Cambio"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(24, 73)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(73, 13)
        Me.Label2.TabIndex = 26
        Me.Label2.Text = "RFC Cliente:"
        '
        'txtTipoCambio
        '
        Me.txtTipoCambio.Location = New System.Drawing.Point(952, 71)
        Me.txtTipoCambio.MaxLength = 20
        Me.txtTipoCambio.Name = "txtTipoCambio"
        Me.txtTipoCambio.Size = New System.Drawing.Size(79, 20)
        Me.txtTipoCambio.TabIndex = 23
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
        Me.cbMoneda.Location = New System.Drawing.Point(591, 44)
        Me.cbMoneda.Name = "cbMoneda"
        Me.cbMoneda.Size = New System.Drawing.Size(71, 22)
        Me.cbMoneda.TabIndex = 21
        Me.cbMoneda.Tag = "Moneda"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(533, 49)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(55, 13)
        Me.Label31.TabIndex = 20
        Me.Label31.Text = "Moneda:"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(415, 47)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(36, 13)
        Me.Label20.TabIndex = 18
        Me.Label20.Text = "Folio:"
        '
        'txtFolio
        '
        Me.txtFolio.BackColor = System.Drawing.Color.AliceBlue
        Me.txtFolio.Location = New System.Drawing.Point(457, 44)
        Me.txtFolio.MaxLength = 20
        Me.txtFolio.Name = "txtFolio"
        Me.txtFolio.ReadOnly = True
        Me.txtFolio.Size = New System.Drawing.Size(61, 20)
        Me.txtFolio.TabIndex = 19
        Me.txtFolio.TabStop = False
        Me.txtFolio.Tag = "Folio"
        Me.txtFolio.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(33, 47)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(43, 13)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "Fecha:"
        '
        'txtFecha
        '
        Me.txtFecha.BackColor = System.Drawing.Color.AliceBlue
        Me.txtFecha.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFecha.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.txtFecha.Location = New System.Drawing.Point(82, 44)
        Me.txtFecha.Mask = "00/00/0000"
        Me.txtFecha.Name = "txtFecha"
        Me.txtFecha.ReadOnly = True
        Me.txtFecha.Size = New System.Drawing.Size(81, 20)
        Me.txtFecha.TabIndex = 13
        Me.txtFecha.TabStop = False
        Me.txtFecha.Tag = "Fecha"
        Me.txtFecha.ValidatingType = GetType(Date)
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(8, 20)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(62, 13)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Tipo dcto:"
        '
        'lblSeleccione
        '
        Me.lblSeleccione.AutoSize = True
        Me.lblSeleccione.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSeleccione.Location = New System.Drawing.Point(173, 47)
        Me.lblSeleccione.Name = "lblSeleccione"
        Me.lblSeleccione.Size = New System.Drawing.Size(70, 13)
        Me.lblSeleccione.TabIndex = 14
        Me.lblSeleccione.Text = "Seleccione:"
        Me.lblSeleccione.Visible = False
        '
        'cbSerie
        '
        Me.cbSerie.BackColor = System.Drawing.Color.AliceBlue
        Me.cbSerie.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbSerie.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbSerie.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbSerie.FormattingEnabled = True
        Me.cbSerie.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbSerie.Location = New System.Drawing.Point(245, 42)
        Me.cbSerie.Name = "cbSerie"
        Me.cbSerie.Size = New System.Drawing.Size(54, 22)
        Me.cbSerie.TabIndex = 15
        Me.cbSerie.Tag = "TipoDocumento"
        Me.cbSerie.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(625, 110)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(60, 13)
        Me.Label6.TabIndex = 43
        Me.Label6.Text = "Escritura:"
        '
        'txtEscritura
        '
        Me.txtEscritura.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtEscritura.Location = New System.Drawing.Point(687, 106)
        Me.txtEscritura.MaxLength = 60
        Me.txtEscritura.Name = "txtEscritura"
        Me.txtEscritura.Size = New System.Drawing.Size(154, 20)
        Me.txtEscritura.TabIndex = 44
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Calibri", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label19.Location = New System.Drawing.Point(399, 3)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(90, 14)
        Me.Label19.TabIndex = 50
        Me.Label19.Text = "Método de pago:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calibri", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label1.Location = New System.Drawing.Point(208, 2)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(84, 14)
        Me.Label1.TabIndex = 48
        Me.Label1.Text = "Forma de pago:"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Calibri", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label33.Location = New System.Drawing.Point(537, 3)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(110, 14)
        Me.Label33.TabIndex = 52
        Me.Label33.Text = "Condiciones de pago:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Calibri", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label10.Location = New System.Drawing.Point(264, 95)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(73, 14)
        Me.Label10.TabIndex = 54
        Me.Label10.Text = "Uso del CFDi:"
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
        Me.cbMetodoPago.Location = New System.Drawing.Point(360, 19)
        Me.cbMetodoPago.Name = "cbMetodoPago"
        Me.cbMetodoPago.Size = New System.Drawing.Size(171, 22)
        Me.cbMetodoPago.TabIndex = 51
        Me.cbMetodoPago.Tag = "MetodoPago"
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
        Me.cbFormaPago.Location = New System.Drawing.Point(178, 19)
        Me.cbFormaPago.Name = "cbFormaPago"
        Me.cbFormaPago.Size = New System.Drawing.Size(171, 22)
        Me.cbFormaPago.TabIndex = 49
        Me.cbFormaPago.Tag = "Seleccione Forma Pago"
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
        Me.cbCondicionesPago.Location = New System.Drawing.Point(537, 19)
        Me.cbCondicionesPago.Name = "cbCondicionesPago"
        Me.cbCondicionesPago.Size = New System.Drawing.Size(171, 22)
        Me.cbCondicionesPago.TabIndex = 53
        Me.cbCondicionesPago.Tag = "CondicionesPago"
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
        Me.cbUsoCfdi.Location = New System.Drawing.Point(343, 87)
        Me.cbUsoCfdi.Name = "cbUsoCfdi"
        Me.cbUsoCfdi.Size = New System.Drawing.Size(276, 22)
        Me.cbUsoCfdi.TabIndex = 55
        Me.cbUsoCfdi.Tag = "CondicionesPago"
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
        'btnGuardar
        '
        Me.btnGuardar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnGuardar.BackColor = System.Drawing.Color.Transparent
        Me.btnGuardar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnGuardar.Image = My.Resources.Resources.Save
        Me.btnGuardar.Location = New System.Drawing.Point(571, 42)
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.Size = New System.Drawing.Size(80, 35)
        Me.btnGuardar.TabIndex = 2
        Me.btnGuardar.Text = "&Guardar"
        Me.btnGuardar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'RadPanelBar3
        '
        Me.RadPanelBar3.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.RadPanelBar3.Caption = "Default Caption"
        Me.RadPanelBar3.CaptionTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadPanelBar3.Controls.Add(Me.btnComplementos)
        Me.RadPanelBar3.Controls.Add(Me.btnProvision)
        Me.RadPanelBar3.Controls.Add(Me.btnCerrar)
        Me.RadPanelBar3.Controls.Add(Me.btnCobros)
        Me.RadPanelBar3.Controls.Add(Me.btnEliminar)
        Me.RadPanelBar3.Controls.Add(Me.btnTimbrar)
        Me.RadPanelBar3.Controls.Add(Me.btnMail)
        Me.RadPanelBar3.Controls.Add(Me.btnLimpiar)
        Me.RadPanelBar3.Controls.Add(Me.btnImprimir)
        Me.RadPanelBar3.Controls.Add(Me.btnBuscar)
        Me.RadPanelBar3.Controls.Add(Me.btnGuardar)
        Me.RadPanelBar3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RadPanelBar3.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadPanelBarGroupElement3})
        Me.RadPanelBar3.Location = New System.Drawing.Point(0, 517)
        Me.RadPanelBar3.Name = "RadPanelBar3"
        Me.RadPanelBar3.Size = New System.Drawing.Size(1079, 89)
        Me.RadPanelBar3.TabIndex = 36
        Me.RadPanelBar3.Text = "RadPanelBar3"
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
        Me.btnComplementos.Location = New System.Drawing.Point(186, 42)
        Me.btnComplementos.Name = "btnComplementos"
        Me.btnComplementos.RootElement.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnComplementos.Size = New System.Drawing.Size(115, 35)
        Me.btnComplementos.TabIndex = 50
        Me.btnComplementos.Text = "Complementos"
        Me.btnComplementos.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnProvision
        '
        Me.btnProvision.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnProvision.BackColor = System.Drawing.Color.Transparent
        Me.btnProvision.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnProvision.Image = My.Resources.Resources.Egresos
        Me.btnProvision.Location = New System.Drawing.Point(100, 42)
        Me.btnProvision.Name = "btnProvision"
        Me.btnProvision.Size = New System.Drawing.Size(80, 35)
        Me.btnProvision.TabIndex = 48
        Me.btnProvision.Text = "&Provisión"
        Me.btnProvision.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnCobros
        '
        Me.btnCobros.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnCobros.BackColor = System.Drawing.Color.Transparent
        Me.btnCobros.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCobros.Enabled = False
        Me.btnCobros.Image = My.Resources.Resources.Dinero
        Me.btnCobros.Location = New System.Drawing.Point(13, 42)
        Me.btnCobros.Name = "btnCobros"
        Me.btnCobros.Size = New System.Drawing.Size(80, 35)
        Me.btnCobros.TabIndex = 46
        Me.btnCobros.Text = "C&obros"
        Me.btnCobros.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnTimbrar
        '
        Me.btnTimbrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTimbrar.BackColor = System.Drawing.Color.Transparent
        Me.btnTimbrar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnTimbrar.Enabled = False
        Me.btnTimbrar.Image = My.Resources.Resources.cfdi
        Me.btnTimbrar.Location = New System.Drawing.Point(654, 42)
        Me.btnTimbrar.Name = "btnTimbrar"
        Me.btnTimbrar.Size = New System.Drawing.Size(80, 35)
        Me.btnTimbrar.TabIndex = 8
        Me.btnTimbrar.Text = "&Timbrar"
        Me.btnTimbrar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnMail
        '
        Me.btnMail.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMail.BackColor = System.Drawing.Color.Transparent
        Me.btnMail.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnMail.Image = My.Resources.Resources.email_icon_32x32
        Me.btnMail.Location = New System.Drawing.Point(820, 42)
        Me.btnMail.Name = "btnMail"
        Me.btnMail.Size = New System.Drawing.Size(80, 35)
        Me.btnMail.TabIndex = 9
        Me.btnMail.Text = "En&viar"
        Me.btnMail.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnBuscar
        '
        Me.btnBuscar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBuscar.BackColor = System.Drawing.Color.Transparent
        Me.btnBuscar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBuscar.Image = My.Resources.Resources.Buscar2uscar
        Me.btnBuscar.Location = New System.Drawing.Point(405, 42)
        Me.btnBuscar.Name = "btnBuscar"
        Me.btnBuscar.Size = New System.Drawing.Size(80, 35)
        Me.btnBuscar.TabIndex = 0
        Me.btnBuscar.Text = "&Buscar"
        Me.btnBuscar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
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
        'txtidPAC
        '
        Me.txtidPAC.Location = New System.Drawing.Point(385, 6)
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
        'txtTipoRelacion
        '
        Me.txtTipoRelacion.Location = New System.Drawing.Point(555, 5)
        Me.txtTipoRelacion.Multiline = True
        Me.txtTipoRelacion.Name = "txtTipoRelacion"
        Me.txtTipoRelacion.ReadOnly = True
        Me.txtTipoRelacion.RootElement.StretchVertically = True
        Me.txtTipoRelacion.Size = New System.Drawing.Size(32, 12)
        Me.txtTipoRelacion.TabIndex = 90
        Me.txtTipoRelacion.TabStop = False
        Me.txtTipoRelacion.Tag = "TipoRelacion"
        Me.txtTipoRelacion.Text = "0"
        Me.txtTipoRelacion.Visible = False
        '
        'txtRFCPAC
        '
        Me.txtRFCPAC.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtRFCPAC.Location = New System.Drawing.Point(784, 3)
        Me.txtRFCPAC.Multiline = True
        Me.txtRFCPAC.Name = "txtRFCPAC"
        Me.txtRFCPAC.ReadOnly = True
        Me.txtRFCPAC.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtRFCPAC.RootElement.StretchVertically = True
        Me.txtRFCPAC.Size = New System.Drawing.Size(93, 21)
        Me.txtRFCPAC.TabIndex = 91
        Me.txtRFCPAC.TabStop = False
        Me.txtRFCPAC.Tag = "RFC_PAC"
        Me.txtRFCPAC.Visible = False
        '
        'frmFacturaNotaria33
        '
        Me.AllowResize = False
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.ClientSize = New System.Drawing.Size(1079, 606)
        Me.Controls.Add(Me.txtRFCPAC)
        Me.Controls.Add(Me.txtTipoRelacion)
        Me.Controls.Add(Me.txtidPAC)
        Me.Controls.Add(Me.txtRutaCertificado)
        Me.Controls.Add(Me.txtLlavePrivada)
        Me.Controls.Add(Me.txtCadenaOriginalTFD)
        Me.Controls.Add(Me.txtidCliente)
        Me.Controls.Add(Me.txtRutaXML)
        Me.Controls.Add(Me.txtidEmpresa)
        Me.Controls.Add(Me.txtidFacturaNotaria)
        Me.Controls.Add(Me.panelPie)
        Me.Controls.Add(Me.PanelDetalle)
        Me.Controls.Add(Me.PanelEncabezado)
        Me.Controls.Add(Me.txtFechaSat)
        Me.Controls.Add(Me.RadPanelBar3)
        Me.Controls.Add(Me.txtSelloDigital)
        Me.Controls.Add(Me.txtCadenaOriginal)
        Me.KeyPreview = True
        Me.Name = "frmFacturaNotaria33"
        Me.Text = ""
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.btnAgregar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnBuscarProducto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnBuscarCliente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnCalculadora, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnCFDiRelacionados, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSelloDigital, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCadenaOriginal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtidFacturaNotaria, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnEliminar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnImprimir, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnLimpiar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.panelPie, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelPie.ResumeLayout(False)
        Me.panelPie.PerformLayout()
        CType(Me.txtUUID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCadenaOriginalTFD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelDetalle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelDetalle.ResumeLayout(False)
        Me.PanelDetalle.PerformLayout()
        CType(Me.dgProductos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNombreProducto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgDetalle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelEncabezado, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEncabezado.ResumeLayout(False)
        Me.PanelEncabezado.PerformLayout()
        CType(Me.dgClientes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNombreCliente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEscritura, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.txtFechaSat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadPanelBar3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadPanelBar3.ResumeLayout(False)
        Me.RadPanelBar3.PerformLayout()
        CType(Me.btnComplementos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnProvision, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnCobros, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnTimbrar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnMail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnBuscar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtidEmpresa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRutaXML, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtidCliente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLlavePrivada, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRutaCertificado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtidPAC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTipoRelacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRFCPAC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Private components As System.ComponentModel.IContainer
    Friend WithEvents lblCantidadLetras As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents btnBuscarProducto As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnBuscarCliente As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnCalculadora As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnCFDiRelacionados As Telerik.WinControls.UI.RadButton
    Friend WithEvents txtTotalIVA As System.Windows.Forms.TextBox
    Friend WithEvents txtTotalDescuento As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents btnEliminar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtSerie As System.Windows.Forms.TextBox
    Friend WithEvents RadPanelBarGroupElement3 As Telerik.WinControls.UI.RadPanelBarGroupElement
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtDatosEnvio As System.Windows.Forms.TextBox
    Friend WithEvents btnLimpiar As Telerik.WinControls.UI.RadButton
    Friend WithEvents panelPie As Telerik.WinControls.UI.RadPanel
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents lblCantidadProductos As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents txtTotalISR As System.Windows.Forms.TextBox
    Friend WithEvents txtTotalRetIVA As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents txtSubTotalSinDesc As System.Windows.Forms.TextBox
    Friend WithEvents txtCadenaOriginalTFD As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents PanelDetalle As Telerik.WinControls.UI.RadPanel
    Friend WithEvents dgProductos As System.Windows.Forms.DataGridView
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents lblISR As System.Windows.Forms.Label
    Friend WithEvents lblRetIVA As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lblNombreProducto As Telerik.WinControls.UI.RadLabel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents clidProducto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clIdentificador As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clModelo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clProducto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clCantidad As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clPrecioInicial As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clPrecioFinal As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clPorcentajeDescuento As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clDescuento As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clSubTotalSinDesc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clSubTotalConDesc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clIVA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clTotal As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clUnidadMedida As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clRetencionIVA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clISR As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clIMCD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clObservaciones As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clClaveProdServ As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clPorcientoIVA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clPorcientoRetIVA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clPorcientoISR As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clExento As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lblIMCD As System.Windows.Forms.Label
    Friend WithEvents PanelEncabezado As Telerik.WinControls.UI.RadPanel
    Friend WithEvents dgClientes As System.Windows.Forms.DataGridView
    Friend WithEvents lblNombreCliente As Telerik.WinControls.UI.RadLabel
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtTipoCambio As System.Windows.Forms.TextBox
    Friend WithEvents cbMoneda As System.Windows.Forms.ComboBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txtFolio As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblSeleccione As System.Windows.Forms.Label
    Friend WithEvents cbSerie As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtEscritura As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents cbUsoCfdi As System.Windows.Forms.ComboBox
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents LimpiarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EliminarSeleccionadoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents txtFechaSat As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadPanelBar3 As Telerik.WinControls.UI.RadPanelBar
    Friend WithEvents btnBuscar As Telerik.WinControls.UI.RadButton
    Friend WithEvents txtidEmpresa As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtidCliente As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtLlavePrivada As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtRutaCertificado As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtRFCPAC As Telerik.WinControls.UI.RadTextBox
End Class
