<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmClientes
    Inherits Telerik.WinControls.UI.ShapedForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmClientes))
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.txtCodigoCliente = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel3 = New Telerik.WinControls.UI.RadLabel()
        Me.dgClientes = New System.Windows.Forms.DataGridView()
        Me.clMovimientos = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.clCodbarra = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.txtidEmpresa = New Telerik.WinControls.UI.RadTextBox()
        Me.txtidCliente = New Telerik.WinControls.UI.RadTextBox()
        Me.txtCodigoPostal = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel13 = New Telerik.WinControls.UI.RadLabel()
        Me.txtPais = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel12 = New Telerik.WinControls.UI.RadLabel()
        Me.txtEstado = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel11 = New Telerik.WinControls.UI.RadLabel()
        Me.txtMunicipio = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel10 = New Telerik.WinControls.UI.RadLabel()
        Me.txtReferencia = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel9 = New Telerik.WinControls.UI.RadLabel()
        Me.txtLocalidad = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel8 = New Telerik.WinControls.UI.RadLabel()
        Me.txtColonia = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel7 = New Telerik.WinControls.UI.RadLabel()
        Me.txtNumeroInterior = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel6 = New Telerik.WinControls.UI.RadLabel()
        Me.txtNumeroExterior = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel5 = New Telerik.WinControls.UI.RadLabel()
        Me.txtCalle = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel4 = New Telerik.WinControls.UI.RadLabel()
        Me.txtNombre = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel1 = New Telerik.WinControls.UI.RadLabel()
        Me.txtRFC = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel2 = New Telerik.WinControls.UI.RadLabel()
        Me.RadPanelBar1 = New Telerik.WinControls.UI.RadPanelBar()
        Me.btnMail = New Telerik.WinControls.UI.RadButton()
        Me.btnExport = New Telerik.WinControls.UI.RadButton()
        Me.btnBuscar = New Telerik.WinControls.UI.RadButton()
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton()
        Me.btnLimpiar = New Telerik.WinControls.UI.RadButton()
        Me.btnEliminar = New Telerik.WinControls.UI.RadButton()
        Me.btnGuardar = New Telerik.WinControls.UI.RadButton()
        Me.RadPanelBarGroupElement1 = New Telerik.WinControls.UI.RadPanelBarGroupElement()
        Me.txtCuentaContable = New Telerik.WinControls.UI.RadTextBox()
        Me.txtidUsuario = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel19 = New Telerik.WinControls.UI.RadLabel()
        Me.txtNumCtaPago = New Telerik.WinControls.UI.RadTextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.RadLabel20 = New Telerik.WinControls.UI.RadLabel()
        Me.cbComisionista = New System.Windows.Forms.ComboBox()
        Me.cbesMayorista = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.cbEstatus = New System.Windows.Forms.ComboBox()
        Me.RadLabel30 = New Telerik.WinControls.UI.RadLabel()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ToolTipCliente = New System.Windows.Forms.ToolTip(Me.components)
        Me.lblMensajeContratoRentaAnual = New System.Windows.Forms.Label()
        Me.txtDireccionEntrega = New Telerik.WinControls.UI.RadTextBox()
        Me.btnImportar = New Telerik.WinControls.UI.RadButton()
        Me.btnGuardarImportar = New Telerik.WinControls.UI.RadButton()
        Me.lblServiciosRenta = New System.Windows.Forms.Label()
        Me.txtObservacionesCliente = New Telerik.WinControls.UI.RadTextBox()
        Me.txtPrecioLimiteCredito = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtPrecioDiasCredito = New System.Windows.Forms.TextBox()
        Me.lblSaldo = New System.Windows.Forms.Label()
        Me.txtPrecioSaldo = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.chkSistemaWeb = New System.Windows.Forms.CheckBox()
        Me.chkSistemaEscritorio = New System.Windows.Forms.CheckBox()
        Me.txtSistemaEscritorio = New Telerik.WinControls.UI.RadTextBox()
        Me.txtSistemaWeb = New Telerik.WinControls.UI.RadTextBox()
        Me.cbComisionista2 = New System.Windows.Forms.ComboBox()
        Me.chkSistemaGestion = New System.Windows.Forms.CheckBox()
        Me.txtSistemaGestion = New Telerik.WinControls.UI.RadTextBox()
        Me.cbGiroComercial = New System.Windows.Forms.ComboBox()
        Me.RadLabel21 = New Telerik.WinControls.UI.RadLabel()
        Me.btnGiroComercial = New Telerik.WinControls.UI.RadButton()
        Me.tbClientes = New System.Windows.Forms.TabControl()
        Me.tabControlClientes = New System.Windows.Forms.TabPage()
        Me.lblObservaciones = New Telerik.WinControls.UI.RadLabel()
        Me.txtidPoliza = New Telerik.WinControls.UI.RadTextBox()
        Me.chkPublicoGeneral = New System.Windows.Forms.CheckBox()
        Me.cbEstado = New System.Windows.Forms.ComboBox()
        Me.cbPais = New System.Windows.Forms.ComboBox()
        Me.txtClavePais = New Telerik.WinControls.UI.RadTextBox()
        Me.txtClaveEstado = New Telerik.WinControls.UI.RadTextBox()
        Me.txtTelefonos = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel17 = New Telerik.WinControls.UI.RadLabel()
        Me.RadLabel15 = New Telerik.WinControls.UI.RadLabel()
        Me.txtPaginaWeb = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel14 = New Telerik.WinControls.UI.RadLabel()
        Me.txtEmail = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel16 = New Telerik.WinControls.UI.RadLabel()
        Me.txtContacto = New Telerik.WinControls.UI.RadTextBox()
        Me.tabContolClientesOtrosDatos = New System.Windows.Forms.TabPage()
        Me.txtFechaAlta = New System.Windows.Forms.MaskedTextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtSyberiaCloud = New Telerik.WinControls.UI.RadTextBox()
        Me.chkSyberiaCloud = New System.Windows.Forms.CheckBox()
        Me.RadLabel23 = New Telerik.WinControls.UI.RadLabel()
        Me.txtFechaNacimiento = New System.Windows.Forms.MaskedTextBox()
        Me.RadLabel22 = New Telerik.WinControls.UI.RadLabel()
        Me.txtCURP = New Telerik.WinControls.UI.RadTextBox()
        Me.txtSistemaPtoVenta = New Telerik.WinControls.UI.RadTextBox()
        Me.chkSistemaPtoVenta = New System.Windows.Forms.CheckBox()
        Me.lblUsoCFDI = New Telerik.WinControls.UI.RadLabel()
        Me.cbUsoCfdi = New System.Windows.Forms.ComboBox()
        Me.lblCondicionesPago = New Telerik.WinControls.UI.RadLabel()
        Me.lblMetodoPago = New Telerik.WinControls.UI.RadLabel()
        Me.cbCondicionesPago = New System.Windows.Forms.ComboBox()
        Me.cbMetodoPago = New System.Windows.Forms.ComboBox()
        Me.cbCanal = New System.Windows.Forms.ComboBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.btnCanal = New Telerik.WinControls.UI.RadButton()
        Me.lblFormaPago = New Telerik.WinControls.UI.RadLabel()
        Me.cbFormaPago = New System.Windows.Forms.ComboBox()
        Me.RadLabel18 = New Telerik.WinControls.UI.RadLabel()
        Me.txtNumRegIdTrib = New Telerik.WinControls.UI.RadTextBox()
        Me.lblNumRegIdTrib = New Telerik.WinControls.UI.RadLabel()
        Me.txtPrecioPorcentajeDescuento = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.tbControlClienteUbicacion = New System.Windows.Forms.TabPage()
        Me.lbldireccion = New System.Windows.Forms.Label()
        Me.tbControlImportar = New System.Windows.Forms.TabPage()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.lblRutaArchivoExcel = New System.Windows.Forms.Label()
        Me.tbBiometricos = New System.Windows.Forms.TabPage()
        Me.RadLabel26 = New Telerik.WinControls.UI.RadLabel()
        Me.lblTieneHuella = New Telerik.WinControls.UI.RadLabel()
        Me.btnOpenFotoCamara = New Telerik.WinControls.UI.RadButton()
        Me.RadLabel25 = New Telerik.WinControls.UI.RadLabel()
        Me.btnHuella = New Telerik.WinControls.UI.RadButton()
        Me.RadLabel24 = New Telerik.WinControls.UI.RadLabel()
        Me.btnOpenFotoArchivo = New Telerik.WinControls.UI.RadButton()
        Me.PictureFoto = New System.Windows.Forms.PictureBox()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.dgImportar = New System.Windows.Forms.DataGridView()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.txtFechaProximoPago = New System.Windows.Forms.MaskedTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        CType(Me.txtCodigoCliente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgClientes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtidEmpresa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtidCliente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCodigoPostal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPais, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEstado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMunicipio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtReferencia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLocalidad, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtColonia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNumeroInterior, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNumeroExterior, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCalle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNombre, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRFC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadPanelBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadPanelBar1.SuspendLayout()
        CType(Me.btnMail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnExport, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnBuscar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnLimpiar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnEliminar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCuentaContable, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtidUsuario, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNumCtaPago, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDireccionEntrega, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnImportar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnGuardarImportar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObservacionesCliente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSistemaEscritorio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSistemaWeb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSistemaGestion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnGiroComercial, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbClientes.SuspendLayout()
        Me.tabControlClientes.SuspendLayout()
        CType(Me.lblObservaciones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtidPoliza, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtClavePais, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtClaveEstado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTelefonos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPaginaWeb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEmail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtContacto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabContolClientesOtrosDatos.SuspendLayout()
        CType(Me.txtSyberiaCloud, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCURP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSistemaPtoVenta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblUsoCFDI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblCondicionesPago, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblMetodoPago, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnCanal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFormaPago, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNumRegIdTrib, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNumRegIdTrib, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbControlClienteUbicacion.SuspendLayout()
        Me.tbControlImportar.SuspendLayout()
        Me.tbBiometricos.SuspendLayout()
        CType(Me.RadLabel26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTieneHuella, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnOpenFotoCamara, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnHuella, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnOpenFotoArchivo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureFoto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgImportar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtCodigoCliente
        '
        Me.txtCodigoCliente.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCodigoCliente.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtCodigoCliente.Location = New System.Drawing.Point(60, 7)
        Me.txtCodigoCliente.Margin = New System.Windows.Forms.Padding(4)
        Me.txtCodigoCliente.MaxLength = 13
        Me.txtCodigoCliente.Name = "txtCodigoCliente"
        Me.txtCodigoCliente.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtCodigoCliente.Size = New System.Drawing.Size(238, 21)
        Me.txtCodigoCliente.TabIndex = 12
        Me.txtCodigoCliente.TabStop = False
        Me.txtCodigoCliente.Tag = "CodigoCliente"
        '
        'RadLabel3
        '
        Me.RadLabel3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RadLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel3.Location = New System.Drawing.Point(11, 10)
        Me.RadLabel3.Margin = New System.Windows.Forms.Padding(4)
        Me.RadLabel3.Name = "RadLabel3"
        Me.RadLabel3.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel3.Size = New System.Drawing.Size(45, 14)
        Me.RadLabel3.TabIndex = 11
        Me.RadLabel3.Text = "Código:"
        '
        'dgClientes
        '
        Me.dgClientes.AllowUserToAddRows = False
        Me.dgClientes.AllowUserToDeleteRows = False
        Me.dgClientes.AllowUserToOrderColumns = True
        Me.dgClientes.AllowUserToResizeRows = False
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.Color.White
        Me.dgClientes.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle7
        Me.dgClientes.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgClientes.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.ActiveCaption
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.MenuHighlight
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgClientes.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.dgClientes.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgClientes.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.clMovimientos, Me.clCodbarra})
        Me.dgClientes.GridColor = System.Drawing.SystemColors.HotTrack
        Me.dgClientes.Location = New System.Drawing.Point(15, 231)
        Me.dgClientes.Margin = New System.Windows.Forms.Padding(4)
        Me.dgClientes.MultiSelect = False
        Me.dgClientes.Name = "dgClientes"
        Me.dgClientes.ReadOnly = True
        Me.dgClientes.RowHeadersVisible = False
        Me.dgClientes.RowTemplate.Height = 24
        Me.dgClientes.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgClientes.Size = New System.Drawing.Size(1162, 279)
        Me.dgClientes.TabIndex = 11
        '
        'clMovimientos
        '
        Me.clMovimientos.Frozen = True
        Me.clMovimientos.HeaderText = ""
        Me.clMovimientos.Name = "clMovimientos"
        Me.clMovimientos.ReadOnly = True
        Me.clMovimientos.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.clMovimientos.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.clMovimientos.Text = "Reportes"
        Me.clMovimientos.ToolTipText = "Reportes varios del cliente"
        Me.clMovimientos.UseColumnTextForButtonValue = True
        Me.clMovimientos.Width = 80
        '
        'clCodbarra
        '
        Me.clCodbarra.Frozen = True
        Me.clCodbarra.HeaderText = ""
        Me.clCodbarra.Name = "clCodbarra"
        Me.clCodbarra.ReadOnly = True
        Me.clCodbarra.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.clCodbarra.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.clCodbarra.Text = "CodBarras"
        Me.clCodbarra.ToolTipText = "Imprime el codigo de barras EAN13 del cliente"
        Me.clCodbarra.UseColumnTextForButtonValue = True
        Me.clCodbarra.Visible = False
        Me.clCodbarra.Width = 80
        '
        'txtidEmpresa
        '
        Me.txtidEmpresa.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtidEmpresa.Location = New System.Drawing.Point(1147, 4)
        Me.txtidEmpresa.Margin = New System.Windows.Forms.Padding(4)
        Me.txtidEmpresa.MaxLength = 5
        Me.txtidEmpresa.Name = "txtidEmpresa"
        Me.txtidEmpresa.ReadOnly = True
        Me.txtidEmpresa.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtidEmpresa.Size = New System.Drawing.Size(9, 21)
        Me.txtidEmpresa.TabIndex = 0
        Me.txtidEmpresa.TabStop = False
        Me.txtidEmpresa.Tag = "idEmpresa"
        Me.txtidEmpresa.Visible = False
        '
        'txtidCliente
        '
        Me.txtidCliente.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtidCliente.Location = New System.Drawing.Point(1113, 4)
        Me.txtidCliente.Margin = New System.Windows.Forms.Padding(4)
        Me.txtidCliente.MaxLength = 5
        Me.txtidCliente.Name = "txtidCliente"
        Me.txtidCliente.ReadOnly = True
        Me.txtidCliente.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtidCliente.Size = New System.Drawing.Size(10, 21)
        Me.txtidCliente.TabIndex = 1
        Me.txtidCliente.TabStop = False
        Me.txtidCliente.Tag = "idCliente"
        Me.txtidCliente.Visible = False
        '
        'txtCodigoPostal
        '
        Me.txtCodigoPostal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodigoPostal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtCodigoPostal.Location = New System.Drawing.Point(762, 89)
        Me.txtCodigoPostal.Margin = New System.Windows.Forms.Padding(4)
        Me.txtCodigoPostal.MaxLength = 6
        Me.txtCodigoPostal.Name = "txtCodigoPostal"
        Me.txtCodigoPostal.RootElement.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtCodigoPostal.Size = New System.Drawing.Size(75, 21)
        Me.txtCodigoPostal.TabIndex = 23
        Me.txtCodigoPostal.Tag = "CodigoPostal"
        Me.ToolTipCliente.SetToolTip(Me.txtCodigoPostal, "Obligatorio escribir codigo postal.")
        '
        'RadLabel13
        '
        Me.RadLabel13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel13.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel13.Location = New System.Drawing.Point(697, 91)
        Me.RadLabel13.Margin = New System.Windows.Forms.Padding(4)
        Me.RadLabel13.Name = "RadLabel13"
        Me.RadLabel13.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel13.Size = New System.Drawing.Size(60, 16)
        Me.RadLabel13.TabIndex = 22
        Me.RadLabel13.Text = "C. Postal:"
        '
        'txtPais
        '
        Me.txtPais.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPais.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtPais.Location = New System.Drawing.Point(1027, 63)
        Me.txtPais.Margin = New System.Windows.Forms.Padding(4)
        Me.txtPais.MaxLength = 100
        Me.txtPais.Name = "txtPais"
        Me.txtPais.RootElement.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtPais.Size = New System.Drawing.Size(32, 21)
        Me.txtPais.TabIndex = 21
        Me.txtPais.Tag = "Pais"
        Me.ToolTipCliente.SetToolTip(Me.txtPais, "Obligatorio escribir país.")
        Me.txtPais.Visible = False
        '
        'RadLabel12
        '
        Me.RadLabel12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel12.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel12.Location = New System.Drawing.Point(294, 90)
        Me.RadLabel12.Margin = New System.Windows.Forms.Padding(4)
        Me.RadLabel12.Name = "RadLabel12"
        Me.RadLabel12.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel12.Size = New System.Drawing.Size(33, 16)
        Me.RadLabel12.TabIndex = 20
        Me.RadLabel12.Text = "País:"
        '
        'txtEstado
        '
        Me.txtEstado.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEstado.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtEstado.Location = New System.Drawing.Point(1111, 63)
        Me.txtEstado.Margin = New System.Windows.Forms.Padding(4)
        Me.txtEstado.MaxLength = 100
        Me.txtEstado.Name = "txtEstado"
        Me.txtEstado.RootElement.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtEstado.Size = New System.Drawing.Size(31, 21)
        Me.txtEstado.TabIndex = 19
        Me.txtEstado.Tag = "Estado"
        Me.ToolTipCliente.SetToolTip(Me.txtEstado, "Obligatorio escribir el estado.")
        Me.txtEstado.Visible = False
        '
        'RadLabel11
        '
        Me.RadLabel11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel11.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel11.Location = New System.Drawing.Point(423, 92)
        Me.RadLabel11.Margin = New System.Windows.Forms.Padding(4)
        Me.RadLabel11.Name = "RadLabel11"
        Me.RadLabel11.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel11.Size = New System.Drawing.Size(48, 16)
        Me.RadLabel11.TabIndex = 18
        Me.RadLabel11.Text = "Estado:"
        '
        'txtMunicipio
        '
        Me.txtMunicipio.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMunicipio.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtMunicipio.Location = New System.Drawing.Point(73, 88)
        Me.txtMunicipio.Margin = New System.Windows.Forms.Padding(4)
        Me.txtMunicipio.MaxLength = 100
        Me.txtMunicipio.Name = "txtMunicipio"
        Me.txtMunicipio.RootElement.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtMunicipio.Size = New System.Drawing.Size(193, 21)
        Me.txtMunicipio.TabIndex = 17
        Me.txtMunicipio.Tag = "Municipio"
        Me.ToolTipCliente.SetToolTip(Me.txtMunicipio, "Obligatorio escribir el municipio.")
        '
        'RadLabel10
        '
        Me.RadLabel10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel10.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel10.Location = New System.Drawing.Point(5, 90)
        Me.RadLabel10.Margin = New System.Windows.Forms.Padding(4)
        Me.RadLabel10.Name = "RadLabel10"
        Me.RadLabel10.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel10.Size = New System.Drawing.Size(63, 16)
        Me.RadLabel10.TabIndex = 16
        Me.RadLabel10.Text = "Municipio:"
        '
        'txtReferencia
        '
        Me.txtReferencia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtReferencia.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtReferencia.Location = New System.Drawing.Point(762, 61)
        Me.txtReferencia.Margin = New System.Windows.Forms.Padding(4)
        Me.txtReferencia.MaxLength = 100
        Me.txtReferencia.Name = "txtReferencia"
        Me.txtReferencia.RootElement.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtReferencia.Size = New System.Drawing.Size(169, 21)
        Me.txtReferencia.TabIndex = 15
        Me.txtReferencia.Tag = "Referencia"
        Me.ToolTipCliente.SetToolTip(Me.txtReferencia, "Opcional para referencia entre calles.")
        '
        'RadLabel9
        '
        Me.RadLabel9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel9.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel9.Location = New System.Drawing.Point(687, 62)
        Me.RadLabel9.Margin = New System.Windows.Forms.Padding(4)
        Me.RadLabel9.Name = "RadLabel9"
        Me.RadLabel9.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel9.Size = New System.Drawing.Size(70, 16)
        Me.RadLabel9.TabIndex = 14
        Me.RadLabel9.Text = "Referencia:"
        '
        'txtLocalidad
        '
        Me.txtLocalidad.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLocalidad.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtLocalidad.Location = New System.Drawing.Point(509, 61)
        Me.txtLocalidad.Margin = New System.Windows.Forms.Padding(4)
        Me.txtLocalidad.MaxLength = 100
        Me.txtLocalidad.Name = "txtLocalidad"
        Me.txtLocalidad.RootElement.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtLocalidad.Size = New System.Drawing.Size(167, 21)
        Me.txtLocalidad.TabIndex = 13
        Me.txtLocalidad.Tag = "Localidad"
        Me.ToolTipCliente.SetToolTip(Me.txtLocalidad, "Opcionalmente escribir la localidad o delegación.")
        '
        'RadLabel8
        '
        Me.RadLabel8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel8.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel8.Location = New System.Drawing.Point(438, 61)
        Me.RadLabel8.Margin = New System.Windows.Forms.Padding(4)
        Me.RadLabel8.Name = "RadLabel8"
        Me.RadLabel8.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel8.Size = New System.Drawing.Size(63, 16)
        Me.RadLabel8.TabIndex = 12
        Me.RadLabel8.Text = "Localidad:"
        '
        'txtColonia
        '
        Me.txtColonia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtColonia.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtColonia.Location = New System.Drawing.Point(73, 61)
        Me.txtColonia.Margin = New System.Windows.Forms.Padding(4)
        Me.txtColonia.MaxLength = 100
        Me.txtColonia.Name = "txtColonia"
        Me.txtColonia.RootElement.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtColonia.Size = New System.Drawing.Size(343, 21)
        Me.txtColonia.TabIndex = 11
        Me.txtColonia.Tag = "Colonia"
        Me.ToolTipCliente.SetToolTip(Me.txtColonia, "Obligatorio escribir la colonia.")
        '
        'RadLabel7
        '
        Me.RadLabel7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel7.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel7.Location = New System.Drawing.Point(16, 63)
        Me.RadLabel7.Margin = New System.Windows.Forms.Padding(4)
        Me.RadLabel7.Name = "RadLabel7"
        Me.RadLabel7.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel7.Size = New System.Drawing.Size(52, 16)
        Me.RadLabel7.TabIndex = 10
        Me.RadLabel7.Text = "Colonia:"
        '
        'txtNumeroInterior
        '
        Me.txtNumeroInterior.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNumeroInterior.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtNumeroInterior.Location = New System.Drawing.Point(947, 34)
        Me.txtNumeroInterior.Margin = New System.Windows.Forms.Padding(4)
        Me.txtNumeroInterior.MaxLength = 50
        Me.txtNumeroInterior.Name = "txtNumeroInterior"
        Me.txtNumeroInterior.RootElement.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtNumeroInterior.Size = New System.Drawing.Size(113, 21)
        Me.txtNumeroInterior.TabIndex = 9
        Me.txtNumeroInterior.Tag = "NumeroInterior"
        Me.ToolTipCliente.SetToolTip(Me.txtNumeroInterior, "Opcionalmente escriba el número interior.")
        '
        'RadLabel6
        '
        Me.RadLabel6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel6.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel6.Location = New System.Drawing.Point(886, 36)
        Me.RadLabel6.Margin = New System.Windows.Forms.Padding(4)
        Me.RadLabel6.Name = "RadLabel6"
        Me.RadLabel6.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel6.Size = New System.Drawing.Size(56, 16)
        Me.RadLabel6.TabIndex = 8
        Me.RadLabel6.Text = "Núm. Int:"
        '
        'txtNumeroExterior
        '
        Me.txtNumeroExterior.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNumeroExterior.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtNumeroExterior.Location = New System.Drawing.Point(762, 34)
        Me.txtNumeroExterior.Margin = New System.Windows.Forms.Padding(4)
        Me.txtNumeroExterior.MaxLength = 50
        Me.txtNumeroExterior.Name = "txtNumeroExterior"
        Me.txtNumeroExterior.RootElement.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtNumeroExterior.Size = New System.Drawing.Size(87, 21)
        Me.txtNumeroExterior.TabIndex = 7
        Me.txtNumeroExterior.Tag = "NumeroExterior"
        Me.ToolTipCliente.SetToolTip(Me.txtNumeroExterior, "Obligatorio escribir numero exterior.")
        '
        'RadLabel5
        '
        Me.RadLabel5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel5.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel5.Location = New System.Drawing.Point(696, 35)
        Me.RadLabel5.Margin = New System.Windows.Forms.Padding(4)
        Me.RadLabel5.Name = "RadLabel5"
        Me.RadLabel5.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel5.Size = New System.Drawing.Size(61, 16)
        Me.RadLabel5.TabIndex = 6
        Me.RadLabel5.Text = "Núm. Ext:"
        '
        'txtCalle
        '
        Me.txtCalle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCalle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtCalle.Location = New System.Drawing.Point(73, 34)
        Me.txtCalle.Margin = New System.Windows.Forms.Padding(4)
        Me.txtCalle.MaxLength = 100
        Me.txtCalle.Name = "txtCalle"
        Me.txtCalle.RootElement.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtCalle.Size = New System.Drawing.Size(603, 21)
        Me.txtCalle.TabIndex = 5
        Me.txtCalle.Tag = "Calle"
        Me.ToolTipCliente.SetToolTip(Me.txtCalle, "Obligatorio escribir calle.")
        '
        'RadLabel4
        '
        Me.RadLabel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel4.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel4.Location = New System.Drawing.Point(30, 36)
        Me.RadLabel4.Margin = New System.Windows.Forms.Padding(4)
        Me.RadLabel4.Name = "RadLabel4"
        Me.RadLabel4.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel4.Size = New System.Drawing.Size(38, 16)
        Me.RadLabel4.TabIndex = 4
        Me.RadLabel4.Text = "Calle:"
        '
        'txtNombre
        '
        Me.ErrorProvider1.SetError(Me.txtNombre, "Información Requerida")
        Me.txtNombre.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNombre.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtNombre.Location = New System.Drawing.Point(73, 7)
        Me.txtNombre.Margin = New System.Windows.Forms.Padding(4)
        Me.txtNombre.MaxLength = 300
        Me.txtNombre.Name = "txtNombre"
        Me.txtNombre.RootElement.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtNombre.Size = New System.Drawing.Size(603, 21)
        Me.txtNombre.TabIndex = 1
        Me.txtNombre.Tag = "Nombre"
        Me.ToolTipCliente.SetToolTip(Me.txtNombre, "Obligatorio escribir nombre o razón social de su cliente.")
        '
        'RadLabel1
        '
        Me.RadLabel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RadLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel1.Location = New System.Drawing.Point(14, 9)
        Me.RadLabel1.Margin = New System.Windows.Forms.Padding(4)
        Me.RadLabel1.Name = "RadLabel1"
        Me.RadLabel1.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel1.Size = New System.Drawing.Size(54, 16)
        Me.RadLabel1.TabIndex = 0
        Me.RadLabel1.Text = "Nombre:"
        '
        'txtRFC
        '
        Me.txtRFC.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ErrorProvider1.SetError(Me.txtRFC, "Información Requerida")
        Me.txtRFC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRFC.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtRFC.Location = New System.Drawing.Point(762, 7)
        Me.txtRFC.Margin = New System.Windows.Forms.Padding(4)
        Me.txtRFC.MaxLength = 13
        Me.txtRFC.Name = "txtRFC"
        Me.txtRFC.RootElement.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtRFC.Size = New System.Drawing.Size(153, 21)
        Me.txtRFC.TabIndex = 3
        Me.txtRFC.Tag = "RFC"
        Me.ToolTipCliente.SetToolTip(Me.txtRFC, "Obligatorio escribir RFC de su cliente, sin espación o guiones.")
        '
        'RadLabel2
        '
        Me.RadLabel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RadLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel2.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel2.Location = New System.Drawing.Point(723, 9)
        Me.RadLabel2.Margin = New System.Windows.Forms.Padding(4)
        Me.RadLabel2.Name = "RadLabel2"
        Me.RadLabel2.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel2.Size = New System.Drawing.Size(34, 16)
        Me.RadLabel2.TabIndex = 2
        Me.RadLabel2.Text = "RFC:"
        Me.ToolTipCliente.SetToolTip(Me.RadLabel2, "Si cu cliente no cuenta con RFC escribir RFC generico XAXX010101000.")
        '
        'RadPanelBar1
        '
        Me.RadPanelBar1.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.RadPanelBar1.Caption = "Default Caption"
        Me.RadPanelBar1.CaptionTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadPanelBar1.Controls.Add(Me.btnMail)
        Me.RadPanelBar1.Controls.Add(Me.btnExport)
        Me.RadPanelBar1.Controls.Add(Me.btnBuscar)
        Me.RadPanelBar1.Controls.Add(Me.btnCerrar)
        Me.RadPanelBar1.Controls.Add(Me.btnLimpiar)
        Me.RadPanelBar1.Controls.Add(Me.btnEliminar)
        Me.RadPanelBar1.Controls.Add(Me.btnGuardar)
        Me.RadPanelBar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RadPanelBar1.Font = New System.Drawing.Font("Calibri", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadPanelBar1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadPanelBar1.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadPanelBarGroupElement1})
        Me.RadPanelBar1.Location = New System.Drawing.Point(0, 514)
        Me.RadPanelBar1.Margin = New System.Windows.Forms.Padding(4)
        Me.RadPanelBar1.Name = "RadPanelBar1"
        Me.RadPanelBar1.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadPanelBar1.Size = New System.Drawing.Size(1190, 86)
        Me.RadPanelBar1.TabIndex = 12
        Me.RadPanelBar1.Text = "Mantenimiento a clientes"
        '
        'btnMail
        '
        Me.btnMail.BackColor = System.Drawing.Color.Transparent
        Me.btnMail.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnMail.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMail.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnMail.Image = My.Resources.Resources.email_icon_32x32
        Me.btnMail.Location = New System.Drawing.Point(16, 39)
        Me.btnMail.Name = "btnMail"
        Me.btnMail.RootElement.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnMail.Size = New System.Drawing.Size(77, 35)
        Me.btnMail.TabIndex = 10
        Me.btnMail.Text = "En&viar"
        Me.btnMail.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnExport
        '
        Me.btnExport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExport.BackColor = System.Drawing.Color.Transparent
        Me.btnExport.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnExport.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExport.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnExport.Image = My.Resources.Resources.export_excel_icon
        Me.btnExport.Location = New System.Drawing.Point(1013, 39)
        Me.btnExport.Name = "btnExport"
        Me.btnExport.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnExport.Size = New System.Drawing.Size(83, 35)
        Me.btnExport.TabIndex = 4
        Me.btnExport.Text = "E&xportar"
        Me.btnExport.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTipCliente.SetToolTip(Me.btnExport, "Clic para exportar la información a Microsoft Excel.")
        '
        'btnBuscar
        '
        Me.btnBuscar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBuscar.BackColor = System.Drawing.Color.Transparent
        Me.btnBuscar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBuscar.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBuscar.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnBuscar.Image = My.Resources.Resources.Buscar
        Me.btnBuscar.Location = New System.Drawing.Point(669, 39)
        Me.btnBuscar.Name = "btnBuscar"
        Me.btnBuscar.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnBuscar.Size = New System.Drawing.Size(83, 35)
        Me.btnBuscar.TabIndex = 0
        Me.btnBuscar.Text = "&Buscar"
        Me.btnBuscar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTipCliente.SetToolTip(Me.btnBuscar, "Clic para realizar la busqueda de un cliente, utilice los campos de formulario co" & _
        "mo filtros de busqueda.")
        '
        'btnCerrar
        '
        Me.btnCerrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCerrar.BackColor = System.Drawing.Color.Transparent
        Me.btnCerrar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCerrar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCerrar.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCerrar.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnCerrar.Image = My.Resources.Resources.Close1
        Me.btnCerrar.Location = New System.Drawing.Point(1099, 39)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnCerrar.Size = New System.Drawing.Size(83, 35)
        Me.btnCerrar.TabIndex = 5
        Me.btnCerrar.Text = "&Cerrar"
        Me.btnCerrar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTipCliente.SetToolTip(Me.btnCerrar, "Clic para cerrar la ventana de clientes.")
        '
        'btnLimpiar
        '
        Me.btnLimpiar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnLimpiar.BackColor = System.Drawing.Color.Transparent
        Me.btnLimpiar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnLimpiar.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLimpiar.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnLimpiar.Image = My.Resources.Resources._38
        Me.btnLimpiar.Location = New System.Drawing.Point(755, 39)
        Me.btnLimpiar.Name = "btnLimpiar"
        Me.btnLimpiar.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnLimpiar.Size = New System.Drawing.Size(83, 35)
        Me.btnLimpiar.TabIndex = 1
        Me.btnLimpiar.Text = "&Limpiar"
        Me.btnLimpiar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTipCliente.SetToolTip(Me.btnLimpiar, "Clic para limpiar la información que se encuentra en la parte superior (Datos Fis" & _
        "cales)")
        '
        'btnEliminar
        '
        Me.btnEliminar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEliminar.BackColor = System.Drawing.Color.Transparent
        Me.btnEliminar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnEliminar.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEliminar.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnEliminar.Image = My.Resources.Resources.Actions_trash_empty_icon
        Me.btnEliminar.Location = New System.Drawing.Point(927, 39)
        Me.btnEliminar.Name = "btnEliminar"
        Me.btnEliminar.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnEliminar.Size = New System.Drawing.Size(83, 35)
        Me.btnEliminar.TabIndex = 3
        Me.btnEliminar.Text = "&Eliminar"
        Me.btnEliminar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTipCliente.SetToolTip(Me.btnEliminar, "Seleccione el cliente que desea eliminar.")
        '
        'btnGuardar
        '
        Me.btnGuardar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnGuardar.BackColor = System.Drawing.Color.Transparent
        Me.btnGuardar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnGuardar.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGuardar.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnGuardar.Image = My.Resources.Resources.Save
        Me.btnGuardar.Location = New System.Drawing.Point(841, 39)
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnGuardar.Size = New System.Drawing.Size(83, 35)
        Me.btnGuardar.TabIndex = 2
        Me.btnGuardar.Text = "&Guardar"
        Me.btnGuardar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTipCliente.SetToolTip(Me.btnGuardar, "Clic para guardar la información ingresada en el formulario.")
        '
        'RadPanelBarGroupElement1
        '
        Me.RadPanelBarGroupElement1.Caption = "Catalogo de Clientes."
        Me.RadPanelBarGroupElement1.ContentPanel.BackColor = System.Drawing.SystemColors.Control
        Me.RadPanelBarGroupElement1.ContentPanel.CausesValidation = True
        Me.RadPanelBarGroupElement1.Expanded = True
        Me.RadPanelBarGroupElement1.GroupCollapseExplorerBarImage = CType(resources.GetObject("RadPanelBarGroupElement1.GroupCollapseExplorerBarImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement1.GroupCollapseVSImage = CType(resources.GetObject("RadPanelBarGroupElement1.GroupCollapseVSImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement1.GroupExpandExplorerBarImage = CType(resources.GetObject("RadPanelBarGroupElement1.GroupExpandExplorerBarImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement1.GroupExpandVSImage = CType(resources.GetObject("RadPanelBarGroupElement1.GroupExpandVSImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement1.Name = "RadPanelBarGroupElement1"
        Me.RadPanelBarGroupElement1.Selected = True
        Me.RadPanelBarGroupElement1.Text = "Catalogo de Clientes."
        '
        'txtCuentaContable
        '
        Me.txtCuentaContable.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCuentaContable.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtCuentaContable.Location = New System.Drawing.Point(1031, 61)
        Me.txtCuentaContable.Margin = New System.Windows.Forms.Padding(4)
        Me.txtCuentaContable.MaxLength = 20
        Me.txtCuentaContable.Name = "txtCuentaContable"
        Me.txtCuentaContable.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtCuentaContable.Size = New System.Drawing.Size(16, 21)
        Me.txtCuentaContable.TabIndex = 6
        Me.txtCuentaContable.TabStop = False
        Me.txtCuentaContable.Tag = "CuentaContable"
        Me.txtCuentaContable.Visible = False
        '
        'txtidUsuario
        '
        Me.txtidUsuario.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtidUsuario.Location = New System.Drawing.Point(1131, 4)
        Me.txtidUsuario.Margin = New System.Windows.Forms.Padding(4)
        Me.txtidUsuario.MaxLength = 5
        Me.txtidUsuario.Name = "txtidUsuario"
        Me.txtidUsuario.ReadOnly = True
        Me.txtidUsuario.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtidUsuario.Size = New System.Drawing.Size(11, 21)
        Me.txtidUsuario.TabIndex = 2
        Me.txtidUsuario.TabStop = False
        Me.txtidUsuario.Tag = "idUsuario"
        Me.txtidUsuario.Visible = False
        '
        'RadLabel19
        '
        Me.RadLabel19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel19.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel19.Location = New System.Drawing.Point(1047, 143)
        Me.RadLabel19.Margin = New System.Windows.Forms.Padding(4)
        Me.RadLabel19.Name = "RadLabel19"
        Me.RadLabel19.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel19.Size = New System.Drawing.Size(83, 16)
        Me.RadLabel19.TabIndex = 8
        Me.RadLabel19.Text = "Cuenta Pago:"
        Me.RadLabel19.Visible = False
        '
        'txtNumCtaPago
        '
        Me.txtNumCtaPago.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNumCtaPago.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNumCtaPago.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtNumCtaPago.Location = New System.Drawing.Point(1133, 141)
        Me.txtNumCtaPago.Margin = New System.Windows.Forms.Padding(4)
        Me.txtNumCtaPago.MaxLength = 60
        Me.txtNumCtaPago.Name = "txtNumCtaPago"
        Me.txtNumCtaPago.RootElement.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtNumCtaPago.Size = New System.Drawing.Size(26, 21)
        Me.txtNumCtaPago.TabIndex = 9
        Me.txtNumCtaPago.Tag = "NumCtaPago"
        Me.txtNumCtaPago.Visible = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Calibri", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label18.Location = New System.Drawing.Point(908, 29)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(121, 17)
        Me.Label18.TabIndex = 4
        Me.Label18.Text = "F5 = Observaciones"
        Me.ToolTipCliente.SetToolTip(Me.Label18, "Agregar observaciones al cliente seleccionado.")
        '
        'RadLabel20
        '
        Me.RadLabel20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel20.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel20.Location = New System.Drawing.Point(381, 4)
        Me.RadLabel20.Margin = New System.Windows.Forms.Padding(4)
        Me.RadLabel20.Name = "RadLabel20"
        Me.RadLabel20.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel20.Size = New System.Drawing.Size(64, 16)
        Me.RadLabel20.TabIndex = 10
        Me.RadLabel20.Text = "Vendedor:"
        '
        'cbComisionista
        '
        Me.cbComisionista.BackColor = System.Drawing.Color.AliceBlue
        Me.cbComisionista.DisplayMember = "Nombre"
        Me.cbComisionista.DropDownHeight = 200
        Me.cbComisionista.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbComisionista.DropDownWidth = 450
        Me.cbComisionista.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbComisionista.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbComisionista.FormattingEnabled = True
        Me.cbComisionista.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbComisionista.IntegralHeight = False
        Me.cbComisionista.Location = New System.Drawing.Point(381, 21)
        Me.cbComisionista.Margin = New System.Windows.Forms.Padding(4)
        Me.cbComisionista.Name = "cbComisionista"
        Me.cbComisionista.Size = New System.Drawing.Size(336, 22)
        Me.cbComisionista.TabIndex = 17
        Me.cbComisionista.Tag = "Comisionista"
        '
        'cbesMayorista
        '
        Me.cbesMayorista.BackColor = System.Drawing.Color.AliceBlue
        Me.cbesMayorista.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbesMayorista.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbesMayorista.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbesMayorista.FormattingEnabled = True
        Me.cbesMayorista.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbesMayorista.Location = New System.Drawing.Point(898, 22)
        Me.cbesMayorista.Margin = New System.Windows.Forms.Padding(4)
        Me.cbesMayorista.Name = "cbesMayorista"
        Me.cbesMayorista.Size = New System.Drawing.Size(106, 22)
        Me.cbesMayorista.TabIndex = 20
        Me.cbesMayorista.Tag = "esCFD"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label7.Location = New System.Drawing.Point(898, 5)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(106, 15)
        Me.Label7.TabIndex = 19
        Me.Label7.Text = "Lista de precio:"
        '
        'cbEstatus
        '
        Me.cbEstatus.BackColor = System.Drawing.Color.AliceBlue
        Me.cbEstatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbEstatus.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbEstatus.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbEstatus.FormattingEnabled = True
        Me.cbEstatus.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbEstatus.Location = New System.Drawing.Point(947, 90)
        Me.cbEstatus.Margin = New System.Windows.Forms.Padding(4)
        Me.cbEstatus.Name = "cbEstatus"
        Me.cbEstatus.Size = New System.Drawing.Size(184, 22)
        Me.cbEstatus.TabIndex = 25
        Me.cbEstatus.Tag = ""
        '
        'RadLabel30
        '
        Me.RadLabel30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel30.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel30.Location = New System.Drawing.Point(947, 71)
        Me.RadLabel30.Margin = New System.Windows.Forms.Padding(4)
        Me.RadLabel30.Name = "RadLabel30"
        Me.RadLabel30.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel30.Size = New System.Drawing.Size(51, 16)
        Me.RadLabel30.TabIndex = 24
        Me.RadLabel30.Text = "Estatus:"
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'ToolTipCliente
        '
        Me.ToolTipCliente.AutomaticDelay = 1000
        Me.ToolTipCliente.AutoPopDelay = 10000
        Me.ToolTipCliente.InitialDelay = 500
        Me.ToolTipCliente.ReshowDelay = 200
        '
        'lblMensajeContratoRentaAnual
        '
        Me.lblMensajeContratoRentaAnual.AutoSize = True
        Me.lblMensajeContratoRentaAnual.Font = New System.Drawing.Font("Calibri", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMensajeContratoRentaAnual.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblMensajeContratoRentaAnual.Location = New System.Drawing.Point(485, 31)
        Me.lblMensajeContratoRentaAnual.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblMensajeContratoRentaAnual.Name = "lblMensajeContratoRentaAnual"
        Me.lblMensajeContratoRentaAnual.Size = New System.Drawing.Size(132, 17)
        Me.lblMensajeContratoRentaAnual.TabIndex = 13
        Me.lblMensajeContratoRentaAnual.Text = "Contrato renta anual"
        Me.ToolTipCliente.SetToolTip(Me.lblMensajeContratoRentaAnual, "Agregar observaciones al cliente seleccionado.")
        '
        'txtDireccionEntrega
        '
        Me.txtDireccionEntrega.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDireccionEntrega.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtDireccionEntrega.Location = New System.Drawing.Point(124, 83)
        Me.txtDireccionEntrega.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDireccionEntrega.MaxLength = 500
        Me.txtDireccionEntrega.Name = "txtDireccionEntrega"
        Me.txtDireccionEntrega.RootElement.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtDireccionEntrega.Size = New System.Drawing.Size(603, 21)
        Me.txtDireccionEntrega.TabIndex = 34
        Me.txtDireccionEntrega.Tag = "DireccionEntrega"
        Me.ToolTipCliente.SetToolTip(Me.txtDireccionEntrega, "Obligatorio escribir nombre o razón social de su cliente.")
        '
        'btnImportar
        '
        Me.btnImportar.BackColor = System.Drawing.Color.Transparent
        Me.btnImportar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnImportar.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnImportar.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnImportar.Image = My.Resources.Resources.export_excel_icon
        Me.btnImportar.Location = New System.Drawing.Point(3, 63)
        Me.btnImportar.Name = "btnImportar"
        Me.btnImportar.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnImportar.Size = New System.Drawing.Size(214, 35)
        Me.btnImportar.TabIndex = 5
        Me.btnImportar.Text = "Seleccionar archivo Excel"
        Me.ToolTipCliente.SetToolTip(Me.btnImportar, "Clic para exportar la información a Microsoft Excel.")
        '
        'btnGuardarImportar
        '
        Me.btnGuardarImportar.BackColor = System.Drawing.Color.Transparent
        Me.btnGuardarImportar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnGuardarImportar.Enabled = False
        Me.btnGuardarImportar.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGuardarImportar.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnGuardarImportar.Image = My.Resources.Resources.Save
        Me.btnGuardarImportar.Location = New System.Drawing.Point(240, 63)
        Me.btnGuardarImportar.Name = "btnGuardarImportar"
        Me.btnGuardarImportar.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnGuardarImportar.Size = New System.Drawing.Size(185, 35)
        Me.btnGuardarImportar.TabIndex = 6
        Me.btnGuardarImportar.Text = "&Guardar"
        Me.ToolTipCliente.SetToolTip(Me.btnGuardarImportar, "Clic para guardar la información ingresada en el formulario.")
        '
        'lblServiciosRenta
        '
        Me.lblServiciosRenta.AutoSize = True
        Me.lblServiciosRenta.Font = New System.Drawing.Font("Calibri", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblServiciosRenta.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblServiciosRenta.Location = New System.Drawing.Point(1036, 29)
        Me.lblServiciosRenta.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblServiciosRenta.Name = "lblServiciosRenta"
        Me.lblServiciosRenta.Size = New System.Drawing.Size(121, 17)
        Me.lblServiciosRenta.TabIndex = 16
        Me.lblServiciosRenta.Text = "F6 = Servicios renta"
        Me.ToolTipCliente.SetToolTip(Me.lblServiciosRenta, "Agregar observaciones al cliente seleccionado.")
        '
        'txtObservacionesCliente
        '
        Me.txtObservacionesCliente.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtObservacionesCliente.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtObservacionesCliente.Location = New System.Drawing.Point(129, 141)
        Me.txtObservacionesCliente.Margin = New System.Windows.Forms.Padding(4)
        Me.txtObservacionesCliente.MaxLength = 200
        Me.txtObservacionesCliente.Name = "txtObservacionesCliente"
        Me.txtObservacionesCliente.RootElement.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtObservacionesCliente.Size = New System.Drawing.Size(736, 21)
        Me.txtObservacionesCliente.TabIndex = 119
        Me.txtObservacionesCliente.Tag = "ObservacionesCliente"
        Me.ToolTipCliente.SetToolTip(Me.txtObservacionesCliente, "Obligatorio escribir nombre o razón social de su cliente.")
        '
        'txtPrecioLimiteCredito
        '
        Me.txtPrecioLimiteCredito.Location = New System.Drawing.Point(727, 23)
        Me.txtPrecioLimiteCredito.Name = "txtPrecioLimiteCredito"
        Me.txtPrecioLimiteCredito.Size = New System.Drawing.Size(76, 21)
        Me.txtPrecioLimiteCredito.TabIndex = 14
        Me.txtPrecioLimiteCredito.Tag = "LimiteCredito"
        Me.txtPrecioLimiteCredito.Text = "0.00"
        Me.txtPrecioLimiteCredito.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(724, 7)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(85, 13)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "Límte crédito:"
        '
        'txtPrecioDiasCredito
        '
        Me.txtPrecioDiasCredito.Location = New System.Drawing.Point(825, 22)
        Me.txtPrecioDiasCredito.Name = "txtPrecioDiasCredito"
        Me.txtPrecioDiasCredito.Size = New System.Drawing.Size(48, 21)
        Me.txtPrecioDiasCredito.TabIndex = 16
        Me.txtPrecioDiasCredito.Tag = "DiasCredito"
        Me.txtPrecioDiasCredito.Text = "0"
        Me.txtPrecioDiasCredito.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblSaldo
        '
        Me.lblSaldo.AutoSize = True
        Me.lblSaldo.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSaldo.Location = New System.Drawing.Point(841, 60)
        Me.lblSaldo.Name = "lblSaldo"
        Me.lblSaldo.Size = New System.Drawing.Size(41, 13)
        Me.lblSaldo.TabIndex = 27
        Me.lblSaldo.Text = "Saldo:"
        '
        'txtPrecioSaldo
        '
        Me.txtPrecioSaldo.BackColor = System.Drawing.Color.AliceBlue
        Me.txtPrecioSaldo.Enabled = False
        Me.txtPrecioSaldo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPrecioSaldo.ForeColor = System.Drawing.Color.Red
        Me.txtPrecioSaldo.Location = New System.Drawing.Point(888, 55)
        Me.txtPrecioSaldo.Name = "txtPrecioSaldo"
        Me.txtPrecioSaldo.ReadOnly = True
        Me.txtPrecioSaldo.Size = New System.Drawing.Size(116, 22)
        Me.txtPrecioSaldo.TabIndex = 28
        Me.txtPrecioSaldo.TabStop = False
        Me.txtPrecioSaldo.Tag = "Saldo"
        Me.txtPrecioSaldo.Text = "0"
        Me.txtPrecioSaldo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(808, 7)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(77, 13)
        Me.Label19.TabIndex = 15
        Me.Label19.Text = "Días crédito:"
        '
        'chkSistemaWeb
        '
        Me.chkSistemaWeb.AutoSize = True
        Me.chkSistemaWeb.Location = New System.Drawing.Point(1054, 32)
        Me.chkSistemaWeb.Name = "chkSistemaWeb"
        Me.chkSistemaWeb.Size = New System.Drawing.Size(77, 19)
        Me.chkSistemaWeb.TabIndex = 25
        Me.chkSistemaWeb.Tag = ""
        Me.chkSistemaWeb.Text = "Sist, Web"
        Me.chkSistemaWeb.UseVisualStyleBackColor = True
        '
        'chkSistemaEscritorio
        '
        Me.chkSistemaEscritorio.AutoSize = True
        Me.chkSistemaEscritorio.Location = New System.Drawing.Point(1054, 6)
        Me.chkSistemaEscritorio.Name = "chkSistemaEscritorio"
        Me.chkSistemaEscritorio.Size = New System.Drawing.Size(103, 19)
        Me.chkSistemaEscritorio.TabIndex = 24
        Me.chkSistemaEscritorio.Tag = ""
        Me.chkSistemaEscritorio.Text = "Sist. Escritorio"
        Me.chkSistemaEscritorio.UseVisualStyleBackColor = True
        '
        'txtSistemaEscritorio
        '
        Me.txtSistemaEscritorio.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtSistemaEscritorio.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtSistemaEscritorio.Location = New System.Drawing.Point(1016, 61)
        Me.txtSistemaEscritorio.Margin = New System.Windows.Forms.Padding(4)
        Me.txtSistemaEscritorio.MaxLength = 20
        Me.txtSistemaEscritorio.Name = "txtSistemaEscritorio"
        Me.txtSistemaEscritorio.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtSistemaEscritorio.Size = New System.Drawing.Size(14, 21)
        Me.txtSistemaEscritorio.TabIndex = 7
        Me.txtSistemaEscritorio.TabStop = False
        Me.txtSistemaEscritorio.Tag = "SistemaEscritorio"
        Me.txtSistemaEscritorio.Visible = False
        '
        'txtSistemaWeb
        '
        Me.txtSistemaWeb.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtSistemaWeb.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtSistemaWeb.Location = New System.Drawing.Point(1024, 30)
        Me.txtSistemaWeb.Margin = New System.Windows.Forms.Padding(4)
        Me.txtSistemaWeb.MaxLength = 20
        Me.txtSistemaWeb.Name = "txtSistemaWeb"
        Me.txtSistemaWeb.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtSistemaWeb.Size = New System.Drawing.Size(13, 21)
        Me.txtSistemaWeb.TabIndex = 8
        Me.txtSistemaWeb.TabStop = False
        Me.txtSistemaWeb.Tag = "SistemaWeb"
        Me.txtSistemaWeb.Visible = False
        '
        'cbComisionista2
        '
        Me.cbComisionista2.BackColor = System.Drawing.Color.AliceBlue
        Me.cbComisionista2.DropDownHeight = 200
        Me.cbComisionista2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbComisionista2.DropDownWidth = 450
        Me.cbComisionista2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbComisionista2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbComisionista2.FormattingEnabled = True
        Me.cbComisionista2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbComisionista2.IntegralHeight = False
        Me.cbComisionista2.Location = New System.Drawing.Point(381, 45)
        Me.cbComisionista2.Margin = New System.Windows.Forms.Padding(4)
        Me.cbComisionista2.Name = "cbComisionista2"
        Me.cbComisionista2.Size = New System.Drawing.Size(336, 22)
        Me.cbComisionista2.TabIndex = 18
        Me.cbComisionista2.Tag = "Comisionista"
        '
        'chkSistemaGestion
        '
        Me.chkSistemaGestion.AutoSize = True
        Me.chkSistemaGestion.Location = New System.Drawing.Point(1054, 57)
        Me.chkSistemaGestion.Name = "chkSistemaGestion"
        Me.chkSistemaGestion.Size = New System.Drawing.Size(94, 19)
        Me.chkSistemaGestion.TabIndex = 26
        Me.chkSistemaGestion.Tag = ""
        Me.chkSistemaGestion.Text = "Sist, Gestión"
        Me.chkSistemaGestion.UseVisualStyleBackColor = True
        '
        'txtSistemaGestion
        '
        Me.txtSistemaGestion.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtSistemaGestion.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtSistemaGestion.Location = New System.Drawing.Point(1016, 32)
        Me.txtSistemaGestion.Margin = New System.Windows.Forms.Padding(4)
        Me.txtSistemaGestion.MaxLength = 20
        Me.txtSistemaGestion.Name = "txtSistemaGestion"
        Me.txtSistemaGestion.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtSistemaGestion.Size = New System.Drawing.Size(10, 21)
        Me.txtSistemaGestion.TabIndex = 9
        Me.txtSistemaGestion.TabStop = False
        Me.txtSistemaGestion.Tag = "SistemaGestion"
        Me.txtSistemaGestion.Visible = False
        '
        'cbGiroComercial
        '
        Me.cbGiroComercial.BackColor = System.Drawing.Color.AliceBlue
        Me.cbGiroComercial.DropDownHeight = 200
        Me.cbGiroComercial.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbGiroComercial.DropDownWidth = 450
        Me.cbGiroComercial.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbGiroComercial.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbGiroComercial.FormattingEnabled = True
        Me.cbGiroComercial.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbGiroComercial.IntegralHeight = False
        Me.cbGiroComercial.Location = New System.Drawing.Point(100, 33)
        Me.cbGiroComercial.Margin = New System.Windows.Forms.Padding(4)
        Me.cbGiroComercial.Name = "cbGiroComercial"
        Me.cbGiroComercial.Size = New System.Drawing.Size(236, 22)
        Me.cbGiroComercial.TabIndex = 22
        Me.cbGiroComercial.Tag = "GiroComercial"
        '
        'RadLabel21
        '
        Me.RadLabel21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel21.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel21.Location = New System.Drawing.Point(4, 36)
        Me.RadLabel21.Margin = New System.Windows.Forms.Padding(4)
        Me.RadLabel21.Name = "RadLabel21"
        Me.RadLabel21.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel21.Size = New System.Drawing.Size(91, 16)
        Me.RadLabel21.TabIndex = 21
        Me.RadLabel21.Text = "Giro comercial:"
        '
        'btnGiroComercial
        '
        Me.btnGiroComercial.BackColor = System.Drawing.Color.Transparent
        Me.btnGiroComercial.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnGiroComercial.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnGiroComercial.Image = My.Resources.Resources.money_wallet_icon
        Me.btnGiroComercial.ImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnGiroComercial.Location = New System.Drawing.Point(339, 27)
        Me.btnGiroComercial.Name = "btnGiroComercial"
        Me.btnGiroComercial.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnGiroComercial.Size = New System.Drawing.Size(32, 31)
        Me.btnGiroComercial.TabIndex = 23
        Me.btnGiroComercial.TabStop = False
        Me.btnGiroComercial.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbClientes
        '
        Me.tbClientes.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbClientes.Controls.Add(Me.tabControlClientes)
        Me.tbClientes.Controls.Add(Me.tabContolClientesOtrosDatos)
        Me.tbClientes.Controls.Add(Me.tbControlClienteUbicacion)
        Me.tbClientes.Controls.Add(Me.tbControlImportar)
        Me.tbClientes.Controls.Add(Me.tbBiometricos)
        Me.tbClientes.ImageList = Me.ImageList1
        Me.tbClientes.Location = New System.Drawing.Point(12, 29)
        Me.tbClientes.Name = "tbClientes"
        Me.tbClientes.SelectedIndex = 0
        Me.tbClientes.Size = New System.Drawing.Size(1171, 197)
        Me.tbClientes.TabIndex = 10
        '
        'tabControlClientes
        '
        Me.tabControlClientes.BackColor = System.Drawing.Color.AliceBlue
        Me.tabControlClientes.Controls.Add(Me.lblObservaciones)
        Me.tabControlClientes.Controls.Add(Me.txtObservacionesCliente)
        Me.tabControlClientes.Controls.Add(Me.txtidPoliza)
        Me.tabControlClientes.Controls.Add(Me.chkPublicoGeneral)
        Me.tabControlClientes.Controls.Add(Me.cbEstado)
        Me.tabControlClientes.Controls.Add(Me.cbPais)
        Me.tabControlClientes.Controls.Add(Me.txtClavePais)
        Me.tabControlClientes.Controls.Add(Me.txtClaveEstado)
        Me.tabControlClientes.Controls.Add(Me.txtTelefonos)
        Me.tabControlClientes.Controls.Add(Me.RadLabel17)
        Me.tabControlClientes.Controls.Add(Me.RadLabel15)
        Me.tabControlClientes.Controls.Add(Me.txtPaginaWeb)
        Me.tabControlClientes.Controls.Add(Me.RadLabel14)
        Me.tabControlClientes.Controls.Add(Me.txtEmail)
        Me.tabControlClientes.Controls.Add(Me.RadLabel16)
        Me.tabControlClientes.Controls.Add(Me.txtContacto)
        Me.tabControlClientes.Controls.Add(Me.RadLabel1)
        Me.tabControlClientes.Controls.Add(Me.txtNombre)
        Me.tabControlClientes.Controls.Add(Me.txtRFC)
        Me.tabControlClientes.Controls.Add(Me.RadLabel2)
        Me.tabControlClientes.Controls.Add(Me.RadLabel4)
        Me.tabControlClientes.Controls.Add(Me.txtCalle)
        Me.tabControlClientes.Controls.Add(Me.txtidUsuario)
        Me.tabControlClientes.Controls.Add(Me.RadLabel5)
        Me.tabControlClientes.Controls.Add(Me.txtNumeroExterior)
        Me.tabControlClientes.Controls.Add(Me.RadLabel6)
        Me.tabControlClientes.Controls.Add(Me.txtNumeroInterior)
        Me.tabControlClientes.Controls.Add(Me.RadLabel13)
        Me.tabControlClientes.Controls.Add(Me.txtidCliente)
        Me.tabControlClientes.Controls.Add(Me.txtidEmpresa)
        Me.tabControlClientes.Controls.Add(Me.txtCodigoPostal)
        Me.tabControlClientes.Controls.Add(Me.RadLabel7)
        Me.tabControlClientes.Controls.Add(Me.txtColonia)
        Me.tabControlClientes.Controls.Add(Me.RadLabel8)
        Me.tabControlClientes.Controls.Add(Me.cbEstatus)
        Me.tabControlClientes.Controls.Add(Me.RadLabel30)
        Me.tabControlClientes.Controls.Add(Me.txtLocalidad)
        Me.tabControlClientes.Controls.Add(Me.RadLabel10)
        Me.tabControlClientes.Controls.Add(Me.txtMunicipio)
        Me.tabControlClientes.Controls.Add(Me.RadLabel11)
        Me.tabControlClientes.Controls.Add(Me.RadLabel9)
        Me.tabControlClientes.Controls.Add(Me.txtEstado)
        Me.tabControlClientes.Controls.Add(Me.RadLabel12)
        Me.tabControlClientes.Controls.Add(Me.txtPais)
        Me.tabControlClientes.Controls.Add(Me.txtReferencia)
        Me.tabControlClientes.ImageIndex = 0
        Me.tabControlClientes.Location = New System.Drawing.Point(4, 24)
        Me.tabControlClientes.Name = "tabControlClientes"
        Me.tabControlClientes.Padding = New System.Windows.Forms.Padding(3)
        Me.tabControlClientes.Size = New System.Drawing.Size(1163, 169)
        Me.tabControlClientes.TabIndex = 0
        Me.tabControlClientes.Text = "Información"
        '
        'lblObservaciones
        '
        Me.lblObservaciones.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblObservaciones.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblObservaciones.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblObservaciones.Location = New System.Drawing.Point(6, 143)
        Me.lblObservaciones.Margin = New System.Windows.Forms.Padding(4)
        Me.lblObservaciones.Name = "lblObservaciones"
        Me.lblObservaciones.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblObservaciones.Size = New System.Drawing.Size(87, 16)
        Me.lblObservaciones.TabIndex = 118
        Me.lblObservaciones.Text = "Obervaciones:"
        '
        'txtidPoliza
        '
        Me.txtidPoliza.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtidPoliza.Location = New System.Drawing.Point(1135, 30)
        Me.txtidPoliza.Margin = New System.Windows.Forms.Padding(4)
        Me.txtidPoliza.MaxLength = 5
        Me.txtidPoliza.Name = "txtidPoliza"
        Me.txtidPoliza.ReadOnly = True
        Me.txtidPoliza.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtidPoliza.Size = New System.Drawing.Size(10, 21)
        Me.txtidPoliza.TabIndex = 2
        Me.txtidPoliza.TabStop = False
        Me.txtidPoliza.Tag = "idPoliza"
        Me.txtidPoliza.Visible = False
        '
        'chkPublicoGeneral
        '
        Me.chkPublicoGeneral.AutoSize = True
        Me.chkPublicoGeneral.Location = New System.Drawing.Point(947, 9)
        Me.chkPublicoGeneral.Name = "chkPublicoGeneral"
        Me.chkPublicoGeneral.Size = New System.Drawing.Size(129, 19)
        Me.chkPublicoGeneral.TabIndex = 117
        Me.chkPublicoGeneral.Text = "Público en general"
        Me.chkPublicoGeneral.UseVisualStyleBackColor = True
        '
        'cbEstado
        '
        Me.cbEstado.BackColor = System.Drawing.Color.AliceBlue
        Me.cbEstado.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbEstado.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbEstado.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.cbEstado.FormattingEnabled = True
        Me.cbEstado.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbEstado.IntegralHeight = False
        Me.cbEstado.Location = New System.Drawing.Point(478, 88)
        Me.cbEstado.Name = "cbEstado"
        Me.cbEstado.Size = New System.Drawing.Size(212, 22)
        Me.cbEstado.TabIndex = 116
        Me.cbEstado.Tag = "PAC"
        '
        'cbPais
        '
        Me.cbPais.BackColor = System.Drawing.Color.AliceBlue
        Me.cbPais.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbPais.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbPais.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.cbPais.FormattingEnabled = True
        Me.cbPais.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbPais.IntegralHeight = False
        Me.cbPais.Location = New System.Drawing.Point(334, 88)
        Me.cbPais.Name = "cbPais"
        Me.cbPais.Size = New System.Drawing.Size(82, 22)
        Me.cbPais.TabIndex = 115
        Me.cbPais.Tag = "PAC"
        '
        'txtClavePais
        '
        Me.txtClavePais.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtClavePais.Location = New System.Drawing.Point(1068, 62)
        Me.txtClavePais.Margin = New System.Windows.Forms.Padding(4)
        Me.txtClavePais.MaxLength = 5
        Me.txtClavePais.Name = "txtClavePais"
        Me.txtClavePais.ReadOnly = True
        Me.txtClavePais.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtClavePais.Size = New System.Drawing.Size(35, 21)
        Me.txtClavePais.TabIndex = 3
        Me.txtClavePais.TabStop = False
        Me.txtClavePais.Tag = "ClavePais"
        Me.txtClavePais.Visible = False
        '
        'txtClaveEstado
        '
        Me.txtClaveEstado.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtClaveEstado.Location = New System.Drawing.Point(1068, 36)
        Me.txtClaveEstado.Margin = New System.Windows.Forms.Padding(4)
        Me.txtClaveEstado.MaxLength = 5
        Me.txtClaveEstado.Name = "txtClaveEstado"
        Me.txtClaveEstado.ReadOnly = True
        Me.txtClaveEstado.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtClaveEstado.Size = New System.Drawing.Size(35, 21)
        Me.txtClaveEstado.TabIndex = 3
        Me.txtClaveEstado.TabStop = False
        Me.txtClaveEstado.Tag = "ClaveEstado"
        Me.txtClaveEstado.Visible = False
        '
        'txtTelefonos
        '
        Me.txtTelefonos.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTelefonos.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtTelefonos.Location = New System.Drawing.Point(377, 116)
        Me.txtTelefonos.Margin = New System.Windows.Forms.Padding(4)
        Me.txtTelefonos.MaxLength = 100
        Me.txtTelefonos.Name = "txtTelefonos"
        Me.txtTelefonos.RootElement.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtTelefonos.Size = New System.Drawing.Size(237, 21)
        Me.txtTelefonos.TabIndex = 33
        Me.txtTelefonos.Tag = "Telefonos"
        '
        'RadLabel17
        '
        Me.RadLabel17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel17.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel17.Location = New System.Drawing.Point(618, 118)
        Me.RadLabel17.Margin = New System.Windows.Forms.Padding(4)
        Me.RadLabel17.Name = "RadLabel17"
        Me.RadLabel17.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel17.Size = New System.Drawing.Size(32, 16)
        Me.RadLabel17.TabIndex = 28
        Me.RadLabel17.Text = "web:"
        '
        'RadLabel15
        '
        Me.RadLabel15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel15.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel15.Location = New System.Drawing.Point(315, 118)
        Me.RadLabel15.Margin = New System.Windows.Forms.Padding(4)
        Me.RadLabel15.Name = "RadLabel15"
        Me.RadLabel15.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel15.Size = New System.Drawing.Size(58, 16)
        Me.RadLabel15.TabIndex = 32
        Me.RadLabel15.Text = "Teléfono:"
        '
        'txtPaginaWeb
        '
        Me.txtPaginaWeb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPaginaWeb.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtPaginaWeb.Location = New System.Drawing.Point(653, 116)
        Me.txtPaginaWeb.Margin = New System.Windows.Forms.Padding(4)
        Me.txtPaginaWeb.MaxLength = 100
        Me.txtPaginaWeb.Name = "txtPaginaWeb"
        Me.txtPaginaWeb.RootElement.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtPaginaWeb.Size = New System.Drawing.Size(184, 21)
        Me.txtPaginaWeb.TabIndex = 29
        Me.txtPaginaWeb.Tag = "PaginaWeb"
        '
        'RadLabel14
        '
        Me.RadLabel14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel14.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel14.Location = New System.Drawing.Point(30, 116)
        Me.RadLabel14.Margin = New System.Windows.Forms.Padding(4)
        Me.RadLabel14.Name = "RadLabel14"
        Me.RadLabel14.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel14.Size = New System.Drawing.Size(39, 16)
        Me.RadLabel14.TabIndex = 26
        Me.RadLabel14.Text = "email:"
        '
        'txtEmail
        '
        Me.txtEmail.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEmail.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtEmail.Location = New System.Drawing.Point(73, 114)
        Me.txtEmail.Margin = New System.Windows.Forms.Padding(4)
        Me.txtEmail.MaxLength = 1000
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.RootElement.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtEmail.Size = New System.Drawing.Size(238, 21)
        Me.txtEmail.TabIndex = 27
        Me.txtEmail.Tag = "eMail"
        '
        'RadLabel16
        '
        Me.RadLabel16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel16.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel16.Location = New System.Drawing.Point(842, 116)
        Me.RadLabel16.Margin = New System.Windows.Forms.Padding(4)
        Me.RadLabel16.Name = "RadLabel16"
        Me.RadLabel16.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel16.Size = New System.Drawing.Size(60, 16)
        Me.RadLabel16.TabIndex = 30
        Me.RadLabel16.Text = "Contacto:"
        '
        'txtContacto
        '
        Me.txtContacto.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtContacto.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtContacto.Location = New System.Drawing.Point(908, 116)
        Me.txtContacto.Margin = New System.Windows.Forms.Padding(4)
        Me.txtContacto.MaxLength = 100
        Me.txtContacto.Name = "txtContacto"
        Me.txtContacto.RootElement.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtContacto.Size = New System.Drawing.Size(248, 21)
        Me.txtContacto.TabIndex = 31
        Me.txtContacto.Tag = "Contacto"
        '
        'tabContolClientesOtrosDatos
        '
        Me.tabContolClientesOtrosDatos.BackColor = System.Drawing.Color.AliceBlue
        Me.tabContolClientesOtrosDatos.Controls.Add(Me.txtFechaAlta)
        Me.tabContolClientesOtrosDatos.Controls.Add(Me.Label5)
        Me.tabContolClientesOtrosDatos.Controls.Add(Me.txtSyberiaCloud)
        Me.tabContolClientesOtrosDatos.Controls.Add(Me.chkSyberiaCloud)
        Me.tabContolClientesOtrosDatos.Controls.Add(Me.RadLabel23)
        Me.tabContolClientesOtrosDatos.Controls.Add(Me.txtFechaNacimiento)
        Me.tabContolClientesOtrosDatos.Controls.Add(Me.RadLabel22)
        Me.tabContolClientesOtrosDatos.Controls.Add(Me.txtCURP)
        Me.tabContolClientesOtrosDatos.Controls.Add(Me.txtSistemaPtoVenta)
        Me.tabContolClientesOtrosDatos.Controls.Add(Me.chkSistemaPtoVenta)
        Me.tabContolClientesOtrosDatos.Controls.Add(Me.lblUsoCFDI)
        Me.tabContolClientesOtrosDatos.Controls.Add(Me.cbUsoCfdi)
        Me.tabContolClientesOtrosDatos.Controls.Add(Me.lblCondicionesPago)
        Me.tabContolClientesOtrosDatos.Controls.Add(Me.lblMetodoPago)
        Me.tabContolClientesOtrosDatos.Controls.Add(Me.cbCondicionesPago)
        Me.tabContolClientesOtrosDatos.Controls.Add(Me.cbMetodoPago)
        Me.tabContolClientesOtrosDatos.Controls.Add(Me.cbCanal)
        Me.tabContolClientesOtrosDatos.Controls.Add(Me.Label55)
        Me.tabContolClientesOtrosDatos.Controls.Add(Me.btnCanal)
        Me.tabContolClientesOtrosDatos.Controls.Add(Me.lblFormaPago)
        Me.tabContolClientesOtrosDatos.Controls.Add(Me.cbFormaPago)
        Me.tabContolClientesOtrosDatos.Controls.Add(Me.RadLabel18)
        Me.tabContolClientesOtrosDatos.Controls.Add(Me.txtDireccionEntrega)
        Me.tabContolClientesOtrosDatos.Controls.Add(Me.txtNumRegIdTrib)
        Me.tabContolClientesOtrosDatos.Controls.Add(Me.lblNumRegIdTrib)
        Me.tabContolClientesOtrosDatos.Controls.Add(Me.txtPrecioPorcentajeDescuento)
        Me.tabContolClientesOtrosDatos.Controls.Add(Me.Label2)
        Me.tabContolClientesOtrosDatos.Controls.Add(Me.txtSistemaGestion)
        Me.tabContolClientesOtrosDatos.Controls.Add(Me.txtSistemaWeb)
        Me.tabContolClientesOtrosDatos.Controls.Add(Me.btnGiroComercial)
        Me.tabContolClientesOtrosDatos.Controls.Add(Me.txtSistemaEscritorio)
        Me.tabContolClientesOtrosDatos.Controls.Add(Me.RadLabel21)
        Me.tabContolClientesOtrosDatos.Controls.Add(Me.cbGiroComercial)
        Me.tabContolClientesOtrosDatos.Controls.Add(Me.txtCuentaContable)
        Me.tabContolClientesOtrosDatos.Controls.Add(Me.cbComisionista2)
        Me.tabContolClientesOtrosDatos.Controls.Add(Me.chkSistemaGestion)
        Me.tabContolClientesOtrosDatos.Controls.Add(Me.cbesMayorista)
        Me.tabContolClientesOtrosDatos.Controls.Add(Me.Label7)
        Me.tabContolClientesOtrosDatos.Controls.Add(Me.txtPrecioSaldo)
        Me.tabContolClientesOtrosDatos.Controls.Add(Me.RadLabel19)
        Me.tabContolClientesOtrosDatos.Controls.Add(Me.txtPrecioDiasCredito)
        Me.tabContolClientesOtrosDatos.Controls.Add(Me.cbComisionista)
        Me.tabContolClientesOtrosDatos.Controls.Add(Me.txtNumCtaPago)
        Me.tabContolClientesOtrosDatos.Controls.Add(Me.RadLabel20)
        Me.tabContolClientesOtrosDatos.Controls.Add(Me.Label19)
        Me.tabContolClientesOtrosDatos.Controls.Add(Me.txtPrecioLimiteCredito)
        Me.tabContolClientesOtrosDatos.Controls.Add(Me.chkSistemaWeb)
        Me.tabContolClientesOtrosDatos.Controls.Add(Me.Label6)
        Me.tabContolClientesOtrosDatos.Controls.Add(Me.chkSistemaEscritorio)
        Me.tabContolClientesOtrosDatos.Controls.Add(Me.lblSaldo)
        Me.tabContolClientesOtrosDatos.Controls.Add(Me.txtCodigoCliente)
        Me.tabContolClientesOtrosDatos.Controls.Add(Me.RadLabel3)
        Me.tabContolClientesOtrosDatos.ImageIndex = 1
        Me.tabContolClientesOtrosDatos.Location = New System.Drawing.Point(4, 24)
        Me.tabContolClientesOtrosDatos.Name = "tabContolClientesOtrosDatos"
        Me.tabContolClientesOtrosDatos.Padding = New System.Windows.Forms.Padding(3)
        Me.tabContolClientesOtrosDatos.Size = New System.Drawing.Size(1163, 169)
        Me.tabContolClientesOtrosDatos.TabIndex = 1
        Me.tabContolClientesOtrosDatos.Text = "Otros datos"
        '
        'txtFechaAlta
        '
        Me.txtFechaAlta.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFechaAlta.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.txtFechaAlta.Location = New System.Drawing.Point(811, 83)
        Me.txtFechaAlta.Mask = "00/00/0000 "
        Me.txtFechaAlta.Name = "txtFechaAlta"
        Me.txtFechaAlta.Size = New System.Drawing.Size(76, 20)
        Me.txtFechaAlta.TabIndex = 95
        Me.txtFechaAlta.Tag = "FechaAlta"
        Me.txtFechaAlta.ValidatingType = GetType(Date)
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(736, 86)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(69, 13)
        Me.Label5.TabIndex = 94
        Me.Label5.Text = "Fecha Alta:"
        '
        'txtSyberiaCloud
        '
        Me.txtSyberiaCloud.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtSyberiaCloud.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtSyberiaCloud.Location = New System.Drawing.Point(1016, 7)
        Me.txtSyberiaCloud.Margin = New System.Windows.Forms.Padding(4)
        Me.txtSyberiaCloud.MaxLength = 20
        Me.txtSyberiaCloud.Name = "txtSyberiaCloud"
        Me.txtSyberiaCloud.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtSyberiaCloud.Size = New System.Drawing.Size(10, 21)
        Me.txtSyberiaCloud.TabIndex = 11
        Me.txtSyberiaCloud.TabStop = False
        Me.txtSyberiaCloud.Tag = "SyberiaCloud"
        Me.txtSyberiaCloud.Visible = False
        '
        'chkSyberiaCloud
        '
        Me.chkSyberiaCloud.AutoSize = True
        Me.chkSyberiaCloud.Location = New System.Drawing.Point(1054, 107)
        Me.chkSyberiaCloud.Name = "chkSyberiaCloud"
        Me.chkSyberiaCloud.Size = New System.Drawing.Size(101, 19)
        Me.chkSyberiaCloud.TabIndex = 93
        Me.chkSyberiaCloud.Tag = ""
        Me.chkSyberiaCloud.Text = "Syberia Cloud"
        Me.chkSyberiaCloud.UseVisualStyleBackColor = True
        '
        'RadLabel23
        '
        Me.RadLabel23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel23.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel23.Location = New System.Drawing.Point(1012, 144)
        Me.RadLabel23.Margin = New System.Windows.Forms.Padding(4)
        Me.RadLabel23.Name = "RadLabel23"
        Me.RadLabel23.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel23.Size = New System.Drawing.Size(46, 16)
        Me.RadLabel23.TabIndex = 92
        Me.RadLabel23.Text = "F. Nac:"
        '
        'txtFechaNacimiento
        '
        Me.txtFechaNacimiento.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFechaNacimiento.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.txtFechaNacimiento.Location = New System.Drawing.Point(1063, 142)
        Me.txtFechaNacimiento.Mask = "00/00/0000"
        Me.txtFechaNacimiento.Name = "txtFechaNacimiento"
        Me.txtFechaNacimiento.Size = New System.Drawing.Size(65, 20)
        Me.txtFechaNacimiento.TabIndex = 91
        Me.txtFechaNacimiento.Tag = "FechaNacimiento"
        Me.txtFechaNacimiento.ValidatingType = GetType(Date)
        '
        'RadLabel22
        '
        Me.RadLabel22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel22.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel22.Location = New System.Drawing.Point(752, 144)
        Me.RadLabel22.Margin = New System.Windows.Forms.Padding(4)
        Me.RadLabel22.Name = "RadLabel22"
        Me.RadLabel22.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel22.Size = New System.Drawing.Size(44, 16)
        Me.RadLabel22.TabIndex = 89
        Me.RadLabel22.Text = "CURP:"
        '
        'txtCURP
        '
        Me.txtCURP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCURP.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtCURP.Location = New System.Drawing.Point(800, 141)
        Me.txtCURP.Margin = New System.Windows.Forms.Padding(4)
        Me.txtCURP.MaxLength = 18
        Me.txtCURP.Name = "txtCURP"
        Me.txtCURP.RootElement.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtCURP.Size = New System.Drawing.Size(204, 21)
        Me.txtCURP.TabIndex = 90
        Me.txtCURP.Tag = "CURP"
        '
        'txtSistemaPtoVenta
        '
        Me.txtSistemaPtoVenta.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtSistemaPtoVenta.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtSistemaPtoVenta.Location = New System.Drawing.Point(1023, 7)
        Me.txtSistemaPtoVenta.Margin = New System.Windows.Forms.Padding(4)
        Me.txtSistemaPtoVenta.MaxLength = 20
        Me.txtSistemaPtoVenta.Name = "txtSistemaPtoVenta"
        Me.txtSistemaPtoVenta.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtSistemaPtoVenta.Size = New System.Drawing.Size(14, 21)
        Me.txtSistemaPtoVenta.TabIndex = 10
        Me.txtSistemaPtoVenta.TabStop = False
        Me.txtSistemaPtoVenta.Tag = "SistemaPtoVenta"
        Me.txtSistemaPtoVenta.Visible = False
        '
        'chkSistemaPtoVenta
        '
        Me.chkSistemaPtoVenta.AutoSize = True
        Me.chkSistemaPtoVenta.Location = New System.Drawing.Point(1054, 82)
        Me.chkSistemaPtoVenta.Name = "chkSistemaPtoVenta"
        Me.chkSistemaPtoVenta.Size = New System.Drawing.Size(104, 19)
        Me.chkSistemaPtoVenta.TabIndex = 88
        Me.chkSistemaPtoVenta.Tag = ""
        Me.chkSistemaPtoVenta.Text = "Sist, Pto Venta"
        Me.chkSistemaPtoVenta.UseVisualStyleBackColor = True
        '
        'lblUsoCFDI
        '
        Me.lblUsoCFDI.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblUsoCFDI.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUsoCFDI.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblUsoCFDI.Location = New System.Drawing.Point(31, 137)
        Me.lblUsoCFDI.Margin = New System.Windows.Forms.Padding(4)
        Me.lblUsoCFDI.Name = "lblUsoCFDI"
        Me.lblUsoCFDI.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblUsoCFDI.Size = New System.Drawing.Size(84, 16)
        Me.lblUsoCFDI.TabIndex = 38
        Me.lblUsoCFDI.Text = "Uso del CFDi:"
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
        Me.cbUsoCfdi.Location = New System.Drawing.Point(124, 136)
        Me.cbUsoCfdi.Name = "cbUsoCfdi"
        Me.cbUsoCfdi.Size = New System.Drawing.Size(226, 22)
        Me.cbUsoCfdi.TabIndex = 87
        Me.cbUsoCfdi.Tag = "UsoCFDi"
        '
        'lblCondicionesPago
        '
        Me.lblCondicionesPago.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCondicionesPago.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCondicionesPago.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblCondicionesPago.Location = New System.Drawing.Point(696, 113)
        Me.lblCondicionesPago.Margin = New System.Windows.Forms.Padding(4)
        Me.lblCondicionesPago.Name = "lblCondicionesPago"
        Me.lblCondicionesPago.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblCondicionesPago.Size = New System.Drawing.Size(128, 16)
        Me.lblCondicionesPago.TabIndex = 86
        Me.lblCondicionesPago.Text = "Condiciones de pago:"
        '
        'lblMetodoPago
        '
        Me.lblMetodoPago.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblMetodoPago.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMetodoPago.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblMetodoPago.Location = New System.Drawing.Point(361, 110)
        Me.lblMetodoPago.Margin = New System.Windows.Forms.Padding(4)
        Me.lblMetodoPago.Name = "lblMetodoPago"
        Me.lblMetodoPago.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblMetodoPago.Size = New System.Drawing.Size(100, 16)
        Me.lblMetodoPago.TabIndex = 84
        Me.lblMetodoPago.Text = "Método de pago:"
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
        Me.cbCondicionesPago.Location = New System.Drawing.Point(832, 112)
        Me.cbCondicionesPago.Name = "cbCondicionesPago"
        Me.cbCondicionesPago.Size = New System.Drawing.Size(217, 22)
        Me.cbCondicionesPago.TabIndex = 85
        Me.cbCondicionesPago.Tag = "Seleccione Forma Pago"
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
        Me.cbMetodoPago.Location = New System.Drawing.Point(466, 109)
        Me.cbMetodoPago.Name = "cbMetodoPago"
        Me.cbMetodoPago.Size = New System.Drawing.Size(224, 22)
        Me.cbMetodoPago.TabIndex = 83
        Me.cbMetodoPago.Tag = "Seleccione Forma Pago"
        '
        'cbCanal
        '
        Me.cbCanal.BackColor = System.Drawing.Color.AliceBlue
        Me.cbCanal.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbCanal.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbCanal.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbCanal.FormattingEnabled = True
        Me.cbCanal.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbCanal.Location = New System.Drawing.Point(478, 137)
        Me.cbCanal.Name = "cbCanal"
        Me.cbCanal.Size = New System.Drawing.Size(229, 22)
        Me.cbCanal.TabIndex = 81
        Me.cbCanal.Tag = "Canal"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(365, 141)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(107, 13)
        Me.Label55.TabIndex = 80
        Me.Label55.Text = "Canal publicitario:"
        '
        'btnCanal
        '
        Me.btnCanal.BackColor = System.Drawing.Color.Transparent
        Me.btnCanal.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCanal.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnCanal.Image = My.Resources.Resources.Add
        Me.btnCanal.ImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnCanal.Location = New System.Drawing.Point(717, 135)
        Me.btnCanal.Name = "btnCanal"
        Me.btnCanal.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnCanal.Size = New System.Drawing.Size(30, 30)
        Me.btnCanal.TabIndex = 82
        Me.btnCanal.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblFormaPago
        '
        Me.lblFormaPago.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblFormaPago.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFormaPago.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblFormaPago.Location = New System.Drawing.Point(22, 110)
        Me.lblFormaPago.Margin = New System.Windows.Forms.Padding(4)
        Me.lblFormaPago.Name = "lblFormaPago"
        Me.lblFormaPago.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblFormaPago.Size = New System.Drawing.Size(94, 16)
        Me.lblFormaPago.TabIndex = 37
        Me.lblFormaPago.Text = "Forma de pago:"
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
        Me.cbFormaPago.Location = New System.Drawing.Point(124, 109)
        Me.cbFormaPago.Name = "cbFormaPago"
        Me.cbFormaPago.Size = New System.Drawing.Size(224, 22)
        Me.cbFormaPago.TabIndex = 36
        Me.cbFormaPago.Tag = "Seleccione Forma Pago"
        '
        'RadLabel18
        '
        Me.RadLabel18.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RadLabel18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel18.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel18.Location = New System.Drawing.Point(9, 85)
        Me.RadLabel18.Margin = New System.Windows.Forms.Padding(4)
        Me.RadLabel18.Name = "RadLabel18"
        Me.RadLabel18.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel18.Size = New System.Drawing.Size(109, 16)
        Me.RadLabel18.TabIndex = 33
        Me.RadLabel18.Text = "Dirección entrega:"
        '
        'txtNumRegIdTrib
        '
        Me.txtNumRegIdTrib.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNumRegIdTrib.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtNumRegIdTrib.Location = New System.Drawing.Point(100, 57)
        Me.txtNumRegIdTrib.Margin = New System.Windows.Forms.Padding(4)
        Me.txtNumRegIdTrib.MaxLength = 40
        Me.txtNumRegIdTrib.Name = "txtNumRegIdTrib"
        Me.txtNumRegIdTrib.RootElement.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtNumRegIdTrib.Size = New System.Drawing.Size(184, 21)
        Me.txtNumRegIdTrib.TabIndex = 32
        Me.txtNumRegIdTrib.Tag = "NumRegIdTrib"
        Me.txtNumRegIdTrib.Visible = False
        '
        'lblNumRegIdTrib
        '
        Me.lblNumRegIdTrib.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNumRegIdTrib.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblNumRegIdTrib.Location = New System.Drawing.Point(6, 59)
        Me.lblNumRegIdTrib.Margin = New System.Windows.Forms.Padding(4)
        Me.lblNumRegIdTrib.Name = "lblNumRegIdTrib"
        Me.lblNumRegIdTrib.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblNumRegIdTrib.Size = New System.Drawing.Size(92, 16)
        Me.lblNumRegIdTrib.TabIndex = 31
        Me.lblNumRegIdTrib.Text = "NumRegIdTrib:"
        Me.lblNumRegIdTrib.Visible = False
        '
        'txtPrecioPorcentajeDescuento
        '
        Me.txtPrecioPorcentajeDescuento.Location = New System.Drawing.Point(727, 57)
        Me.txtPrecioPorcentajeDescuento.Name = "txtPrecioPorcentajeDescuento"
        Me.txtPrecioPorcentajeDescuento.Size = New System.Drawing.Size(76, 21)
        Me.txtPrecioPorcentajeDescuento.TabIndex = 30
        Me.txtPrecioPorcentajeDescuento.Tag = "PorcentajeDescuento"
        Me.txtPrecioPorcentajeDescuento.Text = "0.00"
        Me.txtPrecioPorcentajeDescuento.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(724, 41)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(86, 13)
        Me.Label2.TabIndex = 29
        Me.Label2.Text = "% Descuento:"
        '
        'tbControlClienteUbicacion
        '
        Me.tbControlClienteUbicacion.BackColor = System.Drawing.Color.AliceBlue
        Me.tbControlClienteUbicacion.Controls.Add(Me.lbldireccion)
        Me.tbControlClienteUbicacion.ImageIndex = 2
        Me.tbControlClienteUbicacion.Location = New System.Drawing.Point(4, 24)
        Me.tbControlClienteUbicacion.Name = "tbControlClienteUbicacion"
        Me.tbControlClienteUbicacion.Padding = New System.Windows.Forms.Padding(3)
        Me.tbControlClienteUbicacion.Size = New System.Drawing.Size(1163, 169)
        Me.tbControlClienteUbicacion.TabIndex = 2
        Me.tbControlClienteUbicacion.Text = "Ubicación"
        '
        'lbldireccion
        '
        Me.lbldireccion.AutoSize = True
        Me.lbldireccion.Location = New System.Drawing.Point(25, 18)
        Me.lbldireccion.Name = "lbldireccion"
        Me.lbldireccion.Size = New System.Drawing.Size(59, 15)
        Me.lbldireccion.TabIndex = 2
        Me.lbldireccion.Text = "Direccion"
        Me.lbldireccion.Visible = False
        '
        'tbControlImportar
        '
        Me.tbControlImportar.BackColor = System.Drawing.Color.AliceBlue
        Me.tbControlImportar.Controls.Add(Me.LinkLabel1)
        Me.tbControlImportar.Controls.Add(Me.lblRutaArchivoExcel)
        Me.tbControlImportar.Controls.Add(Me.btnGuardarImportar)
        Me.tbControlImportar.Controls.Add(Me.btnImportar)
        Me.tbControlImportar.Location = New System.Drawing.Point(4, 24)
        Me.tbControlImportar.Name = "tbControlImportar"
        Me.tbControlImportar.Size = New System.Drawing.Size(1163, 169)
        Me.tbControlImportar.TabIndex = 3
        Me.tbControlImportar.Text = "Importar"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(478, 72)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(232, 15)
        Me.LinkLabel1.TabIndex = 8
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Descargar plantilla para importar clientes"
        '
        'lblRutaArchivoExcel
        '
        Me.lblRutaArchivoExcel.AutoSize = True
        Me.lblRutaArchivoExcel.Location = New System.Drawing.Point(3, 115)
        Me.lblRutaArchivoExcel.Name = "lblRutaArchivoExcel"
        Me.lblRutaArchivoExcel.Size = New System.Drawing.Size(78, 15)
        Me.lblRutaArchivoExcel.TabIndex = 7
        Me.lblRutaArchivoExcel.Text = "Archivo excel"
        '
        'tbBiometricos
        '
        Me.tbBiometricos.BackColor = System.Drawing.Color.AliceBlue
        Me.tbBiometricos.Controls.Add(Me.txtFechaProximoPago)
        Me.tbBiometricos.Controls.Add(Me.Label1)
        Me.tbBiometricos.Controls.Add(Me.RadLabel26)
        Me.tbBiometricos.Controls.Add(Me.lblTieneHuella)
        Me.tbBiometricos.Controls.Add(Me.btnOpenFotoCamara)
        Me.tbBiometricos.Controls.Add(Me.RadLabel25)
        Me.tbBiometricos.Controls.Add(Me.btnHuella)
        Me.tbBiometricos.Controls.Add(Me.RadLabel24)
        Me.tbBiometricos.Controls.Add(Me.btnOpenFotoArchivo)
        Me.tbBiometricos.Controls.Add(Me.PictureFoto)
        Me.tbBiometricos.Location = New System.Drawing.Point(4, 24)
        Me.tbBiometricos.Name = "tbBiometricos"
        Me.tbBiometricos.Padding = New System.Windows.Forms.Padding(3)
        Me.tbBiometricos.Size = New System.Drawing.Size(1163, 169)
        Me.tbBiometricos.TabIndex = 4
        Me.tbBiometricos.Text = "Biométricos"
        '
        'RadLabel26
        '
        Me.RadLabel26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel26.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel26.Location = New System.Drawing.Point(206, 42)
        Me.RadLabel26.Name = "RadLabel26"
        Me.RadLabel26.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel26.Size = New System.Drawing.Size(108, 14)
        Me.RadLabel26.TabIndex = 37
        Me.RadLabel26.Text = "Foto desde cámara:"
        '
        'lblTieneHuella
        '
        Me.lblTieneHuella.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTieneHuella.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblTieneHuella.Location = New System.Drawing.Point(660, 20)
        Me.lblTieneHuella.Name = "lblTieneHuella"
        Me.lblTieneHuella.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblTieneHuella.Size = New System.Drawing.Size(22, 14)
        Me.lblTieneHuella.TabIndex = 41
        Me.lblTieneHuella.Text = "No "
        '
        'btnOpenFotoCamara
        '
        Me.btnOpenFotoCamara.BackColor = System.Drawing.Color.Transparent
        Me.btnOpenFotoCamara.DisplayStyle = Telerik.WinControls.DisplayStyle.Text
        Me.btnOpenFotoCamara.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnOpenFotoCamara.Image = My.Resources.Resources.Inbox
        Me.btnOpenFotoCamara.ImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnOpenFotoCamara.Location = New System.Drawing.Point(322, 40)
        Me.btnOpenFotoCamara.Name = "btnOpenFotoCamara"
        Me.btnOpenFotoCamara.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnOpenFotoCamara.Size = New System.Drawing.Size(29, 23)
        Me.btnOpenFotoCamara.TabIndex = 38
        Me.btnOpenFotoCamara.ThemeName = "Vista"
        '
        'RadLabel25
        '
        Me.RadLabel25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel25.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel25.Location = New System.Drawing.Point(544, 19)
        Me.RadLabel25.Name = "RadLabel25"
        Me.RadLabel25.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel25.Size = New System.Drawing.Size(76, 14)
        Me.RadLabel25.TabIndex = 39
        Me.RadLabel25.Text = "Huella digital:"
        '
        'btnHuella
        '
        Me.btnHuella.BackColor = System.Drawing.Color.Transparent
        Me.btnHuella.DisplayStyle = Telerik.WinControls.DisplayStyle.Text
        Me.btnHuella.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnHuella.Image = My.Resources.Resources.Inbox
        Me.btnHuella.ImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnHuella.Location = New System.Drawing.Point(625, 14)
        Me.btnHuella.Name = "btnHuella"
        Me.btnHuella.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnHuella.Size = New System.Drawing.Size(29, 23)
        Me.btnHuella.TabIndex = 40
        Me.btnHuella.ThemeName = "Vista"
        '
        'RadLabel24
        '
        Me.RadLabel24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel24.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel24.Location = New System.Drawing.Point(206, 10)
        Me.RadLabel24.Name = "RadLabel24"
        Me.RadLabel24.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel24.Size = New System.Drawing.Size(107, 14)
        Me.RadLabel24.TabIndex = 35
        Me.RadLabel24.Text = "Foto desde archivo:"
        '
        'btnOpenFotoArchivo
        '
        Me.btnOpenFotoArchivo.BackColor = System.Drawing.Color.Transparent
        Me.btnOpenFotoArchivo.DisplayStyle = Telerik.WinControls.DisplayStyle.Text
        Me.btnOpenFotoArchivo.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnOpenFotoArchivo.Image = My.Resources.Resources.Inbox
        Me.btnOpenFotoArchivo.ImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnOpenFotoArchivo.Location = New System.Drawing.Point(322, 8)
        Me.btnOpenFotoArchivo.Name = "btnOpenFotoArchivo"
        Me.btnOpenFotoArchivo.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnOpenFotoArchivo.Size = New System.Drawing.Size(29, 23)
        Me.btnOpenFotoArchivo.TabIndex = 36
        Me.btnOpenFotoArchivo.ThemeName = "Vista"
        '
        'PictureFoto
        '
        Me.PictureFoto.Location = New System.Drawing.Point(358, 6)
        Me.PictureFoto.Name = "PictureFoto"
        Me.PictureFoto.Size = New System.Drawing.Size(147, 147)
        Me.PictureFoto.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureFoto.TabIndex = 37
        Me.PictureFoto.TabStop = False
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "InfoCliente.png")
        Me.ImageList1.Images.SetKeyName(1, "OtrosDatosCliente.png")
        Me.ImageList1.Images.SetKeyName(2, "ubicacion.png")
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WebBrowser1.Location = New System.Drawing.Point(16, 232)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.ScriptErrorsSuppressed = True
        Me.WebBrowser1.Size = New System.Drawing.Size(1157, 278)
        Me.WebBrowser1.TabIndex = 14
        Me.WebBrowser1.Visible = False
        Me.WebBrowser1.WebBrowserShortcutsEnabled = False
        '
        'dgImportar
        '
        Me.dgImportar.AllowUserToAddRows = False
        Me.dgImportar.AllowUserToDeleteRows = False
        Me.dgImportar.AllowUserToOrderColumns = True
        Me.dgImportar.AllowUserToResizeRows = False
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.Color.White
        Me.dgImportar.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle9
        Me.dgImportar.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgImportar.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.ActiveCaption
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.MenuHighlight
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgImportar.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.dgImportar.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgImportar.GridColor = System.Drawing.SystemColors.HotTrack
        Me.dgImportar.Location = New System.Drawing.Point(16, 232)
        Me.dgImportar.Margin = New System.Windows.Forms.Padding(4)
        Me.dgImportar.MultiSelect = False
        Me.dgImportar.Name = "dgImportar"
        Me.dgImportar.ReadOnly = True
        Me.dgImportar.RowHeadersVisible = False
        Me.dgImportar.RowTemplate.Height = 24
        Me.dgImportar.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgImportar.Size = New System.Drawing.Size(1161, 278)
        Me.dgImportar.TabIndex = 15
        Me.dgImportar.Visible = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'txtFechaProximoPago
        '
        Me.txtFechaProximoPago.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFechaProximoPago.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.txtFechaProximoPago.Location = New System.Drawing.Point(103, 10)
        Me.txtFechaProximoPago.Mask = "00/00/0000 "
        Me.txtFechaProximoPago.Name = "txtFechaProximoPago"
        Me.txtFechaProximoPago.Size = New System.Drawing.Size(76, 20)
        Me.txtFechaProximoPago.TabIndex = 97
        Me.txtFechaProximoPago.Tag = "txtFechaProximoPago"
        Me.txtFechaProximoPago.ValidatingType = GetType(Date)
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(13, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 13)
        Me.Label1.TabIndex = 96
        Me.Label1.Text = "Proximo Pago:"
        '
        'frmClientes
        '
        Me.AllowResize = False
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.ClientSize = New System.Drawing.Size(1190, 600)
        Me.Controls.Add(Me.lblServiciosRenta)
        Me.Controls.Add(Me.dgImportar)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.lblMensajeContratoRentaAnual)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.RadPanelBar1)
        Me.Controls.Add(Me.dgClientes)
        Me.Controls.Add(Me.tbClientes)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.MidnightBlue
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(6)
        Me.Name = "frmClientes"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmClientes"
        CType(Me.txtCodigoCliente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgClientes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtidEmpresa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtidCliente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCodigoPostal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPais, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEstado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMunicipio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtReferencia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLocalidad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtColonia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNumeroInterior, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNumeroExterior, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNombre, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRFC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadPanelBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadPanelBar1.ResumeLayout(False)
        Me.RadPanelBar1.PerformLayout()
        CType(Me.btnMail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnExport, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnBuscar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnLimpiar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnEliminar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCuentaContable, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtidUsuario, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNumCtaPago, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDireccionEntrega, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnImportar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnGuardarImportar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtObservacionesCliente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSistemaEscritorio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSistemaWeb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSistemaGestion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnGiroComercial, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbClientes.ResumeLayout(False)
        Me.tabControlClientes.ResumeLayout(False)
        Me.tabControlClientes.PerformLayout()
        CType(Me.lblObservaciones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtidPoliza, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtClavePais, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtClaveEstado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTelefonos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPaginaWeb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEmail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtContacto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabContolClientesOtrosDatos.ResumeLayout(False)
        Me.tabContolClientesOtrosDatos.PerformLayout()
        CType(Me.txtSyberiaCloud, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCURP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSistemaPtoVenta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblUsoCFDI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblCondicionesPago, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblMetodoPago, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnCanal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFormaPago, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNumRegIdTrib, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNumRegIdTrib, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbControlClienteUbicacion.ResumeLayout(False)
        Me.tbControlClienteUbicacion.PerformLayout()
        Me.tbControlImportar.ResumeLayout(False)
        Me.tbControlImportar.PerformLayout()
        Me.tbBiometricos.ResumeLayout(False)
        Me.tbBiometricos.PerformLayout()
        CType(Me.RadLabel26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTieneHuella, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnOpenFotoCamara, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnHuella, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnOpenFotoArchivo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureFoto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgImportar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Private components As System.ComponentModel.IContainer
    Friend WithEvents btnMail As Telerik.WinControls.UI.RadButton
    Friend WithEvents txtFechaAlta As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtSyberiaCloud As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents chkSyberiaCloud As System.Windows.Forms.CheckBox
    Friend WithEvents txtFechaNacimiento As System.Windows.Forms.MaskedTextBox
    Friend WithEvents tbBiometricos As System.Windows.Forms.TabPage
    Friend WithEvents RadLabel26 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents lblTieneHuella As Telerik.WinControls.UI.RadLabel
    Friend WithEvents btnOpenFotoCamara As Telerik.WinControls.UI.RadButton
    Friend WithEvents RadLabel25 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents btnHuella As Telerik.WinControls.UI.RadButton
    Friend WithEvents RadLabel24 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents btnOpenFotoArchivo As Telerik.WinControls.UI.RadButton
    Friend WithEvents txtFechaProximoPago As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
