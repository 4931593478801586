<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFacturaConstConDetalle33
    Inherits Telerik.WinControls.UI.ShapedForm

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFacturaConstConDetalle33))
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.cbTipoDocumento = New System.Windows.Forms.ComboBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.btnBuscarCliente = New Telerik.WinControls.UI.RadButton()
        Me.txtCodigoCliente = New System.Windows.Forms.TextBox()
        Me.btnBuscarConcepto = New Telerik.WinControls.UI.RadButton()
        Me.btnAgregarConcepto = New Telerik.WinControls.UI.RadButton()
        Me.btnUnidadMedida = New Telerik.WinControls.UI.RadButton()
        Me.btnCFDiRelacionados = New Telerik.WinControls.UI.RadButton()
        Me.txtIVA = New System.Windows.Forms.TextBox()
        Me.txtRetIVA = New System.Windows.Forms.TextBox()
        Me.txtidFactura = New Telerik.WinControls.UI.RadTextBox()
        Me.btnEliminar = New Telerik.WinControls.UI.RadButton()
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton()
        Me.lblEstatus = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtSerie = New System.Windows.Forms.TextBox()
        Me.RadPanelBarGroupElement3 = New Telerik.WinControls.UI.RadPanelBarGroupElement()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtDatosEnvio = New System.Windows.Forms.TextBox()
        Me.btnLimpiar = New Telerik.WinControls.UI.RadButton()
        Me.PanelEncabezado = New Telerik.WinControls.UI.RadPanel()
        Me.dgClientes = New System.Windows.Forms.DataGridView()
        Me.lblSaldo = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.lblSeleccione = New System.Windows.Forms.Label()
        Me.cbSerie = New System.Windows.Forms.ComboBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.cbMetodoPago = New System.Windows.Forms.ComboBox()
        Me.lblNombreCliente = New Telerik.WinControls.UI.RadLabel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.cbFormaPago = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtFecha = New System.Windows.Forms.MaskedTextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cbCondicionesPago = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.cbUsoCfdi = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtFolio = New System.Windows.Forms.TextBox()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.LimpiarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EliminarSeleccionadoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnGuardar = New Telerik.WinControls.UI.RadButton()
        Me.txtFechaSat = New Telerik.WinControls.UI.RadTextBox()
        Me.RadPanelBar3 = New Telerik.WinControls.UI.RadPanelBar()
        Me.btnComplementos = New Telerik.WinControls.UI.RadButton()
        Me.RadButton1 = New Telerik.WinControls.UI.RadButton()
        Me.btnCobros = New Telerik.WinControls.UI.RadButton()
        Me.btnImprimir = New Telerik.WinControls.UI.RadButton()
        Me.btnMail = New Telerik.WinControls.UI.RadButton()
        Me.btnTimbrar = New Telerik.WinControls.UI.RadButton()
        Me.btnBuscar = New Telerik.WinControls.UI.RadButton()
        Me.txtidEmpresa = New Telerik.WinControls.UI.RadTextBox()
        Me.txtRutaXML = New Telerik.WinControls.UI.RadTextBox()
        Me.txtUUID = New Telerik.WinControls.UI.RadTextBox()
        Me.txtidCliente = New Telerik.WinControls.UI.RadTextBox()
        Me.txtFacturado = New Telerik.WinControls.UI.RadTextBox()
        Me.panelPie = New Telerik.WinControls.UI.RadPanel()
        Me.txtRetIVAGeneral = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.txtTotalRetencionesLocales = New System.Windows.Forms.TextBox()
        Me.txtTotalTrasladosLocales = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.lblMotivoDescuento = New System.Windows.Forms.Label()
        Me.txtTotalDescuento = New System.Windows.Forms.TextBox()
        Me.lblCantidadLetras = New System.Windows.Forms.Label()
        Me.txtSelloDigital = New Telerik.WinControls.UI.RadTextBox()
        Me.txtTotalGeneral = New System.Windows.Forms.TextBox()
        Me.txtIVAGeneral = New System.Windows.Forms.TextBox()
        Me.txtSubTotalConDesc = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtCadenaOriginal = New Telerik.WinControls.UI.RadTextBox()
        Me.txtCadenaOriginalTFD = New Telerik.WinControls.UI.RadTextBox()
        Me.lblCantidadLetrasAlcanceLiquido = New System.Windows.Forms.Label()
        Me.PanelDetalle = New Telerik.WinControls.UI.RadPanel()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.txtClaveProdServ = New System.Windows.Forms.TextBox()
        Me.txtSubTotalSinDescuento = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.cbUnidadMedida = New System.Windows.Forms.ComboBox()
        Me.dgProductos = New System.Windows.Forms.DataGridView()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtImporte = New System.Windows.Forms.TextBox()
        Me.lblConcepto = New Telerik.WinControls.UI.RadLabel()
        Me.txtConcepto = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.dgDetalle = New System.Windows.Forms.DataGridView()
        Me.clidConcepto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clConcepto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clImporte = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clImpuestoRetenido = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clTasaRetenido = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clImpuestoTrasladado = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clTasaTrasladado = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clDescuento = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Eliminar = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtDescripcion = New Telerik.WinControls.UI.RadTextBox()
        Me.txtAlcanceLiquido = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.lblTasaTrasladado = New System.Windows.Forms.Label()
        Me.lblTasaRetenido = New System.Windows.Forms.Label()
        Me.txtTasaTrasladado = New System.Windows.Forms.TextBox()
        Me.chkTrasladado = New System.Windows.Forms.CheckBox()
        Me.txtTasaRetenido = New System.Windows.Forms.TextBox()
        Me.chkRetenido = New System.Windows.Forms.CheckBox()
        Me.chkDescuento = New System.Windows.Forms.CheckBox()
        Me.txtLLavePrivada = New Telerik.WinControls.UI.RadTextBox()
        Me.txtRutaCertificado = New Telerik.WinControls.UI.RadTextBox()
        Me.txtidPAC = New Telerik.WinControls.UI.RadTextBox()
        Me.txtTipoRelacion = New Telerik.WinControls.UI.RadTextBox()
        Me.txtRFCPAC = New Telerik.WinControls.UI.RadTextBox()
        CType(Me.btnBuscarCliente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnBuscarConcepto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnAgregarConcepto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnUnidadMedida, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnCFDiRelacionados, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtidFactura, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnEliminar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnLimpiar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelEncabezado, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEncabezado.SuspendLayout()
        CType(Me.dgClientes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNombreCliente, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFechaSat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadPanelBar3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadPanelBar3.SuspendLayout()
        CType(Me.btnComplementos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadButton1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnCobros, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnImprimir, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnMail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnTimbrar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnBuscar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtidEmpresa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRutaXML, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUUID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtidCliente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFacturado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.panelPie, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelPie.SuspendLayout()
        CType(Me.txtSelloDigital, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCadenaOriginal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.txtCadenaOriginal.SuspendLayout()
        CType(Me.txtCadenaOriginalTFD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelDetalle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelDetalle.SuspendLayout()
        CType(Me.dgProductos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblConcepto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgDetalle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDescripcion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLLavePrivada, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRutaCertificado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtidPAC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTipoRelacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRFCPAC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cbTipoDocumento
        '
        Me.cbTipoDocumento.BackColor = System.Drawing.Color.AliceBlue
        Me.cbTipoDocumento.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbTipoDocumento.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbTipoDocumento.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbTipoDocumento.FormattingEnabled = True
        Me.cbTipoDocumento.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbTipoDocumento.Location = New System.Drawing.Point(82, 18)
        Me.cbTipoDocumento.Name = "cbTipoDocumento"
        Me.cbTipoDocumento.Size = New System.Drawing.Size(141, 22)
        Me.cbTipoDocumento.TabIndex = 1
        Me.cbTipoDocumento.Tag = "TipoDocumento"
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
        'btnBuscarCliente
        '
        Me.btnBuscarCliente.BackColor = System.Drawing.Color.Transparent
        Me.btnBuscarCliente.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBuscarCliente.Image = My.Resources.Resources.Search
        Me.btnBuscarCliente.ImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnBuscarCliente.Location = New System.Drawing.Point(229, 64)
        Me.btnBuscarCliente.Name = "btnBuscarCliente"
        Me.btnBuscarCliente.Size = New System.Drawing.Size(36, 34)
        Me.btnBuscarCliente.TabIndex = 24
        Me.btnBuscarCliente.TabStop = False
        Me.btnBuscarCliente.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.btnBuscarCliente, "Buscar cliente")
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
        Me.txtCodigoCliente.TabIndex = 22
        Me.txtCodigoCliente.Tag = "CodigoCliente"
        Me.txtCodigoCliente.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtCodigoCliente, "Teclee  RFC del cliente")
        '
        'btnBuscarConcepto
        '
        Me.btnBuscarConcepto.BackColor = System.Drawing.Color.Transparent
        Me.btnBuscarConcepto.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBuscarConcepto.Image = My.Resources.Resources.Search
        Me.btnBuscarConcepto.ImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnBuscarConcepto.Location = New System.Drawing.Point(155, 54)
        Me.btnBuscarConcepto.Name = "btnBuscarConcepto"
        Me.btnBuscarConcepto.Size = New System.Drawing.Size(31, 32)
        Me.btnBuscarConcepto.TabIndex = 10
        Me.btnBuscarConcepto.TabStop = False
        Me.btnBuscarConcepto.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.btnBuscarConcepto, "Buscar producto")
        '
        'btnAgregarConcepto
        '
        Me.btnAgregarConcepto.BackColor = System.Drawing.Color.Transparent
        Me.btnAgregarConcepto.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAgregarConcepto.Image = My.Resources.Resources.Add
        Me.btnAgregarConcepto.ImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAgregarConcepto.Location = New System.Drawing.Point(155, 87)
        Me.btnAgregarConcepto.Name = "btnAgregarConcepto"
        Me.btnAgregarConcepto.Size = New System.Drawing.Size(30, 30)
        Me.btnAgregarConcepto.TabIndex = 14
        Me.btnAgregarConcepto.TabStop = False
        Me.btnAgregarConcepto.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.btnAgregarConcepto, "Agregar venta")
        '
        'btnUnidadMedida
        '
        Me.btnUnidadMedida.BackColor = System.Drawing.Color.Transparent
        Me.btnUnidadMedida.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnUnidadMedida.Image = My.Resources.Resources.Add
        Me.btnUnidadMedida.ImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnUnidadMedida.Location = New System.Drawing.Point(974, 3)
        Me.btnUnidadMedida.Name = "btnUnidadMedida"
        Me.btnUnidadMedida.Size = New System.Drawing.Size(30, 30)
        Me.btnUnidadMedida.TabIndex = 6
        Me.btnUnidadMedida.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.btnUnidadMedida, "Añadir nueva Unidad de medida")
        '
        'btnCFDiRelacionados
        '
        Me.btnCFDiRelacionados.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCFDiRelacionados.BackColor = System.Drawing.Color.Transparent
        Me.btnCFDiRelacionados.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCFDiRelacionados.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCFDiRelacionados.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnCFDiRelacionados.Image = My.Resources.Resources._New
        Me.btnCFDiRelacionados.Location = New System.Drawing.Point(915, 5)
        Me.btnCFDiRelacionados.Name = "btnCFDiRelacionados"
        Me.btnCFDiRelacionados.RootElement.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnCFDiRelacionados.Size = New System.Drawing.Size(83, 35)
        Me.btnCFDiRelacionados.TabIndex = 50
        Me.btnCFDiRelacionados.Text = "CFdi Rel."
        Me.btnCFDiRelacionados.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.btnCFDiRelacionados, "Capturar documentos relacionados")
        '
        'txtIVA
        '
        Me.txtIVA.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIVA.Location = New System.Drawing.Point(782, 26)
        Me.txtIVA.MaxLength = 20
        Me.txtIVA.Name = "txtIVA"
        Me.txtIVA.Size = New System.Drawing.Size(56, 22)
        Me.txtIVA.TabIndex = 29
        Me.txtIVA.Tag = "IVA"
        Me.txtIVA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtIVA, "Ingrese el porcentaje de IVA a aplicar al concepto.")
        '
        'txtRetIVA
        '
        Me.txtRetIVA.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRetIVA.Location = New System.Drawing.Point(916, 26)
        Me.txtRetIVA.MaxLength = 20
        Me.txtRetIVA.Name = "txtRetIVA"
        Me.txtRetIVA.Size = New System.Drawing.Size(56, 22)
        Me.txtRetIVA.TabIndex = 30
        Me.txtRetIVA.Tag = "RetIVA"
        Me.txtRetIVA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtRetIVA, "Ingrese el porcentaje de retención de IVA a aplicar al concepto.")
        '
        'txtidFactura
        '
        Me.txtidFactura.Location = New System.Drawing.Point(23, 1)
        Me.txtidFactura.Name = "txtidFactura"
        Me.txtidFactura.ReadOnly = True
        Me.txtidFactura.Size = New System.Drawing.Size(97, 20)
        Me.txtidFactura.TabIndex = 3
        Me.txtidFactura.TabStop = False
        Me.txtidFactura.Tag = "idFactura"
        Me.txtidFactura.Visible = False
        '
        'btnEliminar
        '
        Me.btnEliminar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEliminar.BackColor = System.Drawing.Color.Transparent
        Me.btnEliminar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnEliminar.Image = My.Resources.Resources.Actions_trash_empty_icon
        Me.btnEliminar.Location = New System.Drawing.Point(906, 38)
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
        Me.btnCerrar.Location = New System.Drawing.Point(990, 38)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.Size = New System.Drawing.Size(80, 35)
        Me.btnCerrar.TabIndex = 5
        Me.btnCerrar.Text = "&Cerrar"
        Me.btnCerrar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblEstatus
        '
        Me.lblEstatus.AutoSize = True
        Me.lblEstatus.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEstatus.Location = New System.Drawing.Point(786, 47)
        Me.lblEstatus.Name = "lblEstatus"
        Me.lblEstatus.Size = New System.Drawing.Size(43, 13)
        Me.lblEstatus.TabIndex = 18
        Me.lblEstatus.Text = "Activa"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(346, 47)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(39, 13)
        Me.Label18.TabIndex = 12
        Me.Label18.Text = "Serie:"
        '
        'txtSerie
        '
        Me.txtSerie.BackColor = System.Drawing.Color.AliceBlue
        Me.txtSerie.Location = New System.Drawing.Point(390, 44)
        Me.txtSerie.MaxLength = 20
        Me.txtSerie.Name = "txtSerie"
        Me.txtSerie.ReadOnly = True
        Me.txtSerie.Size = New System.Drawing.Size(79, 20)
        Me.txtSerie.TabIndex = 13
        Me.txtSerie.TabStop = False
        Me.txtSerie.Tag = "Folio"
        Me.txtSerie.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RadPanelBarGroupElement3
        '
        Me.RadPanelBarGroupElement3.Caption = "Facturación                                                   Ctrl+F = Pre cargar factura"
        Me.RadPanelBarGroupElement3.ContentPanel.BackColor = System.Drawing.SystemColors.Control
        Me.RadPanelBarGroupElement3.ContentPanel.CausesValidation = True
        Me.RadPanelBarGroupElement3.Expanded = True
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
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(267, 4)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(93, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Observaciones:"
        Me.Label3.Visible = False
        '
        'txtDatosEnvio
        '
        Me.txtDatosEnvio.AcceptsReturn = True
        Me.txtDatosEnvio.Location = New System.Drawing.Point(194, 1)
        Me.txtDatosEnvio.MaxLength = 500
        Me.txtDatosEnvio.Multiline = True
        Me.txtDatosEnvio.Name = "txtDatosEnvio"
        Me.txtDatosEnvio.Size = New System.Drawing.Size(62, 20)
        Me.txtDatosEnvio.TabIndex = 5
        Me.txtDatosEnvio.Tag = "DatosEnvio"
        Me.txtDatosEnvio.Visible = False
        '
        'btnLimpiar
        '
        Me.btnLimpiar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnLimpiar.BackColor = System.Drawing.Color.Transparent
        Me.btnLimpiar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnLimpiar.Image = My.Resources.Resources._New
        Me.btnLimpiar.Location = New System.Drawing.Point(486, 38)
        Me.btnLimpiar.Name = "btnLimpiar"
        Me.btnLimpiar.Size = New System.Drawing.Size(80, 35)
        Me.btnLimpiar.TabIndex = 1
        Me.btnLimpiar.Text = "&Nueva"
        Me.btnLimpiar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'PanelEncabezado
        '
        Me.PanelEncabezado.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelEncabezado.Controls.Add(Me.dgClientes)
        Me.PanelEncabezado.Controls.Add(Me.lblSaldo)
        Me.PanelEncabezado.Controls.Add(Me.Label30)
        Me.PanelEncabezado.Controls.Add(Me.lblSeleccione)
        Me.PanelEncabezado.Controls.Add(Me.cbSerie)
        Me.PanelEncabezado.Controls.Add(Me.Label19)
        Me.PanelEncabezado.Controls.Add(Me.cbMetodoPago)
        Me.PanelEncabezado.Controls.Add(Me.lblEstatus)
        Me.PanelEncabezado.Controls.Add(Me.Label18)
        Me.PanelEncabezado.Controls.Add(Me.txtSerie)
        Me.PanelEncabezado.Controls.Add(Me.lblNombreCliente)
        Me.PanelEncabezado.Controls.Add(Me.btnBuscarCliente)
        Me.PanelEncabezado.Controls.Add(Me.txtCodigoCliente)
        Me.PanelEncabezado.Controls.Add(Me.Label2)
        Me.PanelEncabezado.Controls.Add(Me.Label1)
        Me.PanelEncabezado.Controls.Add(Me.Label20)
        Me.PanelEncabezado.Controls.Add(Me.cbFormaPago)
        Me.PanelEncabezado.Controls.Add(Me.Label5)
        Me.PanelEncabezado.Controls.Add(Me.txtFecha)
        Me.PanelEncabezado.Controls.Add(Me.Label4)
        Me.PanelEncabezado.Controls.Add(Me.cbTipoDocumento)
        Me.PanelEncabezado.Controls.Add(Me.cbCondicionesPago)
        Me.PanelEncabezado.Controls.Add(Me.Label8)
        Me.PanelEncabezado.Controls.Add(Me.cbUsoCfdi)
        Me.PanelEncabezado.Controls.Add(Me.Label6)
        Me.PanelEncabezado.Controls.Add(Me.btnCFDiRelacionados)
        Me.PanelEncabezado.Controls.Add(Me.txtFolio)
        Me.PanelEncabezado.Location = New System.Drawing.Point(25, 27)
        Me.PanelEncabezado.Name = "PanelEncabezado"
        Me.PanelEncabezado.Size = New System.Drawing.Size(1033, 114)
        Me.PanelEncabezado.TabIndex = 0
        '
        'dgClientes
        '
        Me.dgClientes.AllowUserToAddRows = False
        Me.dgClientes.AllowUserToDeleteRows = False
        Me.dgClientes.AllowUserToOrderColumns = True
        Me.dgClientes.AllowUserToResizeRows = False
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle13.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.Color.White
        Me.dgClientes.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle13
        Me.dgClientes.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgClientes.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle19.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle19.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle19.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle19.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle19.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgClientes.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle19
        Me.dgClientes.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgClientes.DefaultCellStyle = DataGridViewCellStyle14
        Me.dgClientes.Location = New System.Drawing.Point(271, 3)
        Me.dgClientes.MultiSelect = False
        Me.dgClientes.Name = "dgClientes"
        Me.dgClientes.ReadOnly = True
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle15.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgClientes.RowHeadersDefaultCellStyle = DataGridViewCellStyle15
        Me.dgClientes.RowHeadersVisible = False
        Me.dgClientes.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgClientes.Size = New System.Drawing.Size(757, 108)
        Me.dgClientes.TabIndex = 23
        Me.dgClientes.Visible = False
        '
        'lblSaldo
        '
        Me.lblSaldo.AutoSize = True
        Me.lblSaldo.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSaldo.Location = New System.Drawing.Point(925, 47)
        Me.lblSaldo.Name = "lblSaldo"
        Me.lblSaldo.Size = New System.Drawing.Size(38, 13)
        Me.lblSaldo.TabIndex = 20
        Me.lblSaldo.Text = "$0.00"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(853, 47)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(57, 13)
        Me.Label30.TabIndex = 19
        Me.Label30.Text = "Cobrado:"
        '
        'lblSeleccione
        '
        Me.lblSeleccione.AutoSize = True
        Me.lblSeleccione.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSeleccione.Location = New System.Drawing.Point(173, 47)
        Me.lblSeleccione.Name = "lblSeleccione"
        Me.lblSeleccione.Size = New System.Drawing.Size(70, 13)
        Me.lblSeleccione.TabIndex = 10
        Me.lblSeleccione.Text = "Seleccione:"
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
        Me.cbSerie.Size = New System.Drawing.Size(95, 22)
        Me.cbSerie.TabIndex = 11
        Me.cbSerie.Tag = "TipoDocumento"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(409, 2)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(101, 13)
        Me.Label19.TabIndex = 5
        Me.Label19.Text = "Método de pago:"
        '
        'cbMetodoPago
        '
        Me.cbMetodoPago.BackColor = System.Drawing.Color.AliceBlue
        Me.cbMetodoPago.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbMetodoPago.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbMetodoPago.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbMetodoPago.FormattingEnabled = True
        Me.cbMetodoPago.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbMetodoPago.Location = New System.Drawing.Point(396, 14)
        Me.cbMetodoPago.Name = "cbMetodoPago"
        Me.cbMetodoPago.Size = New System.Drawing.Size(153, 22)
        Me.cbMetodoPago.TabIndex = 6
        Me.cbMetodoPago.Tag = "MetodoPago"
        '
        'lblNombreCliente
        '
        Me.lblNombreCliente.AutoScroll = True
        Me.lblNombreCliente.AutoSize = False
        Me.lblNombreCliente.Location = New System.Drawing.Point(271, 70)
        Me.lblNombreCliente.Name = "lblNombreCliente"
        Me.lblNombreCliente.RootElement.StretchHorizontally = True
        Me.lblNombreCliente.RootElement.StretchVertically = True
        Me.lblNombreCliente.Size = New System.Drawing.Size(499, 20)
        Me.lblNombreCliente.TabIndex = 25
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(24, 73)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(73, 13)
        Me.Label2.TabIndex = 21
        Me.Label2.Text = "RFC Cliente:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(263, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(94, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Forma de pago:"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(474, 47)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(36, 13)
        Me.Label20.TabIndex = 14
        Me.Label20.Text = "Folio:"
        '
        'cbFormaPago
        '
        Me.cbFormaPago.BackColor = System.Drawing.Color.AliceBlue
        Me.cbFormaPago.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbFormaPago.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbFormaPago.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbFormaPago.FormattingEnabled = True
        Me.cbFormaPago.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbFormaPago.Location = New System.Drawing.Point(235, 18)
        Me.cbFormaPago.Name = "cbFormaPago"
        Me.cbFormaPago.Size = New System.Drawing.Size(151, 22)
        Me.cbFormaPago.TabIndex = 3
        Me.cbFormaPago.Tag = "FormaPago"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(33, 47)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(43, 13)
        Me.Label5.TabIndex = 8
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
        Me.txtFecha.TabIndex = 9
        Me.txtFecha.TabStop = False
        Me.txtFecha.Tag = "Fecha"
        Me.txtFecha.ValidatingType = GetType(Date)
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(8, 23)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(62, 13)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Tipo dcto:"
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
        Me.cbCondicionesPago.Location = New System.Drawing.Point(555, 14)
        Me.cbCondicionesPago.Name = "cbCondicionesPago"
        Me.cbCondicionesPago.Size = New System.Drawing.Size(158, 22)
        Me.cbCondicionesPago.TabIndex = 29
        Me.cbCondicionesPago.Tag = "CondicionesPago"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(719, 2)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(78, 13)
        Me.Label8.TabIndex = 49
        Me.Label8.Text = "Uso del CFDi:"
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
        Me.cbUsoCfdi.Location = New System.Drawing.Point(719, 14)
        Me.cbUsoCfdi.Name = "cbUsoCfdi"
        Me.cbUsoCfdi.Size = New System.Drawing.Size(171, 22)
        Me.cbUsoCfdi.TabIndex = 48
        Me.cbUsoCfdi.Tag = "CondicionesPago"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(565, 2)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(125, 13)
        Me.Label6.TabIndex = 30
        Me.Label6.Text = "Condiciones de pago:"
        '
        'txtFolio
        '
        Me.txtFolio.AcceptsTab = True
        Me.txtFolio.BackColor = System.Drawing.Color.AliceBlue
        Me.txtFolio.Location = New System.Drawing.Point(516, 44)
        Me.txtFolio.MaxLength = 20
        Me.txtFolio.Name = "txtFolio"
        Me.txtFolio.ReadOnly = True
        Me.txtFolio.Size = New System.Drawing.Size(79, 20)
        Me.txtFolio.TabIndex = 15
        Me.txtFolio.TabStop = False
        Me.txtFolio.Tag = "Folio"
        Me.txtFolio.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        'btnGuardar
        '
        Me.btnGuardar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnGuardar.BackColor = System.Drawing.Color.Transparent
        Me.btnGuardar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnGuardar.Image = My.Resources.Resources.Save
        Me.btnGuardar.Location = New System.Drawing.Point(570, 38)
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.Size = New System.Drawing.Size(80, 35)
        Me.btnGuardar.TabIndex = 2
        Me.btnGuardar.Text = "&Guardar"
        Me.btnGuardar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtFechaSat
        '
        Me.txtFechaSat.Location = New System.Drawing.Point(126, 1)
        Me.txtFechaSat.Name = "txtFechaSat"
        Me.txtFechaSat.ReadOnly = True
        Me.txtFechaSat.Size = New System.Drawing.Size(62, 20)
        Me.txtFechaSat.TabIndex = 4
        Me.txtFechaSat.TabStop = False
        Me.txtFechaSat.Visible = False
        '
        'RadPanelBar3
        '
        Me.RadPanelBar3.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.RadPanelBar3.Caption = "Default Caption"
        Me.RadPanelBar3.CaptionTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadPanelBar3.Controls.Add(Me.btnComplementos)
        Me.RadPanelBar3.Controls.Add(Me.RadButton1)
        Me.RadPanelBar3.Controls.Add(Me.btnCerrar)
        Me.RadPanelBar3.Controls.Add(Me.btnCobros)
        Me.RadPanelBar3.Controls.Add(Me.btnImprimir)
        Me.RadPanelBar3.Controls.Add(Me.btnMail)
        Me.RadPanelBar3.Controls.Add(Me.btnTimbrar)
        Me.RadPanelBar3.Controls.Add(Me.btnEliminar)
        Me.RadPanelBar3.Controls.Add(Me.btnLimpiar)
        Me.RadPanelBar3.Controls.Add(Me.btnBuscar)
        Me.RadPanelBar3.Controls.Add(Me.btnGuardar)
        Me.RadPanelBar3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RadPanelBar3.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadPanelBarGroupElement3})
        Me.RadPanelBar3.Location = New System.Drawing.Point(0, 634)
        Me.RadPanelBar3.Name = "RadPanelBar3"
        Me.RadPanelBar3.Size = New System.Drawing.Size(1082, 85)
        Me.RadPanelBar3.TabIndex = 2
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
        Me.btnComplementos.Location = New System.Drawing.Point(217, 38)
        Me.btnComplementos.Name = "btnComplementos"
        Me.btnComplementos.RootElement.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnComplementos.Size = New System.Drawing.Size(115, 35)
        Me.btnComplementos.TabIndex = 50
        Me.btnComplementos.Text = "Complementos"
        Me.btnComplementos.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'RadButton1
        '
        Me.RadButton1.BackColor = System.Drawing.Color.Transparent
        Me.RadButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RadButton1.Image = My.Resources.Resources.Save
        Me.RadButton1.Location = New System.Drawing.Point(95, 38)
        Me.RadButton1.Name = "RadButton1"
        Me.RadButton1.Size = New System.Drawing.Size(79, 35)
        Me.RadButton1.TabIndex = 47
        Me.RadButton1.Text = "&Firmas"
        Me.RadButton1.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.RadButton1.Visible = False
        '
        'btnCobros
        '
        Me.btnCobros.BackColor = System.Drawing.Color.Transparent
        Me.btnCobros.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCobros.Enabled = False
        Me.btnCobros.Image = My.Resources.Resources.Dinero
        Me.btnCobros.Location = New System.Drawing.Point(10, 38)
        Me.btnCobros.Name = "btnCobros"
        Me.btnCobros.Size = New System.Drawing.Size(80, 35)
        Me.btnCobros.TabIndex = 46
        Me.btnCobros.Text = "C&obros"
        Me.btnCobros.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnImprimir
        '
        Me.btnImprimir.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnImprimir.BackColor = System.Drawing.Color.Transparent
        Me.btnImprimir.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnImprimir.Image = My.Resources.Resources.pdf_file
        Me.btnImprimir.Location = New System.Drawing.Point(738, 38)
        Me.btnImprimir.Name = "btnImprimir"
        Me.btnImprimir.Size = New System.Drawing.Size(80, 35)
        Me.btnImprimir.TabIndex = 5
        Me.btnImprimir.Text = "Generar "
        Me.btnImprimir.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnMail
        '
        Me.btnMail.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMail.BackColor = System.Drawing.Color.Transparent
        Me.btnMail.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnMail.Image = My.Resources.Resources.email_icon_32x32
        Me.btnMail.Location = New System.Drawing.Point(822, 38)
        Me.btnMail.Name = "btnMail"
        Me.btnMail.Size = New System.Drawing.Size(80, 35)
        Me.btnMail.TabIndex = 9
        Me.btnMail.Text = "En&viar"
        Me.btnMail.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnTimbrar
        '
        Me.btnTimbrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTimbrar.BackColor = System.Drawing.Color.Transparent
        Me.btnTimbrar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnTimbrar.Image = My.Resources.Resources.cfdi
        Me.btnTimbrar.Location = New System.Drawing.Point(654, 38)
        Me.btnTimbrar.Name = "btnTimbrar"
        Me.btnTimbrar.Size = New System.Drawing.Size(80, 35)
        Me.btnTimbrar.TabIndex = 8
        Me.btnTimbrar.Text = "&Timbrar"
        Me.btnTimbrar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnBuscar
        '
        Me.btnBuscar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBuscar.BackColor = System.Drawing.Color.Transparent
        Me.btnBuscar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBuscar.Image = My.Resources.Resources.Buscar2uscar
        Me.btnBuscar.Location = New System.Drawing.Point(402, 38)
        Me.btnBuscar.Name = "btnBuscar"
        Me.btnBuscar.Size = New System.Drawing.Size(80, 35)
        Me.btnBuscar.TabIndex = 0
        Me.btnBuscar.Text = "&Buscar"
        Me.btnBuscar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtidEmpresa
        '
        Me.txtidEmpresa.Location = New System.Drawing.Point(492, 1)
        Me.txtidEmpresa.Name = "txtidEmpresa"
        Me.txtidEmpresa.ReadOnly = True
        Me.txtidEmpresa.Size = New System.Drawing.Size(97, 20)
        Me.txtidEmpresa.TabIndex = 9
        Me.txtidEmpresa.TabStop = False
        Me.txtidEmpresa.Tag = "idEmpresa"
        Me.txtidEmpresa.Visible = False
        '
        'txtRutaXML
        '
        Me.txtRutaXML.Location = New System.Drawing.Point(766, 1)
        Me.txtRutaXML.Name = "txtRutaXML"
        Me.txtRutaXML.ReadOnly = True
        Me.txtRutaXML.Size = New System.Drawing.Size(47, 20)
        Me.txtRutaXML.TabIndex = 12
        Me.txtRutaXML.TabStop = False
        Me.txtRutaXML.Tag = "RutaXML"
        Me.txtRutaXML.Visible = False
        '
        'txtUUID
        '
        Me.txtUUID.Location = New System.Drawing.Point(835, 1)
        Me.txtUUID.Name = "txtUUID"
        Me.txtUUID.ReadOnly = True
        Me.txtUUID.Size = New System.Drawing.Size(33, 20)
        Me.txtUUID.TabIndex = 13
        Me.txtUUID.TabStop = False
        Me.txtUUID.Tag = "UUID"
        Me.txtUUID.Visible = False
        '
        'txtidCliente
        '
        Me.txtidCliente.Location = New System.Drawing.Point(882, 1)
        Me.txtidCliente.Name = "txtidCliente"
        Me.txtidCliente.ReadOnly = True
        Me.txtidCliente.Size = New System.Drawing.Size(20, 20)
        Me.txtidCliente.TabIndex = 14
        Me.txtidCliente.TabStop = False
        Me.txtidCliente.Tag = "idCliente"
        Me.txtidCliente.Visible = False
        '
        'txtFacturado
        '
        Me.txtFacturado.Location = New System.Drawing.Point(390, 1)
        Me.txtFacturado.Name = "txtFacturado"
        Me.txtFacturado.ReadOnly = True
        Me.txtFacturado.Size = New System.Drawing.Size(97, 20)
        Me.txtFacturado.TabIndex = 8
        Me.txtFacturado.TabStop = False
        Me.txtFacturado.Tag = "Facturado"
        Me.txtFacturado.Visible = False
        '
        'panelPie
        '
        Me.panelPie.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.panelPie.Controls.Add(Me.txtRetIVAGeneral)
        Me.panelPie.Controls.Add(Me.Label25)
        Me.panelPie.Controls.Add(Me.txtTotalRetencionesLocales)
        Me.panelPie.Controls.Add(Me.txtTotalTrasladosLocales)
        Me.panelPie.Controls.Add(Me.Label22)
        Me.panelPie.Controls.Add(Me.Label12)
        Me.panelPie.Controls.Add(Me.lblMotivoDescuento)
        Me.panelPie.Controls.Add(Me.txtTotalDescuento)
        Me.panelPie.Controls.Add(Me.lblCantidadLetras)
        Me.panelPie.Controls.Add(Me.txtSelloDigital)
        Me.panelPie.Controls.Add(Me.txtTotalGeneral)
        Me.panelPie.Controls.Add(Me.txtIVAGeneral)
        Me.panelPie.Controls.Add(Me.txtSubTotalConDesc)
        Me.panelPie.Controls.Add(Me.Label17)
        Me.panelPie.Controls.Add(Me.Label16)
        Me.panelPie.Controls.Add(Me.Label13)
        Me.panelPie.Controls.Add(Me.txtCadenaOriginal)
        Me.panelPie.Location = New System.Drawing.Point(25, 567)
        Me.panelPie.Name = "panelPie"
        Me.panelPie.Size = New System.Drawing.Size(1033, 67)
        Me.panelPie.TabIndex = 2
        '
        'txtRetIVAGeneral
        '
        Me.txtRetIVAGeneral.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtRetIVAGeneral.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtRetIVAGeneral.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtRetIVAGeneral.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRetIVAGeneral.Location = New System.Drawing.Point(875, 35)
        Me.txtRetIVAGeneral.MaxLength = 20
        Me.txtRetIVAGeneral.Name = "txtRetIVAGeneral"
        Me.txtRetIVAGeneral.ReadOnly = True
        Me.txtRetIVAGeneral.Size = New System.Drawing.Size(132, 13)
        Me.txtRetIVAGeneral.TabIndex = 19
        Me.txtRetIVAGeneral.Tag = ""
        Me.txtRetIVAGeneral.Text = "0"
        Me.txtRetIVAGeneral.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label25
        '
        Me.Label25.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(812, 35)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(56, 13)
        Me.Label25.TabIndex = 18
        Me.Label25.Text = "Ret. IVA:"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtTotalRetencionesLocales
        '
        Me.txtTotalRetencionesLocales.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTotalRetencionesLocales.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTotalRetencionesLocales.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTotalRetencionesLocales.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalRetencionesLocales.Location = New System.Drawing.Point(555, 38)
        Me.txtTotalRetencionesLocales.MaxLength = 20
        Me.txtTotalRetencionesLocales.Name = "txtTotalRetencionesLocales"
        Me.txtTotalRetencionesLocales.ReadOnly = True
        Me.txtTotalRetencionesLocales.Size = New System.Drawing.Size(110, 13)
        Me.txtTotalRetencionesLocales.TabIndex = 17
        Me.txtTotalRetencionesLocales.Tag = ""
        Me.txtTotalRetencionesLocales.Text = "0"
        Me.txtTotalRetencionesLocales.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTotalTrasladosLocales
        '
        Me.txtTotalTrasladosLocales.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTotalTrasladosLocales.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTotalTrasladosLocales.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTotalTrasladosLocales.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalTrasladosLocales.Location = New System.Drawing.Point(555, 21)
        Me.txtTotalTrasladosLocales.MaxLength = 20
        Me.txtTotalTrasladosLocales.Name = "txtTotalTrasladosLocales"
        Me.txtTotalTrasladosLocales.ReadOnly = True
        Me.txtTotalTrasladosLocales.Size = New System.Drawing.Size(110, 13)
        Me.txtTotalTrasladosLocales.TabIndex = 16
        Me.txtTotalTrasladosLocales.Tag = ""
        Me.txtTotalTrasladosLocales.Text = "0"
        Me.txtTotalTrasladosLocales.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label22
        '
        Me.Label22.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(76, 38)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(473, 13)
        Me.Label22.TabIndex = 15
        Me.Label22.Text = "Total imp locales retenidos:"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(76, 21)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(473, 13)
        Me.Label12.TabIndex = 14
        Me.Label12.Text = "Total imp locales trasladados:"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMotivoDescuento
        '
        Me.lblMotivoDescuento.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblMotivoDescuento.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMotivoDescuento.Location = New System.Drawing.Point(76, 4)
        Me.lblMotivoDescuento.Name = "lblMotivoDescuento"
        Me.lblMotivoDescuento.Size = New System.Drawing.Size(473, 11)
        Me.lblMotivoDescuento.TabIndex = 13
        Me.lblMotivoDescuento.Text = "Descuentos:"
        Me.lblMotivoDescuento.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtTotalDescuento
        '
        Me.txtTotalDescuento.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTotalDescuento.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTotalDescuento.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTotalDescuento.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalDescuento.Location = New System.Drawing.Point(555, 4)
        Me.txtTotalDescuento.MaxLength = 20
        Me.txtTotalDescuento.Name = "txtTotalDescuento"
        Me.txtTotalDescuento.ReadOnly = True
        Me.txtTotalDescuento.Size = New System.Drawing.Size(110, 13)
        Me.txtTotalDescuento.TabIndex = 12
        Me.txtTotalDescuento.Tag = ""
        Me.txtTotalDescuento.Text = "0"
        Me.txtTotalDescuento.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblCantidadLetras
        '
        Me.lblCantidadLetras.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblCantidadLetras.AutoSize = True
        Me.lblCantidadLetras.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCantidadLetras.Location = New System.Drawing.Point(20, 48)
        Me.lblCantidadLetras.Name = "lblCantidadLetras"
        Me.lblCantidadLetras.Size = New System.Drawing.Size(95, 13)
        Me.lblCantidadLetras.TabIndex = 2
        Me.lblCantidadLetras.Text = "Total con letras"
        Me.lblCantidadLetras.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSelloDigital
        '
        Me.txtSelloDigital.Location = New System.Drawing.Point(3, 23)
        Me.txtSelloDigital.Multiline = True
        Me.txtSelloDigital.Name = "txtSelloDigital"
        Me.txtSelloDigital.ReadOnly = True
        Me.txtSelloDigital.RootElement.StretchVertically = True
        Me.txtSelloDigital.Size = New System.Drawing.Size(56, 27)
        Me.txtSelloDigital.TabIndex = 1
        Me.txtSelloDigital.TabStop = False
        Me.txtSelloDigital.Tag = "SelloDigital"
        Me.txtSelloDigital.Visible = False
        '
        'txtTotalGeneral
        '
        Me.txtTotalGeneral.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTotalGeneral.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTotalGeneral.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTotalGeneral.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalGeneral.Location = New System.Drawing.Point(875, 50)
        Me.txtTotalGeneral.MaxLength = 20
        Me.txtTotalGeneral.Name = "txtTotalGeneral"
        Me.txtTotalGeneral.ReadOnly = True
        Me.txtTotalGeneral.Size = New System.Drawing.Size(132, 13)
        Me.txtTotalGeneral.TabIndex = 11
        Me.txtTotalGeneral.Tag = ""
        Me.txtTotalGeneral.Text = "0"
        Me.txtTotalGeneral.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtIVAGeneral
        '
        Me.txtIVAGeneral.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtIVAGeneral.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtIVAGeneral.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtIVAGeneral.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIVAGeneral.Location = New System.Drawing.Point(875, 19)
        Me.txtIVAGeneral.MaxLength = 20
        Me.txtIVAGeneral.Name = "txtIVAGeneral"
        Me.txtIVAGeneral.ReadOnly = True
        Me.txtIVAGeneral.Size = New System.Drawing.Size(132, 13)
        Me.txtIVAGeneral.TabIndex = 7
        Me.txtIVAGeneral.Tag = ""
        Me.txtIVAGeneral.Text = "0"
        Me.txtIVAGeneral.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSubTotalConDesc
        '
        Me.txtSubTotalConDesc.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSubTotalConDesc.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSubTotalConDesc.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtSubTotalConDesc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSubTotalConDesc.Location = New System.Drawing.Point(875, 4)
        Me.txtSubTotalConDesc.MaxLength = 20
        Me.txtSubTotalConDesc.Name = "txtSubTotalConDesc"
        Me.txtSubTotalConDesc.ReadOnly = True
        Me.txtSubTotalConDesc.Size = New System.Drawing.Size(132, 13)
        Me.txtSubTotalConDesc.TabIndex = 5
        Me.txtSubTotalConDesc.Tag = ""
        Me.txtSubTotalConDesc.Text = "0"
        Me.txtSubTotalConDesc.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label17
        '
        Me.Label17.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(826, 50)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(39, 13)
        Me.Label17.TabIndex = 10
        Me.Label17.Text = "Total:"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label16
        '
        Me.Label16.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(835, 19)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(30, 13)
        Me.Label16.TabIndex = 6
        Me.Label16.Text = "IVA:"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Me.Label13.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(802, 4)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(63, 13)
        Me.Label13.TabIndex = 4
        Me.Label13.Text = "Sub Total:"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtCadenaOriginal
        '
        Me.txtCadenaOriginal.Controls.Add(Me.txtCadenaOriginalTFD)
        Me.txtCadenaOriginal.Location = New System.Drawing.Point(3, 2)
        Me.txtCadenaOriginal.Multiline = True
        Me.txtCadenaOriginal.Name = "txtCadenaOriginal"
        Me.txtCadenaOriginal.ReadOnly = True
        Me.txtCadenaOriginal.RootElement.StretchVertically = True
        Me.txtCadenaOriginal.Size = New System.Drawing.Size(56, 27)
        Me.txtCadenaOriginal.TabIndex = 0
        Me.txtCadenaOriginal.TabStop = False
        Me.txtCadenaOriginal.Tag = "cadenaoriginal"
        Me.txtCadenaOriginal.Visible = False
        '
        'txtCadenaOriginalTFD
        '
        Me.txtCadenaOriginalTFD.Location = New System.Drawing.Point(3, 0)
        Me.txtCadenaOriginalTFD.Multiline = True
        Me.txtCadenaOriginalTFD.Name = "txtCadenaOriginalTFD"
        Me.txtCadenaOriginalTFD.ReadOnly = True
        Me.txtCadenaOriginalTFD.RootElement.StretchVertically = True
        Me.txtCadenaOriginalTFD.Size = New System.Drawing.Size(133, 15)
        Me.txtCadenaOriginalTFD.TabIndex = 3
        Me.txtCadenaOriginalTFD.TabStop = False
        Me.txtCadenaOriginalTFD.Tag = "cadenaoriginalTFD"
        Me.txtCadenaOriginalTFD.Visible = False
        '
        'lblCantidadLetrasAlcanceLiquido
        '
        Me.lblCantidadLetrasAlcanceLiquido.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblCantidadLetrasAlcanceLiquido.AutoSize = True
        Me.lblCantidadLetrasAlcanceLiquido.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCantidadLetrasAlcanceLiquido.Location = New System.Drawing.Point(226, 394)
        Me.lblCantidadLetrasAlcanceLiquido.Name = "lblCantidadLetrasAlcanceLiquido"
        Me.lblCantidadLetrasAlcanceLiquido.Size = New System.Drawing.Size(181, 13)
        Me.lblCantidadLetrasAlcanceLiquido.TabIndex = 24
        Me.lblCantidadLetrasAlcanceLiquido.Text = "Total con letras alcance liquido"
        Me.lblCantidadLetrasAlcanceLiquido.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelDetalle
        '
        Me.PanelDetalle.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelDetalle.Controls.Add(Me.Label24)
        Me.PanelDetalle.Controls.Add(Me.Label21)
        Me.PanelDetalle.Controls.Add(Me.txtIVA)
        Me.PanelDetalle.Controls.Add(Me.txtRetIVA)
        Me.PanelDetalle.Controls.Add(Me.Label10)
        Me.PanelDetalle.Controls.Add(Me.Label23)
        Me.PanelDetalle.Controls.Add(Me.txtClaveProdServ)
        Me.PanelDetalle.Controls.Add(Me.txtSubTotalSinDescuento)
        Me.PanelDetalle.Controls.Add(Me.btnUnidadMedida)
        Me.PanelDetalle.Controls.Add(Me.Label15)
        Me.PanelDetalle.Controls.Add(Me.cbUnidadMedida)
        Me.PanelDetalle.Controls.Add(Me.lblCantidadLetrasAlcanceLiquido)
        Me.PanelDetalle.Controls.Add(Me.dgProductos)
        Me.PanelDetalle.Controls.Add(Me.Label11)
        Me.PanelDetalle.Controls.Add(Me.txtImporte)
        Me.PanelDetalle.Controls.Add(Me.lblConcepto)
        Me.PanelDetalle.Controls.Add(Me.btnBuscarConcepto)
        Me.PanelDetalle.Controls.Add(Me.txtConcepto)
        Me.PanelDetalle.Controls.Add(Me.Label14)
        Me.PanelDetalle.Controls.Add(Me.dgDetalle)
        Me.PanelDetalle.Controls.Add(Me.btnAgregarConcepto)
        Me.PanelDetalle.Controls.Add(Me.Label7)
        Me.PanelDetalle.Controls.Add(Me.txtDescripcion)
        Me.PanelDetalle.Controls.Add(Me.txtAlcanceLiquido)
        Me.PanelDetalle.Controls.Add(Me.Label9)
        Me.PanelDetalle.Controls.Add(Me.lblTasaTrasladado)
        Me.PanelDetalle.Controls.Add(Me.lblTasaRetenido)
        Me.PanelDetalle.Controls.Add(Me.txtTasaTrasladado)
        Me.PanelDetalle.Controls.Add(Me.chkTrasladado)
        Me.PanelDetalle.Controls.Add(Me.txtTasaRetenido)
        Me.PanelDetalle.Controls.Add(Me.chkRetenido)
        Me.PanelDetalle.Controls.Add(Me.chkDescuento)
        Me.PanelDetalle.Location = New System.Drawing.Point(25, 143)
        Me.PanelDetalle.Name = "PanelDetalle"
        Me.PanelDetalle.Size = New System.Drawing.Size(1033, 418)
        Me.PanelDetalle.TabIndex = 1
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(842, 31)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(72, 13)
        Me.Label24.TabIndex = 32
        Me.Label24.Text = "% Ret. IVA:"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(735, 31)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(46, 13)
        Me.Label21.TabIndex = 31
        Me.Label21.Text = "% IVA:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(575, 31)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(57, 13)
        Me.Label10.TabIndex = 28
        Me.Label10.Text = "Importe:"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(574, 8)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(66, 13)
        Me.Label23.TabIndex = 26
        Me.Label23.Text = "Clave SAT:"
        '
        'txtClaveProdServ
        '
        Me.txtClaveProdServ.AcceptsReturn = True
        Me.txtClaveProdServ.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtClaveProdServ.Location = New System.Drawing.Point(642, 4)
        Me.txtClaveProdServ.MaxLength = 8
        Me.txtClaveProdServ.Name = "txtClaveProdServ"
        Me.txtClaveProdServ.Size = New System.Drawing.Size(82, 20)
        Me.txtClaveProdServ.TabIndex = 25
        Me.txtClaveProdServ.Tag = "Identificador"
        Me.txtClaveProdServ.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSubTotalSinDescuento
        '
        Me.txtSubTotalSinDescuento.Location = New System.Drawing.Point(632, 28)
        Me.txtSubTotalSinDescuento.MaxLength = 20
        Me.txtSubTotalSinDescuento.Name = "txtSubTotalSinDescuento"
        Me.txtSubTotalSinDescuento.Size = New System.Drawing.Size(102, 20)
        Me.txtSubTotalSinDescuento.TabIndex = 3
        Me.txtSubTotalSinDescuento.Tag = "IVA"
        Me.txtSubTotalSinDescuento.Text = "0.00"
        Me.txtSubTotalSinDescuento.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(735, 8)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(62, 13)
        Me.Label15.TabIndex = 5
        Me.Label15.Text = "U.Medida:"
        '
        'cbUnidadMedida
        '
        Me.cbUnidadMedida.BackColor = System.Drawing.Color.AliceBlue
        Me.cbUnidadMedida.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbUnidadMedida.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbUnidadMedida.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbUnidadMedida.FormattingEnabled = True
        Me.cbUnidadMedida.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbUnidadMedida.Location = New System.Drawing.Point(803, 2)
        Me.cbUnidadMedida.Name = "cbUnidadMedida"
        Me.cbUnidadMedida.Size = New System.Drawing.Size(160, 22)
        Me.cbUnidadMedida.TabIndex = 4
        Me.cbUnidadMedida.Tag = "UnidadMedida"
        '
        'dgProductos
        '
        Me.dgProductos.AllowUserToAddRows = False
        Me.dgProductos.AllowUserToDeleteRows = False
        Me.dgProductos.AllowUserToOrderColumns = True
        Me.dgProductos.AllowUserToResizeRows = False
        DataGridViewCellStyle16.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle16.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.Color.White
        Me.dgProductos.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle16
        Me.dgProductos.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgProductos.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle17.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgProductos.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle17
        Me.dgProductos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle18.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgProductos.DefaultCellStyle = DataGridViewCellStyle18
        Me.dgProductos.Location = New System.Drawing.Point(187, 59)
        Me.dgProductos.MultiSelect = False
        Me.dgProductos.Name = "dgProductos"
        Me.dgProductos.ReadOnly = True
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgProductos.RowHeadersDefaultCellStyle = DataGridViewCellStyle11
        Me.dgProductos.RowHeadersVisible = False
        Me.dgProductos.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgProductos.Size = New System.Drawing.Size(844, 326)
        Me.dgProductos.TabIndex = 9
        Me.dgProductos.Visible = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(2, 92)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(57, 13)
        Me.Label11.TabIndex = 12
        Me.Label11.Text = "Importe:"
        '
        'txtImporte
        '
        Me.txtImporte.Location = New System.Drawing.Point(63, 89)
        Me.txtImporte.MaxLength = 20
        Me.txtImporte.Name = "txtImporte"
        Me.txtImporte.Size = New System.Drawing.Size(86, 20)
        Me.txtImporte.TabIndex = 13
        Me.txtImporte.Tag = "Precio"
        Me.txtImporte.Text = "0"
        Me.txtImporte.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblConcepto
        '
        Me.lblConcepto.AutoScroll = True
        Me.lblConcepto.AutoSize = False
        Me.lblConcepto.Location = New System.Drawing.Point(192, 59)
        Me.lblConcepto.Name = "lblConcepto"
        Me.lblConcepto.RootElement.StretchHorizontally = True
        Me.lblConcepto.RootElement.StretchVertically = True
        Me.lblConcepto.Size = New System.Drawing.Size(675, 20)
        Me.lblConcepto.TabIndex = 11
        '
        'txtConcepto
        '
        Me.txtConcepto.AcceptsReturn = True
        Me.txtConcepto.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtConcepto.Location = New System.Drawing.Point(68, 59)
        Me.txtConcepto.MaxLength = 15
        Me.txtConcepto.Name = "txtConcepto"
        Me.txtConcepto.Size = New System.Drawing.Size(82, 20)
        Me.txtConcepto.TabIndex = 8
        Me.txtConcepto.Tag = "Identificador"
        Me.txtConcepto.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(2, 62)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(63, 13)
        Me.Label14.TabIndex = 7
        Me.Label14.Text = "Concepto:"
        '
        'dgDetalle
        '
        Me.dgDetalle.AllowDrop = True
        Me.dgDetalle.AllowUserToAddRows = False
        Me.dgDetalle.AllowUserToDeleteRows = False
        DataGridViewCellStyle12.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle12.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.Color.White
        Me.dgDetalle.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle12
        Me.dgDetalle.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgDetalle.BackgroundColor = System.Drawing.Color.White
        Me.dgDetalle.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgDetalle.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.clidConcepto, Me.clConcepto, Me.clImporte, Me.clImpuestoRetenido, Me.clTasaRetenido, Me.clImpuestoTrasladado, Me.clTasaTrasladado, Me.clDescuento, Me.Eliminar})
        Me.dgDetalle.Location = New System.Drawing.Point(3, 115)
        Me.dgDetalle.Name = "dgDetalle"
        Me.dgDetalle.ReadOnly = True
        Me.dgDetalle.Size = New System.Drawing.Size(1022, 270)
        Me.dgDetalle.TabIndex = 21
        '
        'clidConcepto
        '
        Me.clidConcepto.Frozen = True
        Me.clidConcepto.HeaderText = "idConcepto"
        Me.clidConcepto.Name = "clidConcepto"
        Me.clidConcepto.ReadOnly = True
        Me.clidConcepto.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.clidConcepto.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.clidConcepto.Visible = False
        '
        'clConcepto
        '
        Me.clConcepto.HeaderText = "Concepto"
        Me.clConcepto.Name = "clConcepto"
        Me.clConcepto.ReadOnly = True
        Me.clConcepto.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.clConcepto.Width = 300
        '
        'clImporte
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.Format = "C2"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.clImporte.DefaultCellStyle = DataGridViewCellStyle1
        Me.clImporte.HeaderText = "Importe"
        Me.clImporte.Name = "clImporte"
        Me.clImporte.ReadOnly = True
        Me.clImporte.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.clImporte.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'clImpuestoRetenido
        '
        Me.clImpuestoRetenido.HeaderText = "Retenido"
        Me.clImpuestoRetenido.Name = "clImpuestoRetenido"
        Me.clImpuestoRetenido.ReadOnly = True
        Me.clImpuestoRetenido.Width = 60
        '
        'clTasaRetenido
        '
        Me.clTasaRetenido.HeaderText = "Tasa"
        Me.clTasaRetenido.Name = "clTasaRetenido"
        Me.clTasaRetenido.ReadOnly = True
        Me.clTasaRetenido.Width = 60
        '
        'clImpuestoTrasladado
        '
        Me.clImpuestoTrasladado.HeaderText = "Trasladado"
        Me.clImpuestoTrasladado.Name = "clImpuestoTrasladado"
        Me.clImpuestoTrasladado.ReadOnly = True
        Me.clImpuestoTrasladado.Width = 60
        '
        'clTasaTrasladado
        '
        Me.clTasaTrasladado.HeaderText = "Tasa"
        Me.clTasaTrasladado.Name = "clTasaTrasladado"
        Me.clTasaTrasladado.ReadOnly = True
        Me.clTasaTrasladado.Width = 60
        '
        'clDescuento
        '
        Me.clDescuento.HeaderText = "Descuento"
        Me.clDescuento.Name = "clDescuento"
        Me.clDescuento.ReadOnly = True
        Me.clDescuento.Width = 60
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
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(13, 4)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(75, 13)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "Descripción:"
        '
        'txtDescripcion
        '
        Me.txtDescripcion.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDescripcion.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescripcion.Location = New System.Drawing.Point(94, 8)
        Me.txtDescripcion.Multiline = True
        Me.txtDescripcion.Name = "txtDescripcion"
        Me.txtDescripcion.RootElement.StretchVertically = True
        Me.txtDescripcion.Size = New System.Drawing.Size(477, 45)
        Me.txtDescripcion.TabIndex = 1
        Me.txtDescripcion.Tag = "Descripcion"
        '
        'txtAlcanceLiquido
        '
        Me.txtAlcanceLiquido.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtAlcanceLiquido.Location = New System.Drawing.Point(112, 391)
        Me.txtAlcanceLiquido.MaxLength = 20
        Me.txtAlcanceLiquido.Name = "txtAlcanceLiquido"
        Me.txtAlcanceLiquido.Size = New System.Drawing.Size(93, 20)
        Me.txtAlcanceLiquido.TabIndex = 23
        Me.txtAlcanceLiquido.Tag = "IVA"
        Me.txtAlcanceLiquido.Text = "0.00"
        Me.txtAlcanceLiquido.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(9, 394)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(88, 13)
        Me.Label9.TabIndex = 22
        Me.Label9.Text = "Alcance Líquido:"
        '
        'lblTasaTrasladado
        '
        Me.lblTasaTrasladado.AutoSize = True
        Me.lblTasaTrasladado.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTasaTrasladado.Location = New System.Drawing.Point(687, 91)
        Me.lblTasaTrasladado.Name = "lblTasaTrasladado"
        Me.lblTasaTrasladado.Size = New System.Drawing.Size(37, 13)
        Me.lblTasaTrasladado.TabIndex = 19
        Me.lblTasaTrasladado.Text = "Tasa:"
        Me.lblTasaTrasladado.Visible = False
        '
        'lblTasaRetenido
        '
        Me.lblTasaRetenido.AutoSize = True
        Me.lblTasaRetenido.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTasaRetenido.Location = New System.Drawing.Point(365, 91)
        Me.lblTasaRetenido.Name = "lblTasaRetenido"
        Me.lblTasaRetenido.Size = New System.Drawing.Size(37, 13)
        Me.lblTasaRetenido.TabIndex = 16
        Me.lblTasaRetenido.Text = "Tasa:"
        Me.lblTasaRetenido.Visible = False
        '
        'txtTasaTrasladado
        '
        Me.txtTasaTrasladado.Location = New System.Drawing.Point(729, 88)
        Me.txtTasaTrasladado.MaxLength = 20
        Me.txtTasaTrasladado.Name = "txtTasaTrasladado"
        Me.txtTasaTrasladado.Size = New System.Drawing.Size(56, 20)
        Me.txtTasaTrasladado.TabIndex = 20
        Me.txtTasaTrasladado.Tag = "TasaTrasladado"
        Me.txtTasaTrasladado.Text = "0"
        Me.txtTasaTrasladado.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTasaTrasladado.Visible = False
        '
        'chkTrasladado
        '
        Me.chkTrasladado.AutoSize = True
        Me.chkTrasladado.Location = New System.Drawing.Point(501, 90)
        Me.chkTrasladado.Name = "chkTrasladado"
        Me.chkTrasladado.Size = New System.Drawing.Size(186, 17)
        Me.chkTrasladado.TabIndex = 18
        Me.chkTrasladado.Text = "Trasladado (se agrega en el XML)"
        Me.chkTrasladado.UseVisualStyleBackColor = True
        '
        'txtTasaRetenido
        '
        Me.txtTasaRetenido.Location = New System.Drawing.Point(405, 87)
        Me.txtTasaRetenido.MaxLength = 20
        Me.txtTasaRetenido.Name = "txtTasaRetenido"
        Me.txtTasaRetenido.Size = New System.Drawing.Size(54, 20)
        Me.txtTasaRetenido.TabIndex = 17
        Me.txtTasaRetenido.Tag = "TasaRetenido"
        Me.txtTasaRetenido.Text = "0"
        Me.txtTasaRetenido.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTasaRetenido.Visible = False
        '
        'chkRetenido
        '
        Me.chkRetenido.AutoSize = True
        Me.chkRetenido.Location = New System.Drawing.Point(192, 91)
        Me.chkRetenido.Name = "chkRetenido"
        Me.chkRetenido.Size = New System.Drawing.Size(176, 17)
        Me.chkRetenido.TabIndex = 15
        Me.chkRetenido.Text = "Retenido (se agrega en el XML)"
        Me.chkRetenido.UseVisualStyleBackColor = True
        '
        'chkDescuento
        '
        Me.chkDescuento.AutoSize = True
        Me.chkDescuento.Location = New System.Drawing.Point(811, 89)
        Me.chkDescuento.Name = "chkDescuento"
        Me.chkDescuento.Size = New System.Drawing.Size(185, 17)
        Me.chkDescuento.TabIndex = 27
        Me.chkDescuento.Text = "Descuento (se agrega en el XML)"
        Me.chkDescuento.UseVisualStyleBackColor = True
        '
        'txtLLavePrivada
        '
        Me.txtLLavePrivada.Location = New System.Drawing.Point(366, 4)
        Me.txtLLavePrivada.MaxLength = 600
        Me.txtLLavePrivada.Name = "txtLLavePrivada"
        Me.txtLLavePrivada.ReadOnly = True
        Me.txtLLavePrivada.Size = New System.Drawing.Size(31, 20)
        Me.txtLLavePrivada.TabIndex = 7
        Me.txtLLavePrivada.TabStop = False
        Me.txtLLavePrivada.Tag = "LlavePrivada"
        Me.txtLLavePrivada.Visible = False
        '
        'txtRutaCertificado
        '
        Me.txtRutaCertificado.Location = New System.Drawing.Point(666, 4)
        Me.txtRutaCertificado.Multiline = True
        Me.txtRutaCertificado.Name = "txtRutaCertificado"
        Me.txtRutaCertificado.ReadOnly = True
        Me.txtRutaCertificado.RootElement.StretchVertically = True
        Me.txtRutaCertificado.Size = New System.Drawing.Size(68, 15)
        Me.txtRutaCertificado.TabIndex = 11
        Me.txtRutaCertificado.TabStop = False
        Me.txtRutaCertificado.Tag = "RutaCertificado"
        Me.txtRutaCertificado.Visible = False
        '
        'txtidPAC
        '
        Me.txtidPAC.Location = New System.Drawing.Point(608, 3)
        Me.txtidPAC.Multiline = True
        Me.txtidPAC.Name = "txtidPAC"
        Me.txtidPAC.ReadOnly = True
        Me.txtidPAC.RootElement.StretchVertically = True
        Me.txtidPAC.Size = New System.Drawing.Size(52, 18)
        Me.txtidPAC.TabIndex = 10
        Me.txtidPAC.TabStop = False
        Me.txtidPAC.Tag = "idPAC"
        Me.txtidPAC.Visible = False
        '
        'txtTipoRelacion
        '
        Me.txtTipoRelacion.Location = New System.Drawing.Point(930, 7)
        Me.txtTipoRelacion.Multiline = True
        Me.txtTipoRelacion.Name = "txtTipoRelacion"
        Me.txtTipoRelacion.ReadOnly = True
        Me.txtTipoRelacion.RootElement.StretchVertically = True
        Me.txtTipoRelacion.Size = New System.Drawing.Size(32, 12)
        Me.txtTipoRelacion.TabIndex = 36
        Me.txtTipoRelacion.TabStop = False
        Me.txtTipoRelacion.Tag = "TipoRelacion"
        Me.txtTipoRelacion.Text = "0"
        Me.txtTipoRelacion.Visible = False
        '
        'txtRFCPAC
        '
        Me.txtRFCPAC.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtRFCPAC.Location = New System.Drawing.Point(738, 1)
        Me.txtRFCPAC.Multiline = True
        Me.txtRFCPAC.Name = "txtRFCPAC"
        Me.txtRFCPAC.ReadOnly = True
        Me.txtRFCPAC.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtRFCPAC.RootElement.StretchVertically = True
        Me.txtRFCPAC.Size = New System.Drawing.Size(40, 21)
        Me.txtRFCPAC.TabIndex = 96
        Me.txtRFCPAC.TabStop = False
        Me.txtRFCPAC.Tag = "RFCPAC"
        Me.txtRFCPAC.Visible = False
        '
        'frmFacturaConstConDetalle33
        '
        Me.AllowResize = False
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.ClientSize = New System.Drawing.Size(1082, 719)
        Me.Controls.Add(Me.txtRFCPAC)
        Me.Controls.Add(Me.txtTipoRelacion)
        Me.Controls.Add(Me.txtidPAC)
        Me.Controls.Add(Me.txtRutaCertificado)
        Me.Controls.Add(Me.txtLLavePrivada)
        Me.Controls.Add(Me.panelPie)
        Me.Controls.Add(Me.PanelDetalle)
        Me.Controls.Add(Me.txtFacturado)
        Me.Controls.Add(Me.txtidCliente)
        Me.Controls.Add(Me.txtUUID)
        Me.Controls.Add(Me.txtRutaXML)
        Me.Controls.Add(Me.txtidEmpresa)
        Me.Controls.Add(Me.txtidFactura)
        Me.Controls.Add(Me.PanelEncabezado)
        Me.Controls.Add(Me.txtFechaSat)
        Me.Controls.Add(Me.RadPanelBar3)
        Me.Controls.Add(Me.txtDatosEnvio)
        Me.Controls.Add(Me.Label3)
        Me.KeyPreview = True
        Me.Name = "frmFacturaConstConDetalle33"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "v"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.btnBuscarCliente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnBuscarConcepto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnAgregarConcepto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnUnidadMedida, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnCFDiRelacionados, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtidFactura, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnEliminar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnLimpiar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelEncabezado, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEncabezado.ResumeLayout(False)
        Me.PanelEncabezado.PerformLayout()
        CType(Me.dgClientes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNombreCliente, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFechaSat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadPanelBar3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadPanelBar3.ResumeLayout(False)
        Me.RadPanelBar3.PerformLayout()
        CType(Me.btnComplementos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadButton1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnCobros, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnImprimir, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnMail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnTimbrar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnBuscar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtidEmpresa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRutaXML, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUUID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtidCliente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFacturado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.panelPie, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelPie.ResumeLayout(False)
        Me.panelPie.PerformLayout()
        CType(Me.txtSelloDigital, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCadenaOriginal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.txtCadenaOriginal.ResumeLayout(False)
        Me.txtCadenaOriginal.PerformLayout()
        CType(Me.txtCadenaOriginalTFD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelDetalle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelDetalle.ResumeLayout(False)
        Me.PanelDetalle.PerformLayout()
        CType(Me.dgProductos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblConcepto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgDetalle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDescripcion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLLavePrivada, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRutaCertificado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtidPAC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTipoRelacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRFCPAC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Private components As System.ComponentModel.IContainer
    Friend WithEvents Label25 As System.Windows.Forms.Label
End Class
