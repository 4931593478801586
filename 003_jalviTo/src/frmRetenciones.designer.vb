Imports Telerik.WinControls

Partial Class frmRetenciones
    Inherits Telerik.WinControls.UI.ShapedForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRetenciones))
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle36 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle38 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle39 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle41 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle42 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle40 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.RadPanelBar1 = New Telerik.WinControls.UI.RadPanelBar
        Me.btnMail = New Telerik.WinControls.UI.RadButton
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton
        Me.btnCancelar = New Telerik.WinControls.UI.RadButton
        Me.btnBuscar = New Telerik.WinControls.UI.RadButton
        Me.btnImprimir = New Telerik.WinControls.UI.RadButton
        Me.btnGuardar = New Telerik.WinControls.UI.RadButton
        Me.btnTimbrar = New Telerik.WinControls.UI.RadButton
        Me.btnLimpiar = New Telerik.WinControls.UI.RadButton
        Me.RadPanelBarGroupElement1 = New Telerik.WinControls.UI.RadPanelBarGroupElement
        Me.rpComplementos = New Telerik.WinControls.UI.RadPanel
        Me.Label13 = New System.Windows.Forms.Label
        Me.cbComplemento = New System.Windows.Forms.ComboBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtRutaCertificado = New Telerik.WinControls.UI.RadTextBox
        Me.txtLlavePrivada = New Telerik.WinControls.UI.RadTextBox
        Me.txtCadenaOriginalTFD = New Telerik.WinControls.UI.RadTextBox
        Me.txtRutaXML = New Telerik.WinControls.UI.RadTextBox
        Me.txtidEmpresa = New Telerik.WinControls.UI.RadTextBox
        Me.txtidCFDiRetencion = New Telerik.WinControls.UI.RadTextBox
        Me.txtFechaSat = New Telerik.WinControls.UI.RadTextBox
        Me.txtSelloDigital = New Telerik.WinControls.UI.RadTextBox
        Me.txtCadenaOriginal = New Telerik.WinControls.UI.RadTextBox
        Me.rpReceptor = New Telerik.WinControls.UI.RadPanel
        Me.txtNumRegIdTrib = New System.Windows.Forms.TextBox
        Me.lblRegistroIdentificacionFiscal = New System.Windows.Forms.Label
        Me.txtCURPReceptor = New System.Windows.Forms.TextBox
        Me.lblCURPReceptor = New System.Windows.Forms.Label
        Me.txtRazonSocial = New System.Windows.Forms.TextBox
        Me.lblRazonSocial = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.cbNacionalidad = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.txtRFCReceptor = New System.Windows.Forms.TextBox
        Me.lbRFCReceptor = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtDescripcion = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtFechaExp = New System.Windows.Forms.MaskedTextBox
        Me.txtFolioInt = New System.Windows.Forms.TextBox
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.txtBaseRet = New System.Windows.Forms.TextBox
        Me.cbImpuesto = New System.Windows.Forms.ComboBox
        Me.txtMontoRetenido = New System.Windows.Forms.TextBox
        Me.cbTipoPagoRetenido = New System.Windows.Forms.ComboBox
        Me.txtObservaciones = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.cbClaveRetencion = New System.Windows.Forms.ComboBox
        Me.RadPanel2 = New Telerik.WinControls.UI.RadPanel
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.rpPeriodo = New Telerik.WinControls.UI.RadPanel
        Me.cbEjercicio = New System.Windows.Forms.ComboBox
        Me.cbMesFinal = New System.Windows.Forms.ComboBox
        Me.cbMesInicial = New System.Windows.Forms.ComboBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.RadPanel1 = New Telerik.WinControls.UI.RadPanel
        Me.txtMontoTotRetenido = New System.Windows.Forms.TextBox
        Me.txtMontoTotExcento = New System.Windows.Forms.TextBox
        Me.txtMontoTotGravado = New System.Windows.Forms.TextBox
        Me.txtMontoTotalOperacion = New System.Windows.Forms.TextBox
        Me.lblMontoTotalRetenido = New System.Windows.Forms.Label
        Me.lblMontoTotalExcento = New System.Windows.Forms.Label
        Me.lblMontoTotalGravado = New System.Windows.Forms.Label
        Me.lblMontoTotalOperacion = New System.Windows.Forms.Label
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.rpImpuestosRetenidos = New Telerik.WinControls.UI.RadPanel
        Me.btnAgregarImpuesto = New Telerik.WinControls.UI.RadButton
        Me.dgDetalleImpuestosRetenidos = New System.Windows.Forms.DataGridView
        Me.clBaseImpuesto = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clImpuesto = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clImpuestoDescripcion = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clMontoRetenido = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clTipoPagoRetenido = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clIdTipoPagoRetenido = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clEliminar = New System.Windows.Forms.DataGridViewButtonColumn
        Me.lblTipoPagoRetenido = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.lblBaseDelImpuesto = New System.Windows.Forms.Label
        Me.lblImpuestosRetenidos = New System.Windows.Forms.Label
        Me.txtCertificado = New Telerik.WinControls.UI.RadTextBox
        Me.txtNumCert = New Telerik.WinControls.UI.RadTextBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.txtUUID = New Telerik.WinControls.UI.RadTextBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.lblEstatus = New System.Windows.Forms.Label
        CType(Me.RadPanelBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadPanelBar1.SuspendLayout()
        CType(Me.btnMail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnCancelar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnBuscar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnImprimir, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnTimbrar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnLimpiar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rpComplementos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.rpComplementos.SuspendLayout()
        CType(Me.txtRutaCertificado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLlavePrivada, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCadenaOriginalTFD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRutaXML, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtidEmpresa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtidCFDiRetencion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFechaSat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSelloDigital, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCadenaOriginal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rpReceptor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.rpReceptor.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadPanel2.SuspendLayout()
        CType(Me.rpPeriodo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.rpPeriodo.SuspendLayout()
        CType(Me.RadPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadPanel1.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rpImpuestosRetenidos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.rpImpuestosRetenidos.SuspendLayout()
        CType(Me.btnAgregarImpuesto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgDetalleImpuestosRetenidos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCertificado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNumCert, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUUID, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RadPanelBar1
        '
        Me.RadPanelBar1.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.RadPanelBar1.Caption = "Default Caption"
        Me.RadPanelBar1.CaptionTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadPanelBar1.Controls.Add(Me.btnMail)
        Me.RadPanelBar1.Controls.Add(Me.btnCerrar)
        Me.RadPanelBar1.Controls.Add(Me.btnCancelar)
        Me.RadPanelBar1.Controls.Add(Me.btnBuscar)
        Me.RadPanelBar1.Controls.Add(Me.btnImprimir)
        Me.RadPanelBar1.Controls.Add(Me.btnGuardar)
        Me.RadPanelBar1.Controls.Add(Me.btnTimbrar)
        Me.RadPanelBar1.Controls.Add(Me.btnLimpiar)
        Me.RadPanelBar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RadPanelBar1.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadPanelBarGroupElement1})
        Me.RadPanelBar1.Location = New System.Drawing.Point(0, 528)
        Me.RadPanelBar1.Name = "RadPanelBar1"
        Me.RadPanelBar1.Size = New System.Drawing.Size(1096, 85)
        Me.RadPanelBar1.TabIndex = 19
        Me.RadPanelBar1.Text = "Mantenimiento a clientes"
        '
        'btnMail
        '
        Me.btnMail.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnMail.BackColor = System.Drawing.Color.Transparent
        Me.btnMail.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnMail.Image = My.Resources.Resources.email_icon_32x32
        Me.btnMail.Location = New System.Drawing.Point(23, 37)
        Me.btnMail.Name = "btnMail"
        Me.btnMail.Size = New System.Drawing.Size(68, 35)
        Me.btnMail.TabIndex = 11
        Me.btnMail.Text = "En&viar"
        Me.btnMail.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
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
        Me.btnCerrar.Location = New System.Drawing.Point(1007, 37)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.RootElement.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnCerrar.Size = New System.Drawing.Size(83, 35)
        Me.btnCerrar.TabIndex = 6
        Me.btnCerrar.Text = "&Cerrar"
        Me.btnCerrar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnCancelar
        '
        Me.btnCancelar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancelar.BackColor = System.Drawing.Color.Transparent
        Me.btnCancelar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCancelar.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancelar.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnCancelar.Image = My.Resources.Resources.Actions_trash_empty_icon
        Me.btnCancelar.Location = New System.Drawing.Point(919, 37)
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.RootElement.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnCancelar.Size = New System.Drawing.Size(83, 35)
        Me.btnCancelar.TabIndex = 5
        Me.btnCancelar.Text = "Cance&lar"
        Me.btnCancelar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.btnCancelar, "Una vez seleccionado el CFD, de clic para realizar la cancelación en el portal de" & _
                "l SAT.")
        '
        'btnBuscar
        '
        Me.btnBuscar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBuscar.BackColor = System.Drawing.Color.Transparent
        Me.btnBuscar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBuscar.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBuscar.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnBuscar.Image = My.Resources.Resources.Buscar2uscar
        Me.btnBuscar.Location = New System.Drawing.Point(479, 37)
        Me.btnBuscar.Name = "btnBuscar"
        Me.btnBuscar.RootElement.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnBuscar.Size = New System.Drawing.Size(83, 35)
        Me.btnBuscar.TabIndex = 0
        Me.btnBuscar.Text = "&Buscar"
        Me.btnBuscar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnImprimir
        '
        Me.btnImprimir.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnImprimir.BackColor = System.Drawing.Color.Transparent
        Me.btnImprimir.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnImprimir.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnImprimir.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnImprimir.Image = My.Resources.Resources.pdf_file
        Me.btnImprimir.Location = New System.Drawing.Point(831, 37)
        Me.btnImprimir.Name = "btnImprimir"
        Me.btnImprimir.RootElement.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnImprimir.Size = New System.Drawing.Size(83, 35)
        Me.btnImprimir.TabIndex = 4
        Me.btnImprimir.Text = "Generar"
        Me.btnImprimir.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnGuardar
        '
        Me.btnGuardar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnGuardar.BackColor = System.Drawing.Color.Transparent
        Me.btnGuardar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnGuardar.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGuardar.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnGuardar.Image = My.Resources.Resources.Save
        Me.btnGuardar.Location = New System.Drawing.Point(655, 37)
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.RootElement.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnGuardar.Size = New System.Drawing.Size(83, 35)
        Me.btnGuardar.TabIndex = 2
        Me.btnGuardar.Text = "&Guardar"
        Me.btnGuardar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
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
        Me.btnTimbrar.Location = New System.Drawing.Point(743, 37)
        Me.btnTimbrar.Name = "btnTimbrar"
        Me.btnTimbrar.RootElement.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnTimbrar.Size = New System.Drawing.Size(83, 35)
        Me.btnTimbrar.TabIndex = 3
        Me.btnTimbrar.Text = "&Timbrar"
        Me.btnTimbrar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnLimpiar
        '
        Me.btnLimpiar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnLimpiar.BackColor = System.Drawing.Color.Transparent
        Me.btnLimpiar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnLimpiar.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLimpiar.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnLimpiar.Image = My.Resources.Resources._New
        Me.btnLimpiar.Location = New System.Drawing.Point(567, 37)
        Me.btnLimpiar.Name = "btnLimpiar"
        Me.btnLimpiar.RootElement.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnLimpiar.Size = New System.Drawing.Size(83, 35)
        Me.btnLimpiar.TabIndex = 1
        Me.btnLimpiar.Text = "&Nuevo"
        Me.btnLimpiar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'RadPanelBarGroupElement1
        '
        Me.RadPanelBarGroupElement1.Caption = "CFDI que ampara retenciones e información de pagos"
        Me.RadPanelBarGroupElement1.ContentPanel.BackColor = System.Drawing.SystemColors.Control
        Me.RadPanelBarGroupElement1.ContentPanel.CausesValidation = True
        Me.RadPanelBarGroupElement1.Expanded = True
        Me.RadPanelBarGroupElement1.GroupCollapseExplorerBarImage = CType(resources.GetObject("RadPanelBarGroupElement1.GroupCollapseExplorerBarImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement1.GroupCollapseVSImage = CType(resources.GetObject("RadPanelBarGroupElement1.GroupCollapseVSImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement1.GroupExpandExplorerBarImage = CType(resources.GetObject("RadPanelBarGroupElement1.GroupExpandExplorerBarImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement1.GroupExpandVSImage = CType(resources.GetObject("RadPanelBarGroupElement1.GroupExpandVSImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement1.Name = "RadPanelBarGroupElement1"
        Me.RadPanelBarGroupElement1.Selected = True
        Me.RadPanelBarGroupElement1.Text = "Comprobante fiscal digital a través de Internet que ampara retenciones e informac" & _
            "ión de pagos"
        '
        'rpComplementos
        '
        Me.rpComplementos.Controls.Add(Me.Label13)
        Me.rpComplementos.Controls.Add(Me.cbComplemento)
        Me.rpComplementos.Controls.Add(Me.Label10)
        Me.rpComplementos.Location = New System.Drawing.Point(606, 274)
        Me.rpComplementos.Name = "rpComplementos"
        Me.rpComplementos.Size = New System.Drawing.Size(478, 172)
        Me.rpComplementos.TabIndex = 16
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Calibri", 10.2!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label13.Location = New System.Drawing.Point(10, 41)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(154, 17)
        Me.Label13.TabIndex = 1
        Me.Label13.Text = "Seleccione Complemento:"
        '
        'cbComplemento
        '
        Me.cbComplemento.BackColor = System.Drawing.Color.AliceBlue
        Me.cbComplemento.DropDownHeight = 200
        Me.cbComplemento.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbComplemento.DropDownWidth = 450
        Me.cbComplemento.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbComplemento.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbComplemento.FormattingEnabled = True
        Me.cbComplemento.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbComplemento.IntegralHeight = False
        Me.cbComplemento.Items.AddRange(New Object() {"0 - Sin Complemento" & Global.Microsoft.VisualBasic.ChrW(9), "1 - Dividendos"})
        Me.cbComplemento.Location = New System.Drawing.Point(12, 61)
        Me.cbComplemento.Name = "cbComplemento"
        Me.cbComplemento.Size = New System.Drawing.Size(281, 22)
        Me.cbComplemento.TabIndex = 2
        Me.cbComplemento.Tag = ""
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Calibri", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.ForestGreen
        Me.Label10.Location = New System.Drawing.Point(4, 4)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(97, 17)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "Complementos"
        '
        'txtRutaCertificado
        '
        Me.txtRutaCertificado.Location = New System.Drawing.Point(357, 11)
        Me.txtRutaCertificado.Multiline = True
        Me.txtRutaCertificado.Name = "txtRutaCertificado"
        Me.txtRutaCertificado.ReadOnly = True
        Me.txtRutaCertificado.RootElement.StretchVertically = True
        Me.txtRutaCertificado.Size = New System.Drawing.Size(33, 15)
        Me.txtRutaCertificado.TabIndex = 6
        Me.txtRutaCertificado.TabStop = False
        Me.txtRutaCertificado.Tag = "RutaCertificado"
        Me.txtRutaCertificado.Visible = False
        '
        'txtLlavePrivada
        '
        Me.txtLlavePrivada.Location = New System.Drawing.Point(288, 7)
        Me.txtLlavePrivada.Name = "txtLlavePrivada"
        Me.txtLlavePrivada.ReadOnly = True
        Me.txtLlavePrivada.Size = New System.Drawing.Size(37, 20)
        Me.txtLlavePrivada.TabIndex = 5
        Me.txtLlavePrivada.TabStop = False
        Me.txtLlavePrivada.Tag = "LlavePrivada"
        Me.txtLlavePrivada.Visible = False
        '
        'txtCadenaOriginalTFD
        '
        Me.txtCadenaOriginalTFD.Location = New System.Drawing.Point(397, 10)
        Me.txtCadenaOriginalTFD.Multiline = True
        Me.txtCadenaOriginalTFD.Name = "txtCadenaOriginalTFD"
        Me.txtCadenaOriginalTFD.ReadOnly = True
        Me.txtCadenaOriginalTFD.RootElement.StretchVertically = True
        Me.txtCadenaOriginalTFD.Size = New System.Drawing.Size(30, 13)
        Me.txtCadenaOriginalTFD.TabIndex = 7
        Me.txtCadenaOriginalTFD.TabStop = False
        Me.txtCadenaOriginalTFD.Tag = "cadenaoriginalTFD"
        Me.txtCadenaOriginalTFD.Visible = False
        '
        'txtRutaXML
        '
        Me.txtRutaXML.Location = New System.Drawing.Point(548, 8)
        Me.txtRutaXML.Name = "txtRutaXML"
        Me.txtRutaXML.ReadOnly = True
        Me.txtRutaXML.Size = New System.Drawing.Size(36, 20)
        Me.txtRutaXML.TabIndex = 10
        Me.txtRutaXML.TabStop = False
        Me.txtRutaXML.Tag = "RutaXML"
        Me.txtRutaXML.Visible = False
        '
        'txtidEmpresa
        '
        Me.txtidEmpresa.Location = New System.Drawing.Point(73, 7)
        Me.txtidEmpresa.Name = "txtidEmpresa"
        Me.txtidEmpresa.ReadOnly = True
        Me.txtidEmpresa.Size = New System.Drawing.Size(42, 20)
        Me.txtidEmpresa.TabIndex = 1
        Me.txtidEmpresa.TabStop = False
        Me.txtidEmpresa.Tag = "idEmpresa"
        Me.txtidEmpresa.Visible = False
        '
        'txtidCFDiRetencion
        '
        Me.txtidCFDiRetencion.Location = New System.Drawing.Point(12, 6)
        Me.txtidCFDiRetencion.Name = "txtidCFDiRetencion"
        Me.txtidCFDiRetencion.ReadOnly = True
        Me.txtidCFDiRetencion.Size = New System.Drawing.Size(55, 20)
        Me.txtidCFDiRetencion.TabIndex = 0
        Me.txtidCFDiRetencion.TabStop = False
        Me.txtidCFDiRetencion.Tag = "idFactura"
        Me.txtidCFDiRetencion.Visible = False
        '
        'txtFechaSat
        '
        Me.txtFechaSat.Location = New System.Drawing.Point(506, 12)
        Me.txtFechaSat.Name = "txtFechaSat"
        Me.txtFechaSat.ReadOnly = True
        Me.txtFechaSat.Size = New System.Drawing.Size(18, 20)
        Me.txtFechaSat.TabIndex = 9
        Me.txtFechaSat.TabStop = False
        Me.txtFechaSat.Visible = False
        '
        'txtSelloDigital
        '
        Me.txtSelloDigital.Location = New System.Drawing.Point(122, 9)
        Me.txtSelloDigital.Multiline = True
        Me.txtSelloDigital.Name = "txtSelloDigital"
        Me.txtSelloDigital.ReadOnly = True
        Me.txtSelloDigital.RootElement.StretchVertically = True
        Me.txtSelloDigital.Size = New System.Drawing.Size(29, 18)
        Me.txtSelloDigital.TabIndex = 2
        Me.txtSelloDigital.TabStop = False
        Me.txtSelloDigital.Tag = "SelloDigital"
        Me.txtSelloDigital.Visible = False
        '
        'txtCadenaOriginal
        '
        Me.txtCadenaOriginal.Location = New System.Drawing.Point(438, 11)
        Me.txtCadenaOriginal.Multiline = True
        Me.txtCadenaOriginal.Name = "txtCadenaOriginal"
        Me.txtCadenaOriginal.ReadOnly = True
        Me.txtCadenaOriginal.RootElement.StretchVertically = True
        Me.txtCadenaOriginal.Size = New System.Drawing.Size(32, 12)
        Me.txtCadenaOriginal.TabIndex = 8
        Me.txtCadenaOriginal.TabStop = False
        Me.txtCadenaOriginal.Tag = "cadenaoriginal"
        Me.txtCadenaOriginal.Visible = False
        '
        'rpReceptor
        '
        Me.rpReceptor.BackColor = System.Drawing.Color.AliceBlue
        Me.rpReceptor.Controls.Add(Me.txtNumRegIdTrib)
        Me.rpReceptor.Controls.Add(Me.lblRegistroIdentificacionFiscal)
        Me.rpReceptor.Controls.Add(Me.txtCURPReceptor)
        Me.rpReceptor.Controls.Add(Me.lblCURPReceptor)
        Me.rpReceptor.Controls.Add(Me.txtRazonSocial)
        Me.rpReceptor.Controls.Add(Me.lblRazonSocial)
        Me.rpReceptor.Controls.Add(Me.Label2)
        Me.rpReceptor.Controls.Add(Me.cbNacionalidad)
        Me.rpReceptor.Controls.Add(Me.Label3)
        Me.rpReceptor.Controls.Add(Me.DataGridView1)
        Me.rpReceptor.Controls.Add(Me.txtRFCReceptor)
        Me.rpReceptor.Controls.Add(Me.lbRFCReceptor)
        Me.rpReceptor.Location = New System.Drawing.Point(12, 124)
        Me.rpReceptor.Name = "rpReceptor"
        Me.rpReceptor.Size = New System.Drawing.Size(1072, 80)
        Me.rpReceptor.TabIndex = 12
        '
        'txtNumRegIdTrib
        '
        Me.txtNumRegIdTrib.AcceptsReturn = True
        Me.txtNumRegIdTrib.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNumRegIdTrib.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNumRegIdTrib.Location = New System.Drawing.Point(270, 46)
        Me.txtNumRegIdTrib.MaxLength = 20
        Me.txtNumRegIdTrib.Name = "txtNumRegIdTrib"
        Me.txtNumRegIdTrib.Size = New System.Drawing.Size(166, 22)
        Me.txtNumRegIdTrib.TabIndex = 7
        Me.txtNumRegIdTrib.Tag = ""
        Me.txtNumRegIdTrib.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblRegistroIdentificacionFiscal
        '
        Me.lblRegistroIdentificacionFiscal.AutoSize = True
        Me.lblRegistroIdentificacionFiscal.Font = New System.Drawing.Font("Calibri", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRegistroIdentificacionFiscal.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblRegistroIdentificacionFiscal.Location = New System.Drawing.Point(264, 29)
        Me.lblRegistroIdentificacionFiscal.Name = "lblRegistroIdentificacionFiscal"
        Me.lblRegistroIdentificacionFiscal.Size = New System.Drawing.Size(196, 17)
        Me.lblRegistroIdentificacionFiscal.TabIndex = 9
        Me.lblRegistroIdentificacionFiscal.Text = "Registro de Identificación fiscal:"
        '
        'txtCURPReceptor
        '
        Me.txtCURPReceptor.AcceptsReturn = True
        Me.txtCURPReceptor.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCURPReceptor.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCURPReceptor.Location = New System.Drawing.Point(470, 46)
        Me.txtCURPReceptor.MaxLength = 18
        Me.txtCURPReceptor.Name = "txtCURPReceptor"
        Me.txtCURPReceptor.Size = New System.Drawing.Size(213, 22)
        Me.txtCURPReceptor.TabIndex = 0
        Me.txtCURPReceptor.Tag = "CodigoCliente"
        Me.txtCURPReceptor.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblCURPReceptor
        '
        Me.lblCURPReceptor.AutoSize = True
        Me.lblCURPReceptor.Font = New System.Drawing.Font("Calibri", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCURPReceptor.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblCURPReceptor.Location = New System.Drawing.Point(469, 30)
        Me.lblCURPReceptor.Name = "lblCURPReceptor"
        Me.lblCURPReceptor.Size = New System.Drawing.Size(43, 17)
        Me.lblCURPReceptor.TabIndex = 11
        Me.lblCURPReceptor.Text = "CURP:"
        '
        'txtRazonSocial
        '
        Me.txtRazonSocial.AcceptsReturn = True
        Me.txtRazonSocial.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtRazonSocial.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRazonSocial.Location = New System.Drawing.Point(13, 46)
        Me.txtRazonSocial.MaxLength = 300
        Me.txtRazonSocial.Name = "txtRazonSocial"
        Me.txtRazonSocial.Size = New System.Drawing.Size(213, 22)
        Me.txtRazonSocial.TabIndex = 4
        Me.txtRazonSocial.Tag = ""
        Me.txtRazonSocial.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblRazonSocial
        '
        Me.lblRazonSocial.AutoSize = True
        Me.lblRazonSocial.Font = New System.Drawing.Font("Calibri", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRazonSocial.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblRazonSocial.Location = New System.Drawing.Point(10, 30)
        Me.lblRazonSocial.Name = "lblRazonSocial"
        Me.lblRazonSocial.Size = New System.Drawing.Size(195, 17)
        Me.lblRazonSocial.TabIndex = 3
        Me.lblRazonSocial.Text = "Nombre o denominación social:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Calibri", 10.2!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label2.Location = New System.Drawing.Point(130, 4)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(85, 17)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Nacionalidad:"
        '
        'cbNacionalidad
        '
        Me.cbNacionalidad.BackColor = System.Drawing.Color.AliceBlue
        Me.cbNacionalidad.DropDownHeight = 200
        Me.cbNacionalidad.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbNacionalidad.DropDownWidth = 450
        Me.cbNacionalidad.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbNacionalidad.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbNacionalidad.FormattingEnabled = True
        Me.cbNacionalidad.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbNacionalidad.IntegralHeight = False
        Me.cbNacionalidad.Location = New System.Drawing.Point(221, 4)
        Me.cbNacionalidad.Name = "cbNacionalidad"
        Me.cbNacionalidad.Size = New System.Drawing.Size(171, 22)
        Me.cbNacionalidad.TabIndex = 2
        Me.cbNacionalidad.Tag = "ClaveRetencion"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Calibri", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.ForestGreen
        Me.Label3.Location = New System.Drawing.Point(4, 4)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(125, 17)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Datos del Receptor:"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToOrderColumns = True
        Me.DataGridView1.AllowUserToResizeRows = False
        DataGridViewCellStyle34.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle34.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle34.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle34.SelectionForeColor = System.Drawing.Color.White
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle34
        Me.DataGridView1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle35.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle35.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle35.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle35.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle35.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle35.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle35
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle36.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle36.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle36.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle36.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle36.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle36.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle36
        Me.DataGridView1.GridColor = System.Drawing.SystemColors.HotTrack
        Me.DataGridView1.Location = New System.Drawing.Point(254, 35)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        DataGridViewCellStyle37.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle37.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle37.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle37.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle37.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle37.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.RowHeadersDefaultCellStyle = DataGridViewCellStyle37
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.RowTemplate.Height = 24
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(141, 45)
        Me.DataGridView1.TabIndex = 29
        Me.DataGridView1.Visible = False
        '
        'txtRFCReceptor
        '
        Me.txtRFCReceptor.AcceptsReturn = True
        Me.txtRFCReceptor.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtRFCReceptor.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRFCReceptor.Location = New System.Drawing.Point(267, 46)
        Me.txtRFCReceptor.MaxLength = 13
        Me.txtRFCReceptor.Name = "txtRFCReceptor"
        Me.txtRFCReceptor.Size = New System.Drawing.Size(163, 22)
        Me.txtRFCReceptor.TabIndex = 8
        Me.txtRFCReceptor.Tag = "CodigoCliente"
        Me.txtRFCReceptor.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbRFCReceptor
        '
        Me.lbRFCReceptor.AutoSize = True
        Me.lbRFCReceptor.Font = New System.Drawing.Font("Calibri", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbRFCReceptor.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lbRFCReceptor.Location = New System.Drawing.Point(264, 30)
        Me.lbRFCReceptor.Name = "lbRFCReceptor"
        Me.lbRFCReceptor.Size = New System.Drawing.Size(90, 17)
        Me.lbRFCReceptor.TabIndex = 10
        Me.lbRFCReceptor.Text = "RFC Receptor:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calibri", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label1.Location = New System.Drawing.Point(349, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(175, 17)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Descripción de la Retención:"
        '
        'txtDescripcion
        '
        Me.txtDescripcion.AcceptsReturn = True
        Me.txtDescripcion.Enabled = False
        Me.txtDescripcion.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescripcion.Location = New System.Drawing.Point(350, 25)
        Me.txtDescripcion.MaxLength = 100
        Me.txtDescripcion.Multiline = True
        Me.txtDescripcion.Name = "txtDescripcion"
        Me.txtDescripcion.Size = New System.Drawing.Size(267, 51)
        Me.txtDescripcion.TabIndex = 5
        Me.txtDescripcion.Tag = "Descripcion"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Calibri", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Red
        Me.Label8.Location = New System.Drawing.Point(39, 59)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(40, 17)
        Me.Label8.TabIndex = 6
        Me.Label8.Text = "Folio:"
        '
        'txtFechaExp
        '
        Me.txtFechaExp.BackColor = System.Drawing.Color.AliceBlue
        Me.txtFechaExp.Font = New System.Drawing.Font("Calibri", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFechaExp.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.txtFechaExp.Location = New System.Drawing.Point(46, 26)
        Me.txtFechaExp.Mask = "00/00/0000"
        Me.txtFechaExp.Name = "txtFechaExp"
        Me.txtFechaExp.ReadOnly = True
        Me.txtFechaExp.Size = New System.Drawing.Size(115, 24)
        Me.txtFechaExp.TabIndex = 3
        Me.txtFechaExp.TabStop = False
        Me.txtFechaExp.Tag = "Fecha"
        Me.txtFechaExp.ValidatingType = GetType(Date)
        '
        'txtFolioInt
        '
        Me.txtFolioInt.BackColor = System.Drawing.Color.AliceBlue
        Me.txtFolioInt.Enabled = False
        Me.txtFolioInt.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFolioInt.ForeColor = System.Drawing.Color.Red
        Me.txtFolioInt.Location = New System.Drawing.Point(87, 56)
        Me.txtFolioInt.MaxLength = 20
        Me.txtFolioInt.Name = "txtFolioInt"
        Me.txtFolioInt.ReadOnly = True
        Me.txtFolioInt.Size = New System.Drawing.Size(78, 23)
        Me.txtFolioInt.TabIndex = 7
        Me.txtFolioInt.TabStop = False
        Me.txtFolioInt.Tag = "Folio"
        Me.txtFolioInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        'txtBaseRet
        '
        Me.txtBaseRet.Location = New System.Drawing.Point(12, 51)
        Me.txtBaseRet.Name = "txtBaseRet"
        Me.txtBaseRet.Size = New System.Drawing.Size(100, 20)
        Me.txtBaseRet.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.txtBaseRet, "Atributo opcional para expresar la base del impuesto, que puede ser la diferencia" & _
                " entre los ingresos percibidos y las deducciones autorizadas")
        '
        'cbImpuesto
        '
        Me.cbImpuesto.BackColor = System.Drawing.Color.AliceBlue
        Me.cbImpuesto.DropDownHeight = 200
        Me.cbImpuesto.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbImpuesto.DropDownWidth = 450
        Me.cbImpuesto.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbImpuesto.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbImpuesto.FormattingEnabled = True
        Me.cbImpuesto.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbImpuesto.IntegralHeight = False
        Me.cbImpuesto.Location = New System.Drawing.Point(133, 49)
        Me.cbImpuesto.Name = "cbImpuesto"
        Me.cbImpuesto.Size = New System.Drawing.Size(110, 22)
        Me.cbImpuesto.TabIndex = 6
        Me.cbImpuesto.Tag = "ClaveRetencion"
        Me.ToolTip1.SetToolTip(Me.cbImpuesto, "Atributo opcional para señalar el tipo de impuesto retenido del periodo o ejercic" & _
                "io conforme al catálogo. ")
        '
        'txtMontoRetenido
        '
        Me.txtMontoRetenido.Location = New System.Drawing.Point(276, 51)
        Me.txtMontoRetenido.Name = "txtMontoRetenido"
        Me.txtMontoRetenido.Size = New System.Drawing.Size(100, 20)
        Me.txtMontoRetenido.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.txtMontoRetenido, "Atributo requerido para expresar el importe del impuesto retenido en el periodo o" & _
                " ejercicio ")
        '
        'cbTipoPagoRetenido
        '
        Me.cbTipoPagoRetenido.BackColor = System.Drawing.Color.AliceBlue
        Me.cbTipoPagoRetenido.DropDownHeight = 200
        Me.cbTipoPagoRetenido.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbTipoPagoRetenido.DropDownWidth = 450
        Me.cbTipoPagoRetenido.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbTipoPagoRetenido.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbTipoPagoRetenido.FormattingEnabled = True
        Me.cbTipoPagoRetenido.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbTipoPagoRetenido.IntegralHeight = False
        Me.cbTipoPagoRetenido.Location = New System.Drawing.Point(400, 51)
        Me.cbTipoPagoRetenido.Name = "cbTipoPagoRetenido"
        Me.cbTipoPagoRetenido.Size = New System.Drawing.Size(123, 22)
        Me.cbTipoPagoRetenido.TabIndex = 8
        Me.cbTipoPagoRetenido.Tag = "ClaveRetencion"
        Me.ToolTip1.SetToolTip(Me.cbTipoPagoRetenido, "Atributo opcional para señalar el tipo de impuesto retenido del periodo o ejercic" & _
                "io conforme al catálogo. ")
        '
        'txtObservaciones
        '
        Me.txtObservaciones.AcceptsReturn = True
        Me.txtObservaciones.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtObservaciones.Location = New System.Drawing.Point(635, 25)
        Me.txtObservaciones.MaxLength = 500
        Me.txtObservaciones.Multiline = True
        Me.txtObservaciones.Name = "txtObservaciones"
        Me.txtObservaciones.Size = New System.Drawing.Size(307, 51)
        Me.txtObservaciones.TabIndex = 34
        Me.txtObservaciones.Tag = "Observaciones"
        Me.ToolTip1.SetToolTip(Me.txtObservaciones, "Observaciones generarles a su comprobante.")
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Calibri", 10.2!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label4.Location = New System.Drawing.Point(198, 7)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(103, 17)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Clave Retención:"
        '
        'cbClaveRetencion
        '
        Me.cbClaveRetencion.BackColor = System.Drawing.Color.AliceBlue
        Me.cbClaveRetencion.DropDownHeight = 200
        Me.cbClaveRetencion.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbClaveRetencion.DropDownWidth = 450
        Me.cbClaveRetencion.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbClaveRetencion.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbClaveRetencion.FormattingEnabled = True
        Me.cbClaveRetencion.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbClaveRetencion.IntegralHeight = False
        Me.cbClaveRetencion.Location = New System.Drawing.Point(173, 26)
        Me.cbClaveRetencion.Name = "cbClaveRetencion"
        Me.cbClaveRetencion.Size = New System.Drawing.Size(171, 22)
        Me.cbClaveRetencion.TabIndex = 4
        Me.cbClaveRetencion.Tag = "ClaveRetencion"
        '
        'RadPanel2
        '
        Me.RadPanel2.BackColor = System.Drawing.Color.AliceBlue
        Me.RadPanel2.Controls.Add(Me.Label14)
        Me.RadPanel2.Controls.Add(Me.txtObservaciones)
        Me.RadPanel2.Controls.Add(Me.Label7)
        Me.RadPanel2.Controls.Add(Me.Label4)
        Me.RadPanel2.Controls.Add(Me.txtFechaExp)
        Me.RadPanel2.Controls.Add(Me.cbClaveRetencion)
        Me.RadPanel2.Controls.Add(Me.Label8)
        Me.RadPanel2.Controls.Add(Me.txtFolioInt)
        Me.RadPanel2.Controls.Add(Me.Label1)
        Me.RadPanel2.Controls.Add(Me.txtDescripcion)
        Me.RadPanel2.Location = New System.Drawing.Point(12, 34)
        Me.RadPanel2.Name = "RadPanel2"
        Me.RadPanel2.Size = New System.Drawing.Size(1072, 85)
        Me.RadPanel2.TabIndex = 11
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Calibri", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label14.Location = New System.Drawing.Point(634, 7)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(99, 17)
        Me.Label14.TabIndex = 33
        Me.Label14.Text = "Observaciones:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Calibri", 10.2!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label7.Location = New System.Drawing.Point(43, 7)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(108, 17)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "Fecha Expedición:"
        '
        'rpPeriodo
        '
        Me.rpPeriodo.Controls.Add(Me.cbEjercicio)
        Me.rpPeriodo.Controls.Add(Me.cbMesFinal)
        Me.rpPeriodo.Controls.Add(Me.cbMesInicial)
        Me.rpPeriodo.Controls.Add(Me.Label12)
        Me.rpPeriodo.Controls.Add(Me.Label11)
        Me.rpPeriodo.Controls.Add(Me.Label5)
        Me.rpPeriodo.Location = New System.Drawing.Point(12, 206)
        Me.rpPeriodo.Name = "rpPeriodo"
        Me.rpPeriodo.Size = New System.Drawing.Size(246, 62)
        Me.rpPeriodo.TabIndex = 13
        '
        'cbEjercicio
        '
        Me.cbEjercicio.BackColor = System.Drawing.Color.AliceBlue
        Me.cbEjercicio.DropDownHeight = 200
        Me.cbEjercicio.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbEjercicio.DropDownWidth = 450
        Me.cbEjercicio.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbEjercicio.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbEjercicio.FormattingEnabled = True
        Me.cbEjercicio.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbEjercicio.IntegralHeight = False
        Me.cbEjercicio.Location = New System.Drawing.Point(185, 32)
        Me.cbEjercicio.Name = "cbEjercicio"
        Me.cbEjercicio.Size = New System.Drawing.Size(58, 22)
        Me.cbEjercicio.TabIndex = 5
        Me.cbEjercicio.Tag = ""
        '
        'cbMesFinal
        '
        Me.cbMesFinal.BackColor = System.Drawing.Color.AliceBlue
        Me.cbMesFinal.DropDownHeight = 200
        Me.cbMesFinal.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbMesFinal.DropDownWidth = 450
        Me.cbMesFinal.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbMesFinal.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbMesFinal.FormattingEnabled = True
        Me.cbMesFinal.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbMesFinal.IntegralHeight = False
        Me.cbMesFinal.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12"})
        Me.cbMesFinal.Location = New System.Drawing.Point(110, 32)
        Me.cbMesFinal.Name = "cbMesFinal"
        Me.cbMesFinal.Size = New System.Drawing.Size(41, 22)
        Me.cbMesFinal.TabIndex = 4
        Me.cbMesFinal.Tag = ""
        '
        'cbMesInicial
        '
        Me.cbMesInicial.BackColor = System.Drawing.Color.AliceBlue
        Me.cbMesInicial.DropDownHeight = 200
        Me.cbMesInicial.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbMesInicial.DropDownWidth = 450
        Me.cbMesInicial.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbMesInicial.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbMesInicial.FormattingEnabled = True
        Me.cbMesInicial.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbMesInicial.IntegralHeight = False
        Me.cbMesInicial.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12"})
        Me.cbMesInicial.Location = New System.Drawing.Point(36, 30)
        Me.cbMesInicial.Name = "cbMesInicial"
        Me.cbMesInicial.Size = New System.Drawing.Size(41, 22)
        Me.cbMesInicial.TabIndex = 3
        Me.cbMesInicial.Tag = "ClaveRetencion"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Calibri", 10.2!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label12.Location = New System.Drawing.Point(178, 12)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(60, 17)
        Me.Label12.TabIndex = 2
        Me.Label12.Text = "Ejercicio:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Calibri", 10.2!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label11.Location = New System.Drawing.Point(106, 12)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(66, 17)
        Me.Label11.TabIndex = 1
        Me.Label11.Text = "Mes Final:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Calibri", 10.2!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label5.Location = New System.Drawing.Point(21, 12)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(73, 17)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Mes Inicial:"
        '
        'RadPanel1
        '
        Me.RadPanel1.Controls.Add(Me.txtMontoTotRetenido)
        Me.RadPanel1.Controls.Add(Me.txtMontoTotExcento)
        Me.RadPanel1.Controls.Add(Me.txtMontoTotGravado)
        Me.RadPanel1.Controls.Add(Me.txtMontoTotalOperacion)
        Me.RadPanel1.Controls.Add(Me.lblMontoTotalRetenido)
        Me.RadPanel1.Controls.Add(Me.lblMontoTotalExcento)
        Me.RadPanel1.Controls.Add(Me.lblMontoTotalGravado)
        Me.RadPanel1.Controls.Add(Me.lblMontoTotalOperacion)
        Me.RadPanel1.Location = New System.Drawing.Point(264, 206)
        Me.RadPanel1.Name = "RadPanel1"
        Me.RadPanel1.Size = New System.Drawing.Size(820, 62)
        Me.RadPanel1.TabIndex = 14
        '
        'txtMontoTotRetenido
        '
        Me.txtMontoTotRetenido.Location = New System.Drawing.Point(453, 32)
        Me.txtMontoTotRetenido.Name = "txtMontoTotRetenido"
        Me.txtMontoTotRetenido.Size = New System.Drawing.Size(100, 20)
        Me.txtMontoTotRetenido.TabIndex = 7
        '
        'txtMontoTotExcento
        '
        Me.txtMontoTotExcento.Location = New System.Drawing.Point(323, 32)
        Me.txtMontoTotExcento.Name = "txtMontoTotExcento"
        Me.txtMontoTotExcento.Size = New System.Drawing.Size(100, 20)
        Me.txtMontoTotExcento.TabIndex = 6
        '
        'txtMontoTotGravado
        '
        Me.txtMontoTotGravado.Location = New System.Drawing.Point(183, 32)
        Me.txtMontoTotGravado.Name = "txtMontoTotGravado"
        Me.txtMontoTotGravado.Size = New System.Drawing.Size(100, 20)
        Me.txtMontoTotGravado.TabIndex = 5
        '
        'txtMontoTotalOperacion
        '
        Me.txtMontoTotalOperacion.Location = New System.Drawing.Point(49, 32)
        Me.txtMontoTotalOperacion.Name = "txtMontoTotalOperacion"
        Me.txtMontoTotalOperacion.Size = New System.Drawing.Size(100, 20)
        Me.txtMontoTotalOperacion.TabIndex = 4
        '
        'lblMontoTotalRetenido
        '
        Me.lblMontoTotalRetenido.AutoSize = True
        Me.lblMontoTotalRetenido.Font = New System.Drawing.Font("Calibri", 10.2!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMontoTotalRetenido.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblMontoTotalRetenido.Location = New System.Drawing.Point(439, 12)
        Me.lblMontoTotalRetenido.Name = "lblMontoTotalRetenido"
        Me.lblMontoTotalRetenido.Size = New System.Drawing.Size(135, 17)
        Me.lblMontoTotalRetenido.TabIndex = 3
        Me.lblMontoTotalRetenido.Text = "Monto Total Retenido:"
        '
        'lblMontoTotalExcento
        '
        Me.lblMontoTotalExcento.AutoSize = True
        Me.lblMontoTotalExcento.Font = New System.Drawing.Font("Calibri", 10.2!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMontoTotalExcento.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblMontoTotalExcento.Location = New System.Drawing.Point(304, 12)
        Me.lblMontoTotalExcento.Name = "lblMontoTotalExcento"
        Me.lblMontoTotalExcento.Size = New System.Drawing.Size(123, 17)
        Me.lblMontoTotalExcento.TabIndex = 2
        Me.lblMontoTotalExcento.Text = "Monto Total Exento:"
        '
        'lblMontoTotalGravado
        '
        Me.lblMontoTotalGravado.AutoSize = True
        Me.lblMontoTotalGravado.Font = New System.Drawing.Font("Calibri", 10.2!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMontoTotalGravado.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblMontoTotalGravado.Location = New System.Drawing.Point(165, 12)
        Me.lblMontoTotalGravado.Name = "lblMontoTotalGravado"
        Me.lblMontoTotalGravado.Size = New System.Drawing.Size(133, 17)
        Me.lblMontoTotalGravado.TabIndex = 1
        Me.lblMontoTotalGravado.Text = "Monto Total Gravado:"
        '
        'lblMontoTotalOperacion
        '
        Me.lblMontoTotalOperacion.AutoSize = True
        Me.lblMontoTotalOperacion.Font = New System.Drawing.Font("Calibri", 10.2!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMontoTotalOperacion.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblMontoTotalOperacion.Location = New System.Drawing.Point(21, 12)
        Me.lblMontoTotalOperacion.Name = "lblMontoTotalOperacion"
        Me.lblMontoTotalOperacion.Size = New System.Drawing.Size(142, 17)
        Me.lblMontoTotalOperacion.TabIndex = 0
        Me.lblMontoTotalOperacion.Text = "Monto Total Operacion:"
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'rpImpuestosRetenidos
        '
        Me.rpImpuestosRetenidos.BackColor = System.Drawing.Color.AliceBlue
        Me.rpImpuestosRetenidos.Controls.Add(Me.btnAgregarImpuesto)
        Me.rpImpuestosRetenidos.Controls.Add(Me.dgDetalleImpuestosRetenidos)
        Me.rpImpuestosRetenidos.Controls.Add(Me.cbTipoPagoRetenido)
        Me.rpImpuestosRetenidos.Controls.Add(Me.lblTipoPagoRetenido)
        Me.rpImpuestosRetenidos.Controls.Add(Me.txtMontoRetenido)
        Me.rpImpuestosRetenidos.Controls.Add(Me.Label9)
        Me.rpImpuestosRetenidos.Controls.Add(Me.cbImpuesto)
        Me.rpImpuestosRetenidos.Controls.Add(Me.Label6)
        Me.rpImpuestosRetenidos.Controls.Add(Me.txtBaseRet)
        Me.rpImpuestosRetenidos.Controls.Add(Me.lblBaseDelImpuesto)
        Me.rpImpuestosRetenidos.Controls.Add(Me.lblImpuestosRetenidos)
        Me.rpImpuestosRetenidos.Location = New System.Drawing.Point(12, 274)
        Me.rpImpuestosRetenidos.Name = "rpImpuestosRetenidos"
        Me.rpImpuestosRetenidos.Size = New System.Drawing.Size(588, 172)
        Me.rpImpuestosRetenidos.TabIndex = 15
        '
        'btnAgregarImpuesto
        '
        Me.btnAgregarImpuesto.BackColor = System.Drawing.Color.Transparent
        Me.btnAgregarImpuesto.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAgregarImpuesto.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnAgregarImpuesto.Image = My.Resources.Resources.Add
        Me.btnAgregarImpuesto.ImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAgregarImpuesto.Location = New System.Drawing.Point(541, 41)
        Me.btnAgregarImpuesto.Name = "btnAgregarImpuesto"
        Me.btnAgregarImpuesto.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnAgregarImpuesto.Size = New System.Drawing.Size(31, 32)
        Me.btnAgregarImpuesto.TabIndex = 9
        Me.btnAgregarImpuesto.TabStop = False
        Me.btnAgregarImpuesto.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'dgDetalleImpuestosRetenidos
        '
        Me.dgDetalleImpuestosRetenidos.AllowDrop = True
        Me.dgDetalleImpuestosRetenidos.AllowUserToAddRows = False
        Me.dgDetalleImpuestosRetenidos.AllowUserToDeleteRows = False
        DataGridViewCellStyle38.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle38.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle38.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle38.SelectionForeColor = System.Drawing.Color.White
        Me.dgDetalleImpuestosRetenidos.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle38
        Me.dgDetalleImpuestosRetenidos.BackgroundColor = System.Drawing.Color.White
        Me.dgDetalleImpuestosRetenidos.CausesValidation = False
        DataGridViewCellStyle39.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle39.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle39.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle39.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle39.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle39.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgDetalleImpuestosRetenidos.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle39
        Me.dgDetalleImpuestosRetenidos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgDetalleImpuestosRetenidos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.clBaseImpuesto, Me.clImpuesto, Me.clImpuestoDescripcion, Me.clMontoRetenido, Me.clTipoPagoRetenido, Me.clIdTipoPagoRetenido, Me.clEliminar})
        DataGridViewCellStyle41.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle41.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle41.ForeColor = System.Drawing.Color.MidnightBlue
        DataGridViewCellStyle41.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle41.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle41.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgDetalleImpuestosRetenidos.DefaultCellStyle = DataGridViewCellStyle41
        Me.dgDetalleImpuestosRetenidos.Location = New System.Drawing.Point(11, 77)
        Me.dgDetalleImpuestosRetenidos.Name = "dgDetalleImpuestosRetenidos"
        Me.dgDetalleImpuestosRetenidos.ReadOnly = True
        DataGridViewCellStyle42.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle42.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle42.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle42.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle42.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle42.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgDetalleImpuestosRetenidos.RowHeadersDefaultCellStyle = DataGridViewCellStyle42
        Me.dgDetalleImpuestosRetenidos.RowHeadersVisible = False
        Me.dgDetalleImpuestosRetenidos.RowTemplate.Height = 24
        Me.dgDetalleImpuestosRetenidos.Size = New System.Drawing.Size(561, 92)
        Me.dgDetalleImpuestosRetenidos.TabIndex = 10
        Me.dgDetalleImpuestosRetenidos.TabStop = False
        '
        'clBaseImpuesto
        '
        Me.clBaseImpuesto.HeaderText = "Base del Impuesto"
        Me.clBaseImpuesto.Name = "clBaseImpuesto"
        Me.clBaseImpuesto.ReadOnly = True
        Me.clBaseImpuesto.Width = 130
        '
        'clImpuesto
        '
        Me.clImpuesto.HeaderText = "idImpuesto"
        Me.clImpuesto.Name = "clImpuesto"
        Me.clImpuesto.ReadOnly = True
        Me.clImpuesto.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.clImpuesto.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.clImpuesto.Visible = False
        Me.clImpuesto.Width = 80
        '
        'clImpuestoDescripcion
        '
        Me.clImpuestoDescripcion.HeaderText = "Impuesto"
        Me.clImpuestoDescripcion.Name = "clImpuestoDescripcion"
        Me.clImpuestoDescripcion.ReadOnly = True
        Me.clImpuestoDescripcion.Width = 80
        '
        'clMontoRetenido
        '
        DataGridViewCellStyle40.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle40.Format = "c2"
        DataGridViewCellStyle40.NullValue = Nothing
        Me.clMontoRetenido.DefaultCellStyle = DataGridViewCellStyle40
        Me.clMontoRetenido.HeaderText = "Monto Retenido"
        Me.clMontoRetenido.Name = "clMontoRetenido"
        Me.clMontoRetenido.ReadOnly = True
        Me.clMontoRetenido.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.clMontoRetenido.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'clTipoPagoRetenido
        '
        Me.clTipoPagoRetenido.HeaderText = "Tipo Pago Retenido"
        Me.clTipoPagoRetenido.Name = "clTipoPagoRetenido"
        Me.clTipoPagoRetenido.ReadOnly = True
        Me.clTipoPagoRetenido.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.clTipoPagoRetenido.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.clTipoPagoRetenido.Width = 120
        '
        'clIdTipoPagoRetenido
        '
        Me.clIdTipoPagoRetenido.HeaderText = "idTipoPagoRetenido"
        Me.clIdTipoPagoRetenido.Name = "clIdTipoPagoRetenido"
        Me.clIdTipoPagoRetenido.ReadOnly = True
        Me.clIdTipoPagoRetenido.Visible = False
        '
        'clEliminar
        '
        Me.clEliminar.HeaderText = "Eliminar"
        Me.clEliminar.Name = "clEliminar"
        Me.clEliminar.ReadOnly = True
        Me.clEliminar.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.clEliminar.Text = "Eliminar"
        Me.clEliminar.UseColumnTextForButtonValue = True
        Me.clEliminar.Width = 60
        '
        'lblTipoPagoRetenido
        '
        Me.lblTipoPagoRetenido.AutoSize = True
        Me.lblTipoPagoRetenido.Font = New System.Drawing.Font("Calibri", 10.2!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTipoPagoRetenido.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblTipoPagoRetenido.Location = New System.Drawing.Point(397, 31)
        Me.lblTipoPagoRetenido.Name = "lblTipoPagoRetenido"
        Me.lblTipoPagoRetenido.Size = New System.Drawing.Size(138, 17)
        Me.lblTipoPagoRetenido.TabIndex = 4
        Me.lblTipoPagoRetenido.Text = "Tipo de Pago Retenido:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Calibri", 10.2!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label9.Location = New System.Drawing.Point(273, 31)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(104, 17)
        Me.Label9.TabIndex = 3
        Me.Label9.Text = "Monto Retenido:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Calibri", 10.2!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label6.Location = New System.Drawing.Point(130, 31)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(66, 17)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "Impuesto:"
        '
        'lblBaseDelImpuesto
        '
        Me.lblBaseDelImpuesto.AutoSize = True
        Me.lblBaseDelImpuesto.Font = New System.Drawing.Font("Calibri", 10.2!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBaseDelImpuesto.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblBaseDelImpuesto.Location = New System.Drawing.Point(9, 31)
        Me.lblBaseDelImpuesto.Name = "lblBaseDelImpuesto"
        Me.lblBaseDelImpuesto.Size = New System.Drawing.Size(117, 17)
        Me.lblBaseDelImpuesto.TabIndex = 1
        Me.lblBaseDelImpuesto.Text = "Base del Impuesto:"
        '
        'lblImpuestosRetenidos
        '
        Me.lblImpuestosRetenidos.AutoSize = True
        Me.lblImpuestosRetenidos.Font = New System.Drawing.Font("Calibri", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblImpuestosRetenidos.ForeColor = System.Drawing.Color.ForestGreen
        Me.lblImpuestosRetenidos.Location = New System.Drawing.Point(4, 4)
        Me.lblImpuestosRetenidos.Name = "lblImpuestosRetenidos"
        Me.lblImpuestosRetenidos.Size = New System.Drawing.Size(207, 17)
        Me.lblImpuestosRetenidos.TabIndex = 0
        Me.lblImpuestosRetenidos.Text = "Impuestos Retenidos(Opcionales)"
        '
        'txtCertificado
        '
        Me.txtCertificado.Location = New System.Drawing.Point(157, 12)
        Me.txtCertificado.Multiline = True
        Me.txtCertificado.Name = "txtCertificado"
        Me.txtCertificado.ReadOnly = True
        Me.txtCertificado.RootElement.StretchVertically = True
        Me.txtCertificado.Size = New System.Drawing.Size(29, 18)
        Me.txtCertificado.TabIndex = 3
        Me.txtCertificado.TabStop = False
        Me.txtCertificado.Tag = ""
        Me.txtCertificado.Visible = False
        '
        'txtNumCert
        '
        Me.txtNumCert.Location = New System.Drawing.Point(209, 9)
        Me.txtNumCert.Multiline = True
        Me.txtNumCert.Name = "txtNumCert"
        Me.txtNumCert.ReadOnly = True
        Me.txtNumCert.RootElement.StretchVertically = True
        Me.txtNumCert.Size = New System.Drawing.Size(29, 18)
        Me.txtNumCert.TabIndex = 4
        Me.txtNumCert.TabStop = False
        Me.txtNumCert.Tag = ""
        Me.txtNumCert.Visible = False
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold)
        Me.Label39.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label39.Location = New System.Drawing.Point(10, 459)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(65, 12)
        Me.Label39.TabIndex = 17
        Me.Label39.Text = "Folio fiscal:"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtUUID
        '
        Me.txtUUID.ForeColor = System.Drawing.Color.Red
        Me.txtUUID.Location = New System.Drawing.Point(79, 455)
        Me.txtUUID.Name = "txtUUID"
        Me.txtUUID.ReadOnly = True
        Me.txtUUID.RootElement.ForeColor = System.Drawing.Color.Red
        Me.txtUUID.Size = New System.Drawing.Size(268, 20)
        Me.txtUUID.TabIndex = 18
        Me.txtUUID.TabStop = False
        Me.txtUUID.Tag = "UUID"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label40.Location = New System.Drawing.Point(19, 481)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(48, 12)
        Me.Label40.TabIndex = 92
        Me.Label40.Text = "Estatus:"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblEstatus
        '
        Me.lblEstatus.AutoSize = True
        Me.lblEstatus.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEstatus.ForeColor = System.Drawing.Color.Black
        Me.lblEstatus.Location = New System.Drawing.Point(79, 482)
        Me.lblEstatus.Name = "lblEstatus"
        Me.lblEstatus.Size = New System.Drawing.Size(43, 13)
        Me.lblEstatus.TabIndex = 91
        Me.lblEstatus.Text = "Activa"
        '
        'frmRetenciones
        '
        Me.AccessibleDescription = "5"
        Me.AllowResize = False
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.ClientSize = New System.Drawing.Size(1096, 613)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.lblEstatus)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.txtUUID)
        Me.Controls.Add(Me.txtNumCert)
        Me.Controls.Add(Me.txtCertificado)
        Me.Controls.Add(Me.rpComplementos)
        Me.Controls.Add(Me.rpImpuestosRetenidos)
        Me.Controls.Add(Me.RadPanel1)
        Me.Controls.Add(Me.rpPeriodo)
        Me.Controls.Add(Me.RadPanel2)
        Me.Controls.Add(Me.rpReceptor)
        Me.Controls.Add(Me.txtRutaCertificado)
        Me.Controls.Add(Me.txtLlavePrivada)
        Me.Controls.Add(Me.txtCadenaOriginalTFD)
        Me.Controls.Add(Me.txtRutaXML)
        Me.Controls.Add(Me.txtidEmpresa)
        Me.Controls.Add(Me.txtidCFDiRetencion)
        Me.Controls.Add(Me.txtFechaSat)
        Me.Controls.Add(Me.txtSelloDigital)
        Me.Controls.Add(Me.txtCadenaOriginal)
        Me.Controls.Add(Me.RadPanelBar1)
        Me.Name = "frmRetenciones"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = ""
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.RadPanelBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadPanelBar1.ResumeLayout(False)
        Me.RadPanelBar1.PerformLayout()
        CType(Me.btnMail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnCancelar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnBuscar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnImprimir, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnTimbrar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnLimpiar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rpComplementos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.rpComplementos.ResumeLayout(False)
        Me.rpComplementos.PerformLayout()
        CType(Me.txtRutaCertificado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLlavePrivada, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCadenaOriginalTFD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRutaXML, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtidEmpresa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtidCFDiRetencion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFechaSat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSelloDigital, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCadenaOriginal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rpReceptor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.rpReceptor.ResumeLayout(False)
        Me.rpReceptor.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadPanel2.ResumeLayout(False)
        Me.RadPanel2.PerformLayout()
        CType(Me.rpPeriodo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.rpPeriodo.ResumeLayout(False)
        Me.rpPeriodo.PerformLayout()
        CType(Me.RadPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadPanel1.ResumeLayout(False)
        Me.RadPanel1.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rpImpuestosRetenidos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.rpImpuestosRetenidos.ResumeLayout(False)
        Me.rpImpuestosRetenidos.PerformLayout()
        CType(Me.btnAgregarImpuesto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgDetalleImpuestosRetenidos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCertificado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNumCert, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUUID, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
