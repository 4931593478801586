Partial Class frmBuscarFactura33
    Inherits Telerik.WinControls.UI.ShapedForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBuscarFactura33))
        Me.RadPanelBar3 = New Telerik.WinControls.UI.RadPanelBar()
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton()
        Me.btnLimpiar = New Telerik.WinControls.UI.RadButton()
        Me.btnBuscar = New Telerik.WinControls.UI.RadButton()
        Me.RadPanelBarGroupElement3 = New Telerik.WinControls.UI.RadPanelBarGroupElement()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cbEstatus = New System.Windows.Forms.ComboBox()
        Me.txtidEmpresa = New Telerik.WinControls.UI.RadTextBox()
        Me.txtidFactura = New Telerik.WinControls.UI.RadTextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.cbTipoDocumento = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtFecha = New System.Windows.Forms.MaskedTextBox()
        Me.txtidFormaPago = New Telerik.WinControls.UI.RadTextBox()
        Me.txtFechaSAT = New Telerik.WinControls.UI.RadTextBox()
        Me.txtidMetodoPago = New Telerik.WinControls.UI.RadTextBox()
        Me.txtidCliente = New Telerik.WinControls.UI.RadTextBox()
        Me.txtCadenaOriginal = New Telerik.WinControls.UI.RadTextBox()
        Me.txtSelloDigital = New Telerik.WinControls.UI.RadTextBox()
        Me.txtDatosEnvio = New Telerik.WinControls.UI.RadTextBox()
        Me.txtSubTotalAntesDescuento = New Telerik.WinControls.UI.RadTextBox()
        Me.txtImporteDescuento = New Telerik.WinControls.UI.RadTextBox()
        Me.txtImporteIVA = New Telerik.WinControls.UI.RadTextBox()
        Me.txtNombreCliente = New Telerik.WinControls.UI.RadTextBox()
        Me.txtSerie = New Telerik.WinControls.UI.RadTextBox()
        Me.txtFolio = New Telerik.WinControls.UI.RadTextBox()
        Me.txtRFCCliente = New Telerik.WinControls.UI.RadTextBox()
        Me.txtPorcentajeDescuento = New System.Windows.Forms.TextBox()
        Me.txtImporteIEPS = New Telerik.WinControls.UI.RadTextBox()
        Me.txtRutaXML = New Telerik.WinControls.UI.RadTextBox()
        Me.txtUUID = New Telerik.WinControls.UI.RadTextBox()
        Me.txtFacturado = New Telerik.WinControls.UI.RadTextBox()
        Me.txtSaldo = New Telerik.WinControls.UI.RadTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cbMoneda = New System.Windows.Forms.ComboBox()
        Me.txtTipoCambio = New Telerik.WinControls.UI.RadTextBox()
        Me.txtCadenaOriginalTFD = New Telerik.WinControls.UI.RadTextBox()
        Me.txtLLavePrivada = New Telerik.WinControls.UI.RadTextBox()
        Me.txtRutaCertificado = New Telerik.WinControls.UI.RadTextBox()
        Me.txtidCondicionesPago = New Telerik.WinControls.UI.RadTextBox()
        Me.txtidPAC = New Telerik.WinControls.UI.RadTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtidNotaVenta = New Telerik.WinControls.UI.RadTextBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.txtFechaVencimientoCredito = New System.Windows.Forms.MaskedTextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.dgFacturas = New System.Windows.Forms.DataGridView()
        Me.txtidVendedor = New Telerik.WinControls.UI.RadTextBox()
        Me.txtEstatus = New Telerik.WinControls.UI.RadTextBox()
        Me.txtidUsoCFDi = New Telerik.WinControls.UI.RadTextBox()
        Me.txtTipoRelacion = New Telerik.WinControls.UI.RadTextBox()
        Me.txtTipoComprobante = New Telerik.WinControls.UI.RadTextBox()
        Me.txtSubTotalConDescuento = New Telerik.WinControls.UI.RadTextBox()
        Me.txtTotal = New Telerik.WinControls.UI.RadTextBox()
        Me.txtImporteRetIVA = New Telerik.WinControls.UI.RadTextBox()
        Me.txtImporteISR = New Telerik.WinControls.UI.RadTextBox()
        Me.txtImporteIMCD = New Telerik.WinControls.UI.RadTextBox()
        Me.txtImporteISSH = New Telerik.WinControls.UI.RadTextBox()
        Me.txtRFCPAC = New Telerik.WinControls.UI.RadTextBox()
        Me.txtesFacturaGlobal = New Telerik.WinControls.UI.RadTextBox()
        Me.btnObra = New Telerik.WinControls.UI.RadButton()
        CType(Me.RadPanelBar3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadPanelBar3.SuspendLayout()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnLimpiar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnBuscar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtidEmpresa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtidFactura, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtidFormaPago, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFechaSAT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtidMetodoPago, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtidCliente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCadenaOriginal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSelloDigital, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDatosEnvio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSubTotalAntesDescuento, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtImporteDescuento, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtImporteIVA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNombreCliente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSerie, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFolio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRFCCliente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtImporteIEPS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRutaXML, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUUID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFacturado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSaldo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTipoCambio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCadenaOriginalTFD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLLavePrivada, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRutaCertificado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtidCondicionesPago, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtidPAC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtidNotaVenta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgFacturas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtidVendedor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEstatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtidUsoCFDi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTipoRelacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTipoComprobante, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSubTotalConDescuento, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtImporteRetIVA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtImporteISR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtImporteIMCD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtImporteISSH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRFCPAC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtesFacturaGlobal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnObra, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RadPanelBar3
        '
        Me.RadPanelBar3.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.RadPanelBar3.Caption = "Default Caption"
        Me.RadPanelBar3.CaptionTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadPanelBar3.Controls.Add(Me.btnObra)
        Me.RadPanelBar3.Controls.Add(Me.btnCerrar)
        Me.RadPanelBar3.Controls.Add(Me.btnLimpiar)
        Me.RadPanelBar3.Controls.Add(Me.btnBuscar)
        Me.RadPanelBar3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RadPanelBar3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadPanelBar3.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadPanelBarGroupElement3})
        Me.RadPanelBar3.Location = New System.Drawing.Point(0, 463)
        Me.RadPanelBar3.Name = "RadPanelBar3"
        Me.RadPanelBar3.Size = New System.Drawing.Size(956, 83)
        Me.RadPanelBar3.TabIndex = 9
        Me.RadPanelBar3.Text = "RadPanelBar3"
        '
        'btnCerrar
        '
        Me.btnCerrar.AllowShowFocusCues = True
        Me.btnCerrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCerrar.BackColor = System.Drawing.Color.Transparent
        Me.btnCerrar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCerrar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCerrar.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnCerrar.Image = My.Resources.Resources.Cargar
        Me.btnCerrar.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnCerrar.Location = New System.Drawing.Point(872, 36)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.RootElement.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnCerrar.Size = New System.Drawing.Size(75, 35)
        Me.btnCerrar.TabIndex = 2
        Me.btnCerrar.TabStop = False
        Me.btnCerrar.Text = "&Cargar"
        Me.btnCerrar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.btnCerrar, "Presione este boton despues de seleccionar el folio, para llevarlo a pantalla par" & _
        "a cancelar, imprimir o enviar por mail.")
        '
        'btnLimpiar
        '
        Me.btnLimpiar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnLimpiar.BackColor = System.Drawing.Color.Transparent
        Me.btnLimpiar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnLimpiar.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnLimpiar.Image = My.Resources.Resources._38
        Me.btnLimpiar.Location = New System.Drawing.Point(791, 36)
        Me.btnLimpiar.Name = "btnLimpiar"
        Me.btnLimpiar.RootElement.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnLimpiar.Size = New System.Drawing.Size(75, 35)
        Me.btnLimpiar.TabIndex = 1
        Me.btnLimpiar.Text = "&Limpiar"
        Me.btnLimpiar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.btnLimpiar, "Limpie los criterios de busqueda de la parte superior.")
        '
        'btnBuscar
        '
        Me.btnBuscar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBuscar.BackColor = System.Drawing.Color.Transparent
        Me.btnBuscar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBuscar.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnBuscar.Image = My.Resources.Resources.Buscar
        Me.btnBuscar.Location = New System.Drawing.Point(710, 36)
        Me.btnBuscar.Name = "btnBuscar"
        Me.btnBuscar.RootElement.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnBuscar.Size = New System.Drawing.Size(75, 35)
        Me.btnBuscar.TabIndex = 0
        Me.btnBuscar.Text = "&Buscar"
        Me.btnBuscar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.btnBuscar, "Realice la busqueda de documentos.")
        '
        'RadPanelBarGroupElement3
        '
        Me.RadPanelBarGroupElement3.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RadPanelBarGroupElement3.Caption = "Buscador de documentos CFDI"
        Me.RadPanelBarGroupElement3.ContentPanel.BackColor = System.Drawing.SystemColors.Control
        Me.RadPanelBarGroupElement3.ContentPanel.CausesValidation = True
        Me.RadPanelBarGroupElement3.Expanded = True
        Me.RadPanelBarGroupElement3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(197, Byte), Integer))
        Me.RadPanelBarGroupElement3.GroupCollapseExplorerBarImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupCollapseExplorerBarImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.GroupCollapseVSImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupCollapseVSImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.GroupExpandExplorerBarImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupExpandExplorerBarImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.GroupExpandVSImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupExpandVSImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.Name = "RadPanelBarGroupElement3"
        Me.RadPanelBarGroupElement3.Text = "Buscador de documentos CFDI"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.ForestGreen
        Me.Label9.Location = New System.Drawing.Point(291, 28)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(249, 19)
        Me.Label9.TabIndex = 32
        Me.Label9.Text = "BUSCADOR DE DOCUMENTOS"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label5.Location = New System.Drawing.Point(352, 65)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(49, 13)
        Me.Label5.TabIndex = 26
        Me.Label5.Text = "Estatus"
        '
        'cbEstatus
        '
        Me.cbEstatus.BackColor = System.Drawing.Color.AliceBlue
        Me.cbEstatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbEstatus.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbEstatus.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbEstatus.FormattingEnabled = True
        Me.cbEstatus.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbEstatus.Location = New System.Drawing.Point(409, 62)
        Me.cbEstatus.Name = "cbEstatus"
        Me.cbEstatus.Size = New System.Drawing.Size(157, 22)
        Me.cbEstatus.TabIndex = 1
        Me.cbEstatus.Tag = ""
        '
        'txtidEmpresa
        '
        Me.txtidEmpresa.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtidEmpresa.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtidEmpresa.Location = New System.Drawing.Point(76, 12)
        Me.txtidEmpresa.MaxLength = 20
        Me.txtidEmpresa.Name = "txtidEmpresa"
        Me.txtidEmpresa.RootElement.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtidEmpresa.Size = New System.Drawing.Size(28, 20)
        Me.txtidEmpresa.TabIndex = 11
        Me.txtidEmpresa.TabStop = False
        Me.txtidEmpresa.Tag = "idEmpresa"
        Me.txtidEmpresa.Visible = False
        '
        'txtidFactura
        '
        Me.txtidFactura.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtidFactura.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtidFactura.Location = New System.Drawing.Point(36, 12)
        Me.txtidFactura.MaxLength = 20
        Me.txtidFactura.Name = "txtidFactura"
        Me.txtidFactura.RootElement.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtidFactura.Size = New System.Drawing.Size(32, 20)
        Me.txtidFactura.TabIndex = 10
        Me.txtidFactura.TabStop = False
        Me.txtidFactura.Tag = "idFactura"
        Me.txtidFactura.Visible = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label8.Location = New System.Drawing.Point(5, 66)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(118, 13)
        Me.Label8.TabIndex = 31
        Me.Label8.Text = "Tipo de documento:"
        '
        'cbTipoDocumento
        '
        Me.cbTipoDocumento.BackColor = System.Drawing.Color.AliceBlue
        Me.cbTipoDocumento.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbTipoDocumento.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbTipoDocumento.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbTipoDocumento.FormattingEnabled = True
        Me.cbTipoDocumento.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbTipoDocumento.Location = New System.Drawing.Point(128, 62)
        Me.cbTipoDocumento.Name = "cbTipoDocumento"
        Me.cbTipoDocumento.Size = New System.Drawing.Size(202, 22)
        Me.cbTipoDocumento.TabIndex = 0
        Me.cbTipoDocumento.Tag = "TipoDocumento"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label10.Location = New System.Drawing.Point(26, 161)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(93, 13)
        Me.Label10.TabIndex = 30
        Me.Label10.Text = "RFC del Cliente:"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label18.Location = New System.Drawing.Point(232, 96)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(39, 13)
        Me.Label18.TabIndex = 28
        Me.Label18.Text = "Serie:"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label20.Location = New System.Drawing.Point(367, 96)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(36, 13)
        Me.Label20.TabIndex = 25
        Me.Label20.Text = "Folio:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label12.Location = New System.Drawing.Point(80, 96)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(43, 13)
        Me.Label12.TabIndex = 29
        Me.Label12.Text = "Fecha:"
        '
        'txtFecha
        '
        Me.txtFecha.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFecha.ForeColor = System.Drawing.Color.Black
        Me.txtFecha.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.txtFecha.Location = New System.Drawing.Point(124, 93)
        Me.txtFecha.Mask = "00/00/0000"
        Me.txtFecha.Name = "txtFecha"
        Me.txtFecha.Size = New System.Drawing.Size(81, 20)
        Me.txtFecha.TabIndex = 2
        Me.txtFecha.Tag = "Fecha"
        Me.ToolTip1.SetToolTip(Me.txtFecha, "Escriba la fecha de generacion del CFDi, despues presione el botón buscar.")
        Me.txtFecha.ValidatingType = GetType(Date)
        '
        'txtidFormaPago
        '
        Me.txtidFormaPago.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtidFormaPago.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtidFormaPago.Location = New System.Drawing.Point(108, 12)
        Me.txtidFormaPago.MaxLength = 20
        Me.txtidFormaPago.Name = "txtidFormaPago"
        Me.txtidFormaPago.RootElement.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtidFormaPago.Size = New System.Drawing.Size(29, 20)
        Me.txtidFormaPago.TabIndex = 12
        Me.txtidFormaPago.TabStop = False
        Me.txtidFormaPago.Tag = "idFormaPago"
        Me.txtidFormaPago.Visible = False
        '
        'txtFechaSAT
        '
        Me.txtFechaSAT.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFechaSAT.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtFechaSAT.Location = New System.Drawing.Point(178, 13)
        Me.txtFechaSAT.MaxLength = 20
        Me.txtFechaSAT.Name = "txtFechaSAT"
        Me.txtFechaSAT.RootElement.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtFechaSAT.Size = New System.Drawing.Size(29, 20)
        Me.txtFechaSAT.TabIndex = 14
        Me.txtFechaSAT.TabStop = False
        Me.txtFechaSAT.Tag = "FechaSAT"
        Me.txtFechaSAT.Visible = False
        '
        'txtidMetodoPago
        '
        Me.txtidMetodoPago.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtidMetodoPago.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtidMetodoPago.Location = New System.Drawing.Point(143, 12)
        Me.txtidMetodoPago.MaxLength = 20
        Me.txtidMetodoPago.Name = "txtidMetodoPago"
        Me.txtidMetodoPago.RootElement.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtidMetodoPago.Size = New System.Drawing.Size(29, 20)
        Me.txtidMetodoPago.TabIndex = 13
        Me.txtidMetodoPago.TabStop = False
        Me.txtidMetodoPago.Tag = "idMetodoPago"
        Me.txtidMetodoPago.Visible = False
        '
        'txtidCliente
        '
        Me.txtidCliente.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtidCliente.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtidCliente.Location = New System.Drawing.Point(216, 13)
        Me.txtidCliente.MaxLength = 20
        Me.txtidCliente.Name = "txtidCliente"
        Me.txtidCliente.RootElement.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtidCliente.Size = New System.Drawing.Size(29, 20)
        Me.txtidCliente.TabIndex = 15
        Me.txtidCliente.TabStop = False
        Me.txtidCliente.Tag = "idCliente"
        Me.txtidCliente.Visible = False
        '
        'txtCadenaOriginal
        '
        Me.txtCadenaOriginal.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCadenaOriginal.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtCadenaOriginal.Location = New System.Drawing.Point(256, 13)
        Me.txtCadenaOriginal.MaxLength = 20
        Me.txtCadenaOriginal.Name = "txtCadenaOriginal"
        Me.txtCadenaOriginal.RootElement.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtCadenaOriginal.Size = New System.Drawing.Size(29, 20)
        Me.txtCadenaOriginal.TabIndex = 16
        Me.txtCadenaOriginal.TabStop = False
        Me.txtCadenaOriginal.Tag = "CadenaOriginal"
        Me.txtCadenaOriginal.Visible = False
        '
        'txtSelloDigital
        '
        Me.txtSelloDigital.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSelloDigital.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtSelloDigital.Location = New System.Drawing.Point(295, 5)
        Me.txtSelloDigital.MaxLength = 20
        Me.txtSelloDigital.Name = "txtSelloDigital"
        Me.txtSelloDigital.RootElement.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtSelloDigital.Size = New System.Drawing.Size(29, 20)
        Me.txtSelloDigital.TabIndex = 17
        Me.txtSelloDigital.TabStop = False
        Me.txtSelloDigital.Tag = "SelloDigital"
        Me.txtSelloDigital.Visible = False
        '
        'txtDatosEnvio
        '
        Me.txtDatosEnvio.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDatosEnvio.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtDatosEnvio.Location = New System.Drawing.Point(383, 5)
        Me.txtDatosEnvio.MaxLength = 20
        Me.txtDatosEnvio.Name = "txtDatosEnvio"
        Me.txtDatosEnvio.RootElement.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtDatosEnvio.Size = New System.Drawing.Size(29, 20)
        Me.txtDatosEnvio.TabIndex = 19
        Me.txtDatosEnvio.TabStop = False
        Me.txtDatosEnvio.Tag = "DatosEnvio"
        Me.txtDatosEnvio.Visible = False
        '
        'txtSubTotalAntesDescuento
        '
        Me.txtSubTotalAntesDescuento.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSubTotalAntesDescuento.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtSubTotalAntesDescuento.Location = New System.Drawing.Point(474, 5)
        Me.txtSubTotalAntesDescuento.MaxLength = 20
        Me.txtSubTotalAntesDescuento.Name = "txtSubTotalAntesDescuento"
        Me.txtSubTotalAntesDescuento.RootElement.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtSubTotalAntesDescuento.Size = New System.Drawing.Size(29, 20)
        Me.txtSubTotalAntesDescuento.TabIndex = 20
        Me.txtSubTotalAntesDescuento.TabStop = False
        Me.txtSubTotalAntesDescuento.Tag = "SubTotalAntesDescuento"
        Me.txtSubTotalAntesDescuento.Visible = False
        '
        'txtImporteDescuento
        '
        Me.txtImporteDescuento.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtImporteDescuento.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtImporteDescuento.Location = New System.Drawing.Point(509, 5)
        Me.txtImporteDescuento.MaxLength = 20
        Me.txtImporteDescuento.Name = "txtImporteDescuento"
        Me.txtImporteDescuento.RootElement.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtImporteDescuento.Size = New System.Drawing.Size(29, 20)
        Me.txtImporteDescuento.TabIndex = 21
        Me.txtImporteDescuento.TabStop = False
        Me.txtImporteDescuento.Tag = "ImporteDescuento"
        Me.txtImporteDescuento.Visible = False
        '
        'txtImporteIVA
        '
        Me.txtImporteIVA.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtImporteIVA.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtImporteIVA.Location = New System.Drawing.Point(544, 5)
        Me.txtImporteIVA.MaxLength = 20
        Me.txtImporteIVA.Name = "txtImporteIVA"
        Me.txtImporteIVA.RootElement.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtImporteIVA.Size = New System.Drawing.Size(29, 20)
        Me.txtImporteIVA.TabIndex = 22
        Me.txtImporteIVA.TabStop = False
        Me.txtImporteIVA.Tag = "ImporteIVA"
        Me.txtImporteIVA.Visible = False
        '
        'txtNombreCliente
        '
        Me.txtNombreCliente.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNombreCliente.ForeColor = System.Drawing.Color.Black
        Me.txtNombreCliente.Location = New System.Drawing.Point(264, 157)
        Me.txtNombreCliente.MaxLength = 20
        Me.txtNombreCliente.Multiline = True
        Me.txtNombreCliente.Name = "txtNombreCliente"
        Me.txtNombreCliente.RootElement.ForeColor = System.Drawing.Color.Black
        Me.txtNombreCliente.RootElement.StretchVertically = True
        Me.txtNombreCliente.Size = New System.Drawing.Size(671, 31)
        Me.txtNombreCliente.TabIndex = 27
        Me.txtNombreCliente.Tag = "NombreCliente"
        Me.ToolTip1.SetToolTip(Me.txtNombreCliente, "Escriba el nombre del cliente, despues presione el botón buscar.")
        '
        'txtSerie
        '
        Me.txtSerie.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSerie.ForeColor = System.Drawing.Color.Black
        Me.txtSerie.Location = New System.Drawing.Point(275, 92)
        Me.txtSerie.MaxLength = 20
        Me.txtSerie.Name = "txtSerie"
        Me.txtSerie.RootElement.ForeColor = System.Drawing.Color.Black
        Me.txtSerie.Size = New System.Drawing.Size(86, 20)
        Me.txtSerie.TabIndex = 3
        Me.txtSerie.Tag = "Serie"
        Me.ToolTip1.SetToolTip(Me.txtSerie, "Escriba la serie, despues presione el botón buscar.")
        '
        'txtFolio
        '
        Me.txtFolio.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFolio.ForeColor = System.Drawing.Color.Black
        Me.txtFolio.Location = New System.Drawing.Point(410, 93)
        Me.txtFolio.MaxLength = 20
        Me.txtFolio.Name = "txtFolio"
        Me.txtFolio.RootElement.ForeColor = System.Drawing.Color.Black
        Me.txtFolio.Size = New System.Drawing.Size(86, 20)
        Me.txtFolio.TabIndex = 4
        Me.txtFolio.Tag = "Folio"
        Me.ToolTip1.SetToolTip(Me.txtFolio, "Escriba el numero de folio, despues presione el botón buscar.")
        '
        'txtRFCCliente
        '
        Me.txtRFCCliente.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtRFCCliente.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRFCCliente.ForeColor = System.Drawing.Color.Black
        Me.txtRFCCliente.Location = New System.Drawing.Point(124, 157)
        Me.txtRFCCliente.MaxLength = 20
        Me.txtRFCCliente.Name = "txtRFCCliente"
        Me.txtRFCCliente.RootElement.ForeColor = System.Drawing.Color.Black
        Me.txtRFCCliente.Size = New System.Drawing.Size(135, 20)
        Me.txtRFCCliente.TabIndex = 6
        Me.txtRFCCliente.Tag = "RFCCliente"
        Me.ToolTip1.SetToolTip(Me.txtRFCCliente, "Escriba el RFC del cliente, despues presione el botón buscar.")
        '
        'txtPorcentajeDescuento
        '
        Me.txtPorcentajeDescuento.Location = New System.Drawing.Point(591, 5)
        Me.txtPorcentajeDescuento.MaxLength = 20
        Me.txtPorcentajeDescuento.Name = "txtPorcentajeDescuento"
        Me.txtPorcentajeDescuento.Size = New System.Drawing.Size(28, 20)
        Me.txtPorcentajeDescuento.TabIndex = 23
        Me.txtPorcentajeDescuento.TabStop = False
        Me.txtPorcentajeDescuento.Tag = "PorcentajeDescuento"
        Me.txtPorcentajeDescuento.Visible = False
        '
        'txtImporteIEPS
        '
        Me.txtImporteIEPS.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtImporteIEPS.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtImporteIEPS.Location = New System.Drawing.Point(625, 5)
        Me.txtImporteIEPS.MaxLength = 20
        Me.txtImporteIEPS.Name = "txtImporteIEPS"
        Me.txtImporteIEPS.RootElement.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtImporteIEPS.Size = New System.Drawing.Size(29, 20)
        Me.txtImporteIEPS.TabIndex = 33
        Me.txtImporteIEPS.TabStop = False
        Me.txtImporteIEPS.Tag = "ImporteIEPS"
        Me.txtImporteIEPS.Visible = False
        '
        'txtRutaXML
        '
        Me.txtRutaXML.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtRutaXML.Location = New System.Drawing.Point(654, 31)
        Me.txtRutaXML.MaxLength = 600
        Me.txtRutaXML.Name = "txtRutaXML"
        Me.txtRutaXML.ReadOnly = True
        Me.txtRutaXML.RootElement.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtRutaXML.Size = New System.Drawing.Size(31, 20)
        Me.txtRutaXML.TabIndex = 43
        Me.txtRutaXML.TabStop = False
        Me.txtRutaXML.Tag = "RutaXML"
        Me.txtRutaXML.Visible = False
        '
        'txtUUID
        '
        Me.txtUUID.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtUUID.ForeColor = System.Drawing.Color.Black
        Me.txtUUID.Location = New System.Drawing.Point(124, 118)
        Me.txtUUID.MaxLength = 600
        Me.txtUUID.Name = "txtUUID"
        Me.txtUUID.RootElement.ForeColor = System.Drawing.Color.Black
        Me.txtUUID.Size = New System.Drawing.Size(458, 20)
        Me.txtUUID.TabIndex = 44
        Me.txtUUID.Tag = "UUID"
        Me.ToolTip1.SetToolTip(Me.txtUUID, "Escriba el folio fisca, despues presione el botón buscar.")
        '
        'txtFacturado
        '
        Me.txtFacturado.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtFacturado.Location = New System.Drawing.Point(725, 31)
        Me.txtFacturado.MaxLength = 600
        Me.txtFacturado.Name = "txtFacturado"
        Me.txtFacturado.ReadOnly = True
        Me.txtFacturado.RootElement.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtFacturado.Size = New System.Drawing.Size(31, 20)
        Me.txtFacturado.TabIndex = 45
        Me.txtFacturado.TabStop = False
        Me.txtFacturado.Tag = "Facturado"
        Me.txtFacturado.Visible = False
        '
        'txtSaldo
        '
        Me.txtSaldo.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtSaldo.Location = New System.Drawing.Point(618, 31)
        Me.txtSaldo.MaxLength = 600
        Me.txtSaldo.Name = "txtSaldo"
        Me.txtSaldo.ReadOnly = True
        Me.txtSaldo.RootElement.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtSaldo.Size = New System.Drawing.Size(31, 20)
        Me.txtSaldo.TabIndex = 79
        Me.txtSaldo.TabStop = False
        Me.txtSaldo.Tag = "Saldo"
        Me.txtSaldo.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label1.Location = New System.Drawing.Point(586, 65)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(52, 13)
        Me.Label1.TabIndex = 81
        Me.Label1.Text = "Moneda"
        '
        'cbMoneda
        '
        Me.cbMoneda.BackColor = System.Drawing.Color.AliceBlue
        Me.cbMoneda.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbMoneda.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbMoneda.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbMoneda.FormattingEnabled = True
        Me.cbMoneda.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbMoneda.Location = New System.Drawing.Point(643, 62)
        Me.cbMoneda.Name = "cbMoneda"
        Me.cbMoneda.Size = New System.Drawing.Size(157, 22)
        Me.cbMoneda.TabIndex = 80
        Me.cbMoneda.Tag = ""
        '
        'txtTipoCambio
        '
        Me.txtTipoCambio.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtTipoCambio.Location = New System.Drawing.Point(763, 31)
        Me.txtTipoCambio.MaxLength = 600
        Me.txtTipoCambio.Name = "txtTipoCambio"
        Me.txtTipoCambio.ReadOnly = True
        Me.txtTipoCambio.RootElement.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtTipoCambio.Size = New System.Drawing.Size(29, 20)
        Me.txtTipoCambio.TabIndex = 82
        Me.txtTipoCambio.TabStop = False
        Me.txtTipoCambio.Tag = "TipoCambio"
        Me.txtTipoCambio.Visible = False
        '
        'txtCadenaOriginalTFD
        '
        Me.txtCadenaOriginalTFD.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCadenaOriginalTFD.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtCadenaOriginalTFD.Location = New System.Drawing.Point(330, 5)
        Me.txtCadenaOriginalTFD.MaxLength = 20
        Me.txtCadenaOriginalTFD.Name = "txtCadenaOriginalTFD"
        Me.txtCadenaOriginalTFD.RootElement.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtCadenaOriginalTFD.Size = New System.Drawing.Size(29, 20)
        Me.txtCadenaOriginalTFD.TabIndex = 83
        Me.txtCadenaOriginalTFD.TabStop = False
        Me.txtCadenaOriginalTFD.Tag = "CadenaOriginalTFD"
        Me.txtCadenaOriginalTFD.Visible = False
        '
        'txtLLavePrivada
        '
        Me.txtLLavePrivada.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtLLavePrivada.Location = New System.Drawing.Point(839, 31)
        Me.txtLLavePrivada.MaxLength = 600
        Me.txtLLavePrivada.Name = "txtLLavePrivada"
        Me.txtLLavePrivada.ReadOnly = True
        Me.txtLLavePrivada.RootElement.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtLLavePrivada.Size = New System.Drawing.Size(31, 20)
        Me.txtLLavePrivada.TabIndex = 89
        Me.txtLLavePrivada.TabStop = False
        Me.txtLLavePrivada.Tag = "LlavePrivada"
        Me.txtLLavePrivada.Visible = False
        '
        'txtRutaCertificado
        '
        Me.txtRutaCertificado.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtRutaCertificado.Location = New System.Drawing.Point(805, 31)
        Me.txtRutaCertificado.MaxLength = 600
        Me.txtRutaCertificado.Name = "txtRutaCertificado"
        Me.txtRutaCertificado.ReadOnly = True
        Me.txtRutaCertificado.RootElement.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtRutaCertificado.Size = New System.Drawing.Size(31, 20)
        Me.txtRutaCertificado.TabIndex = 90
        Me.txtRutaCertificado.TabStop = False
        Me.txtRutaCertificado.Tag = "RutaCertificado"
        Me.txtRutaCertificado.Visible = False
        '
        'txtidCondicionesPago
        '
        Me.txtidCondicionesPago.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtidCondicionesPago.Location = New System.Drawing.Point(581, 31)
        Me.txtidCondicionesPago.MaxLength = 600
        Me.txtidCondicionesPago.Name = "txtidCondicionesPago"
        Me.txtidCondicionesPago.ReadOnly = True
        Me.txtidCondicionesPago.RootElement.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtidCondicionesPago.Size = New System.Drawing.Size(31, 20)
        Me.txtidCondicionesPago.TabIndex = 80
        Me.txtidCondicionesPago.TabStop = False
        Me.txtidCondicionesPago.Tag = "idCondicionesPago"
        Me.txtidCondicionesPago.Visible = False
        '
        'txtidPAC
        '
        Me.txtidPAC.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtidPAC.Location = New System.Drawing.Point(546, 31)
        Me.txtidPAC.MaxLength = 600
        Me.txtidPAC.Name = "txtidPAC"
        Me.txtidPAC.ReadOnly = True
        Me.txtidPAC.RootElement.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtidPAC.Size = New System.Drawing.Size(31, 20)
        Me.txtidPAC.TabIndex = 81
        Me.txtidPAC.TabStop = False
        Me.txtidPAC.Tag = "idPAC"
        Me.txtidPAC.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label3.Location = New System.Drawing.Point(80, 122)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(39, 13)
        Me.Label3.TabIndex = 91
        Me.Label3.Text = "UUID:"
        '
        'txtidNotaVenta
        '
        Me.txtidNotaVenta.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtidNotaVenta.Location = New System.Drawing.Point(849, 57)
        Me.txtidNotaVenta.MaxLength = 300
        Me.txtidNotaVenta.Name = "txtidNotaVenta"
        Me.txtidNotaVenta.RootElement.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtidNotaVenta.Size = New System.Drawing.Size(37, 20)
        Me.txtidNotaVenta.TabIndex = 41
        Me.txtidNotaVenta.Tag = "idNotaVenta"
        Me.txtidNotaVenta.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.Image = My.Resources.Resources.Close1
        Me.PictureBox1.Location = New System.Drawing.Point(920, 5)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(33, 33)
        Me.PictureBox1.TabIndex = 94
        Me.PictureBox1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox1, "Cerrar pantalla sin seleccionar ningún documento")
        '
        'txtFechaVencimientoCredito
        '
        Me.txtFechaVencimientoCredito.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFechaVencimientoCredito.ForeColor = System.Drawing.Color.Black
        Me.txtFechaVencimientoCredito.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.txtFechaVencimientoCredito.Location = New System.Drawing.Point(143, 36)
        Me.txtFechaVencimientoCredito.Mask = "00/00/0000"
        Me.txtFechaVencimientoCredito.Name = "txtFechaVencimientoCredito"
        Me.txtFechaVencimientoCredito.Size = New System.Drawing.Size(81, 20)
        Me.txtFechaVencimientoCredito.TabIndex = 98
        Me.txtFechaVencimientoCredito.Tag = "FechaVencimientoCredito"
        Me.ToolTip1.SetToolTip(Me.txtFechaVencimientoCredito, "Escriba la fecha de generacion del CFDi, despues presione el botón buscar.")
        Me.txtFechaVencimientoCredito.ValidatingType = GetType(Date)
        Me.txtFechaVencimientoCredito.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label4.Location = New System.Drawing.Point(264, 142)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(116, 13)
        Me.Label4.TabIndex = 92
        Me.Label4.Text = "Nombre del Cliente:"
        '
        'dgFacturas
        '
        Me.dgFacturas.AllowUserToAddRows = False
        Me.dgFacturas.AllowUserToDeleteRows = False
        Me.dgFacturas.AllowUserToOrderColumns = True
        Me.dgFacturas.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        Me.dgFacturas.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgFacturas.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.dgFacturas.BackgroundColor = System.Drawing.Color.White
        Me.dgFacturas.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgFacturas.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.dgFacturas.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.MidnightBlue
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgFacturas.DefaultCellStyle = DataGridViewCellStyle3
        Me.dgFacturas.GridColor = System.Drawing.SystemColors.HotTrack
        Me.dgFacturas.Location = New System.Drawing.Point(9, 193)
        Me.dgFacturas.Margin = New System.Windows.Forms.Padding(2)
        Me.dgFacturas.MultiSelect = False
        Me.dgFacturas.Name = "dgFacturas"
        Me.dgFacturas.ReadOnly = True
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgFacturas.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.dgFacturas.RowHeadersVisible = False
        Me.dgFacturas.RowTemplate.Height = 24
        Me.dgFacturas.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgFacturas.Size = New System.Drawing.Size(938, 265)
        Me.dgFacturas.TabIndex = 93
        '
        'txtidVendedor
        '
        Me.txtidVendedor.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtidVendedor.Location = New System.Drawing.Point(849, 83)
        Me.txtidVendedor.MaxLength = 300
        Me.txtidVendedor.Name = "txtidVendedor"
        Me.txtidVendedor.RootElement.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtidVendedor.Size = New System.Drawing.Size(37, 20)
        Me.txtidVendedor.TabIndex = 42
        Me.txtidVendedor.Tag = "idVendedor"
        Me.txtidVendedor.Visible = False
        '
        'txtEstatus
        '
        Me.txtEstatus.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtEstatus.Location = New System.Drawing.Point(898, 66)
        Me.txtEstatus.MaxLength = 300
        Me.txtEstatus.Name = "txtEstatus"
        Me.txtEstatus.RootElement.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtEstatus.Size = New System.Drawing.Size(37, 20)
        Me.txtEstatus.TabIndex = 42
        Me.txtEstatus.Tag = "Estatus"
        Me.txtEstatus.Visible = False
        '
        'txtidUsoCFDi
        '
        Me.txtidUsoCFDi.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtidUsoCFDi.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtidUsoCFDi.Location = New System.Drawing.Point(108, 36)
        Me.txtidUsoCFDi.MaxLength = 20
        Me.txtidUsoCFDi.Name = "txtidUsoCFDi"
        Me.txtidUsoCFDi.RootElement.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtidUsoCFDi.Size = New System.Drawing.Size(29, 20)
        Me.txtidUsoCFDi.TabIndex = 13
        Me.txtidUsoCFDi.TabStop = False
        Me.txtidUsoCFDi.Tag = "idUsoCFDi"
        Me.txtidUsoCFDi.Visible = False
        '
        'txtTipoRelacion
        '
        Me.txtTipoRelacion.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTipoRelacion.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtTipoRelacion.Location = New System.Drawing.Point(660, 5)
        Me.txtTipoRelacion.MaxLength = 20
        Me.txtTipoRelacion.Name = "txtTipoRelacion"
        Me.txtTipoRelacion.RootElement.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtTipoRelacion.Size = New System.Drawing.Size(29, 20)
        Me.txtTipoRelacion.TabIndex = 34
        Me.txtTipoRelacion.TabStop = False
        Me.txtTipoRelacion.Tag = "TipoRelacion"
        Me.txtTipoRelacion.Visible = False
        '
        'txtTipoComprobante
        '
        Me.txtTipoComprobante.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtTipoComprobante.Location = New System.Drawing.Point(898, 96)
        Me.txtTipoComprobante.MaxLength = 300
        Me.txtTipoComprobante.Name = "txtTipoComprobante"
        Me.txtTipoComprobante.RootElement.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtTipoComprobante.Size = New System.Drawing.Size(37, 20)
        Me.txtTipoComprobante.TabIndex = 43
        Me.txtTipoComprobante.Tag = "TipoComprobante"
        Me.txtTipoComprobante.Visible = False
        '
        'txtSubTotalConDescuento
        '
        Me.txtSubTotalConDescuento.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSubTotalConDescuento.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtSubTotalConDescuento.Location = New System.Drawing.Point(439, 5)
        Me.txtSubTotalConDescuento.MaxLength = 20
        Me.txtSubTotalConDescuento.Name = "txtSubTotalConDescuento"
        Me.txtSubTotalConDescuento.RootElement.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtSubTotalConDescuento.Size = New System.Drawing.Size(29, 20)
        Me.txtSubTotalConDescuento.TabIndex = 21
        Me.txtSubTotalConDescuento.TabStop = False
        Me.txtSubTotalConDescuento.Tag = "SubTotalConDescuento"
        Me.txtSubTotalConDescuento.Visible = False
        '
        'txtTotal
        '
        Me.txtTotal.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotal.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtTotal.Location = New System.Drawing.Point(695, 5)
        Me.txtTotal.MaxLength = 20
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.RootElement.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtTotal.Size = New System.Drawing.Size(29, 20)
        Me.txtTotal.TabIndex = 22
        Me.txtTotal.TabStop = False
        Me.txtTotal.Tag = "Total"
        Me.txtTotal.Visible = False
        '
        'txtImporteRetIVA
        '
        Me.txtImporteRetIVA.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtImporteRetIVA.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtImporteRetIVA.Location = New System.Drawing.Point(730, 5)
        Me.txtImporteRetIVA.MaxLength = 20
        Me.txtImporteRetIVA.Name = "txtImporteRetIVA"
        Me.txtImporteRetIVA.RootElement.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtImporteRetIVA.Size = New System.Drawing.Size(29, 20)
        Me.txtImporteRetIVA.TabIndex = 95
        Me.txtImporteRetIVA.TabStop = False
        Me.txtImporteRetIVA.Tag = "ImporteRetIVA"
        Me.txtImporteRetIVA.Visible = False
        '
        'txtImporteISR
        '
        Me.txtImporteISR.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtImporteISR.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtImporteISR.Location = New System.Drawing.Point(765, 5)
        Me.txtImporteISR.MaxLength = 20
        Me.txtImporteISR.Name = "txtImporteISR"
        Me.txtImporteISR.RootElement.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtImporteISR.Size = New System.Drawing.Size(29, 20)
        Me.txtImporteISR.TabIndex = 23
        Me.txtImporteISR.TabStop = False
        Me.txtImporteISR.Tag = "ImporteISR"
        Me.txtImporteISR.Visible = False
        '
        'txtImporteIMCD
        '
        Me.txtImporteIMCD.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtImporteIMCD.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtImporteIMCD.Location = New System.Drawing.Point(800, 5)
        Me.txtImporteIMCD.MaxLength = 20
        Me.txtImporteIMCD.Name = "txtImporteIMCD"
        Me.txtImporteIMCD.RootElement.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtImporteIMCD.Size = New System.Drawing.Size(29, 20)
        Me.txtImporteIMCD.TabIndex = 23
        Me.txtImporteIMCD.TabStop = False
        Me.txtImporteIMCD.Tag = "ImporteIMCD"
        Me.txtImporteIMCD.Visible = False
        '
        'txtImporteISSH
        '
        Me.txtImporteISSH.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtImporteISSH.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtImporteISSH.Location = New System.Drawing.Point(835, 5)
        Me.txtImporteISSH.MaxLength = 20
        Me.txtImporteISSH.Name = "txtImporteISSH"
        Me.txtImporteISSH.RootElement.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtImporteISSH.Size = New System.Drawing.Size(29, 20)
        Me.txtImporteISSH.TabIndex = 23
        Me.txtImporteISSH.TabStop = False
        Me.txtImporteISSH.Tag = "ImporteISSH"
        Me.txtImporteISSH.Visible = False
        '
        'txtRFCPAC
        '
        Me.txtRFCPAC.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtRFCPAC.Location = New System.Drawing.Point(773, 118)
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
        'txtesFacturaGlobal
        '
        Me.txtesFacturaGlobal.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtesFacturaGlobal.Location = New System.Drawing.Point(876, 31)
        Me.txtesFacturaGlobal.MaxLength = 600
        Me.txtesFacturaGlobal.Name = "txtesFacturaGlobal"
        Me.txtesFacturaGlobal.ReadOnly = True
        Me.txtesFacturaGlobal.RootElement.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtesFacturaGlobal.Size = New System.Drawing.Size(31, 20)
        Me.txtesFacturaGlobal.TabIndex = 90
        Me.txtesFacturaGlobal.TabStop = False
        Me.txtesFacturaGlobal.Tag = "esFacturaGlobal"
        Me.txtesFacturaGlobal.Visible = False
        '
        'btnObra
        '
        Me.btnObra.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnObra.BackColor = System.Drawing.Color.Transparent
        Me.btnObra.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnObra.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnObra.Image = My.Resources.Resources.Buscar
        Me.btnObra.Location = New System.Drawing.Point(12, 36)
        Me.btnObra.Name = "btnObra"
        Me.btnObra.RootElement.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnObra.Size = New System.Drawing.Size(75, 35)
        Me.btnObra.TabIndex = 1
        Me.btnObra.Text = "&Obra"
        Me.btnObra.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.btnObra, "Realice la busqueda de documentos.")
        Me.btnObra.Visible = False
        '
        'frmBuscarFactura33
        '
        Me.AcceptButton = Me.btnBuscar
        Me.AllowResize = False
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.CancelButton = Me.btnCerrar
        Me.ClientSize = New System.Drawing.Size(956, 546)
        Me.Controls.Add(Me.txtFechaVencimientoCredito)
        Me.Controls.Add(Me.txtesFacturaGlobal)
        Me.Controls.Add(Me.txtRFCPAC)
        Me.Controls.Add(Me.txtImporteISSH)
        Me.Controls.Add(Me.txtImporteIMCD)
        Me.Controls.Add(Me.txtImporteISR)
        Me.Controls.Add(Me.txtImporteRetIVA)
        Me.Controls.Add(Me.txtTotal)
        Me.Controls.Add(Me.txtSubTotalConDescuento)
        Me.Controls.Add(Me.txtTipoComprobante)
        Me.Controls.Add(Me.txtTipoRelacion)
        Me.Controls.Add(Me.txtidUsoCFDi)
        Me.Controls.Add(Me.txtEstatus)
        Me.Controls.Add(Me.txtidVendedor)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.dgFacturas)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtidNotaVenta)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtidPAC)
        Me.Controls.Add(Me.txtidCondicionesPago)
        Me.Controls.Add(Me.txtRutaCertificado)
        Me.Controls.Add(Me.txtLLavePrivada)
        Me.Controls.Add(Me.txtCadenaOriginalTFD)
        Me.Controls.Add(Me.txtTipoCambio)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cbMoneda)
        Me.Controls.Add(Me.txtSaldo)
        Me.Controls.Add(Me.txtFacturado)
        Me.Controls.Add(Me.txtUUID)
        Me.Controls.Add(Me.txtRutaXML)
        Me.Controls.Add(Me.txtImporteIEPS)
        Me.Controls.Add(Me.txtPorcentajeDescuento)
        Me.Controls.Add(Me.txtRFCCliente)
        Me.Controls.Add(Me.txtFolio)
        Me.Controls.Add(Me.txtSerie)
        Me.Controls.Add(Me.txtNombreCliente)
        Me.Controls.Add(Me.txtImporteIVA)
        Me.Controls.Add(Me.txtImporteDescuento)
        Me.Controls.Add(Me.txtSubTotalAntesDescuento)
        Me.Controls.Add(Me.txtDatosEnvio)
        Me.Controls.Add(Me.txtSelloDigital)
        Me.Controls.Add(Me.txtCadenaOriginal)
        Me.Controls.Add(Me.txtidCliente)
        Me.Controls.Add(Me.txtFechaSAT)
        Me.Controls.Add(Me.txtidMetodoPago)
        Me.Controls.Add(Me.txtidFormaPago)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.txtFecha)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.cbTipoDocumento)
        Me.Controls.Add(Me.txtidEmpresa)
        Me.Controls.Add(Me.txtidFactura)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.cbEstatus)
        Me.Controls.Add(Me.RadPanelBar3)
        Me.ForeColor = System.Drawing.Color.MidnightBlue
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "frmBuscarFactura33"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmBuscarFactura33"
        CType(Me.RadPanelBar3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadPanelBar3.ResumeLayout(False)
        Me.RadPanelBar3.PerformLayout()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnLimpiar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnBuscar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtidEmpresa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtidFactura, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtidFormaPago, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFechaSAT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtidMetodoPago, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtidCliente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCadenaOriginal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSelloDigital, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDatosEnvio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSubTotalAntesDescuento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtImporteDescuento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtImporteIVA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNombreCliente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSerie, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFolio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRFCCliente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtImporteIEPS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRutaXML, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUUID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFacturado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSaldo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTipoCambio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCadenaOriginalTFD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLLavePrivada, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRutaCertificado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtidCondicionesPago, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtidPAC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtidNotaVenta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgFacturas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtidVendedor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEstatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtidUsoCFDi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTipoRelacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTipoComprobante, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSubTotalConDescuento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtImporteRetIVA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtImporteISR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtImporteIMCD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtImporteISSH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRFCPAC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtesFacturaGlobal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnObra, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
