<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProductos
    Inherits Telerik.WinControls.UI.ShapedForm

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.btnUnidadMedida = New Telerik.WinControls.UI.RadButton
        Me.Label1 = New System.Windows.Forms.Label
        Me.cbUnidadMedida = New System.Windows.Forms.ComboBox
        Me.txtidEmpresa = New Telerik.WinControls.UI.RadTextBox
        Me.txtIdentificador = New Telerik.WinControls.UI.RadTextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.btnTipoProducto = New Telerik.WinControls.UI.RadButton
        Me.lblPrecio1 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.cbTipoProducto = New System.Windows.Forms.ComboBox
        Me.txtidProducto = New Telerik.WinControls.UI.RadTextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtProducto = New Telerik.WinControls.UI.RadTextBox
        Me.txtPrecio = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.btnOpenImagen = New Telerik.WinControls.UI.RadButton
        Me.btnAlmacen = New Telerik.WinControls.UI.RadButton
        Me.txtIEPS = New System.Windows.Forms.TextBox
        Me.PictureImagen = New System.Windows.Forms.PictureBox
        Me.cbAplicaIVA = New System.Windows.Forms.ComboBox
        Me.cbMoneda = New System.Windows.Forms.ComboBox
        Me.txtPrecioPorcientoIEPS = New System.Windows.Forms.TextBox
        Me.txtCodigoProveedor = New Telerik.WinControls.UI.RadTextBox
        Me.btnSubFamilia = New Telerik.WinControls.UI.RadButton
        Me.btnBuscarClaveProdServ = New Telerik.WinControls.UI.RadButton
        Me.txtClaveProdServ = New Telerik.WinControls.UI.RadTextBox
        Me.cbPorcientoIEPS = New System.Windows.Forms.ComboBox
        Me.cbTienePredial = New System.Windows.Forms.ComboBox
        Me.txtPedimento = New Telerik.WinControls.UI.RadTextBox
        Me.txtPorcentajePrecio9 = New System.Windows.Forms.TextBox
        Me.txtPorcentajePrecio17 = New System.Windows.Forms.TextBox
        Me.txtPorcentajePrecio12 = New System.Windows.Forms.TextBox
        Me.txtPorcentajePrecio6 = New System.Windows.Forms.TextBox
        Me.txtPorcentajePrecio16 = New System.Windows.Forms.TextBox
        Me.txtPorcentajePrecio11 = New System.Windows.Forms.TextBox
        Me.txtPorcentajePrecio5 = New System.Windows.Forms.TextBox
        Me.txtPorcentajePrecio20 = New System.Windows.Forms.TextBox
        Me.txtPorcentajePrecio15 = New System.Windows.Forms.TextBox
        Me.txtPorcentajePrecio10 = New System.Windows.Forms.TextBox
        Me.txtPorcentajePrecio4 = New System.Windows.Forms.TextBox
        Me.txtPorcentajePrecio19 = New System.Windows.Forms.TextBox
        Me.txtPorcentajePrecio14 = New System.Windows.Forms.TextBox
        Me.txtPorcentajePrecio8 = New System.Windows.Forms.TextBox
        Me.txtPorcentajePrecio3 = New System.Windows.Forms.TextBox
        Me.txtPorcentajePrecio18 = New System.Windows.Forms.TextBox
        Me.txtPorcentajePrecio13 = New System.Windows.Forms.TextBox
        Me.txtPorcentajePrecio7 = New System.Windows.Forms.TextBox
        Me.txtPorcentajePrecio2 = New System.Windows.Forms.TextBox
        Me.txtPrecioCostoActual = New System.Windows.Forms.TextBox
        Me.txtUbicacionDescripcion = New Telerik.WinControls.UI.RadTextBox
        Me.txtUbicacionPasillo = New Telerik.WinControls.UI.RadTextBox
        Me.txtUbicacionFila = New Telerik.WinControls.UI.RadTextBox
        Me.txtUbicacionNivel = New Telerik.WinControls.UI.RadTextBox
        Me.btnHistoricoCostos = New Telerik.WinControls.UI.RadButton
        Me.btnProveedores = New Telerik.WinControls.UI.RadButton
        Me.btnEliminar = New Telerik.WinControls.UI.RadButton
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton
        Me.btnExport = New Telerik.WinControls.UI.RadButton
        Me.btnBuscar = New Telerik.WinControls.UI.RadButton
        Me.btnGuardar = New Telerik.WinControls.UI.RadButton
        Me.btnLimpiar = New Telerik.WinControls.UI.RadButton
        Me.txtidUsuario = New Telerik.WinControls.UI.RadTextBox
        Me.txtModelo = New Telerik.WinControls.UI.RadTextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.txtExistencia = New System.Windows.Forms.TextBox
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.Label20 = New System.Windows.Forms.Label
        Me.cbVentaIndividual = New System.Windows.Forms.ComboBox
        Me.txtCantidadBotellas = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.cbRetornable = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.lblPrecioCompra = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.cbAlmacen = New System.Windows.Forms.ComboBox
        Me.txtMaximo = New Telerik.WinControls.UI.RadTextBox
        Me.txtPrecioCompra = New System.Windows.Forms.TextBox
        Me.txtMinimo = New System.Windows.Forms.TextBox
        Me.txtPrecioPorcientoUtilidad = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.lblPorcentajeUtilidad = New System.Windows.Forms.Label
        Me.txtPrecioConIVA = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtCodigoDeBarras = New Telerik.WinControls.UI.RadTextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.cbEstatus = New System.Windows.Forms.ComboBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.RadLabel30 = New Telerik.WinControls.UI.RadLabel
        Me.Label30 = New System.Windows.Forms.Label
        Me.TabControlProductos = New System.Windows.Forms.TabControl
        Me.tbPrincipal = New System.Windows.Forms.TabPage
        Me.lblTieneTallas = New Telerik.WinControls.UI.RadLabel
        Me.lblTieneSerie = New Telerik.WinControls.UI.RadLabel
        Me.lblTienePromocion = New Telerik.WinControls.UI.RadLabel
        Me.lblTienePresentacion = New Telerik.WinControls.UI.RadLabel
        Me.lblTienePaquete = New Telerik.WinControls.UI.RadLabel
        Me.lblTieneLote = New Telerik.WinControls.UI.RadLabel
        Me.lnkEnPedido = New System.Windows.Forms.LinkLabel
        Me.Label37 = New System.Windows.Forms.Label
        Me.cbTipoProductoDetalle = New System.Windows.Forms.ComboBox
        Me.txtProducto2 = New Telerik.WinControls.UI.RadTextBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.tbAdicionales = New System.Windows.Forms.TabPage
        Me.Label43 = New System.Windows.Forms.Label
        Me.cbComplementoSAT = New System.Windows.Forms.ComboBox
        Me.txtPuntos = New Telerik.WinControls.UI.RadTextBox
        Me.lblPuntos = New System.Windows.Forms.Label
        Me.txtPeso = New Telerik.WinControls.UI.RadTextBox
        Me.Label42 = New System.Windows.Forms.Label
        Me.txtPrecioPorcentajeComision = New System.Windows.Forms.TextBox
        Me.txtPrecioImporteComision = New System.Windows.Forms.TextBox
        Me.txtPrecioUtilidad = New System.Windows.Forms.TextBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.txtUnidadConversion = New Telerik.WinControls.UI.RadTextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.txtFechaCaducidad = New System.Windows.Forms.MaskedTextBox
        Me.cbFacturable = New System.Windows.Forms.ComboBox
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.txtRequiereReceta = New Telerik.WinControls.UI.RadTextBox
        Me.chkRequiereReceta = New System.Windows.Forms.CheckBox
        Me.txtPrecioPorcentajeDescuento = New System.Windows.Forms.TextBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.txtSerie = New Telerik.WinControls.UI.RadTextBox
        Me.txtLote = New Telerik.WinControls.UI.RadTextBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.tbExtras = New System.Windows.Forms.TabPage
        Me.lblDocumentos = New System.Windows.Forms.Label
        Me.lblFabrica = New System.Windows.Forms.Label
        Me.btnDocumentos = New Telerik.WinControls.UI.RadButton
        Me.btnFabrica = New Telerik.WinControls.UI.RadButton
        Me.lblCostos = New System.Windows.Forms.Label
        Me.btnCostos = New Telerik.WinControls.UI.RadButton
        Me.lblCodigos = New System.Windows.Forms.Label
        Me.btnCodigos = New Telerik.WinControls.UI.RadButton
        Me.lblSimilares = New System.Windows.Forms.Label
        Me.btnSimilares = New Telerik.WinControls.UI.RadButton
        Me.lblPresentaciones = New System.Windows.Forms.Label
        Me.btnPresentaciones = New Telerik.WinControls.UI.RadButton
        Me.lblPromociones = New System.Windows.Forms.Label
        Me.btnPromociones = New Telerik.WinControls.UI.RadButton
        Me.lblTalla = New System.Windows.Forms.Label
        Me.btnTallaColor = New Telerik.WinControls.UI.RadButton
        Me.lblLote = New System.Windows.Forms.Label
        Me.btnLotes = New Telerik.WinControls.UI.RadButton
        Me.lblSerie = New System.Windows.Forms.Label
        Me.btnSeries = New Telerik.WinControls.UI.RadButton
        Me.lblPaquete = New System.Windows.Forms.Label
        Me.btnPaquete = New Telerik.WinControls.UI.RadButton
        Me.tbPrecios = New System.Windows.Forms.TabPage
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtPrecio17Con = New System.Windows.Forms.TextBox
        Me.txtPrecio13Con = New System.Windows.Forms.TextBox
        Me.txtPrecio9Con = New System.Windows.Forms.TextBox
        Me.txtPrecio5Con = New System.Windows.Forms.TextBox
        Me.txtPrecio20Con = New System.Windows.Forms.TextBox
        Me.txtPrecio16Con = New System.Windows.Forms.TextBox
        Me.txtPrecio12Con = New System.Windows.Forms.TextBox
        Me.txtPrecio8Con = New System.Windows.Forms.TextBox
        Me.txtPrecio4Con = New System.Windows.Forms.TextBox
        Me.txtPrecio19Con = New System.Windows.Forms.TextBox
        Me.txtPrecio15Con = New System.Windows.Forms.TextBox
        Me.txtPrecio11Con = New System.Windows.Forms.TextBox
        Me.txtPrecio7Con = New System.Windows.Forms.TextBox
        Me.txtPrecio3Con = New System.Windows.Forms.TextBox
        Me.txtPrecio18Con = New System.Windows.Forms.TextBox
        Me.txtPrecio14Con = New System.Windows.Forms.TextBox
        Me.txtPrecio10Con = New System.Windows.Forms.TextBox
        Me.txtPrecio6Con = New System.Windows.Forms.TextBox
        Me.txtPrecioMayoristaCon = New System.Windows.Forms.TextBox
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.txtPrecio20 = New System.Windows.Forms.TextBox
        Me.lblPrecio20 = New System.Windows.Forms.Label
        Me.txtPrecio16 = New System.Windows.Forms.TextBox
        Me.lblPrecio16 = New System.Windows.Forms.Label
        Me.txtPrecio19 = New System.Windows.Forms.TextBox
        Me.lblPrecio19 = New System.Windows.Forms.Label
        Me.txtPrecio18 = New System.Windows.Forms.TextBox
        Me.lblPrecio18 = New System.Windows.Forms.Label
        Me.txtPrecio17 = New System.Windows.Forms.TextBox
        Me.lblPrecio17 = New System.Windows.Forms.Label
        Me.txtPrecio13 = New System.Windows.Forms.TextBox
        Me.lblPrecio13 = New System.Windows.Forms.Label
        Me.txtPrecio14 = New System.Windows.Forms.TextBox
        Me.lblPrecio14 = New System.Windows.Forms.Label
        Me.txtPrecio15 = New System.Windows.Forms.TextBox
        Me.lblPrecio15 = New System.Windows.Forms.Label
        Me.txtPrecio9 = New System.Windows.Forms.TextBox
        Me.lblPrecio9 = New System.Windows.Forms.Label
        Me.txtPrecio12 = New System.Windows.Forms.TextBox
        Me.lblPrecio12 = New System.Windows.Forms.Label
        Me.txtPrecio11 = New System.Windows.Forms.TextBox
        Me.lblPrecio11 = New System.Windows.Forms.Label
        Me.txtPrecio10 = New System.Windows.Forms.TextBox
        Me.lblPrecio10 = New System.Windows.Forms.Label
        Me.txtPrecio6 = New System.Windows.Forms.TextBox
        Me.lblPrecio6 = New System.Windows.Forms.Label
        Me.txtPrecio7 = New System.Windows.Forms.TextBox
        Me.lblPrecio7 = New System.Windows.Forms.Label
        Me.txtPrecio8 = New System.Windows.Forms.TextBox
        Me.lblPrecio8 = New System.Windows.Forms.Label
        Me.txtPrecioMayorista = New System.Windows.Forms.TextBox
        Me.lblPrecio2 = New System.Windows.Forms.Label
        Me.txtPrecio5 = New System.Windows.Forms.TextBox
        Me.lblPrecio5 = New System.Windows.Forms.Label
        Me.txtPrecio4 = New System.Windows.Forms.TextBox
        Me.lblPrecio4 = New System.Windows.Forms.Label
        Me.txtPrecio3 = New System.Windows.Forms.TextBox
        Me.lblPrecio3 = New System.Windows.Forms.Label
        Me.tbImportar = New System.Windows.Forms.TabPage
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.lblRutaArchivoExcel = New System.Windows.Forms.Label
        Me.btnGuardarImportar = New Telerik.WinControls.UI.RadButton
        Me.btnImportar = New Telerik.WinControls.UI.RadButton
        Me.tbUbicacion = New System.Windows.Forms.TabPage
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.dgImportar = New System.Windows.Forms.DataGridView
        Me.Column1 = New System.Windows.Forms.DataGridViewButtonColumn
        Me.dgProductos = New System.Windows.Forms.DataGridView
        Me.RadPanelBarGroupElement3 = New Telerik.WinControls.UI.RadPanelBarGroupElement
        Me.RadPanelBar3 = New Telerik.WinControls.UI.RadPanelBar
        Me.lblEnceros = New System.Windows.Forms.Label
        Me.lblConExistencia = New System.Windows.Forms.Label
        Me.lblCantidadProductos = New System.Windows.Forms.Label
        Me.RadPanelBarGroupElement1 = New Telerik.WinControls.UI.RadPanelBarGroupElement
        CType(Me.btnUnidadMedida, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtidEmpresa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIdentificador, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnTipoProducto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtidProducto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProducto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnOpenImagen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnAlmacen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureImagen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCodigoProveedor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnSubFamilia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnBuscarClaveProdServ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtClaveProdServ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPedimento, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUbicacionDescripcion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUbicacionPasillo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUbicacionFila, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUbicacionNivel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnHistoricoCostos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnProveedores, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnEliminar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnExport, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnBuscar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnLimpiar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtidUsuario, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtModelo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMaximo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCodigoDeBarras, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel30, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControlProductos.SuspendLayout()
        Me.tbPrincipal.SuspendLayout()
        CType(Me.lblTieneTallas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTieneSerie, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTienePromocion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTienePresentacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTienePaquete, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTieneLote, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProducto2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbAdicionales.SuspendLayout()
        CType(Me.txtPuntos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPeso, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUnidadConversion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRequiereReceta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSerie, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLote, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbExtras.SuspendLayout()
        CType(Me.btnDocumentos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnFabrica, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnCostos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnCodigos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnSimilares, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnPresentaciones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnPromociones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnTallaColor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnLotes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnSeries, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnPaquete, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbPrecios.SuspendLayout()
        Me.tbImportar.SuspendLayout()
        CType(Me.btnGuardarImportar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnImportar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbUbicacion.SuspendLayout()
        CType(Me.dgImportar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgProductos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadPanelBar3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadPanelBar3.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnUnidadMedida
        '
        Me.btnUnidadMedida.BackColor = System.Drawing.Color.Transparent
        Me.btnUnidadMedida.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnUnidadMedida.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnUnidadMedida.Image = My.Resources.Resources.folder_text_file
        Me.btnUnidadMedida.ImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnUnidadMedida.Location = New System.Drawing.Point(602, 53)
        Me.btnUnidadMedida.Name = "btnUnidadMedida"
        Me.btnUnidadMedida.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnUnidadMedida.Size = New System.Drawing.Size(37, 35)
        Me.btnUnidadMedida.TabIndex = 18
        Me.btnUnidadMedida.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.btnUnidadMedida, "Clic para agregar una nueva unidad de medida al catalogo.")
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(370, 66)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(62, 13)
        Me.Label1.TabIndex = 16
        Me.Label1.Text = "U.Medida:"
        '
        'cbUnidadMedida
        '
        Me.cbUnidadMedida.BackColor = System.Drawing.Color.AliceBlue
        Me.cbUnidadMedida.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ErrorProvider1.SetError(Me.cbUnidadMedida, "Información requerida")
        Me.cbUnidadMedida.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbUnidadMedida.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbUnidadMedida.FormattingEnabled = True
        Me.cbUnidadMedida.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbUnidadMedida.Location = New System.Drawing.Point(434, 63)
        Me.cbUnidadMedida.Name = "cbUnidadMedida"
        Me.cbUnidadMedida.Size = New System.Drawing.Size(147, 22)
        Me.cbUnidadMedida.TabIndex = 17
        Me.cbUnidadMedida.Tag = "UnidadMedida"
        Me.ToolTip1.SetToolTip(Me.cbUnidadMedida, "Seleccione la unidad de medida.")
        '
        'txtidEmpresa
        '
        Me.txtidEmpresa.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtidEmpresa.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtidEmpresa.Location = New System.Drawing.Point(187, 0)
        Me.txtidEmpresa.MaxLength = 20
        Me.txtidEmpresa.Name = "txtidEmpresa"
        Me.txtidEmpresa.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtidEmpresa.Size = New System.Drawing.Size(33, 20)
        Me.txtidEmpresa.TabIndex = 2
        Me.txtidEmpresa.TabStop = False
        Me.txtidEmpresa.Tag = "idEmpresa"
        Me.txtidEmpresa.Visible = False
        '
        'txtIdentificador
        '
        Me.txtIdentificador.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtIdentificador.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIdentificador.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtIdentificador.Location = New System.Drawing.Point(504, 20)
        Me.txtIdentificador.MaxLength = 30
        Me.txtIdentificador.Name = "txtIdentificador"
        Me.txtIdentificador.RootElement.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtIdentificador.Size = New System.Drawing.Size(112, 20)
        Me.txtIdentificador.TabIndex = 8
        Me.txtIdentificador.Tag = "Identificador"
        Me.ToolTip1.SetToolTip(Me.txtIdentificador, "Ingrese la clave de su concepto para realizar busquedas rapidas.")
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(503, 5)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(83, 13)
        Me.Label12.TabIndex = 7
        Me.Label12.Text = "Identificador:"
        '
        'btnTipoProducto
        '
        Me.btnTipoProducto.BackColor = System.Drawing.Color.Transparent
        Me.btnTipoProducto.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnTipoProducto.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnTipoProducto.Image = My.Resources.Resources.folder_text_file
        Me.btnTipoProducto.ImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnTipoProducto.Location = New System.Drawing.Point(308, 84)
        Me.btnTipoProducto.Name = "btnTipoProducto"
        Me.btnTipoProducto.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnTipoProducto.Size = New System.Drawing.Size(35, 35)
        Me.btnTipoProducto.TabIndex = 21
        Me.btnTipoProducto.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.btnTipoProducto, "Clic para agregar una nueva familia al catalogo.")
        '
        'lblPrecio1
        '
        Me.lblPrecio1.AutoSize = True
        Me.lblPrecio1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrecio1.Location = New System.Drawing.Point(4, 66)
        Me.lblPrecio1.Name = "lblPrecio1"
        Me.lblPrecio1.Size = New System.Drawing.Size(88, 13)
        Me.lblPrecio1.TabIndex = 12
        Me.lblPrecio1.Text = "Precio Sin IVA:"
        Me.ToolTip1.SetToolTip(Me.lblPrecio1, "Precio sin IVA.")
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(10, 93)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(50, 13)
        Me.Label4.TabIndex = 19
        Me.Label4.Text = "Familia:"
        '
        'cbTipoProducto
        '
        Me.cbTipoProducto.BackColor = System.Drawing.Color.AliceBlue
        Me.cbTipoProducto.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ErrorProvider1.SetError(Me.cbTipoProducto, "Información requerida")
        Me.cbTipoProducto.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbTipoProducto.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbTipoProducto.FormattingEnabled = True
        Me.cbTipoProducto.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbTipoProducto.Location = New System.Drawing.Point(60, 90)
        Me.cbTipoProducto.Name = "cbTipoProducto"
        Me.cbTipoProducto.Size = New System.Drawing.Size(229, 22)
        Me.cbTipoProducto.TabIndex = 20
        Me.cbTipoProducto.Tag = "TipoProducto"
        Me.ToolTip1.SetToolTip(Me.cbTipoProducto, "Seleccione la familia a la cual pertenece su concepto.")
        '
        'txtidProducto
        '
        Me.txtidProducto.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtidProducto.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtidProducto.Location = New System.Drawing.Point(153, 0)
        Me.txtidProducto.MaxLength = 20
        Me.txtidProducto.Name = "txtidProducto"
        Me.txtidProducto.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtidProducto.Size = New System.Drawing.Size(30, 20)
        Me.txtidProducto.TabIndex = 1
        Me.txtidProducto.TabStop = False
        Me.txtidProducto.Tag = "idProducto"
        Me.txtidProducto.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(6, 5)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(140, 13)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Concepto o descripción:"
        '
        'txtProducto
        '
        Me.ErrorProvider1.SetError(Me.txtProducto, "Información requerida")
        Me.txtProducto.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtProducto.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtProducto.Location = New System.Drawing.Point(7, 20)
        Me.txtProducto.MaxLength = 1000
        Me.txtProducto.Name = "txtProducto"
        Me.txtProducto.RootElement.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtProducto.Size = New System.Drawing.Size(369, 20)
        Me.txtProducto.TabIndex = 4
        Me.txtProducto.Tag = "Producto"
        Me.ToolTip1.SetToolTip(Me.txtProducto, "Ingrese la descripción producto o servicio, recuerde lo que usted ingrese es lo q" & _
                "ue se mostrara en su CFDi, espacio disponible 500 caracteres.")
        '
        'txtPrecio
        '
        Me.ErrorProvider1.SetError(Me.txtPrecio, "Información requerida")
        Me.txtPrecio.Location = New System.Drawing.Point(96, 63)
        Me.txtPrecio.Name = "txtPrecio"
        Me.txtPrecio.Size = New System.Drawing.Size(76, 20)
        Me.txtPrecio.TabIndex = 13
        Me.txtPrecio.Tag = "Precio"
        Me.txtPrecio.Text = "0.00"
        Me.txtPrecio.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtPrecio, "Capture el precio antes de impuestos.")
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(990, 17)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(74, 13)
        Me.Label7.TabIndex = 11
        Me.Label7.Text = "F5 - Ajustes"
        '
        'ToolTip1
        '
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ShowAlways = True
        '
        'btnOpenImagen
        '
        Me.btnOpenImagen.BackColor = System.Drawing.Color.Transparent
        Me.btnOpenImagen.DisplayStyle = Telerik.WinControls.DisplayStyle.Text
        Me.btnOpenImagen.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnOpenImagen.Image = My.Resources.Resources.zip_file_search
        Me.btnOpenImagen.ImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnOpenImagen.Location = New System.Drawing.Point(899, 34)
        Me.btnOpenImagen.Name = "btnOpenImagen"
        Me.btnOpenImagen.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnOpenImagen.Size = New System.Drawing.Size(46, 45)
        Me.btnOpenImagen.TabIndex = 26
        Me.btnOpenImagen.ThemeName = "Vista"
        Me.ToolTip1.SetToolTip(Me.btnOpenImagen, "Clic para seleccione la imagen del artículo.")
        '
        'btnAlmacen
        '
        Me.btnAlmacen.BackColor = System.Drawing.Color.Transparent
        Me.btnAlmacen.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAlmacen.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnAlmacen.Image = My.Resources.Resources.Add
        Me.btnAlmacen.ImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAlmacen.Location = New System.Drawing.Point(681, -1)
        Me.btnAlmacen.Name = "btnAlmacen"
        Me.btnAlmacen.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnAlmacen.Size = New System.Drawing.Size(30, 30)
        Me.btnAlmacen.TabIndex = 25
        Me.btnAlmacen.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.btnAlmacen, "Añadir nueva Familia")
        Me.btnAlmacen.Visible = False
        '
        'txtIEPS
        '
        Me.txtIEPS.Location = New System.Drawing.Point(190, 121)
        Me.txtIEPS.Name = "txtIEPS"
        Me.txtIEPS.Size = New System.Drawing.Size(48, 20)
        Me.txtIEPS.TabIndex = 25
        Me.txtIEPS.Tag = "IEPS"
        Me.txtIEPS.Text = "0"
        Me.txtIEPS.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtIEPS, "Ingrese la cantidad de IEPS en moneda.")
        '
        'PictureImagen
        '
        Me.PictureImagen.Location = New System.Drawing.Point(796, 6)
        Me.PictureImagen.Name = "PictureImagen"
        Me.PictureImagen.Size = New System.Drawing.Size(100, 100)
        Me.PictureImagen.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureImagen.TabIndex = 64
        Me.PictureImagen.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureImagen, "De doble clic para visualizar la imagen de su producto.")
        '
        'cbAplicaIVA
        '
        Me.cbAplicaIVA.BackColor = System.Drawing.Color.AliceBlue
        Me.cbAplicaIVA.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbAplicaIVA.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbAplicaIVA.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbAplicaIVA.FormattingEnabled = True
        Me.cbAplicaIVA.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbAplicaIVA.Location = New System.Drawing.Point(83, 121)
        Me.cbAplicaIVA.Name = "cbAplicaIVA"
        Me.cbAplicaIVA.Size = New System.Drawing.Size(64, 22)
        Me.cbAplicaIVA.TabIndex = 23
        Me.cbAplicaIVA.Tag = "AplicaIVA"
        Me.ToolTip1.SetToolTip(Me.cbAplicaIVA, "Seleccione SI o NO aplicara IVA su concepto.")
        '
        'cbMoneda
        '
        Me.cbMoneda.BackColor = System.Drawing.Color.AliceBlue
        Me.cbMoneda.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbMoneda.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbMoneda.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbMoneda.FormattingEnabled = True
        Me.cbMoneda.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbMoneda.Location = New System.Drawing.Point(62, 4)
        Me.cbMoneda.Name = "cbMoneda"
        Me.cbMoneda.Size = New System.Drawing.Size(84, 22)
        Me.cbMoneda.TabIndex = 1
        Me.cbMoneda.Tag = "Moneda"
        Me.ToolTip1.SetToolTip(Me.cbMoneda, "Seleccione tipo de moneda.")
        '
        'txtPrecioPorcientoIEPS
        '
        Me.txtPrecioPorcientoIEPS.Location = New System.Drawing.Point(263, 0)
        Me.txtPrecioPorcientoIEPS.Name = "txtPrecioPorcientoIEPS"
        Me.txtPrecioPorcientoIEPS.Size = New System.Drawing.Size(39, 20)
        Me.txtPrecioPorcientoIEPS.TabIndex = 27
        Me.txtPrecioPorcientoIEPS.Tag = "PorcientoIEPS"
        Me.txtPrecioPorcientoIEPS.Text = "0"
        Me.txtPrecioPorcientoIEPS.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtPrecioPorcientoIEPS, "Ingrese la cantidad de IEPS en moneda.")
        Me.txtPrecioPorcientoIEPS.Visible = False
        '
        'txtCodigoProveedor
        '
        Me.txtCodigoProveedor.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCodigoProveedor.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodigoProveedor.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCodigoProveedor.Location = New System.Drawing.Point(223, 6)
        Me.txtCodigoProveedor.MaxLength = 100
        Me.txtCodigoProveedor.Name = "txtCodigoProveedor"
        Me.txtCodigoProveedor.RootElement.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCodigoProveedor.Size = New System.Drawing.Size(220, 20)
        Me.txtCodigoProveedor.TabIndex = 3
        Me.txtCodigoProveedor.Tag = "CodigoProveedor"
        Me.ToolTip1.SetToolTip(Me.txtCodigoProveedor, "Ingrese la clave de su concepto para realizar busquedas rapidas.")
        '
        'btnSubFamilia
        '
        Me.btnSubFamilia.BackColor = System.Drawing.Color.Transparent
        Me.btnSubFamilia.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSubFamilia.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnSubFamilia.Image = My.Resources.Resources.folder_text_file
        Me.btnSubFamilia.ImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnSubFamilia.Location = New System.Drawing.Point(678, 84)
        Me.btnSubFamilia.Name = "btnSubFamilia"
        Me.btnSubFamilia.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnSubFamilia.Size = New System.Drawing.Size(35, 35)
        Me.btnSubFamilia.TabIndex = 24
        Me.btnSubFamilia.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.btnSubFamilia, "Clic para agregar sub familias")
        '
        'btnBuscarClaveProdServ
        '
        Me.btnBuscarClaveProdServ.BackColor = System.Drawing.Color.Transparent
        Me.btnBuscarClaveProdServ.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBuscarClaveProdServ.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnBuscarClaveProdServ.Image = My.Resources.Resources.Binoculars
        Me.btnBuscarClaveProdServ.Location = New System.Drawing.Point(888, 12)
        Me.btnBuscarClaveProdServ.Name = "btnBuscarClaveProdServ"
        Me.btnBuscarClaveProdServ.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnBuscarClaveProdServ.Size = New System.Drawing.Size(35, 35)
        Me.btnBuscarClaveProdServ.TabIndex = 1
        Me.btnBuscarClaveProdServ.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.btnBuscarClaveProdServ, "De clic sobre el este botón para realizar la busqueda de algun producto, recuerde" & _
                " que puede realizar busquedas por la descripción e identificador.")
        '
        'txtClaveProdServ
        '
        Me.txtClaveProdServ.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ErrorProvider1.SetError(Me.txtClaveProdServ, "Información requerida")
        Me.txtClaveProdServ.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtClaveProdServ.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtClaveProdServ.Location = New System.Drawing.Point(750, 20)
        Me.txtClaveProdServ.MaxLength = 8
        Me.txtClaveProdServ.Name = "txtClaveProdServ"
        Me.txtClaveProdServ.RootElement.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtClaveProdServ.Size = New System.Drawing.Size(120, 20)
        Me.txtClaveProdServ.TabIndex = 34
        Me.txtClaveProdServ.Tag = "ClaveProdServ"
        Me.ToolTip1.SetToolTip(Me.txtClaveProdServ, "Clave según catálogo del SAT")
        '
        'cbPorcientoIEPS
        '
        Me.cbPorcientoIEPS.BackColor = System.Drawing.Color.AliceBlue
        Me.cbPorcientoIEPS.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbPorcientoIEPS.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbPorcientoIEPS.FormattingEnabled = True
        Me.cbPorcientoIEPS.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbPorcientoIEPS.Location = New System.Drawing.Point(357, 121)
        Me.cbPorcientoIEPS.Name = "cbPorcientoIEPS"
        Me.cbPorcientoIEPS.Size = New System.Drawing.Size(66, 22)
        Me.cbPorcientoIEPS.TabIndex = 35
        Me.cbPorcientoIEPS.Tag = "AplicaIVA"
        Me.ToolTip1.SetToolTip(Me.cbPorcientoIEPS, "Seleccione SI o NO aplicara IVA su concepto.")
        '
        'cbTienePredial
        '
        Me.cbTienePredial.BackColor = System.Drawing.Color.AliceBlue
        Me.cbTienePredial.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbTienePredial.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbTienePredial.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbTienePredial.FormattingEnabled = True
        Me.cbTienePredial.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbTienePredial.Location = New System.Drawing.Point(406, 39)
        Me.cbTienePredial.Name = "cbTienePredial"
        Me.cbTienePredial.Size = New System.Drawing.Size(64, 22)
        Me.cbTienePredial.TabIndex = 78
        Me.cbTienePredial.Tag = "AplicaIVA"
        Me.ToolTip1.SetToolTip(Me.cbTienePredial, "Seleccione SI o NO aplicara IVA su concepto.")
        '
        'txtPedimento
        '
        Me.txtPedimento.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtPedimento.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPedimento.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPedimento.Location = New System.Drawing.Point(518, 66)
        Me.txtPedimento.MaxLength = 100
        Me.txtPedimento.Name = "txtPedimento"
        Me.txtPedimento.RootElement.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPedimento.Size = New System.Drawing.Size(126, 20)
        Me.txtPedimento.TabIndex = 84
        Me.txtPedimento.Tag = "Pedimento"
        Me.ToolTip1.SetToolTip(Me.txtPedimento, "Ingrese la clave de su concepto para realizar busquedas rapidas.")
        '
        'txtPorcentajePrecio9
        '
        Me.txtPorcentajePrecio9.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        Me.txtPorcentajePrecio9.Location = New System.Drawing.Point(850, 46)
        Me.txtPorcentajePrecio9.Name = "txtPorcentajePrecio9"
        Me.txtPorcentajePrecio9.Size = New System.Drawing.Size(29, 18)
        Me.txtPorcentajePrecio9.TabIndex = 42
        Me.txtPorcentajePrecio9.Tag = "PorcentajePrecio9"
        Me.txtPorcentajePrecio9.Text = "0.00"
        Me.txtPorcentajePrecio9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtPorcentajePrecio9, "Porcentaje de descuento al precio de venta sin impuestos")
        '
        'txtPorcentajePrecio17
        '
        Me.txtPorcentajePrecio17.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        Me.txtPorcentajePrecio17.Location = New System.Drawing.Point(850, 94)
        Me.txtPorcentajePrecio17.Name = "txtPorcentajePrecio17"
        Me.txtPorcentajePrecio17.Size = New System.Drawing.Size(29, 18)
        Me.txtPorcentajePrecio17.TabIndex = 74
        Me.txtPorcentajePrecio17.Tag = "PorcentajePrecio17"
        Me.txtPorcentajePrecio17.Text = "0.00"
        Me.txtPorcentajePrecio17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtPorcentajePrecio17, "Porcentaje de descuento al precio de venta sin impuestos")
        '
        'txtPorcentajePrecio12
        '
        Me.txtPorcentajePrecio12.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        Me.txtPorcentajePrecio12.Location = New System.Drawing.Point(607, 70)
        Me.txtPorcentajePrecio12.Name = "txtPorcentajePrecio12"
        Me.txtPorcentajePrecio12.Size = New System.Drawing.Size(29, 18)
        Me.txtPorcentajePrecio12.TabIndex = 54
        Me.txtPorcentajePrecio12.Tag = "PorcentajePrecio12"
        Me.txtPorcentajePrecio12.Text = "0.00"
        Me.txtPorcentajePrecio12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtPorcentajePrecio12, "Porcentaje de descuento al precio de venta sin impuestos")
        '
        'txtPorcentajePrecio6
        '
        Me.txtPorcentajePrecio6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        Me.txtPorcentajePrecio6.Location = New System.Drawing.Point(132, 46)
        Me.txtPorcentajePrecio6.Name = "txtPorcentajePrecio6"
        Me.txtPorcentajePrecio6.Size = New System.Drawing.Size(29, 18)
        Me.txtPorcentajePrecio6.TabIndex = 30
        Me.txtPorcentajePrecio6.Tag = "PorcentajePrecio6"
        Me.txtPorcentajePrecio6.Text = "0.00"
        Me.txtPorcentajePrecio6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtPorcentajePrecio6, "Porcentaje de descuento al precio de venta sin impuestos")
        '
        'txtPorcentajePrecio16
        '
        Me.txtPorcentajePrecio16.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        Me.txtPorcentajePrecio16.Location = New System.Drawing.Point(607, 94)
        Me.txtPorcentajePrecio16.Name = "txtPorcentajePrecio16"
        Me.txtPorcentajePrecio16.Size = New System.Drawing.Size(29, 18)
        Me.txtPorcentajePrecio16.TabIndex = 70
        Me.txtPorcentajePrecio16.Tag = "PorcentajePrecio16"
        Me.txtPorcentajePrecio16.Text = "0.00"
        Me.txtPorcentajePrecio16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtPorcentajePrecio16, "Porcentaje de descuento al precio de venta sin impuestos")
        '
        'txtPorcentajePrecio11
        '
        Me.txtPorcentajePrecio11.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        Me.txtPorcentajePrecio11.Location = New System.Drawing.Point(364, 70)
        Me.txtPorcentajePrecio11.Name = "txtPorcentajePrecio11"
        Me.txtPorcentajePrecio11.Size = New System.Drawing.Size(29, 18)
        Me.txtPorcentajePrecio11.TabIndex = 50
        Me.txtPorcentajePrecio11.Tag = "PorcentajePrecio11"
        Me.txtPorcentajePrecio11.Text = "0.00"
        Me.txtPorcentajePrecio11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtPorcentajePrecio11, "Porcentaje de descuento al precio de venta sin impuestos")
        '
        'txtPorcentajePrecio5
        '
        Me.txtPorcentajePrecio5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        Me.txtPorcentajePrecio5.Location = New System.Drawing.Point(850, 22)
        Me.txtPorcentajePrecio5.Name = "txtPorcentajePrecio5"
        Me.txtPorcentajePrecio5.Size = New System.Drawing.Size(29, 18)
        Me.txtPorcentajePrecio5.TabIndex = 26
        Me.txtPorcentajePrecio5.Tag = "PorcentajePrecio5"
        Me.txtPorcentajePrecio5.Text = "0.00"
        Me.txtPorcentajePrecio5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtPorcentajePrecio5, "Porcentaje de descuento al precio de venta sin impuestos")
        '
        'txtPorcentajePrecio20
        '
        Me.txtPorcentajePrecio20.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        Me.txtPorcentajePrecio20.Location = New System.Drawing.Point(607, 118)
        Me.txtPorcentajePrecio20.Name = "txtPorcentajePrecio20"
        Me.txtPorcentajePrecio20.Size = New System.Drawing.Size(29, 18)
        Me.txtPorcentajePrecio20.TabIndex = 86
        Me.txtPorcentajePrecio20.Tag = "PorcentajePrecio20"
        Me.txtPorcentajePrecio20.Text = "0.00"
        Me.txtPorcentajePrecio20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtPorcentajePrecio20, "Porcentaje de descuento al precio de venta sin impuestos")
        '
        'txtPorcentajePrecio15
        '
        Me.txtPorcentajePrecio15.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        Me.txtPorcentajePrecio15.Location = New System.Drawing.Point(364, 94)
        Me.txtPorcentajePrecio15.Name = "txtPorcentajePrecio15"
        Me.txtPorcentajePrecio15.Size = New System.Drawing.Size(29, 18)
        Me.txtPorcentajePrecio15.TabIndex = 66
        Me.txtPorcentajePrecio15.Tag = "PorcentajePrecio15"
        Me.txtPorcentajePrecio15.Text = "0.00"
        Me.txtPorcentajePrecio15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtPorcentajePrecio15, "Porcentaje de descuento al precio de venta sin impuestos")
        '
        'txtPorcentajePrecio10
        '
        Me.txtPorcentajePrecio10.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        Me.txtPorcentajePrecio10.Location = New System.Drawing.Point(132, 70)
        Me.txtPorcentajePrecio10.Name = "txtPorcentajePrecio10"
        Me.txtPorcentajePrecio10.Size = New System.Drawing.Size(29, 18)
        Me.txtPorcentajePrecio10.TabIndex = 46
        Me.txtPorcentajePrecio10.Tag = "PorcentajePrecio10"
        Me.txtPorcentajePrecio10.Text = "0.00"
        Me.txtPorcentajePrecio10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtPorcentajePrecio10, "Porcentaje de descuento al precio de venta sin impuestos")
        '
        'txtPorcentajePrecio4
        '
        Me.txtPorcentajePrecio4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        Me.txtPorcentajePrecio4.Location = New System.Drawing.Point(607, 22)
        Me.txtPorcentajePrecio4.Name = "txtPorcentajePrecio4"
        Me.txtPorcentajePrecio4.Size = New System.Drawing.Size(29, 18)
        Me.txtPorcentajePrecio4.TabIndex = 22
        Me.txtPorcentajePrecio4.Tag = "PorcentajePrecio4"
        Me.txtPorcentajePrecio4.Text = "0.00"
        Me.txtPorcentajePrecio4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtPorcentajePrecio4, "Porcentaje de descuento al precio de venta sin impuestos")
        '
        'txtPorcentajePrecio19
        '
        Me.txtPorcentajePrecio19.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        Me.txtPorcentajePrecio19.Location = New System.Drawing.Point(364, 118)
        InitializeTabPrincipal()
        InitializeTabAdicionales()
        InitializeTabPrecios()
        InitializeFormulario()
    End Sub

    Private components As System.ComponentModel.IContainer
    Friend WithEvents btnProveedores As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnEliminar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnExport As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnBuscar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnGuardar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnLimpiar As Telerik.WinControls.UI.RadButton
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents cbComplementoSAT As System.Windows.Forms.ComboBox
    Friend WithEvents txtPuntos As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents lblPuntos As System.Windows.Forms.Label
    Friend WithEvents txtPeso As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents txtPrecioPorcentajeComision As System.Windows.Forms.TextBox
    Friend WithEvents txtPrecioImporteComision As System.Windows.Forms.TextBox
    Friend WithEvents tbExtras As System.Windows.Forms.TabPage
    Friend WithEvents lblDocumentos As System.Windows.Forms.Label
    Friend WithEvents lblFabrica As System.Windows.Forms.Label
    Friend WithEvents btnDocumentos As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnFabrica As Telerik.WinControls.UI.RadButton
    Friend WithEvents lblCostos As System.Windows.Forms.Label
    Friend WithEvents btnCostos As Telerik.WinControls.UI.RadButton
    Friend WithEvents lblCodigos As System.Windows.Forms.Label
    Friend WithEvents btnCodigos As Telerik.WinControls.UI.RadButton
    Friend WithEvents lblSimilares As System.Windows.Forms.Label
    Friend WithEvents btnSimilares As Telerik.WinControls.UI.RadButton
    Friend WithEvents lblPresentaciones As System.Windows.Forms.Label
    Friend WithEvents btnPresentaciones As Telerik.WinControls.UI.RadButton
    Friend WithEvents lblPromociones As System.Windows.Forms.Label
    Friend WithEvents btnPromociones As Telerik.WinControls.UI.RadButton
    Friend WithEvents lblTalla As System.Windows.Forms.Label
    Friend WithEvents btnTallaColor As Telerik.WinControls.UI.RadButton
    Friend WithEvents lblLote As System.Windows.Forms.Label
    Friend WithEvents btnLotes As Telerik.WinControls.UI.RadButton
    Friend WithEvents lblSerie As System.Windows.Forms.Label
    Friend WithEvents btnSeries As Telerik.WinControls.UI.RadButton
    Friend WithEvents lblPaquete As System.Windows.Forms.Label
    Friend WithEvents btnPaquete As Telerik.WinControls.UI.RadButton
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents dgProductos As System.Windows.Forms.DataGridView
    Friend WithEvents RadPanelBarGroupElement3 As Telerik.WinControls.UI.RadPanelBarGroupElement
    Friend WithEvents RadPanelBar3 As Telerik.WinControls.UI.RadPanelBar
    Friend WithEvents lblEnceros As System.Windows.Forms.Label
    Friend WithEvents lblConExistencia As System.Windows.Forms.Label
    Friend WithEvents lblCantidadProductos As System.Windows.Forms.Label
    Friend WithEvents RadPanelBarGroupElement1 As Telerik.WinControls.UI.RadPanelBarGroupElement
End Class
