Partial Class frmComplementoPagos33
    Inherits Telerik.WinControls.UI.ShapedForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmComplementoPagos33))
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.RadPanelBar3 = New Telerik.WinControls.UI.RadPanelBar()
        Me.RadButton1 = New Telerik.WinControls.UI.RadButton()
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton()
        Me.btnNuevo = New Telerik.WinControls.UI.RadButton()
        Me.RadPanelBarGroupElement3 = New Telerik.WinControls.UI.RadPanelBarGroupElement()
        Me.btnLeerXML = New Telerik.WinControls.UI.RadButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtidComplementoPago = New Telerik.WinControls.UI.RadTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtNumOperacion = New Telerik.WinControls.UI.RadTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.dgPagosDetalle = New System.Windows.Forms.DataGridView()
        Me.clclidComplementoPago = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clidFacturaRelacionada = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clUUID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clSerie = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clFolio = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clMonedaDR = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clTipoCambioDR = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clMetodoDePagoDR = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clNumParcialidad = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clImpSaldoAnt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clImpPagado = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clImpSaldoInsoluto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clTotalfactura = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clEliminar = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.btnAgregarDetalle = New Telerik.WinControls.UI.RadButton()
        Me.cbFormaPago = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cbMoneda = New System.Windows.Forms.ComboBox()
        Me.txtTipoCambio = New System.Windows.Forms.TextBox()
        Me.lblTipoCambio = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtMonto = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtRfcEmisorCtaOrd = New Telerik.WinControls.UI.RadTextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtNomBancoOrdExt = New Telerik.WinControls.UI.RadTextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtCtaOrdenante = New Telerik.WinControls.UI.RadTextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtCtaBeneficiario = New Telerik.WinControls.UI.RadTextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtRfcEmisorCtaBen = New Telerik.WinControls.UI.RadTextBox()
        Me.cbTipoCadenaPago = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtCertPago = New Telerik.WinControls.UI.RadTextBox()
        Me.txtCadPago = New Telerik.WinControls.UI.RadTextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtSelloPago = New Telerik.WinControls.UI.RadTextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtFolio = New System.Windows.Forms.TextBox()
        Me.dgFacturas = New System.Windows.Forms.DataGridView()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtUUID = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtSerie = New System.Windows.Forms.TextBox()
        Me.lblTipoCambioDR = New System.Windows.Forms.Label()
        Me.txtTipoCambioDR = New System.Windows.Forms.TextBox()
        Me.cbMonedaDR = New System.Windows.Forms.ComboBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.cbMetodoPagoDR = New System.Windows.Forms.ComboBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.lblNumParcialidad = New System.Windows.Forms.Label()
        Me.txtNumParcialidad = New System.Windows.Forms.TextBox()
        Me.lblImpSaldoAnt = New System.Windows.Forms.Label()
        Me.txtImpSaldoAnt = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.txtImpPagado = New System.Windows.Forms.TextBox()
        Me.lblImpSaldoInsoluto = New System.Windows.Forms.Label()
        Me.txtImpSaldoInsoluto = New System.Windows.Forms.TextBox()
        Me.dgPagos = New System.Windows.Forms.DataGridView()
        Me.clidComplementoPago = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clNumOperacion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clMonto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clEliminarPago = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.btnAgregarPago = New Telerik.WinControls.UI.RadButton()
        Me.txtidFacturaRelacionada = New System.Windows.Forms.TextBox()
        Me.txtFecha = New System.Windows.Forms.MaskedTextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.txtTotalFactura = New System.Windows.Forms.TextBox()
        Me.txtTotalPagado = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.btnCargarXML = New Telerik.WinControls.UI.RadButton()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        CType(Me.RadPanelBar3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadPanelBar3.SuspendLayout()
        CType(Me.RadButton1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnNuevo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnLeerXML, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtidComplementoPago, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNumOperacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgPagosDetalle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnAgregarDetalle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRfcEmisorCtaOrd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNomBancoOrdExt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCtaOrdenante, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCtaBeneficiario, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRfcEmisorCtaBen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCertPago, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCadPago, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSelloPago, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgFacturas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgPagos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnAgregarPago, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnCargarXML, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RadPanelBar3
        '
        Me.RadPanelBar3.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.RadPanelBar3.Caption = "Default Caption"
        Me.RadPanelBar3.CaptionTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadPanelBar3.Controls.Add(Me.RadButton1)
        Me.RadPanelBar3.Controls.Add(Me.btnCerrar)
        Me.RadPanelBar3.Controls.Add(Me.btnNuevo)
        Me.RadPanelBar3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RadPanelBar3.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadPanelBarGroupElement3})
        Me.RadPanelBar3.Location = New System.Drawing.Point(0, 500)
        Me.RadPanelBar3.Name = "RadPanelBar3"
        Me.RadPanelBar3.Size = New System.Drawing.Size(1095, 91)
        Me.RadPanelBar3.TabIndex = 0
        Me.RadPanelBar3.Text = "RadPanelBar3"
        '
        'RadButton1
        '
        Me.RadButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RadButton1.BackColor = System.Drawing.Color.Transparent
        Me.RadButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RadButton1.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.RadButton1.Image = My.Resources.Resources.Cargar
        Me.RadButton1.Location = New System.Drawing.Point(828, 44)
        Me.RadButton1.Name = "RadButton1"
        Me.RadButton1.Size = New System.Drawing.Size(81, 35)
        Me.RadButton1.TabIndex = 2
        Me.RadButton1.Text = "&Aceptar"
        Me.RadButton1.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnCerrar
        '
        Me.btnCerrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCerrar.BackColor = System.Drawing.Color.Transparent
        Me.btnCerrar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCerrar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCerrar.Image = My.Resources.Resources.Close1
        Me.btnCerrar.Location = New System.Drawing.Point(1002, 44)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.Size = New System.Drawing.Size(81, 35)
        Me.btnCerrar.TabIndex = 1
        Me.btnCerrar.Text = "&Cerrar"
        Me.btnCerrar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnNuevo
        '
        Me.btnNuevo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNuevo.BackColor = System.Drawing.Color.Transparent
        Me.btnNuevo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnNuevo.Image = My.Resources.Resources.Nuevo2
        Me.btnNuevo.Location = New System.Drawing.Point(915, 44)
        Me.btnNuevo.Name = "btnNuevo"
        Me.btnNuevo.Size = New System.Drawing.Size(81, 35)
        Me.btnNuevo.TabIndex = 0
        Me.btnNuevo.Text = "&Nuevo"
        Me.btnNuevo.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'RadPanelBarGroupElement3
        '
        Me.RadPanelBarGroupElement3.Caption = "Complemento pagos"
        Me.RadPanelBarGroupElement3.ContentPanel.BackColor = System.Drawing.SystemColors.Control
        Me.RadPanelBarGroupElement3.ContentPanel.CausesValidation = True
        Me.RadPanelBarGroupElement3.Expanded = True
        Me.RadPanelBarGroupElement3.GroupCollapseExplorerBarImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupCollapseExplorerBarImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.GroupCollapseVSImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupCollapseVSImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.GroupExpandExplorerBarImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupExpandExplorerBarImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.GroupExpandVSImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupExpandVSImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.Name = "RadPanelBarGroupElement3"
        Me.RadPanelBarGroupElement3.Selected = True
        Me.RadPanelBarGroupElement3.Text = "Complemento pagos"
        '
        'btnLeerXML
        '
        Me.btnLeerXML.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnLeerXML.BackColor = System.Drawing.Color.Transparent
        Me.btnLeerXML.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnLeerXML.Image = My.Resources.Resources.esat
        Me.btnLeerXML.Location = New System.Drawing.Point(873, 92)
        Me.btnLeerXML.Name = "btnLeerXML"
        Me.btnLeerXML.Size = New System.Drawing.Size(123, 35)
        Me.btnLeerXML.TabIndex = 74
        Me.btnLeerXML.Text = "Leer XML CEP"
        Me.btnLeerXML.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label2.Location = New System.Drawing.Point(36, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(74, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Fecha pago:"
        '
        'txtidComplementoPago
        '
        Me.txtidComplementoPago.Location = New System.Drawing.Point(3, 6)
        Me.txtidComplementoPago.Name = "txtidComplementoPago"
        Me.txtidComplementoPago.ReadOnly = True
        Me.txtidComplementoPago.Size = New System.Drawing.Size(28, 20)
        Me.txtidComplementoPago.TabIndex = 0
        Me.txtidComplementoPago.TabStop = False
        Me.txtidComplementoPago.Tag = "idComplementoPago"
        Me.txtidComplementoPago.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label1.Location = New System.Drawing.Point(273, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(94, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Forma de pago:"
        '
        'txtNumOperacion
        '
        Me.txtNumOperacion.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ErrorProvider1.SetError(Me.txtNumOperacion, "Información Requerida")
        Me.txtNumOperacion.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNumOperacion.Location = New System.Drawing.Point(324, 40)
        Me.txtNumOperacion.MaxLength = 100
        Me.txtNumOperacion.Name = "txtNumOperacion"
        Me.txtNumOperacion.Size = New System.Drawing.Size(303, 20)
        Me.txtNumOperacion.TabIndex = 12
        Me.txtNumOperacion.Tag = "NumOperacion"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label3.Location = New System.Drawing.Point(225, 43)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(95, 13)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "Num Operacion:"
        '
        'dgPagosDetalle
        '
        Me.dgPagosDetalle.AllowUserToAddRows = False
        Me.dgPagosDetalle.AllowUserToDeleteRows = False
        Me.dgPagosDetalle.AllowUserToOrderColumns = True
        Me.dgPagosDetalle.AllowUserToResizeRows = False
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.MenuHighlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.Color.White
        Me.dgPagosDetalle.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle9
        Me.dgPagosDetalle.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgPagosDetalle.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.dgPagosDetalle.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgPagosDetalle.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.clclidComplementoPago, Me.clidFacturaRelacionada, Me.clUUID, Me.clSerie, Me.clFolio, Me.clMonedaDR, Me.clTipoCambioDR, Me.clMetodoDePagoDR, Me.clNumParcialidad, Me.clImpSaldoAnt, Me.clImpPagado, Me.clImpSaldoInsoluto, Me.clTotalfactura, Me.clEliminar})
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle21.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle21.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle21.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle21.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle21.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgPagosDetalle.DefaultCellStyle = DataGridViewCellStyle21
        Me.dgPagosDetalle.Location = New System.Drawing.Point(12, 311)
        Me.dgPagosDetalle.MultiSelect = False
        Me.dgPagosDetalle.Name = "dgPagosDetalle"
        Me.dgPagosDetalle.ReadOnly = True
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle22.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle22.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle22.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle22.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle22.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle22.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgPagosDetalle.RowHeadersDefaultCellStyle = DataGridViewCellStyle22
        Me.dgPagosDetalle.RowHeadersVisible = False
        Me.dgPagosDetalle.RowHeadersWidth = 30
        Me.dgPagosDetalle.RowTemplate.Height = 15
        Me.dgPagosDetalle.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgPagosDetalle.Size = New System.Drawing.Size(927, 88)
        Me.dgPagosDetalle.TabIndex = 54
        '
        'clclidComplementoPago
        '
        Me.clclidComplementoPago.HeaderText = "idComplementoPago"
        Me.clclidComplementoPago.Name = "clclidComplementoPago"
        Me.clclidComplementoPago.ReadOnly = True
        Me.clclidComplementoPago.Visible = False
        '
        'clidFacturaRelacionada
        '
        Me.clidFacturaRelacionada.HeaderText = "idFacturaRelacionada"
        Me.clidFacturaRelacionada.Name = "clidFacturaRelacionada"
        Me.clidFacturaRelacionada.ReadOnly = True
        Me.clidFacturaRelacionada.Visible = False
        '
        'clUUID
        '
        Me.clUUID.HeaderText = "UUID"
        Me.clUUID.Name = "clUUID"
        Me.clUUID.ReadOnly = True
        '
        'clSerie
        '
        Me.clSerie.HeaderText = "Serie"
        Me.clSerie.Name = "clSerie"
        Me.clSerie.ReadOnly = True
        Me.clSerie.Width = 60
        '
        'clFolio
        '
        Me.clFolio.HeaderText = "Folio"
        Me.clFolio.Name = "clFolio"
        Me.clFolio.ReadOnly = True
        Me.clFolio.Width = 60
        '
        'clMonedaDR
        '
        Me.clMonedaDR.HeaderText = "Moneda"
        Me.clMonedaDR.Name = "clMonedaDR"
        Me.clMonedaDR.ReadOnly = True
        Me.clMonedaDR.Width = 60
        '
        'clTipoCambioDR
        '
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Format = "N6"
        DataGridViewCellStyle11.NullValue = Nothing
        Me.clTipoCambioDR.DefaultCellStyle = DataGridViewCellStyle11
        Me.clTipoCambioDR.HeaderText = "TipoCambio"
        Me.clTipoCambioDR.Name = "clTipoCambioDR"
        Me.clTipoCambioDR.ReadOnly = True
        Me.clTipoCambioDR.Width = 80
        '
        'clMetodoDePagoDR
        '
        Me.clMetodoDePagoDR.HeaderText = "Metodo Pago"
        Me.clMetodoDePagoDR.Name = "clMetodoDePagoDR"
        Me.clMetodoDePagoDR.ReadOnly = True
        Me.clMetodoDePagoDR.Width = 60
        '
        'clNumParcialidad
        '
        Me.clNumParcialidad.HeaderText = "# Parcialidad"
        Me.clNumParcialidad.Name = "clNumParcialidad"
        Me.clNumParcialidad.ReadOnly = True
        Me.clNumParcialidad.Width = 80
        '
        'clImpSaldoAnt
        '
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.Format = "c2"
        Me.clImpSaldoAnt.DefaultCellStyle = DataGridViewCellStyle12
        Me.clImpSaldoAnt.HeaderText = "Saldo Ant"
        Me.clImpSaldoAnt.Name = "clImpSaldoAnt"
        Me.clImpSaldoAnt.ReadOnly = True
        Me.clImpSaldoAnt.Width = 80
        '
        'clImpPagado
        '
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle13.Format = "c2"
        Me.clImpPagado.DefaultCellStyle = DataGridViewCellStyle13
        Me.clImpPagado.HeaderText = "Pagado"
        Me.clImpPagado.Name = "clImpPagado"
        Me.clImpPagado.ReadOnly = True
        Me.clImpPagado.Width = 80
        '
        'clImpSaldoInsoluto
        '
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.Format = "c2"
        Me.clImpSaldoInsoluto.DefaultCellStyle = DataGridViewCellStyle14
        Me.clImpSaldoInsoluto.HeaderText = "Saldo Insoluto"
        Me.clImpSaldoInsoluto.Name = "clImpSaldoInsoluto"
        Me.clImpSaldoInsoluto.ReadOnly = True
        Me.clImpSaldoInsoluto.Width = 80
        '
        'clTotalfactura
        '
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15.Format = "c2"
        Me.clTotalfactura.DefaultCellStyle = DataGridViewCellStyle15
        Me.clTotalfactura.HeaderText = "Total"
        Me.clTotalfactura.Name = "clTotalfactura"
        Me.clTotalfactura.ReadOnly = True
        Me.clTotalfactura.Width = 80
        '
        'clEliminar
        '
        Me.clEliminar.HeaderText = "Emiminar"
        Me.clEliminar.Name = "clEliminar"
        Me.clEliminar.ReadOnly = True
        Me.clEliminar.Text = "Eliminar"
        Me.clEliminar.UseColumnTextForButtonValue = True
        Me.clEliminar.Width = 80
        '
        'btnAgregarDetalle
        '
        Me.btnAgregarDetalle.BackColor = System.Drawing.Color.Transparent
        Me.btnAgregarDetalle.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAgregarDetalle.Image = My.Resources.Resources.Venta_Periodo
        Me.btnAgregarDetalle.Location = New System.Drawing.Point(945, 311)
        Me.btnAgregarDetalle.Name = "btnAgregarDetalle"
        Me.btnAgregarDetalle.Size = New System.Drawing.Size(138, 50)
        Me.btnAgregarDetalle.TabIndex = 53
        Me.btnAgregarDetalle.Text = "Agregar CFDi Relacionado"
        Me.btnAgregarDetalle.TextAlignment = System.Drawing.ContentAlignment.TopCenter
        '
        'cbFormaPago
        '
        Me.cbFormaPago.BackColor = System.Drawing.Color.AliceBlue
        Me.cbFormaPago.DropDownHeight = 200
        Me.cbFormaPago.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbFormaPago.DropDownWidth = 450
        Me.ErrorProvider1.SetError(Me.cbFormaPago, "Información Requerida")
        Me.cbFormaPago.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbFormaPago.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbFormaPago.FormattingEnabled = True
        Me.cbFormaPago.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbFormaPago.IntegralHeight = False
        Me.cbFormaPago.Location = New System.Drawing.Point(373, 10)
        Me.cbFormaPago.Name = "cbFormaPago"
        Me.cbFormaPago.Size = New System.Drawing.Size(171, 22)
        Me.cbFormaPago.TabIndex = 4
        Me.cbFormaPago.Tag = "Seleccione Forma Pago"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label4.Location = New System.Drawing.Point(570, 15)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(55, 13)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Moneda:"
        '
        'cbMoneda
        '
        Me.cbMoneda.BackColor = System.Drawing.Color.AliceBlue
        Me.cbMoneda.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ErrorProvider1.SetError(Me.cbMoneda, "Información Requerida")
        Me.cbMoneda.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbMoneda.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbMoneda.FormattingEnabled = True
        Me.cbMoneda.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbMoneda.Location = New System.Drawing.Point(631, 10)
        Me.cbMoneda.Name = "cbMoneda"
        Me.cbMoneda.Size = New System.Drawing.Size(64, 22)
        Me.cbMoneda.TabIndex = 6
        Me.cbMoneda.Tag = "Moneda"
        '
        'txtTipoCambio
        '
        Me.txtTipoCambio.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTipoCambio.Location = New System.Drawing.Point(802, 12)
        Me.txtTipoCambio.MaxLength = 20
        Me.txtTipoCambio.Name = "txtTipoCambio"
        Me.txtTipoCambio.Size = New System.Drawing.Size(46, 22)
        Me.txtTipoCambio.TabIndex = 8
        Me.txtTipoCambio.Tag = "TipoCambio"
        Me.txtTipoCambio.Text = "0"
        Me.txtTipoCambio.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTipoCambio.Visible = False
        '
        'lblTipoCambio
        '
        Me.lblTipoCambio.AutoSize = True
        Me.lblTipoCambio.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTipoCambio.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblTipoCambio.Location = New System.Drawing.Point(720, 15)
        Me.lblTipoCambio.Name = "lblTipoCambio"
        Me.lblTipoCambio.Size = New System.Drawing.Size(78, 13)
        Me.lblTipoCambio.TabIndex = 7
        Me.lblTipoCambio.Text = "Tipo cambio:"
        Me.lblTipoCambio.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label6.Location = New System.Drawing.Point(64, 42)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(46, 13)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "Monto:"
        '
        'txtMonto
        '
        Me.ErrorProvider1.SetError(Me.txtMonto, "Información Requerida")
        Me.txtMonto.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMonto.Location = New System.Drawing.Point(116, 38)
        Me.txtMonto.MaxLength = 20
        Me.txtMonto.Name = "txtMonto"
        Me.txtMonto.Size = New System.Drawing.Size(102, 22)
        Me.txtMonto.TabIndex = 10
        Me.txtMonto.Tag = "Monto"
        Me.txtMonto.Text = "0"
        Me.txtMonto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label7.Location = New System.Drawing.Point(6, 69)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(105, 13)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "RfcEmisorCtaOrd:"
        '
        'txtRfcEmisorCtaOrd
        '
        Me.txtRfcEmisorCtaOrd.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtRfcEmisorCtaOrd.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRfcEmisorCtaOrd.Location = New System.Drawing.Point(116, 66)
        Me.txtRfcEmisorCtaOrd.MaxLength = 13
        Me.txtRfcEmisorCtaOrd.Name = "txtRfcEmisorCtaOrd"
        Me.txtRfcEmisorCtaOrd.Size = New System.Drawing.Size(124, 20)
        Me.txtRfcEmisorCtaOrd.TabIndex = 14
        Me.txtRfcEmisorCtaOrd.Tag = ""
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label8.Location = New System.Drawing.Point(243, 69)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(107, 13)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "NomBancoOrdExt:"
        '
        'txtNomBancoOrdExt
        '
        Me.txtNomBancoOrdExt.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNomBancoOrdExt.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNomBancoOrdExt.Location = New System.Drawing.Point(352, 66)
        Me.txtNomBancoOrdExt.MaxLength = 300
        Me.txtNomBancoOrdExt.Name = "txtNomBancoOrdExt"
        Me.txtNomBancoOrdExt.Size = New System.Drawing.Size(271, 20)
        Me.txtNomBancoOrdExt.TabIndex = 16
        Me.txtNomBancoOrdExt.Tag = "NomBancoOrdExt  "
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label9.Location = New System.Drawing.Point(634, 69)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(89, 13)
        Me.Label9.TabIndex = 17
        Me.Label9.Text = "CtaOrdenante:"
        '
        'txtCtaOrdenante
        '
        Me.txtCtaOrdenante.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCtaOrdenante.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCtaOrdenante.Location = New System.Drawing.Point(725, 66)
        Me.txtCtaOrdenante.MaxLength = 50
        Me.txtCtaOrdenante.Name = "txtCtaOrdenante"
        Me.txtCtaOrdenante.Size = New System.Drawing.Size(258, 20)
        Me.txtCtaOrdenante.TabIndex = 18
        Me.txtCtaOrdenante.Tag = "NomBancoOrdExt  "
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label10.Location = New System.Drawing.Point(254, 95)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(95, 13)
        Me.Label10.TabIndex = 21
        Me.Label10.Text = "CtaBeneficiario:"
        '
        'txtCtaBeneficiario
        '
        Me.txtCtaBeneficiario.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCtaBeneficiario.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCtaBeneficiario.Location = New System.Drawing.Point(352, 92)
        Me.txtCtaBeneficiario.MaxLength = 50
        Me.txtCtaBeneficiario.Name = "txtCtaBeneficiario"
        Me.txtCtaBeneficiario.Size = New System.Drawing.Size(271, 20)
        Me.txtCtaBeneficiario.TabIndex = 22
        Me.txtCtaBeneficiario.Tag = "CtaBeneficiario"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label11.Location = New System.Drawing.Point(6, 95)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(106, 13)
        Me.Label11.TabIndex = 19
        Me.Label11.Text = "RfcEmisorCtaBen:"
        '
        'txtRfcEmisorCtaBen
        '
        Me.txtRfcEmisorCtaBen.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtRfcEmisorCtaBen.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRfcEmisorCtaBen.Location = New System.Drawing.Point(116, 92)
        Me.txtRfcEmisorCtaBen.MaxLength = 12
        Me.txtRfcEmisorCtaBen.Name = "txtRfcEmisorCtaBen"
        Me.txtRfcEmisorCtaBen.Size = New System.Drawing.Size(124, 20)
        Me.txtRfcEmisorCtaBen.TabIndex = 20
        Me.txtRfcEmisorCtaBen.Tag = ""
        '
        'cbTipoCadenaPago
        '
        Me.cbTipoCadenaPago.BackColor = System.Drawing.Color.AliceBlue
        Me.cbTipoCadenaPago.DropDownHeight = 200
        Me.cbTipoCadenaPago.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbTipoCadenaPago.DropDownWidth = 450
        Me.cbTipoCadenaPago.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbTipoCadenaPago.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbTipoCadenaPago.FormattingEnabled = True
        Me.cbTipoCadenaPago.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbTipoCadenaPago.IntegralHeight = False
        Me.cbTipoCadenaPago.Location = New System.Drawing.Point(725, 90)
        Me.cbTipoCadenaPago.Name = "cbTipoCadenaPago"
        Me.cbTipoCadenaPago.Size = New System.Drawing.Size(131, 22)
        Me.cbTipoCadenaPago.TabIndex = 24
        Me.cbTipoCadenaPago.Tag = "Seleccione Forma Pago"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label12.Location = New System.Drawing.Point(625, 95)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(100, 13)
        Me.Label12.TabIndex = 23
        Me.Label12.Text = "Cadena de pago:"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label13.Location = New System.Drawing.Point(48, 121)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(62, 13)
        Me.Label13.TabIndex = 25
        Me.Label13.Text = "CertPago:"
        '
        'txtCertPago
        '
        Me.txtCertPago.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCertPago.Enabled = False
        Me.txtCertPago.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCertPago.Location = New System.Drawing.Point(116, 118)
        Me.txtCertPago.Name = "txtCertPago"
        Me.txtCertPago.Size = New System.Drawing.Size(204, 20)
        Me.txtCertPago.TabIndex = 26
        Me.txtCertPago.Tag = "CtaBeneficiario"
        '
        'txtCadPago
        '
        Me.txtCadPago.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCadPago.Enabled = False
        Me.txtCadPago.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCadPago.Location = New System.Drawing.Point(116, 142)
        Me.txtCadPago.Multiline = True
        Me.txtCadPago.Name = "txtCadPago"
        Me.txtCadPago.RootElement.StretchVertically = True
        Me.txtCadPago.Size = New System.Drawing.Size(867, 30)
        Me.txtCadPago.TabIndex = 28
        Me.txtCadPago.Tag = "CtaBeneficiario"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label14.Location = New System.Drawing.Point(31, 145)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(83, 13)
        Me.Label14.TabIndex = 27
        Me.Label14.Text = "Cadena Pago:"
        '
        'txtSelloPago
        '
        Me.txtSelloPago.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtSelloPago.Enabled = False
        Me.txtSelloPago.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSelloPago.Location = New System.Drawing.Point(116, 175)
        Me.txtSelloPago.Multiline = True
        Me.txtSelloPago.Name = "txtSelloPago"
        Me.txtSelloPago.RootElement.StretchVertically = True
        Me.txtSelloPago.Size = New System.Drawing.Size(867, 34)
        Me.txtSelloPago.TabIndex = 30
        Me.txtSelloPago.Tag = "CtaBeneficiario"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label15.Location = New System.Drawing.Point(44, 178)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(68, 13)
        Me.Label15.TabIndex = 29
        Me.Label15.Text = "Sello Pago:"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label16.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label16.Location = New System.Drawing.Point(90, 259)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(36, 13)
        Me.Label16.TabIndex = 31
        Me.Label16.Text = "Folio:"
        '
        'txtFolio
        '
        Me.txtFolio.AcceptsReturn = True
        Me.txtFolio.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtFolio.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFolio.Location = New System.Drawing.Point(130, 258)
        Me.txtFolio.MaxLength = 50
        Me.txtFolio.Name = "txtFolio"
        Me.txtFolio.Size = New System.Drawing.Size(47, 22)
        Me.txtFolio.TabIndex = 32
        Me.txtFolio.Tag = "Folio"
        Me.txtFolio.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'dgFacturas
        '
        Me.dgFacturas.AllowUserToAddRows = False
        Me.dgFacturas.AllowUserToDeleteRows = False
        Me.dgFacturas.AllowUserToOrderColumns = True
        Me.dgFacturas.AllowUserToResizeRows = False
        DataGridViewCellStyle23.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle23.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle23.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle23.SelectionForeColor = System.Drawing.Color.White
        Me.dgFacturas.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle23
        Me.dgFacturas.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgFacturas.BackgroundColor = System.Drawing.Color.White
        Me.dgFacturas.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle24.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle24.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle24.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle24.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle24.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgFacturas.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle24
        Me.dgFacturas.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle25.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle25.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle25.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle25.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle25.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgFacturas.DefaultCellStyle = DataGridViewCellStyle25
        Me.dgFacturas.GridColor = System.Drawing.SystemColors.HotTrack
        Me.dgFacturas.Location = New System.Drawing.Point(182, 251)
        Me.dgFacturas.MultiSelect = False
        Me.dgFacturas.Name = "dgFacturas"
        Me.dgFacturas.ReadOnly = True
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle26.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle26.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle26.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle26.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle26.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgFacturas.RowHeadersDefaultCellStyle = DataGridViewCellStyle26
        Me.dgFacturas.RowHeadersVisible = False
        Me.dgFacturas.RowTemplate.Height = 24
        Me.dgFacturas.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgFacturas.Size = New System.Drawing.Size(757, 152)
        Me.dgFacturas.TabIndex = 35
        Me.dgFacturas.Visible = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label17.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label17.Location = New System.Drawing.Point(179, 260)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(39, 13)
        Me.Label17.TabIndex = 34
        Me.Label17.Text = "UUID:"
        '
        'txtUUID
        '
        Me.txtUUID.AcceptsReturn = True
        Me.txtUUID.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtUUID.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUUID.Location = New System.Drawing.Point(224, 259)
        Me.txtUUID.MaxLength = 50
        Me.txtUUID.Name = "txtUUID"
        Me.txtUUID.ReadOnly = True
        Me.txtUUID.Size = New System.Drawing.Size(215, 22)
        Me.txtUUID.TabIndex = 38
        Me.txtUUID.Tag = "Folio"
        Me.txtUUID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label18.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label18.Location = New System.Drawing.Point(90, 284)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(39, 13)
        Me.Label18.TabIndex = 36
        Me.Label18.Text = "Serie:"
        '
        'txtSerie
        '
        Me.txtSerie.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtSerie.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSerie.Location = New System.Drawing.Point(130, 283)
        Me.txtSerie.MaxLength = 50
        Me.txtSerie.Name = "txtSerie"
        Me.txtSerie.ReadOnly = True
        Me.txtSerie.Size = New System.Drawing.Size(47, 22)
        Me.txtSerie.TabIndex = 37
        Me.txtSerie.Tag = "Folio"
        Me.txtSerie.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblTipoCambioDR
        '
        Me.lblTipoCambioDR.AutoSize = True
        Me.lblTipoCambioDR.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTipoCambioDR.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblTipoCambioDR.Location = New System.Drawing.Point(616, 279)
        Me.lblTipoCambioDR.Name = "lblTipoCambioDR"
        Me.lblTipoCambioDR.Size = New System.Drawing.Size(78, 13)
        Me.lblTipoCambioDR.TabIndex = 43
        Me.lblTipoCambioDR.Text = "Tipo cambio:"
        Me.lblTipoCambioDR.Visible = False
        '
        'txtTipoCambioDR
        '
        Me.txtTipoCambioDR.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTipoCambioDR.Location = New System.Drawing.Point(698, 276)
        Me.txtTipoCambioDR.MaxLength = 20
        Me.txtTipoCambioDR.Name = "txtTipoCambioDR"
        Me.txtTipoCambioDR.Size = New System.Drawing.Size(46, 22)
        Me.txtTipoCambioDR.TabIndex = 44
        Me.txtTipoCambioDR.Tag = "TipoCambio"
        Me.txtTipoCambioDR.Text = "0"
        Me.txtTipoCambioDR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTipoCambioDR.Visible = False
        '
        'cbMonedaDR
        '
        Me.cbMonedaDR.BackColor = System.Drawing.Color.AliceBlue
        Me.cbMonedaDR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbMonedaDR.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbMonedaDR.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbMonedaDR.FormattingEnabled = True
        Me.cbMonedaDR.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbMonedaDR.Location = New System.Drawing.Point(546, 274)
        Me.cbMonedaDR.Name = "cbMonedaDR"
        Me.cbMonedaDR.Size = New System.Drawing.Size(64, 22)
        Me.cbMonedaDR.TabIndex = 42
        Me.cbMonedaDR.Tag = "Moneda"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label20.Location = New System.Drawing.Point(485, 279)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(55, 13)
        Me.Label20.TabIndex = 41
        Me.Label20.Text = "Moneda:"
        '
        'cbMetodoPagoDR
        '
        Me.cbMetodoPagoDR.BackColor = System.Drawing.Color.AliceBlue
        Me.cbMetodoPagoDR.DropDownHeight = 200
        Me.cbMetodoPagoDR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbMetodoPagoDR.DropDownWidth = 450
        Me.cbMetodoPagoDR.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbMetodoPagoDR.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbMetodoPagoDR.FormattingEnabled = True
        Me.cbMetodoPagoDR.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbMetodoPagoDR.IntegralHeight = False
        Me.cbMetodoPagoDR.Location = New System.Drawing.Point(550, 246)
        Me.cbMetodoPagoDR.Name = "cbMetodoPagoDR"
        Me.cbMetodoPagoDR.Size = New System.Drawing.Size(194, 22)
        Me.cbMetodoPagoDR.TabIndex = 40
        Me.cbMetodoPagoDR.Tag = "Seleccione Forma Pago"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label21.Location = New System.Drawing.Point(446, 251)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(101, 13)
        Me.Label21.TabIndex = 39
        Me.Label21.Text = "Método de pago:"
        '
        'lblNumParcialidad
        '
        Me.lblNumParcialidad.AutoSize = True
        Me.lblNumParcialidad.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNumParcialidad.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblNumParcialidad.Location = New System.Drawing.Point(749, 249)
        Me.lblNumParcialidad.Name = "lblNumParcialidad"
        Me.lblNumParcialidad.Size = New System.Drawing.Size(50, 13)
        Me.lblNumParcialidad.TabIndex = 45
        Me.lblNumParcialidad.Text = "# Parc.:"
        Me.lblNumParcialidad.Visible = False
        '
        'txtNumParcialidad
        '
        Me.txtNumParcialidad.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNumParcialidad.Location = New System.Drawing.Point(802, 246)
        Me.txtNumParcialidad.MaxLength = 20
        Me.txtNumParcialidad.Name = "txtNumParcialidad"
        Me.txtNumParcialidad.Size = New System.Drawing.Size(27, 22)
        Me.txtNumParcialidad.TabIndex = 46
        Me.txtNumParcialidad.Tag = "TipoCambio"
        Me.txtNumParcialidad.Text = "0"
        Me.txtNumParcialidad.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtNumParcialidad.Visible = False
        '
        'lblImpSaldoAnt
        '
        Me.lblImpSaldoAnt.AutoSize = True
        Me.lblImpSaldoAnt.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblImpSaldoAnt.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblImpSaldoAnt.Location = New System.Drawing.Point(835, 249)
        Me.lblImpSaldoAnt.Name = "lblImpSaldoAnt"
        Me.lblImpSaldoAnt.Size = New System.Drawing.Size(67, 13)
        Me.lblImpSaldoAnt.TabIndex = 47
        Me.lblImpSaldoAnt.Text = "Saldo Ant.:"
        Me.lblImpSaldoAnt.Visible = False
        '
        'txtImpSaldoAnt
        '
        Me.txtImpSaldoAnt.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtImpSaldoAnt.Location = New System.Drawing.Point(907, 246)
        Me.txtImpSaldoAnt.MaxLength = 20
        Me.txtImpSaldoAnt.Name = "txtImpSaldoAnt"
        Me.txtImpSaldoAnt.Size = New System.Drawing.Size(62, 22)
        Me.txtImpSaldoAnt.TabIndex = 48
        Me.txtImpSaldoAnt.Tag = "TipoCambio"
        Me.txtImpSaldoAnt.Text = "0"
        Me.txtImpSaldoAnt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtImpSaldoAnt.Visible = False
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label24.Location = New System.Drawing.Point(749, 279)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(52, 13)
        Me.Label24.TabIndex = 49
        Me.Label24.Text = "Pagado:"
        '
        'txtImpPagado
        '
        Me.txtImpPagado.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtImpPagado.Location = New System.Drawing.Point(803, 276)
        Me.txtImpPagado.MaxLength = 20
        Me.txtImpPagado.Name = "txtImpPagado"
        Me.txtImpPagado.Size = New System.Drawing.Size(62, 22)
        Me.txtImpPagado.TabIndex = 50
        Me.txtImpPagado.Tag = "TipoCambio"
        Me.txtImpPagado.Text = "0"
        Me.txtImpPagado.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblImpSaldoInsoluto
        '
        Me.lblImpSaldoInsoluto.AutoSize = True
        Me.lblImpSaldoInsoluto.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblImpSaldoInsoluto.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblImpSaldoInsoluto.Location = New System.Drawing.Point(870, 279)
        Me.lblImpSaldoInsoluto.Name = "lblImpSaldoInsoluto"
        Me.lblImpSaldoInsoluto.Size = New System.Drawing.Size(57, 13)
        Me.lblImpSaldoInsoluto.TabIndex = 51
        Me.lblImpSaldoInsoluto.Text = "Insoluto:"
        Me.lblImpSaldoInsoluto.Visible = False
        '
        'txtImpSaldoInsoluto
        '
        Me.txtImpSaldoInsoluto.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtImpSaldoInsoluto.Location = New System.Drawing.Point(930, 276)
        Me.txtImpSaldoInsoluto.MaxLength = 20
        Me.txtImpSaldoInsoluto.Name = "txtImpSaldoInsoluto"
        Me.txtImpSaldoInsoluto.Size = New System.Drawing.Size(62, 22)
        Me.txtImpSaldoInsoluto.TabIndex = 52
        Me.txtImpSaldoInsoluto.Tag = "TipoCambio"
        Me.txtImpSaldoInsoluto.Text = "0"
        Me.txtImpSaldoInsoluto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtImpSaldoInsoluto.Visible = False
        '
        'dgPagos
        '
        Me.dgPagos.AllowUserToAddRows = False
        Me.dgPagos.AllowUserToDeleteRows = False
        Me.dgPagos.AllowUserToOrderColumns = True
        Me.dgPagos.AllowUserToResizeRows = False
        DataGridViewCellStyle17.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle17.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.SystemColors.MenuHighlight
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.Color.White
        Me.dgPagos.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle17
        Me.dgPagos.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle18.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgPagos.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle18
        Me.dgPagos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgPagos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.clidComplementoPago, Me.clNumOperacion, Me.clMonto, Me.clEliminarPago})
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle19.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle19.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle19.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle19.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle19.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgPagos.DefaultCellStyle = DataGridViewCellStyle19
        Me.dgPagos.Location = New System.Drawing.Point(12, 402)
        Me.dgPagos.MultiSelect = False
        Me.dgPagos.Name = "dgPagos"
        Me.dgPagos.ReadOnly = True
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle20.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle20.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle20.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle20.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle20.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle20.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgPagos.RowHeadersDefaultCellStyle = DataGridViewCellStyle20
        Me.dgPagos.RowHeadersVisible = False
        Me.dgPagos.RowHeadersWidth = 30
        Me.dgPagos.RowTemplate.Height = 15
        Me.dgPagos.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgPagos.Size = New System.Drawing.Size(295, 88)
        Me.dgPagos.TabIndex = 55
        '
        'clidComplementoPago
        '
        Me.clidComplementoPago.HeaderText = "idComplementoPago"
        Me.clidComplementoPago.Name = "clidComplementoPago"
        Me.clidComplementoPago.ReadOnly = True
        Me.clidComplementoPago.Visible = False
        '
        'clNumOperacion
        '
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.clNumOperacion.DefaultCellStyle = DataGridViewCellStyle16
        Me.clNumOperacion.HeaderText = "# Operación"
        Me.clNumOperacion.Name = "clNumOperacion"
        Me.clNumOperacion.ReadOnly = True
        Me.clNumOperacion.Width = 80
        '
        'clMonto
        '
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle27.Format = "c2"
        Me.clMonto.DefaultCellStyle = DataGridViewCellStyle27
        Me.clMonto.HeaderText = "Monto"
        Me.clMonto.Name = "clMonto"
        Me.clMonto.ReadOnly = True
        Me.clMonto.Width = 80
        '
        'clEliminarPago
        '
        Me.clEliminarPago.HeaderText = "Eliminar"
        Me.clEliminarPago.Name = "clEliminarPago"
        Me.clEliminarPago.ReadOnly = True
        Me.clEliminarPago.Text = "Eliminar"
        Me.clEliminarPago.UseColumnTextForButtonValue = True
        '
        'btnAgregarPago
        '
        Me.btnAgregarPago.BackColor = System.Drawing.Color.Transparent
        Me.btnAgregarPago.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAgregarPago.Image = My.Resources.Resources.PagosRealizados
        Me.btnAgregarPago.Location = New System.Drawing.Point(324, 405)
        Me.btnAgregarPago.Name = "btnAgregarPago"
        Me.btnAgregarPago.Size = New System.Drawing.Size(114, 34)
        Me.btnAgregarPago.TabIndex = 54
        Me.btnAgregarPago.Text = "Guardar pago"
        Me.btnAgregarPago.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtidFacturaRelacionada
        '
        Me.txtidFacturaRelacionada.AcceptsReturn = True
        Me.txtidFacturaRelacionada.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtidFacturaRelacionada.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtidFacturaRelacionada.Location = New System.Drawing.Point(888, 10)
        Me.txtidFacturaRelacionada.MaxLength = 50
        Me.txtidFacturaRelacionada.Name = "txtidFacturaRelacionada"
        Me.txtidFacturaRelacionada.Size = New System.Drawing.Size(47, 22)
        Me.txtidFacturaRelacionada.TabIndex = 56
        Me.txtidFacturaRelacionada.Tag = "Folio"
        Me.txtidFacturaRelacionada.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtidFacturaRelacionada.Visible = False
        '
        'txtFecha
        '
        Me.ErrorProvider1.SetError(Me.txtFecha, "Información Requerida")
        Me.txtFecha.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFecha.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.txtFecha.Location = New System.Drawing.Point(116, 10)
        Me.txtFecha.Mask = "00/00/0000 00:00:00"
        Me.txtFecha.Name = "txtFecha"
        Me.txtFecha.Size = New System.Drawing.Size(113, 20)
        Me.txtFecha.TabIndex = 2
        Me.txtFecha.Tag = "Fecha"
        Me.txtFecha.ValidatingType = GetType(Date)
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Calibri", 14.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label26.Location = New System.Drawing.Point(276, 219)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(213, 23)
        Me.Label26.TabIndex = 57
        Me.Label26.Text = "Documentos relacionados"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label27.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label27.Location = New System.Drawing.Point(198, 287)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(83, 13)
        Me.Label27.TabIndex = 58
        Me.Label27.Text = "Total factura:"
        '
        'txtTotalFactura
        '
        Me.txtTotalFactura.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTotalFactura.BackColor = System.Drawing.Color.AliceBlue
        Me.txtTotalFactura.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTotalFactura.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTotalFactura.Enabled = False
        Me.txtTotalFactura.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalFactura.Location = New System.Drawing.Point(383, 292)
        Me.txtTotalFactura.MaxLength = 20
        Me.txtTotalFactura.Name = "txtTotalFactura"
        Me.txtTotalFactura.ReadOnly = True
        Me.txtTotalFactura.Size = New System.Drawing.Size(82, 13)
        Me.txtTotalFactura.TabIndex = 69
        Me.txtTotalFactura.TabStop = False
        Me.txtTotalFactura.Tag = ""
        Me.txtTotalFactura.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTotalPagado
        '
        Me.txtTotalPagado.BackColor = System.Drawing.Color.AliceBlue
        Me.txtTotalPagado.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTotalPagado.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTotalPagado.Enabled = False
        Me.txtTotalPagado.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalPagado.Location = New System.Drawing.Point(664, 405)
        Me.txtTotalPagado.MaxLength = 20
        Me.txtTotalPagado.Name = "txtTotalPagado"
        Me.txtTotalPagado.ReadOnly = True
        Me.txtTotalPagado.Size = New System.Drawing.Size(82, 13)
        Me.txtTotalPagado.TabIndex = 71
        Me.txtTotalPagado.TabStop = False
        Me.txtTotalPagado.Tag = ""
        Me.txtTotalPagado.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label5.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label5.Location = New System.Drawing.Point(574, 405)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(84, 13)
        Me.Label5.TabIndex = 70
        Me.Label5.Text = "Total pagado:"
        '
        'btnCargarXML
        '
        Me.btnCargarXML.BackColor = System.Drawing.Color.Transparent
        Me.btnCargarXML.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCargarXML.Image = My.Resources.Resources.Poliza
        Me.btnCargarXML.Location = New System.Drawing.Point(12, 259)
        Me.btnCargarXML.Name = "btnCargarXML"
        Me.btnCargarXML.Size = New System.Drawing.Size(73, 39)
        Me.btnCargarXML.TabIndex = 72
        Me.btnCargarXML.Text = "XML"
        Me.btnCargarXML.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        Me.OpenFileDialog1.Multiselect = True
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(469, 438)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(225, 30)
        Me.ListBox1.TabIndex = 73
        Me.ListBox1.Visible = False
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'frmComplementoPagos33
        '
        Me.AllowResize = False
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.ClientSize = New System.Drawing.Size(1095, 591)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.btnLeerXML)
        Me.Controls.Add(Me.btnCargarXML)
        Me.Controls.Add(Me.txtTotalPagado)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.txtFecha)
        Me.Controls.Add(Me.txtidFacturaRelacionada)
        Me.Controls.Add(Me.btnAgregarPago)
        Me.Controls.Add(Me.dgPagos)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.dgFacturas)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.txtUUID)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.txtFolio)
        Me.Controls.Add(Me.txtSelloPago)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.txtCadPago)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.txtCertPago)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.cbTipoCadenaPago)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.txtCtaBeneficiario)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.txtRfcEmisorCtaBen)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.txtCtaOrdenante)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txtNomBancoOrdExt)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtRfcEmisorCtaOrd)
        Me.Controls.Add(Me.txtMonto)
        Me.Controls.Add(Me.lblTipoCambio)
        Me.Controls.Add(Me.txtTipoCambio)
        Me.Controls.Add(Me.cbMoneda)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.cbFormaPago)
        Me.Controls.Add(Me.btnAgregarDetalle)
        Me.Controls.Add(Me.dgPagosDetalle)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtNumOperacion)
        Me.Controls.Add(Me.txtidComplementoPago)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.RadPanelBar3)
        Me.Controls.Add(Me.lblImpSaldoInsoluto)
        Me.Controls.Add(Me.txtImpPagado)
        Me.Controls.Add(Me.lblImpSaldoAnt)
        Me.Controls.Add(Me.lblNumParcialidad)
        Me.Controls.Add(Me.txtNumParcialidad)
        Me.Controls.Add(Me.lblTipoCambioDR)
        Me.Controls.Add(Me.txtTipoCambioDR)
        Me.Controls.Add(Me.cbMonedaDR)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.cbMetodoPagoDR)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.txtTotalFactura)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.txtSerie)
        Me.Controls.Add(Me.txtImpSaldoInsoluto)
        Me.Controls.Add(Me.txtImpSaldoAnt)
        Me.Name = "frmComplementoPagos33"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = ""
        CType(Me.RadPanelBar3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadPanelBar3.ResumeLayout(False)
        Me.RadPanelBar3.PerformLayout()
        CType(Me.RadButton1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnNuevo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnLeerXML, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtidComplementoPago, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNumOperacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgPagosDetalle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnAgregarDetalle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRfcEmisorCtaOrd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNomBancoOrdExt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCtaOrdenante, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCtaBeneficiario, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRfcEmisorCtaBen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCertPago, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCadPago, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSelloPago, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgFacturas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgPagos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnAgregarPago, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnCargarXML, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
