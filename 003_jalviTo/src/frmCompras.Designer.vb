Partial Class frmCompras
    Inherits Telerik.WinControls.UI.ShapedForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
    Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCompras))
        Me.RadPanelBar3 = New Telerik.WinControls.UI.RadPanelBar()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Barcode1 = New IDAutomation.Windows.Forms.LinearBarCode.Barcode()
        Me.btnEtiquetas = New Telerik.WinControls.UI.RadButton()
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton()
        Me.btnImprimir = New Telerik.WinControls.UI.RadButton()
        Me.btnLeerXML = New Telerik.WinControls.UI.RadButton()
        Me.btnPagos = New Telerik.WinControls.UI.RadButton()
        Me.btnEliminar = New Telerik.WinControls.UI.RadButton()
        Me.btnLimpiar = New Telerik.WinControls.UI.RadButton()
        Me.btnBuscar = New Telerik.WinControls.UI.RadButton()
        Me.btnGuardar = New Telerik.WinControls.UI.RadButton()
        Me.RadPanelBarGroupElement3 = New Telerik.WinControls.UI.RadPanelBarGroupElement()
        Me.txtidEmpresa = New Telerik.WinControls.UI.RadTextBox()
        Me.txtidCompra = New Telerik.WinControls.UI.RadTextBox()
        Me.PanelEncabezado = New Telerik.WinControls.UI.RadPanel()
        Me.dtpFecha = New Telerik.WinControls.UI.RadDateTimePicker()
        Me.dgProveedores = New System.Windows.Forms.DataGridView()
        Me.lblSaldo = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.lblEstatus = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtObservaciones = New System.Windows.Forms.TextBox()
        Me.btnBuscarProveedor = New Telerik.WinControls.UI.RadButton()
        Me.txtCodigoProveedor = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txtFolio = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cbTipoDocumento = New System.Windows.Forms.ComboBox()
        Me.lblNombreProveedor = New Telerik.WinControls.UI.RadLabel()
        Me.txtFolioCompra = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.cbMoneda = New System.Windows.Forms.ComboBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.btnTipoGasto = New Telerik.WinControls.UI.RadButton()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.cbTipoGasto = New System.Windows.Forms.ComboBox()
        Me.cbMetodoPago = New System.Windows.Forms.ComboBox()
        Me.cbFormaPago = New System.Windows.Forms.ComboBox()
        Me.txtPorcientoUtilidad = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.cbAlmacen = New System.Windows.Forms.ComboBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.lblFechaVencimientoCredito = New System.Windows.Forms.Label()
        Me.txtFechaVencimientoCredito = New System.Windows.Forms.MaskedTextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.cbCondicionesPago = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtTotal = New Telerik.WinControls.UI.RadTextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtTotalIVA = New Telerik.WinControls.UI.RadTextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtDescuentoComercial = New Telerik.WinControls.UI.RadTextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtSubTotal = New Telerik.WinControls.UI.RadTextBox()
        Me.PanelDetalle = New Telerik.WinControls.UI.RadPanel()
        Me.dgProductos = New System.Windows.Forms.DataGridView()
        Me.btnAgregar = New Telerik.WinControls.UI.RadButton()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtCantidad = New System.Windows.Forms.TextBox()
        Me.lblNombreProducto = New Telerik.WinControls.UI.RadLabel()
        Me.btnBuscarProducto = New Telerik.WinControls.UI.RadButton()
        Me.txtIdentificador = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.dgDetalle = New System.Windows.Forms.DataGridView()
        Me.clidProducto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clModelo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clProducto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clIdentificador = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clCantidad = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clPrecioInicial = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clIVADetalle = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clDescuento = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clTotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnidadMedida = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clIEPSDetalle = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clidProductoSeries = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clidCompraDetalle = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clidProductoTallas = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clesProductoNuevo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clPorcientoUtilidad = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clObservaciones = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Eliminar = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.clBtnSeries = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.clBtnLotes = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.clbtnPrecios = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.clBtnTallas = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.txtIVA = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtPorcentajeDescuento = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtPrecio = New System.Windows.Forms.TextBox()
        Me.txtIEPS = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.btnCalculadora = New Telerik.WinControls.UI.RadButton()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.txtPorcentajeUtilidadDetalle = New System.Windows.Forms.TextBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.txtRutaXML = New Telerik.WinControls.UI.RadTextBox()
        Me.txtRutaPDF = New Telerik.WinControls.UI.RadTextBox()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.panelPie = New Telerik.WinControls.UI.RadPanel()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtTotalIEPS = New Telerik.WinControls.UI.RadTextBox()
        Me.txtDescuento = New Telerik.WinControls.UI.RadTextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        CType(Me.RadPanelBar3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadPanelBar3.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnEtiquetas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnImprimir, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnLeerXML, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnPagos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnEliminar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnLimpiar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnBuscar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtidEmpresa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtidCompra, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelEncabezado, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEncabezado.SuspendLayout()
        CType(Me.dtpFecha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgProveedores, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnBuscarProveedor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNombreProveedor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnTipoGasto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalIVA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDescuentoComercial, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSubTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelDetalle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelDetalle.SuspendLayout()
        CType(Me.dgProductos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnAgregar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNombreProducto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnBuscarProducto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgDetalle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnCalculadora, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRutaXML, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRutaPDF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.panelPie, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelPie.SuspendLayout()
        CType(Me.txtTotalIEPS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDescuento, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RadPanelBar3
        '
        Me.RadPanelBar3.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.RadPanelBar3.Caption = "Default Caption"
        Me.RadPanelBar3.CaptionTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadPanelBar3.Controls.Add(Me.PictureBox1)
        Me.RadPanelBar3.Controls.Add(Me.Barcode1)
        Me.RadPanelBar3.Controls.Add(Me.btnEtiquetas)
        Me.RadPanelBar3.Controls.Add(Me.btnCerrar)
        Me.RadPanelBar3.Controls.Add(Me.btnImprimir)
        Me.RadPanelBar3.Controls.Add(Me.btnLeerXML)
        Me.RadPanelBar3.Controls.Add(Me.btnPagos)
        Me.RadPanelBar3.Controls.Add(Me.btnEliminar)
        Me.RadPanelBar3.Controls.Add(Me.btnLimpiar)
        Me.RadPanelBar3.Controls.Add(Me.btnBuscar)
        Me.RadPanelBar3.Controls.Add(Me.btnGuardar)
        Me.RadPanelBar3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RadPanelBar3.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadPanelBarGroupElement3})
        Me.RadPanelBar3.Location = New System.Drawing.Point(0, 527)
        Me.RadPanelBar3.Name = "RadPanelBar3"
        Me.RadPanelBar3.Size = New System.Drawing.Size(1118, 87)
        Me.RadPanelBar3.TabIndex = 3
        Me.RadPanelBar3.Text = "RadPanelBar3"
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox1.Location = New System.Drawing.Point(489, 40)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(94, 20)
        Me.PictureBox1.TabIndex = 201
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        '
        'Barcode1
        '
        Me.Barcode1.ApplyTilde = True
        Me.Barcode1.BarHeightCM = 1.0!
        Me.Barcode1.BearerBarHorizontal = CType(0, Short)
        Me.Barcode1.BearerBarVertical = CType(0, Short)
        Me.Barcode1.CaptionAbove = ""
        Me.Barcode1.CaptionBelow = ""
        Me.Barcode1.CaptionBottomAlignment = System.Drawing.StringAlignment.Center
        Me.Barcode1.CaptionBottomColor = System.Drawing.Color.Black
        Me.Barcode1.CaptionBottomSpace = 0.1!
        Me.Barcode1.CaptionFontAbove = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.Barcode1.CaptionFontBelow = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.Barcode1.CaptionTopAlignment = System.Drawing.StringAlignment.Center
        Me.Barcode1.CaptionTopColor = System.Drawing.Color.Black
        Me.Barcode1.CaptionTopSpace = 0.1!
        Me.Barcode1.CharacterGrouping = CType(0, Short)
        Me.Barcode1.CheckCharacter = False
        Me.Barcode1.CheckCharacterInText = False
        Me.Barcode1.CODABARStartChar = "A"
        Me.Barcode1.CODABARStopChar = "B"
        Me.Barcode1.Code128Set = CType(0, IDAutomation.Windows.Forms.LinearBarCode.Code128CharacterSets)
        Me.Barcode1.DataToEncode = "1234567890"
        Me.Barcode1.DoPaint = True
        Me.Barcode1.FitControlToBarcode = True
        Me.Barcode1.LeftMarginCM = 0.2!
        Me.Barcode1.Location = New System.Drawing.Point(312, 29)
        Me.Barcode1.Name = "Barcode1"
        Me.Barcode1.NarrowToWideRatio = 2.0!
        Me.Barcode1.OneBitPerPixelImage = False
        Me.Barcode1.PostnetHeightShort = 0.127!
        Me.Barcode1.PostnetHeightTall = 0.3226!
        Me.Barcode1.PostnetSpacing = 0.064!
        Me.Barcode1.Resolution = CType(0, IDAutomation.Windows.Forms.LinearBarCode.Resolutions)
        Me.Barcode1.ResolutionCustomDPI = 96.0!
        Me.Barcode1.ResolutionPrinterToUse = ""
        Me.Barcode1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Barcode1.RotationAngle = CType(0, IDAutomation.Windows.Forms.LinearBarCode.RotationAngles)
        Me.Barcode1.ShowText = False
        Me.Barcode1.ShowTextLocation = CType(1, IDAutomation.Windows.Forms.LinearBarCode.HRTextPositions)
        Me.Barcode1.Size = New System.Drawing.Size(171, 54)
        Me.Barcode1.SuppSeparationCM = 0.349!
        Me.Barcode1.SymbologyID = CType(3, IDAutomation.Windows.Forms.LinearBarCode.Symbologies)
        Me.Barcode1.TabIndex = 200
        Me.Barcode1.TextFontColor = System.Drawing.Color.Black
        Me.Barcode1.TextMarginCM = 0.1!
        Me.Barcode1.TopMarginCM = 0.2!
        Me.Barcode1.UPCESystem = "1"
        Me.Barcode1.Visible = False
        Me.Barcode1.WhiteBarIncrease = 0.0!
        Me.Barcode1.XDimensionCM = 0.0259!
        Me.Barcode1.XDimensionMILS = 10.2362!
        '
        'btnEtiquetas
        '
        Me.btnEtiquetas.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnEtiquetas.BackColor = System.Drawing.Color.Transparent
        Me.btnEtiquetas.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnEtiquetas.Enabled = False
        Me.btnEtiquetas.Image = My.Resources.Resources.sale
        Me.btnEtiquetas.Location = New System.Drawing.Point(210, 40)
        Me.btnEtiquetas.Name = "btnEtiquetas"
        Me.btnEtiquetas.Size = New System.Drawing.Size(84, 35)
        Me.btnEtiquetas.TabIndex = 2
        Me.btnEtiquetas.Text = "Etiquetas"
        Me.btnEtiquetas.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.btnEtiquetas.Visible = False
        '
        'btnCerrar
        '
        Me.btnCerrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCerrar.BackColor = System.Drawing.Color.Transparent
        Me.btnCerrar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCerrar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCerrar.Image = My.Resources.Resources.Close1
        Me.btnCerrar.Location = New System.Drawing.Point(1033, 40)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.Size = New System.Drawing.Size(75, 35)
        Me.btnCerrar.TabIndex = 7
        Me.btnCerrar.Text = "&Cerrar"
        Me.btnCerrar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnImprimir
        '
        Me.btnImprimir.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnImprimir.BackColor = System.Drawing.Color.Transparent
        Me.btnImprimir.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnImprimir.Enabled = False
        Me.btnImprimir.Image = My.Resources.Resources.Printer
        Me.btnImprimir.Location = New System.Drawing.Point(945, 40)
        Me.btnImprimir.Name = "btnImprimir"
        Me.btnImprimir.Size = New System.Drawing.Size(82, 35)
        Me.btnImprimir.TabIndex = 6
        Me.btnImprimir.Text = "Im&primir"
        Me.btnImprimir.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnLeerXML
        '
        Me.btnLeerXML.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnLeerXML.BackColor = System.Drawing.Color.Transparent
        Me.btnLeerXML.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnLeerXML.Image = My.Resources.Resources.esat
        Me.btnLeerXML.Location = New System.Drawing.Point(108, 40)
        Me.btnLeerXML.Name = "btnLeerXML"
        Me.btnLeerXML.Size = New System.Drawing.Size(84, 35)
        Me.btnLeerXML.TabIndex = 1
        Me.btnLeerXML.Text = "Leer XML"
        Me.btnLeerXML.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnPagos
        '
        Me.btnPagos.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPagos.BackColor = System.Drawing.Color.Transparent
        Me.btnPagos.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPagos.Enabled = False
        Me.btnPagos.Image = My.Resources.Resources.Dinero
        Me.btnPagos.Location = New System.Drawing.Point(26, 40)
        Me.btnPagos.Name = "btnPagos"
        Me.btnPagos.Size = New System.Drawing.Size(73, 35)
        Me.btnPagos.TabIndex = 0
        Me.btnPagos.Text = "Pa&gos"
        Me.btnPagos.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnEliminar
        '
        Me.btnEliminar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEliminar.BackColor = System.Drawing.Color.Transparent
        Me.btnEliminar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnEliminar.Image = My.Resources.Resources.Actions_trash_empty_icon
        Me.btnEliminar.Location = New System.Drawing.Point(865, 40)
        Me.btnEliminar.Name = "btnEliminar"
        Me.btnEliminar.Size = New System.Drawing.Size(76, 35)
        Me.btnEliminar.TabIndex = 5
        Me.btnEliminar.Text = "Cance&lar"
        Me.btnEliminar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnLimpiar
        '
        Me.btnLimpiar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnLimpiar.BackColor = System.Drawing.Color.Transparent
        Me.btnLimpiar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnLimpiar.Image = My.Resources.Resources._New
        Me.btnLimpiar.Location = New System.Drawing.Point(700, 40)
        Me.btnLimpiar.Name = "btnLimpiar"
        Me.btnLimpiar.Size = New System.Drawing.Size(77, 35)
        Me.btnLimpiar.TabIndex = 3
        Me.btnLimpiar.Text = "&Nueva"
        Me.btnLimpiar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnBuscar
        '
        Me.btnBuscar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBuscar.BackColor = System.Drawing.Color.Transparent
        Me.btnBuscar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBuscar.Image = My.Resources.Resources.Buscar2uscar
        Me.btnBuscar.Location = New System.Drawing.Point(616, 40)
        Me.btnBuscar.Name = "btnBuscar"
        Me.btnBuscar.Size = New System.Drawing.Size(79, 35)
        Me.btnBuscar.TabIndex = 2
        Me.btnBuscar.Text = "&Buscar"
        Me.btnBuscar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnGuardar
        '
        Me.btnGuardar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnGuardar.BackColor = System.Drawing.Color.Transparent
        Me.btnGuardar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnGuardar.Image = My.Resources.Resources.Save
        Me.btnGuardar.Location = New System.Drawing.Point(783, 40)
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.Size = New System.Drawing.Size(76, 35)
        Me.btnGuardar.TabIndex = 4
        Me.btnGuardar.Text = "&Guardar"
        Me.btnGuardar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'RadPanelBarGroupElement3
        '
        Me.RadPanelBarGroupElement3.Caption = "Compras                                        CTRL+O Convertir ordenes de compra                             CTRL+F Precargar compra"
        Me.RadPanelBarGroupElement3.ContentPanel.BackColor = System.Drawing.SystemColors.Control
        Me.RadPanelBarGroupElement3.ContentPanel.CausesValidation = True
        Me.RadPanelBarGroupElement3.Expanded = True
        Me.RadPanelBarGroupElement3.GroupCollapseExplorerBarImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupCollapseExplorerBarImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.GroupCollapseVSImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupCollapseVSImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.GroupExpandExplorerBarImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupExpandExplorerBarImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.GroupExpandVSImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupExpandVSImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.Name = "RadPanelBarGroupElement3"
        Me.RadPanelBarGroupElement3.Selected = True
        Me.RadPanelBarGroupElement3.Text = "Compras                                        CTRL+O Convertir ordenes de compra                             CTRL+F Precargar compra"
        '
        'txtidEmpresa
        '
        Me.txtidEmpresa.Location = New System.Drawing.Point(156, 1)
        Me.txtidEmpresa.Name = "txtidEmpresa"
        Me.txtidEmpresa.ReadOnly = True
        Me.txtidEmpresa.Size = New System.Drawing.Size(97, 20)
        Me.txtidEmpresa.TabIndex = 5
        Me.txtidEmpresa.TabStop = False
        Me.txtidEmpresa.Tag = "idEmpresa"
        Me.txtidEmpresa.Visible = False
        '
        'txtidCompra
        '
        Me.txtidCompra.Location = New System.Drawing.Point(53, 1)
        Me.txtidCompra.Name = "txtidCompra"
        Me.txtidCompra.ReadOnly = True
        Me.txtidCompra.Size = New System.Drawing.Size(97, 20)
        Me.txtidCompra.TabIndex = 4
        Me.txtidCompra.TabStop = False
        Me.txtidCompra.Tag = "idCompra"
        Me.txtidCompra.Visible = False
        '
        'PanelEncabezado
        '
        Me.PanelEncabezado.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelEncabezado.Controls.Add(Me.dtpFecha)
        Me.PanelEncabezado.Controls.Add(Me.dgProveedores)
        Me.PanelEncabezado.Controls.Add(Me.lblSaldo)
        Me.PanelEncabezado.Controls.Add(Me.Label30)
        Me.PanelEncabezado.Controls.Add(Me.Label19)
        Me.PanelEncabezado.Controls.Add(Me.lblEstatus)
        Me.PanelEncabezado.Controls.Add(Me.Label3)
        Me.PanelEncabezado.Controls.Add(Me.txtObservaciones)
        Me.PanelEncabezado.Controls.Add(Me.btnBuscarProveedor)
        Me.PanelEncabezado.Controls.Add(Me.txtCodigoProveedor)
        Me.PanelEncabezado.Controls.Add(Me.Label2)
        Me.PanelEncabezado.Controls.Add(Me.Label1)
        Me.PanelEncabezado.Controls.Add(Me.Label20)
        Me.PanelEncabezado.Controls.Add(Me.txtFolio)
        Me.PanelEncabezado.Controls.Add(Me.Label5)
        Me.PanelEncabezado.Controls.Add(Me.Label4)
        Me.PanelEncabezado.Controls.Add(Me.cbTipoDocumento)
        Me.PanelEncabezado.Controls.Add(Me.lblNombreProveedor)
        Me.PanelEncabezado.Controls.Add(Me.txtFolioCompra)
        Me.PanelEncabezado.Controls.Add(Me.Label13)
        Me.PanelEncabezado.Controls.Add(Me.cbMoneda)
        Me.PanelEncabezado.Controls.Add(Me.Label31)
        Me.PanelEncabezado.Controls.Add(Me.btnTipoGasto)
        Me.PanelEncabezado.Controls.Add(Me.Label21)
        Me.PanelEncabezado.Controls.Add(Me.cbTipoGasto)
        Me.PanelEncabezado.Controls.Add(Me.cbMetodoPago)
        Me.PanelEncabezado.Controls.Add(Me.cbFormaPago)
        Me.PanelEncabezado.Controls.Add(Me.txtPorcientoUtilidad)
        Me.PanelEncabezado.Controls.Add(Me.Label22)
        Me.PanelEncabezado.Controls.Add(Me.cbAlmacen)
        Me.PanelEncabezado.Controls.Add(Me.Label24)
        Me.PanelEncabezado.Controls.Add(Me.lblFechaVencimientoCredito)
        Me.PanelEncabezado.Controls.Add(Me.txtFechaVencimientoCredito)
        Me.PanelEncabezado.Controls.Add(Me.Label25)
        Me.PanelEncabezado.Controls.Add(Me.cbCondicionesPago)
        Me.PanelEncabezado.Location = New System.Drawing.Point(10, 27)
        Me.PanelEncabezado.Name = "PanelEncabezado"
        Me.PanelEncabezado.Size = New System.Drawing.Size(1096, 145)
        Me.PanelEncabezado.TabIndex = 0
        '
        'dtpFecha
        '
        Me.dtpFecha.AutoSize = True
        Me.dtpFecha.Checked = True
        Me.dtpFecha.Culture = New System.Globalization.CultureInfo("es-MX")
        Me.dtpFecha.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpFecha.Location = New System.Drawing.Point(82, 43)
        Me.dtpFecha.MaxDate = New Date(9998, 12, 31, 0, 0, 0, 0)
        Me.dtpFecha.MinDate = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.dtpFecha.Name = "dtpFecha"
        Me.dtpFecha.NullDate = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.dtpFecha.Size = New System.Drawing.Size(95, 22)
        Me.dtpFecha.TabIndex = 193
        Me.dtpFecha.Text = "Fecha inicial"
        Me.dtpFecha.Value = New Date(2010, 6, 25, 19, 22, 10, 904)
        '
        'dgProveedores
        '
        Me.dgProveedores.AllowUserToAddRows = False
        Me.dgProveedores.AllowUserToDeleteRows = False
        Me.dgProveedores.AllowUserToOrderColumns = True
        Me.dgProveedores.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.MenuHighlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.White
        Me.dgProveedores.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgProveedores.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgProveedores.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle17.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgProveedores.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle17
        Me.dgProveedores.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle18.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgProveedores.DefaultCellStyle = DataGridViewCellStyle18
        Me.dgProveedores.Location = New System.Drawing.Point(266, 4)
        Me.dgProveedores.MultiSelect = False
        Me.dgProveedores.Name = "dgProveedores"
        Me.dgProveedores.ReadOnly = True
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle19.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle19.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle19.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle19.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle19.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgProveedores.RowHeadersDefaultCellStyle = DataGridViewCellStyle19
        Me.dgProveedores.RowHeadersVisible = False
        Me.dgProveedores.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgProveedores.Size = New System.Drawing.Size(827, 138)
        Me.dgProveedores.TabIndex = 19
        Me.dgProveedores.Visible = False
        '
        'lblSaldo
        '
        Me.lblSaldo.AutoSize = True
        Me.lblSaldo.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSaldo.Location = New System.Drawing.Point(781, 50)
        Me.lblSaldo.Name = "lblSaldo"
        Me.lblSaldo.Size = New System.Drawing.Size(38, 13)
        Me.lblSaldo.TabIndex = 14
        Me.lblSaldo.Text = "$0.00"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(709, 50)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(52, 13)
        Me.Label30.TabIndex = 13
        Me.Label30.Text = "Pagado:"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(411, 4)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(101, 13)
        Me.Label19.TabIndex = 4
        Me.Label19.Text = "Método de pago:"
        '
        'lblEstatus
        '
        Me.lblEstatus.AutoSize = True
        Me.lblEstatus.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEstatus.Location = New System.Drawing.Point(638, 50)
        Me.lblEstatus.Name = "lblEstatus"
        Me.lblEstatus.Size = New System.Drawing.Size(43, 13)
        Me.lblEstatus.TabIndex = 12
        Me.lblEstatus.Text = "Activa"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(2, 104)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(93, 13)
        Me.Label3.TabIndex = 22
        Me.Label3.Text = "Observaciones:"
        '
        'txtObservaciones
        '
        Me.txtObservaciones.AcceptsReturn = True
        Me.txtObservaciones.Location = New System.Drawing.Point(101, 102)
        Me.txtObservaciones.MaxLength = 500
        Me.txtObservaciones.Multiline = True
        Me.txtObservaciones.Name = "txtObservaciones"
        Me.txtObservaciones.Size = New System.Drawing.Size(294, 36)
        Me.txtObservaciones.TabIndex = 23
        Me.txtObservaciones.Tag = "Observaciones"
        '
        'btnBuscarProveedor
        '
        Me.btnBuscarProveedor.BackColor = System.Drawing.Color.Transparent
        Me.btnBuscarProveedor.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBuscarProveedor.Image = My.Resources.Resources.Notary_icon
        Me.btnBuscarProveedor.ImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnBuscarProveedor.Location = New System.Drawing.Point(229, 65)
        Me.btnBuscarProveedor.Name = "btnBuscarProveedor"
        Me.btnBuscarProveedor.Size = New System.Drawing.Size(35, 36)
        Me.btnBuscarProveedor.TabIndex = 20
        Me.btnBuscarProveedor.TabStop = False
        Me.btnBuscarProveedor.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtCodigoProveedor
        '
        Me.txtCodigoProveedor.AcceptsReturn = True
        Me.txtCodigoProveedor.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCodigoProveedor.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodigoProveedor.Location = New System.Drawing.Point(101, 70)
        Me.txtCodigoProveedor.MaxLength = 13
        Me.txtCodigoProveedor.Name = "txtCodigoProveedor"
        Me.txtCodigoProveedor.Size = New System.Drawing.Size(122, 20)
        Me.txtCodigoProveedor.TabIndex = 18
        Me.txtCodigoProveedor.Tag = "CodigoCliente"
        Me.txtCodigoProveedor.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtCodigoProveedor, "Teclee  RFC del proveedor")
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(4, 73)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(93, 13)
        Me.Label2.TabIndex = 17
        Me.Label2.Text = "RFC proveedor:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(231, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(94, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Forma de pago:"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(205, 47)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(36, 13)
        Me.Label20.TabIndex = 10
        Me.Label20.Text = "Folio:"
        '
        'txtFolio
        '
        Me.txtFolio.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtFolio.Location = New System.Drawing.Point(247, 44)
        Me.txtFolio.MaxLength = 40
        Me.txtFolio.Name = "txtFolio"
        Me.txtFolio.Size = New System.Drawing.Size(379, 20)
        Me.txtFolio.TabIndex = 11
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
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Fecha:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(16, 4)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(62, 13)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Tipo dcto:"
        '
        'cbTipoDocumento
        '
        Me.cbTipoDocumento.BackColor = System.Drawing.Color.AliceBlue
        Me.cbTipoDocumento.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbTipoDocumento.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbTipoDocumento.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbTipoDocumento.FormattingEnabled = True
        Me.cbTipoDocumento.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbTipoDocumento.Location = New System.Drawing.Point(18, 18)
        Me.cbTipoDocumento.Name = "cbTipoDocumento"
        Me.cbTipoDocumento.Size = New System.Drawing.Size(202, 22)
        Me.cbTipoDocumento.TabIndex = 1
        Me.cbTipoDocumento.Tag = "TipoDocumento"
        '
        'lblNombreProveedor
        '
        Me.lblNombreProveedor.AutoScroll = True
        Me.lblNombreProveedor.AutoSize = False
        Me.lblNombreProveedor.Location = New System.Drawing.Point(271, 71)
        Me.lblNombreProveedor.Name = "lblNombreProveedor"
        '
        '
        '
        Me.lblNombreProveedor.RootElement.StretchHorizontally = True
        Me.lblNombreProveedor.RootElement.StretchVertically = True
        Me.lblNombreProveedor.Size = New System.Drawing.Size(499, 20)
        Me.lblNombreProveedor.TabIndex = 21
        '
        'txtFolioCompra
        '
        Me.txtFolioCompra.BackColor = System.Drawing.Color.AliceBlue
        Me.txtFolioCompra.Location = New System.Drawing.Point(890, 47)
        Me.txtFolioCompra.MaxLength = 20
        Me.txtFolioCompra.Name = "txtFolioCompra"
        Me.txtFolioCompra.ReadOnly = True
        Me.txtFolioCompra.Size = New System.Drawing.Size(79, 20)
        Me.txtFolioCompra.TabIndex = 16
        Me.txtFolioCompra.TabStop = False
        Me.txtFolioCompra.Tag = "FolioCompra"
        Me.txtFolioCompra.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(830, 50)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(54, 13)
        Me.Label13.TabIndex = 15
        Me.Label13.Text = "Número:"
        '
        'cbMoneda
        '
        Me.cbMoneda.BackColor = System.Drawing.Color.AliceBlue
        Me.cbMoneda.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbMoneda.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbMoneda.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbMoneda.FormattingEnabled = True
        Me.cbMoneda.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbMoneda.Location = New System.Drawing.Point(994, 69)
        Me.cbMoneda.Name = "cbMoneda"
        Me.cbMoneda.Size = New System.Drawing.Size(64, 22)
        Me.cbMoneda.TabIndex = 7
        Me.cbMoneda.Tag = "Moneda"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label31.Location = New System.Drawing.Point(997, 52)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(55, 13)
        Me.Label31.TabIndex = 6
        Me.Label31.Text = "Moneda:"
        '
        'btnTipoGasto
        '
        Me.btnTipoGasto.BackColor = System.Drawing.Color.Transparent
        Me.btnTipoGasto.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnTipoGasto.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnTipoGasto.Image = My.Resources.Resources.folder_text_file
        Me.btnTipoGasto.ImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnTipoGasto.Location = New System.Drawing.Point(826, 102)
        Me.btnTipoGasto.Name = "btnTipoGasto"
        Me.btnTipoGasto.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnTipoGasto.Size = New System.Drawing.Size(37, 35)
        Me.btnTipoGasto.TabIndex = 28
        Me.btnTipoGasto.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.btnTipoGasto, "Clic para agregar una nueva unidad de medida al catalogo.")
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(544, 106)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(69, 13)
        Me.Label21.TabIndex = 26
        Me.Label21.Text = "Tipo gasto:"
        '
        'cbTipoGasto
        '
        Me.cbTipoGasto.BackColor = System.Drawing.Color.AliceBlue
        Me.cbTipoGasto.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbTipoGasto.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbTipoGasto.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbTipoGasto.FormattingEnabled = True
        Me.cbTipoGasto.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbTipoGasto.Location = New System.Drawing.Point(618, 104)
        Me.cbTipoGasto.Name = "cbTipoGasto"
        Me.cbTipoGasto.Size = New System.Drawing.Size(202, 22)
        Me.cbTipoGasto.TabIndex = 27
        Me.cbTipoGasto.Tag = "TipoDocumento"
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
        Me.cbMetodoPago.Location = New System.Drawing.Point(417, 18)
        Me.cbMetodoPago.Name = "cbMetodoPago"
        Me.cbMetodoPago.Size = New System.Drawing.Size(171, 22)
        Me.cbMetodoPago.TabIndex = 5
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
        Me.cbFormaPago.Location = New System.Drawing.Point(234, 18)
        Me.cbFormaPago.Name = "cbFormaPago"
        Me.cbFormaPago.Size = New System.Drawing.Size(171, 22)
        Me.cbFormaPago.TabIndex = 3
        Me.cbFormaPago.Tag = "Seleccione Forma Pago"
        '
        'txtPorcientoUtilidad
        '
        Me.txtPorcientoUtilidad.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPorcientoUtilidad.Location = New System.Drawing.Point(402, 115)
        Me.txtPorcientoUtilidad.MaxLength = 20
        Me.txtPorcientoUtilidad.Name = "txtPorcientoUtilidad"
        Me.txtPorcientoUtilidad.Size = New System.Drawing.Size(81, 22)
        Me.txtPorcientoUtilidad.TabIndex = 25
        Me.txtPorcientoUtilidad.Tag = "PorcientoUtilidad"
        Me.txtPorcientoUtilidad.Text = "0"
        Me.txtPorcientoUtilidad.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtPorcientoUtilidad, "Ingrese el porcentaje de descuento que desee aplicar a todo el comprobante.")
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(414, 102)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(69, 13)
        Me.Label22.TabIndex = 24
        Me.Label22.Text = "% Utilidad:"
        '
        'cbAlmacen
        '
        Me.cbAlmacen.BackColor = System.Drawing.Color.AliceBlue
        Me.cbAlmacen.DropDownHeight = 200
        Me.cbAlmacen.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbAlmacen.DropDownWidth = 450
        Me.cbAlmacen.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbAlmacen.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbAlmacen.FormattingEnabled = True
        Me.cbAlmacen.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbAlmacen.IntegralHeight = False
        Me.cbAlmacen.Location = New System.Drawing.Point(898, 18)
        Me.cbAlmacen.Name = "cbAlmacen"
        Me.cbAlmacen.Size = New System.Drawing.Size(171, 22)
        Me.cbAlmacen.TabIndex = 30
        Me.cbAlmacen.Tag = "MetodoPago"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(895, 4)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(59, 13)
        Me.Label24.TabIndex = 29
        Me.Label24.Text = "Almacén:"
        '
        'lblFechaVencimientoCredito
        '
        Me.lblFechaVencimientoCredito.AutoSize = True
        Me.lblFechaVencimientoCredito.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblFechaVencimientoCredito.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFechaVencimientoCredito.Location = New System.Drawing.Point(766, 4)
        Me.lblFechaVencimientoCredito.Name = "lblFechaVencimientoCredito"
        Me.lblFechaVencimientoCredito.Size = New System.Drawing.Size(116, 13)
        Me.lblFechaVencimientoCredito.TabIndex = 41
        Me.lblFechaVencimientoCredito.Text = "Fecha vencimiento:"
        Me.lblFechaVencimientoCredito.Visible = False
        '
        'txtFechaVencimientoCredito
        '
        Me.txtFechaVencimientoCredito.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFechaVencimientoCredito.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.txtFechaVencimientoCredito.Location = New System.Drawing.Point(793, 19)
        Me.txtFechaVencimientoCredito.Mask = "00/00/0000"
        Me.txtFechaVencimientoCredito.Name = "txtFechaVencimientoCredito"
        Me.txtFechaVencimientoCredito.Size = New System.Drawing.Size(70, 20)
        Me.txtFechaVencimientoCredito.TabIndex = 40
        Me.txtFechaVencimientoCredito.Tag = "FechaCobro"
        Me.txtFechaVencimientoCredito.ValidatingType = GetType(Date)
        Me.txtFechaVencimientoCredito.Visible = False
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(591, 4)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(125, 13)
        Me.Label25.TabIndex = 31
        Me.Label25.Text = "Condiciones de pago:"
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
        Me.cbCondicionesPago.Location = New System.Drawing.Point(597, 18)
        Me.cbCondicionesPago.Name = "cbCondicionesPago"
        Me.cbCondicionesPago.Size = New System.Drawing.Size(171, 22)
        Me.cbCondicionesPago.TabIndex = 32
        Me.cbCondicionesPago.Tag = "MetodoPago"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(838, 9)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(39, 13)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Total:"
        '
        'txtTotal
        '
        Me.txtTotal.Location = New System.Drawing.Point(880, 6)
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.Size = New System.Drawing.Size(85, 20)
        Me.txtTotal.TabIndex = 11
        Me.txtTotal.TabStop = False
        Me.txtTotal.Tag = "Total"
        Me.txtTotal.Text = "0.00"
        Me.txtTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(717, 9)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(30, 13)
        Me.Label8.TabIndex = 8
        Me.Label8.Text = "IVA:"
        '
        'txtTotalIVA
        '
        Me.txtTotalIVA.Location = New System.Drawing.Point(750, 6)
        Me.txtTotalIVA.Name = "txtTotalIVA"
        Me.txtTotalIVA.Size = New System.Drawing.Size(85, 20)
        Me.txtTotalIVA.TabIndex = 9
        Me.txtTotalIVA.TabStop = False
        Me.txtTotalIVA.Tag = "IVA"
        Me.txtTotalIVA.Text = "0.00"
        Me.txtTotalIVA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(369, 9)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(129, 13)
        Me.Label10.TabIndex = 4
        Me.Label10.Text = "Descuento Comercial:"
        '
        'txtDescuentoComercial
        '
        Me.txtDescuentoComercial.Location = New System.Drawing.Point(498, 6)
        Me.txtDescuentoComercial.Name = "txtDescuentoComercial"
        Me.txtDescuentoComercial.Size = New System.Drawing.Size(85, 20)
        Me.txtDescuentoComercial.TabIndex = 5
        Me.txtDescuentoComercial.Tag = "DescuentoComercial"
        Me.txtDescuentoComercial.Text = "0.00"
        Me.txtDescuentoComercial.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(48, 9)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(60, 13)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "SubTotal:"
        '
        'txtSubTotal
        '
        Me.txtSubTotal.Location = New System.Drawing.Point(111, 6)
        Me.txtSubTotal.Name = "txtSubTotal"
        Me.txtSubTotal.Size = New System.Drawing.Size(85, 20)
        Me.txtSubTotal.TabIndex = 1
        Me.txtSubTotal.TabStop = False
        Me.txtSubTotal.Tag = "SubTotal"
        Me.txtSubTotal.Text = "0.00"
        Me.txtSubTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PanelDetalle
        '
        Me.PanelDetalle.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelDetalle.Controls.Add(Me.dgProductos)
        Me.PanelDetalle.Controls.Add(Me.btnAgregar)
        Me.PanelDetalle.Controls.Add(Me.Label9)
        Me.PanelDetalle.Controls.Add(Me.txtCantidad)
        Me.PanelDetalle.Controls.Add(Me.lblNombreProducto)
        Me.PanelDetalle.Controls.Add(Me.btnBuscarProducto)
        Me.PanelDetalle.Controls.Add(Me.txtIdentificador)
        Me.PanelDetalle.Controls.Add(Me.Label7)
        Me.PanelDetalle.Controls.Add(Me.dgDetalle)
        Me.PanelDetalle.Controls.Add(Me.txtIVA)
        Me.PanelDetalle.Controls.Add(Me.Label14)
        Me.PanelDetalle.Controls.Add(Me.txtPorcentajeDescuento)
        Me.PanelDetalle.Controls.Add(Me.Label15)
        Me.PanelDetalle.Controls.Add(Me.Label11)
        Me.PanelDetalle.Controls.Add(Me.txtPrecio)
        Me.PanelDetalle.Controls.Add(Me.txtIEPS)
        Me.PanelDetalle.Controls.Add(Me.Label18)
        Me.PanelDetalle.Controls.Add(Me.btnCalculadora)
        Me.PanelDetalle.Controls.Add(Me.Label23)
        Me.PanelDetalle.Controls.Add(Me.txtPorcentajeUtilidadDetalle)
        Me.PanelDetalle.Location = New System.Drawing.Point(10, 181)
        Me.PanelDetalle.Name = "PanelDetalle"
        Me.PanelDetalle.Size = New System.Drawing.Size(1098, 307)
        Me.PanelDetalle.TabIndex = 1
        '
        'dgProductos
        '
        Me.dgProductos.AllowUserToAddRows = False
        Me.dgProductos.AllowUserToDeleteRows = False
        Me.dgProductos.AllowUserToOrderColumns = True
        Me.dgProductos.AllowUserToResizeRows = False
        DataGridViewCellStyle20.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle20.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle20.SelectionBackColor = System.Drawing.SystemColors.MenuHighlight
        DataGridViewCellStyle20.SelectionForeColor = System.Drawing.Color.White
        Me.dgProductos.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle20
        Me.dgProductos.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgProductos.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle21.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle21.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle21.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle21.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle21.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgProductos.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle21
        Me.dgProductos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle22.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle22.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle22.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle22.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle22.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgProductos.DefaultCellStyle = DataGridViewCellStyle22
        Me.dgProductos.Location = New System.Drawing.Point(200, 6)
        Me.dgProductos.MultiSelect = False
        Me.dgProductos.Name = "dgProductos"
        Me.dgProductos.ReadOnly = True
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle23.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle23.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle23.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle23.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle23.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgProductos.RowHeadersDefaultCellStyle = DataGridViewCellStyle23
        Me.dgProductos.RowHeadersVisible = False
        Me.dgProductos.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgProductos.Size = New System.Drawing.Size(894, 295)
        Me.dgProductos.TabIndex = 2
        Me.dgProductos.Visible = False
        '
        'btnAgregar
        '
        Me.btnAgregar.BackColor = System.Drawing.Color.Transparent
        Me.btnAgregar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAgregar.Image = My.Resources.Resources.Agregar_venta32
        Me.btnAgregar.ImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAgregar.Location = New System.Drawing.Point(772, 38)
        Me.btnAgregar.Name = "btnAgregar"
        Me.btnAgregar.Size = New System.Drawing.Size(36, 35)
        Me.btnAgregar.TabIndex = 17
        Me.btnAgregar.TabStop = False
        Me.btnAgregar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(13, 48)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(60, 13)
        Me.Label9.TabIndex = 4
        Me.Label9.Text = "Cantidad:"
        '
        'txtCantidad
        '
        Me.txtCantidad.Location = New System.Drawing.Point(76, 45)
        Me.txtCantidad.MaxLength = 20
        Me.txtCantidad.Name = "txtCantidad"
        Me.txtCantidad.Size = New System.Drawing.Size(79, 20)
        Me.txtCantidad.TabIndex = 5
        Me.txtCantidad.Tag = "Cantidad"
        Me.txtCantidad.Text = "0"
        Me.txtCantidad.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblNombreProducto
        '
        Me.lblNombreProducto.AutoScroll = True
        Me.lblNombreProducto.AutoSize = False
        Me.lblNombreProducto.Location = New System.Drawing.Point(200, 3)
        Me.lblNombreProducto.Name = "lblNombreProducto"
        '
        '
        '
        Me.lblNombreProducto.RootElement.StretchHorizontally = True
        Me.lblNombreProducto.RootElement.StretchVertically = True
        Me.lblNombreProducto.Size = New System.Drawing.Size(601, 33)
        Me.lblNombreProducto.TabIndex = 4
        '
        'btnBuscarProducto
        '
        Me.btnBuscarProducto.BackColor = System.Drawing.Color.Transparent
        Me.btnBuscarProducto.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBuscarProducto.Image = My.Resources.Resources.Package_add_icon
        Me.btnBuscarProducto.ImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnBuscarProducto.Location = New System.Drawing.Point(163, 3)
        Me.btnBuscarProducto.Name = "btnBuscarProducto"
        Me.btnBuscarProducto.Size = New System.Drawing.Size(35, 36)
        Me.btnBuscarProducto.TabIndex = 3
        Me.btnBuscarProducto.TabStop = False
        Me.btnBuscarProducto.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtIdentificador
        '
        Me.txtIdentificador.AcceptsReturn = True
        Me.txtIdentificador.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtIdentificador.Location = New System.Drawing.Point(76, 8)
        Me.txtIdentificador.MaxLength = 50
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
        Me.dgDetalle.AllowUserToAddRows = False
        Me.dgDetalle.AllowUserToDeleteRows = False
        DataGridViewCellStyle24.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle24.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle24.SelectionBackColor = System.Drawing.SystemColors.MenuHighlight
        DataGridViewCellStyle24.SelectionForeColor = System.Drawing.Color.White
        Me.dgDetalle.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle24
        Me.dgDetalle.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgDetalle.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgDetalle.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.dgDetalle.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgDetalle.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.clidProducto, Me.clModelo, Me.clProducto, Me.clIdentificador, Me.clCantidad, Me.clPrecioInicial, Me.clIVADetalle, Me.clDescuento, Me.clTotal, Me.UnidadMedida, Me.clIEPSDetalle, Me.clidProductoSeries, Me.clidCompraDetalle, Me.clidProductoTallas, Me.clesProductoNuevo, Me.clPorcientoUtilidad, Me.clObservaciones, Me.Eliminar, Me.clBtnSeries, Me.clBtnLotes, Me.clbtnPrecios, Me.clBtnTallas})
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgDetalle.DefaultCellStyle = DataGridViewCellStyle9
        Me.dgDetalle.Location = New System.Drawing.Point(11, 81)
        Me.dgDetalle.Name = "dgDetalle"
        Me.dgDetalle.ReadOnly = True
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgDetalle.RowHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.dgDetalle.Size = New System.Drawing.Size(1078, 223)
        Me.dgDetalle.TabIndex = 18
        '
        'clidProducto
        '
        Me.clidProducto.HeaderText = "idProducto"
        Me.clidProducto.Name = "clidProducto"
        Me.clidProducto.ReadOnly = True
        Me.clidProducto.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.clidProducto.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.clidProducto.Visible = False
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
        Me.clProducto.Width = 250
        '
        'clIdentificador
        '
        Me.clIdentificador.HeaderText = "Identificador"
        Me.clIdentificador.Name = "clIdentificador"
        Me.clIdentificador.ReadOnly = True
        Me.clIdentificador.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.clIdentificador.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'clCantidad
        '
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.Format = "N4"
        DataGridViewCellStyle12.NullValue = Nothing
        Me.clCantidad.DefaultCellStyle = DataGridViewCellStyle12
        Me.clCantidad.HeaderText = "Cantidad"
        Me.clCantidad.Name = "clCantidad"
        Me.clCantidad.ReadOnly = True
        Me.clCantidad.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.clCantidad.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.clCantidad.Width = 60
        '
        'clPrecioInicial
        '
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle13.Format = "c2"
        DataGridViewCellStyle13.NullValue = Nothing
        Me.clPrecioInicial.DefaultCellStyle = DataGridViewCellStyle13
        Me.clPrecioInicial.HeaderText = "Precio"
        Me.clPrecioInicial.Name = "clPrecioInicial"
        Me.clPrecioInicial.ReadOnly = True
        Me.clPrecioInicial.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.clPrecioInicial.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.clPrecioInicial.Width = 80
        '
        'clIVADetalle
        '
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.Format = "C2"
        Me.clIVADetalle.DefaultCellStyle = DataGridViewCellStyle14
        Me.clIVADetalle.HeaderText = "IVA"
        Me.clIVADetalle.Name = "clIVADetalle"
        Me.clIVADetalle.ReadOnly = True
        Me.clIVADetalle.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.clIVADetalle.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.clIVADetalle.Width = 80
        '
        'clDescuento
        '
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15.Format = "C2"
        Me.clDescuento.DefaultCellStyle = DataGridViewCellStyle15
        Me.clDescuento.HeaderText = "Descuento"
        Me.clDescuento.Name = "clDescuento"
        Me.clDescuento.ReadOnly = True
        Me.clDescuento.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.clDescuento.Width = 80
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
        '
        'UnidadMedida
        '
        Me.UnidadMedida.HeaderText = "U.Medida"
        Me.UnidadMedida.Name = "UnidadMedida"
        Me.UnidadMedida.ReadOnly = True
        Me.UnidadMedida.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'clIEPSDetalle
        '
        Me.clIEPSDetalle.HeaderText = "IEPS"
        Me.clIEPSDetalle.Name = "clIEPSDetalle"
        Me.clIEPSDetalle.ReadOnly = True
        Me.clIEPSDetalle.Visible = False
        Me.clIEPSDetalle.Width = 80
        '
        'clidProductoSeries
        '
        Me.clidProductoSeries.HeaderText = "idProductoSeries"
        Me.clidProductoSeries.Name = "clidProductoSeries"
        Me.clidProductoSeries.ReadOnly = True
        Me.clidProductoSeries.Visible = False
        '
        'clidCompraDetalle
        '
        Me.clidCompraDetalle.HeaderText = "idCompraDetalle"
        Me.clidCompraDetalle.Name = "clidCompraDetalle"
        Me.clidCompraDetalle.ReadOnly = True
        Me.clidCompraDetalle.Visible = False
        '
        'clidProductoTallas
        '
        Me.clidProductoTallas.HeaderText = "idProductoTallas"
        Me.clidProductoTallas.Name = "clidProductoTallas"
        Me.clidProductoTallas.ReadOnly = True
        Me.clidProductoTallas.Visible = False
        '
        'clesProductoNuevo
        '
        Me.clesProductoNuevo.HeaderText = "ProductoNuevo"
        Me.clesProductoNuevo.Name = "clesProductoNuevo"
        Me.clesProductoNuevo.ReadOnly = True
        Me.clesProductoNuevo.Visible = False
        '
        'clPorcientoUtilidad
        '
        Me.clPorcientoUtilidad.HeaderText = "PorcientoUtilidad"
        Me.clPorcientoUtilidad.Name = "clPorcientoUtilidad"
        Me.clPorcientoUtilidad.ReadOnly = True
        Me.clPorcientoUtilidad.Visible = False
        '
        'clObservaciones
        '
        Me.clObservaciones.HeaderText = "Observaciones"
        Me.clObservaciones.Name = "clObservaciones"
        Me.clObservaciones.ReadOnly = True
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
        'clBtnSeries
        '
        Me.clBtnSeries.HeaderText = "Series"
        Me.clBtnSeries.Name = "clBtnSeries"
        Me.clBtnSeries.ReadOnly = True
        Me.clBtnSeries.Text = "Series"
        Me.clBtnSeries.UseColumnTextForButtonValue = True
        Me.clBtnSeries.Visible = False
        Me.clBtnSeries.Width = 80
        '
        'clBtnLotes
        '
        Me.clBtnLotes.HeaderText = "Lotes"
        Me.clBtnLotes.Name = "clBtnLotes"
        Me.clBtnLotes.ReadOnly = True
        Me.clBtnLotes.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.clBtnLotes.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.clBtnLotes.Text = "Lotes"
        Me.clBtnLotes.UseColumnTextForButtonValue = True
        Me.clBtnLotes.Visible = False
        Me.clBtnLotes.Width = 80
        '
        'clbtnPrecios
        '
        Me.clbtnPrecios.HeaderText = "Precios"
        Me.clbtnPrecios.Name = "clbtnPrecios"
        Me.clbtnPrecios.ReadOnly = True
        Me.clbtnPrecios.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.clbtnPrecios.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.clbtnPrecios.Text = "Precios"
        Me.clbtnPrecios.UseColumnTextForButtonValue = True
        '
        'clBtnTallas
        '
        Me.clBtnTallas.HeaderText = "Tallas"
        Me.clBtnTallas.Name = "clBtnTallas"
        Me.clBtnTallas.ReadOnly = True
        Me.clBtnTallas.Text = "Tallas"
        Me.clBtnTallas.UseColumnTextForButtonValue = True
        Me.clBtnTallas.Visible = False
        Me.clBtnTallas.Width = 80
        '
        'txtIVA
        '
        Me.txtIVA.Location = New System.Drawing.Point(642, 48)
        Me.txtIVA.MaxLength = 20
        Me.txtIVA.Name = "txtIVA"
        Me.txtIVA.Size = New System.Drawing.Size(36, 20)
        Me.txtIVA.TabIndex = 14
        Me.txtIVA.Tag = "IVA"
        Me.txtIVA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(607, 51)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(30, 13)
        Me.Label14.TabIndex = 13
        Me.Label14.Text = "IVA:"
        '
        'txtPorcentajeDescuento
        '
        Me.txtPorcentajeDescuento.Location = New System.Drawing.Point(559, 48)
        Me.txtPorcentajeDescuento.MaxLength = 20
        Me.txtPorcentajeDescuento.Name = "txtPorcentajeDescuento"
        Me.txtPorcentajeDescuento.Size = New System.Drawing.Size(41, 20)
        Me.txtPorcentajeDescuento.TabIndex = 12
        Me.txtPorcentajeDescuento.Tag = "PorcentajeDescuento"
        Me.txtPorcentajeDescuento.Text = "0"
        Me.txtPorcentajeDescuento.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(469, 51)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(86, 13)
        Me.Label15.TabIndex = 11
        Me.Label15.Text = "% Descuento:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(162, 48)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(45, 13)
        Me.Label11.TabIndex = 6
        Me.Label11.Text = "Precio:"
        '
        'txtPrecio
        '
        Me.txtPrecio.Location = New System.Drawing.Point(218, 45)
        Me.txtPrecio.MaxLength = 20
        Me.txtPrecio.Name = "txtPrecio"
        Me.txtPrecio.Size = New System.Drawing.Size(79, 20)
        Me.txtPrecio.TabIndex = 7
        Me.txtPrecio.Tag = "Precio"
        Me.txtPrecio.Text = "0"
        Me.txtPrecio.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtIEPS
        '
        Me.txtIEPS.Location = New System.Drawing.Point(719, 48)
        Me.txtIEPS.MaxLength = 20
        Me.txtIEPS.Name = "txtIEPS"
        Me.txtIEPS.ReadOnly = True
        Me.txtIEPS.Size = New System.Drawing.Size(36, 20)
        Me.txtIEPS.TabIndex = 16
        Me.txtIEPS.Tag = "IEPS"
        Me.txtIEPS.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(684, 51)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(35, 13)
        Me.Label18.TabIndex = 15
        Me.Label18.Text = "IEPS:"
        '
        'btnCalculadora
        '
        Me.btnCalculadora.BackColor = System.Drawing.Color.Transparent
        Me.btnCalculadora.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCalculadora.Image = My.Resources.Resources.onebit_28
        Me.btnCalculadora.ImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnCalculadora.Location = New System.Drawing.Point(303, 38)
        Me.btnCalculadora.Name = "btnCalculadora"
        Me.btnCalculadora.Size = New System.Drawing.Size(37, 37)
        Me.btnCalculadora.TabIndex = 8
        Me.btnCalculadora.TabStop = False
        Me.btnCalculadora.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.btnCalculadora, "Abrir la calculadora")
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(345, 51)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(69, 13)
        Me.Label23.TabIndex = 9
        Me.Label23.Text = "% Utilidad:"
        '
        'txtPorcentajeUtilidadDetalle
        '
        Me.txtPorcentajeUtilidadDetalle.Location = New System.Drawing.Point(417, 48)
        Me.txtPorcentajeUtilidadDetalle.MaxLength = 20
        Me.txtPorcentajeUtilidadDetalle.Name = "txtPorcentajeUtilidadDetalle"
        Me.txtPorcentajeUtilidadDetalle.Size = New System.Drawing.Size(41, 20)
        Me.txtPorcentajeUtilidadDetalle.TabIndex = 10
        Me.txtPorcentajeUtilidadDetalle.Tag = "PorcentajeUtilidadDetalle"
        Me.txtPorcentajeUtilidadDetalle.Text = "0"
        Me.txtPorcentajeUtilidadDetalle.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        'txtRutaXML
        '
        Me.txtRutaXML.Location = New System.Drawing.Point(486, 1)
        Me.txtRutaXML.Name = "txtRutaXML"
        Me.txtRutaXML.ReadOnly = True
        Me.txtRutaXML.Size = New System.Drawing.Size(97, 20)
        Me.txtRutaXML.TabIndex = 6
        Me.txtRutaXML.TabStop = False
        Me.txtRutaXML.Tag = "RutaXML"
        Me.txtRutaXML.Visible = False
        '
        'txtRutaPDF
        '
        Me.txtRutaPDF.Location = New System.Drawing.Point(589, 1)
        Me.txtRutaPDF.Name = "txtRutaPDF"
        Me.txtRutaPDF.ReadOnly = True
        Me.txtRutaPDF.Size = New System.Drawing.Size(97, 20)
        Me.txtRutaPDF.TabIndex = 7
        Me.txtRutaPDF.TabStop = False
        Me.txtRutaPDF.Tag = "RutaPDF"
        Me.txtRutaPDF.Visible = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'panelPie
        '
        Me.panelPie.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.panelPie.Controls.Add(Me.Label17)
        Me.panelPie.Controls.Add(Me.txtTotalIEPS)
        Me.panelPie.Controls.Add(Me.txtDescuento)
        Me.panelPie.Controls.Add(Me.Label16)
        Me.panelPie.Controls.Add(Me.txtTotal)
        Me.panelPie.Controls.Add(Me.Label6)
        Me.panelPie.Controls.Add(Me.txtSubTotal)
        Me.panelPie.Controls.Add(Me.Label12)
        Me.panelPie.Controls.Add(Me.Label8)
        Me.panelPie.Controls.Add(Me.txtDescuentoComercial)
        Me.panelPie.Controls.Add(Me.txtTotalIVA)
        Me.panelPie.Controls.Add(Me.Label10)
        Me.panelPie.Location = New System.Drawing.Point(11, 488)
        Me.panelPie.Name = "panelPie"
        Me.panelPie.Size = New System.Drawing.Size(1098, 37)
        Me.panelPie.TabIndex = 2
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(593, 9)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(35, 13)
        Me.Label17.TabIndex = 6
        Me.Label17.Text = "IEPS:"
        '
        'txtTotalIEPS
        '
        Me.txtTotalIEPS.Location = New System.Drawing.Point(626, 6)
        Me.txtTotalIEPS.Name = "txtTotalIEPS"
        Me.txtTotalIEPS.Size = New System.Drawing.Size(85, 20)
        Me.txtTotalIEPS.TabIndex = 7
        Me.txtTotalIEPS.TabStop = False
        Me.txtTotalIEPS.Tag = "IVA"
        Me.txtTotalIEPS.Text = "0.00"
        Me.txtTotalIEPS.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDescuento
        '
        Me.txtDescuento.Location = New System.Drawing.Point(274, 6)
        Me.txtDescuento.Name = "txtDescuento"
        Me.txtDescuento.Size = New System.Drawing.Size(85, 20)
        Me.txtDescuento.TabIndex = 3
        Me.txtDescuento.TabStop = False
        Me.txtDescuento.Tag = "Descuento"
        Me.txtDescuento.Text = "0.00"
        Me.txtDescuento.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(201, 9)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(70, 13)
        Me.Label16.TabIndex = 2
        Me.Label16.Text = "Descuento:"
        '
        'frmCompras
        '
        Me.AllowResize = False
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.ClientSize = New System.Drawing.Size(1118, 614)
        Me.Controls.Add(Me.panelPie)
        Me.Controls.Add(Me.txtRutaPDF)
        Me.Controls.Add(Me.txtRutaXML)
        Me.Controls.Add(Me.PanelDetalle)
        Me.Controls.Add(Me.PanelEncabezado)
        Me.Controls.Add(Me.txtidEmpresa)
        Me.Controls.Add(Me.txtidCompra)
        Me.Controls.Add(Me.RadPanelBar3)
        Me.KeyPreview = True
        Me.Name = "frmCompras"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "r"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.RadPanelBar3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadPanelBar3.ResumeLayout(False)
        Me.RadPanelBar3.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnEtiquetas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnImprimir, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnLeerXML, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnPagos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnEliminar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnLimpiar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnBuscar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtidEmpresa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtidCompra, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelEncabezado, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEncabezado.ResumeLayout(False)
        Me.PanelEncabezado.PerformLayout()
        CType(Me.dtpFecha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgProveedores, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnBuscarProveedor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNombreProveedor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnTipoGasto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalIVA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDescuentoComercial, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSubTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelDetalle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelDetalle.ResumeLayout(False)
        Me.PanelDetalle.PerformLayout()
        CType(Me.dgProductos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnAgregar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNombreProducto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnBuscarProducto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgDetalle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnCalculadora, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRutaXML, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRutaPDF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.panelPie, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelPie.ResumeLayout(False)
        Me.panelPie.PerformLayout()
        CType(Me.txtTotalIEPS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDescuento, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
