Partial Class frmComplementoComercioExterior33
    Inherits Telerik.WinControls.UI.ShapedForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmComplementoComercioExterior33))
        Dim DataGridViewCellStyle151 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle152 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle153 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle154 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle155 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle156 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle157 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle158 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle159 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle149 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle150 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle160 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.RadPanelBar3 = New Telerik.WinControls.UI.RadPanelBar()
        Me.btnBuscar = New Telerik.WinControls.UI.RadButton()
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton()
        Me.btnGuardar = New Telerik.WinControls.UI.RadButton()
        Me.RadPanelBarGroupElement3 = New Telerik.WinControls.UI.RadPanelBarGroupElement()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtObservaciones = New Telerik.WinControls.UI.RadTextBox()
        Me.txtidComplementoComercioExterior = New Telerik.WinControls.UI.RadTextBox()
        Me.dgPropietario = New System.Windows.Forms.DataGridView()
        Me.clNumRegIdTribPropietario = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clPaisPropietario = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clEliminarPropietario = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.btnAgregarPropietario = New Telerik.WinControls.UI.RadButton()
        Me.cbMotivoTraslado = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cbClavePedimento = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cbCertificadoOrigen = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtNumeroCertificadoOrigen = New Telerik.WinControls.UI.RadTextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtNumeroExportadorConfiable = New Telerik.WinControls.UI.RadTextBox()
        Me.cbIncoterm = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.cbSubdivision = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtTipoCambioUSD = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtTotalUSD = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtNumRegIdTribPropietario = New Telerik.WinControls.UI.RadTextBox()
        Me.cbPaisPropietario = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.cbPaisReceptor = New System.Windows.Forms.ComboBox()
        Me.cbEstadoReceptor = New System.Windows.Forms.ComboBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtCalleReceptor = New Telerik.WinControls.UI.RadTextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtCodigoPostalreceptor = New Telerik.WinControls.UI.RadTextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.cbPaisDestinatario = New System.Windows.Forms.ComboBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txtNumRegIdTribDestinatario = New Telerik.WinControls.UI.RadTextBox()
        Me.btnAgregarDestinatario = New Telerik.WinControls.UI.RadButton()
        Me.dgDestinatario = New System.Windows.Forms.DataGridView()
        Me.clNumRegIdTribDestinatario = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clNombreDestinatario = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clCalleDestinatario = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clPaisDestinatario = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clEstadoDestinatario = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clCodigoPostalDestinatario = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clEliminarDestinatario = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txtCalleDestinatario = New Telerik.WinControls.UI.RadTextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.txtCodigoPostalDestinatario = New Telerik.WinControls.UI.RadTextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.cbEstadoDestinatario = New System.Windows.Forms.ComboBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.txtNombreDestinatario = New Telerik.WinControls.UI.RadTextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.txtValorDolares = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.txtValorUnitarioAduana = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.txtCantidadAduana = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.txtFraccionArancelaria = New Telerik.WinControls.UI.RadTextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.txtNoIdentificacion = New Telerik.WinControls.UI.RadTextBox()
        Me.cbUnidadAduana = New System.Windows.Forms.ComboBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.btnAgregarDetalle = New Telerik.WinControls.UI.RadButton()
        Me.dgMercancias = New System.Windows.Forms.DataGridView()
        Me.clNoIdentificacion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clFraccionArancelaria = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clCantidadAduanal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clUnidadAduana = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clValorUnitarioAduana = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clValorDolares = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clDescripcion = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.clEliminarDetalle = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.txtSelloDigital = New Telerik.WinControls.UI.RadTextBox()
        Me.txtCadenaOriginal = New Telerik.WinControls.UI.RadTextBox()
        Me.txtMunicipio = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel10 = New Telerik.WinControls.UI.RadLabel()
        Me.txtLocalidad = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel8 = New Telerik.WinControls.UI.RadLabel()
        Me.txtColonia = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel7 = New Telerik.WinControls.UI.RadLabel()
        CType(Me.RadPanelBar3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadPanelBar3.SuspendLayout()
        CType(Me.btnBuscar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObservaciones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtidComplementoComercioExterior, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgPropietario, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnAgregarPropietario, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNumeroCertificadoOrigen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNumeroExportadorConfiable, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNumRegIdTribPropietario, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCalleReceptor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCodigoPostalreceptor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNumRegIdTribDestinatario, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnAgregarDestinatario, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgDestinatario, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCalleDestinatario, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCodigoPostalDestinatario, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNombreDestinatario, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFraccionArancelaria, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNoIdentificacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnAgregarDetalle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgMercancias, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSelloDigital, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCadenaOriginal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMunicipio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLocalidad, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtColonia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RadPanelBar3
        '
        Me.RadPanelBar3.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.RadPanelBar3.Caption = "Default Caption"
        Me.RadPanelBar3.CaptionTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadPanelBar3.Controls.Add(Me.btnBuscar)
        Me.RadPanelBar3.Controls.Add(Me.btnCerrar)
        Me.RadPanelBar3.Controls.Add(Me.btnGuardar)
        Me.RadPanelBar3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RadPanelBar3.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadPanelBarGroupElement3})
        Me.RadPanelBar3.Location = New System.Drawing.Point(0, 635)
        Me.RadPanelBar3.Name = "RadPanelBar3"
        Me.RadPanelBar3.Size = New System.Drawing.Size(1061, 91)
        Me.RadPanelBar3.TabIndex = 71
        Me.RadPanelBar3.Text = "RadPanelBar3"
        '
        'btnBuscar
        '
        Me.btnBuscar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBuscar.BackColor = System.Drawing.Color.Transparent
        Me.btnBuscar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBuscar.Image = My.Resources.Resources.Buscar2uscar
        Me.btnBuscar.Location = New System.Drawing.Point(753, 44)
        Me.btnBuscar.Name = "btnBuscar"
        Me.btnBuscar.Size = New System.Drawing.Size(79, 35)
        Me.btnBuscar.TabIndex = 0
        Me.btnBuscar.Text = "&Buscar"
        Me.btnBuscar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.btnBuscar.Visible = False
        '
        'btnCerrar
        '
        Me.btnCerrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCerrar.BackColor = System.Drawing.Color.Transparent
        Me.btnCerrar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCerrar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCerrar.Image = My.Resources.Resources.Close1
        Me.btnCerrar.Location = New System.Drawing.Point(968, 44)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.Size = New System.Drawing.Size(81, 35)
        Me.btnCerrar.TabIndex = 2
        Me.btnCerrar.Text = "&Cerrar"
        Me.btnCerrar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnGuardar
        '
        Me.btnGuardar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnGuardar.BackColor = System.Drawing.Color.Transparent
        Me.btnGuardar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnGuardar.Image = My.Resources.Resources.Save
        Me.btnGuardar.Location = New System.Drawing.Point(881, 44)
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.Size = New System.Drawing.Size(81, 35)
        Me.btnGuardar.TabIndex = 1
        Me.btnGuardar.Text = "&Guardar"
        Me.btnGuardar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'RadPanelBarGroupElement3
        '
        Me.RadPanelBarGroupElement3.Caption = "Complemento Comercio Exterior"
        Me.RadPanelBarGroupElement3.ContentPanel.BackColor = System.Drawing.SystemColors.Control
        Me.RadPanelBarGroupElement3.ContentPanel.CausesValidation = True
        Me.RadPanelBarGroupElement3.Expanded = True
        Me.RadPanelBarGroupElement3.GroupCollapseExplorerBarImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupCollapseExplorerBarImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.GroupCollapseVSImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupCollapseVSImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.GroupExpandExplorerBarImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupExpandExplorerBarImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.GroupExpandVSImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupExpandVSImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.Name = "RadPanelBarGroupElement3"
        Me.RadPanelBarGroupElement3.Selected = True
        Me.RadPanelBarGroupElement3.Text = "Complemento Comercio Exterior"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(299, 91)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(93, 13)
        Me.Label2.TabIndex = 17
        Me.Label2.Text = "Observaciones:"
        '
        'txtObservaciones
        '
        Me.txtObservaciones.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtObservaciones.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtObservaciones.Location = New System.Drawing.Point(398, 88)
        Me.txtObservaciones.MaxLength = 300
        Me.txtObservaciones.Name = "txtObservaciones"
        Me.txtObservaciones.Size = New System.Drawing.Size(536, 20)
        Me.txtObservaciones.TabIndex = 18
        Me.txtObservaciones.Tag = ""
        '
        'txtidComplementoComercioExterior
        '
        Me.txtidComplementoComercioExterior.Location = New System.Drawing.Point(785, 8)
        Me.txtidComplementoComercioExterior.Name = "txtidComplementoComercioExterior"
        Me.txtidComplementoComercioExterior.ReadOnly = True
        Me.txtidComplementoComercioExterior.Size = New System.Drawing.Size(33, 20)
        Me.txtidComplementoComercioExterior.TabIndex = 7
        Me.txtidComplementoComercioExterior.TabStop = False
        Me.txtidComplementoComercioExterior.Tag = "idComplementoComercioExterior"
        Me.txtidComplementoComercioExterior.Visible = False
        '
        'dgPropietario
        '
        Me.dgPropietario.AllowUserToAddRows = False
        Me.dgPropietario.AllowUserToDeleteRows = False
        Me.dgPropietario.AllowUserToOrderColumns = True
        Me.dgPropietario.AllowUserToResizeRows = False
        DataGridViewCellStyle151.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle151.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle151.SelectionBackColor = System.Drawing.SystemColors.MenuHighlight
        DataGridViewCellStyle151.SelectionForeColor = System.Drawing.Color.White
        Me.dgPropietario.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle151
        Me.dgPropietario.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle152.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle152.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle152.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle152.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle152.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle152.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle152.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgPropietario.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle152
        Me.dgPropietario.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgPropietario.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.clNumRegIdTribPropietario, Me.clPaisPropietario, Me.clEliminarPropietario})
        DataGridViewCellStyle153.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle153.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle153.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle153.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle153.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle153.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle153.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgPropietario.DefaultCellStyle = DataGridViewCellStyle153
        Me.dgPropietario.Location = New System.Drawing.Point(114, 202)
        Me.dgPropietario.MultiSelect = False
        Me.dgPropietario.Name = "dgPropietario"
        Me.dgPropietario.ReadOnly = True
        DataGridViewCellStyle154.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle154.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle154.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle154.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle154.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle154.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle154.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgPropietario.RowHeadersDefaultCellStyle = DataGridViewCellStyle154
        Me.dgPropietario.RowHeadersVisible = False
        Me.dgPropietario.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgPropietario.Size = New System.Drawing.Size(523, 76)
        Me.dgPropietario.TabIndex = 34
        Me.dgPropietario.Visible = False
        '
        'clNumRegIdTribPropietario
        '
        Me.clNumRegIdTribPropietario.HeaderText = "NumRegIdTrib"
        Me.clNumRegIdTribPropietario.Name = "clNumRegIdTribPropietario"
        Me.clNumRegIdTribPropietario.ReadOnly = True
        Me.clNumRegIdTribPropietario.Width = 250
        '
        'clPaisPropietario
        '
        Me.clPaisPropietario.HeaderText = "Pais"
        Me.clPaisPropietario.Name = "clPaisPropietario"
        Me.clPaisPropietario.ReadOnly = True
        Me.clPaisPropietario.Width = 150
        '
        'clEliminarPropietario
        '
        Me.clEliminarPropietario.HeaderText = "Eliminar"
        Me.clEliminarPropietario.Name = "clEliminarPropietario"
        Me.clEliminarPropietario.ReadOnly = True
        Me.clEliminarPropietario.Text = "Eliminar"
        Me.clEliminarPropietario.UseColumnTextForButtonValue = True
        '
        'btnAgregarPropietario
        '
        Me.btnAgregarPropietario.BackColor = System.Drawing.Color.Transparent
        Me.btnAgregarPropietario.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAgregarPropietario.Image = My.Resources.Resources.Save
        Me.btnAgregarPropietario.Location = New System.Drawing.Point(737, 168)
        Me.btnAgregarPropietario.Name = "btnAgregarPropietario"
        Me.btnAgregarPropietario.Size = New System.Drawing.Size(40, 34)
        Me.btnAgregarPropietario.TabIndex = 33
        Me.btnAgregarPropietario.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.btnAgregarPropietario.Visible = False
        '
        'cbMotivoTraslado
        '
        Me.cbMotivoTraslado.BackColor = System.Drawing.Color.AliceBlue
        Me.cbMotivoTraslado.DropDownHeight = 200
        Me.cbMotivoTraslado.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbMotivoTraslado.DropDownWidth = 450
        Me.cbMotivoTraslado.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbMotivoTraslado.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbMotivoTraslado.FormattingEnabled = True
        Me.cbMotivoTraslado.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbMotivoTraslado.IntegralHeight = False
        Me.cbMotivoTraslado.Items.AddRange(New Object() {"", "Preescolar", "Primaria", "Secundaria", "Profesional técnico", "Bachillerato o su equivalente"})
        Me.cbMotivoTraslado.Location = New System.Drawing.Point(132, 30)
        Me.cbMotivoTraslado.Name = "cbMotivoTraslado"
        Me.cbMotivoTraslado.Size = New System.Drawing.Size(275, 22)
        Me.cbMotivoTraslado.TabIndex = 1
        Me.cbMotivoTraslado.Tag = ""
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(21, 33)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(99, 13)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Motivo traslado:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(419, 33)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(105, 13)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "Clave pedimento:"
        '
        'cbClavePedimento
        '
        Me.cbClavePedimento.BackColor = System.Drawing.Color.AliceBlue
        Me.cbClavePedimento.DropDownHeight = 200
        Me.cbClavePedimento.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbClavePedimento.DropDownWidth = 450
        Me.cbClavePedimento.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbClavePedimento.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbClavePedimento.FormattingEnabled = True
        Me.cbClavePedimento.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbClavePedimento.IntegralHeight = False
        Me.cbClavePedimento.Items.AddRange(New Object() {"", "Preescolar", "Primaria", "Secundaria", "Profesional técnico", "Bachillerato o su equivalente"})
        Me.cbClavePedimento.Location = New System.Drawing.Point(530, 30)
        Me.cbClavePedimento.Name = "cbClavePedimento"
        Me.cbClavePedimento.Size = New System.Drawing.Size(146, 22)
        Me.cbClavePedimento.TabIndex = 3
        Me.cbClavePedimento.Tag = ""
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(688, 33)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(83, 13)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "Certif. origen:"
        '
        'cbCertificadoOrigen
        '
        Me.cbCertificadoOrigen.BackColor = System.Drawing.Color.AliceBlue
        Me.cbCertificadoOrigen.DropDownHeight = 200
        Me.cbCertificadoOrigen.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbCertificadoOrigen.DropDownWidth = 450
        Me.cbCertificadoOrigen.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbCertificadoOrigen.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbCertificadoOrigen.FormattingEnabled = True
        Me.cbCertificadoOrigen.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbCertificadoOrigen.IntegralHeight = False
        Me.cbCertificadoOrigen.Items.AddRange(New Object() {"", "Preescolar", "Primaria", "Secundaria", "Profesional técnico", "Bachillerato o su equivalente"})
        Me.cbCertificadoOrigen.Location = New System.Drawing.Point(773, 30)
        Me.cbCertificadoOrigen.Name = "cbCertificadoOrigen"
        Me.cbCertificadoOrigen.Size = New System.Drawing.Size(274, 22)
        Me.cbCertificadoOrigen.TabIndex = 5
        Me.cbCertificadoOrigen.Tag = ""
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(17, 63)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(111, 13)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "Num Certif. origen:"
        '
        'txtNumeroCertificadoOrigen
        '
        Me.txtNumeroCertificadoOrigen.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNumeroCertificadoOrigen.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNumeroCertificadoOrigen.Location = New System.Drawing.Point(130, 60)
        Me.txtNumeroCertificadoOrigen.MaxLength = 40
        Me.txtNumeroCertificadoOrigen.Name = "txtNumeroCertificadoOrigen"
        Me.txtNumeroCertificadoOrigen.Size = New System.Drawing.Size(194, 20)
        Me.txtNumeroCertificadoOrigen.TabIndex = 10
        Me.txtNumeroCertificadoOrigen.Tag = ""
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(334, 63)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(133, 13)
        Me.Label8.TabIndex = 11
        Me.Label8.Text = "Num Export. Confiable:"
        '
        'txtNumeroExportadorConfiable
        '
        Me.txtNumeroExportadorConfiable.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNumeroExportadorConfiable.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNumeroExportadorConfiable.Location = New System.Drawing.Point(469, 60)
        Me.txtNumeroExportadorConfiable.MaxLength = 50
        Me.txtNumeroExportadorConfiable.Name = "txtNumeroExportadorConfiable"
        Me.txtNumeroExportadorConfiable.Size = New System.Drawing.Size(194, 20)
        Me.txtNumeroExportadorConfiable.TabIndex = 12
        Me.txtNumeroExportadorConfiable.Tag = ""
        '
        'cbIncoterm
        '
        Me.cbIncoterm.BackColor = System.Drawing.Color.AliceBlue
        Me.cbIncoterm.DropDownHeight = 200
        Me.cbIncoterm.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbIncoterm.DropDownWidth = 450
        Me.cbIncoterm.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbIncoterm.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbIncoterm.FormattingEnabled = True
        Me.cbIncoterm.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbIncoterm.IntegralHeight = False
        Me.cbIncoterm.Items.AddRange(New Object() {"", "Preescolar", "Primaria", "Secundaria", "Profesional técnico", "Bachillerato o su equivalente"})
        Me.cbIncoterm.Location = New System.Drawing.Point(773, 58)
        Me.cbIncoterm.Name = "cbIncoterm"
        Me.cbIncoterm.Size = New System.Drawing.Size(274, 22)
        Me.cbIncoterm.TabIndex = 14
        Me.cbIncoterm.Tag = ""
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(688, 61)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(68, 13)
        Me.Label9.TabIndex = 13
        Me.Label9.Text = "INCOTERM:"
        '
        'cbSubdivision
        '
        Me.cbSubdivision.BackColor = System.Drawing.Color.AliceBlue
        Me.cbSubdivision.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbSubdivision.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbSubdivision.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbSubdivision.FormattingEnabled = True
        Me.cbSubdivision.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbSubdivision.Items.AddRange(New Object() {"", "Preescolar", "Primaria", "Secundaria", "Profesional técnico", "Bachillerato o su equivalente"})
        Me.cbSubdivision.Location = New System.Drawing.Point(130, 86)
        Me.cbSubdivision.Name = "cbSubdivision"
        Me.cbSubdivision.Size = New System.Drawing.Size(161, 22)
        Me.cbSubdivision.TabIndex = 16
        Me.cbSubdivision.Tag = ""
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(45, 89)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(74, 13)
        Me.Label10.TabIndex = 15
        Me.Label10.Text = "Subdivisión:"
        '
        'txtTipoCambioUSD
        '
        Me.txtTipoCambioUSD.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTipoCambioUSD.Location = New System.Drawing.Point(130, 114)
        Me.txtTipoCambioUSD.MaxLength = 20
        Me.txtTipoCambioUSD.Name = "txtTipoCambioUSD"
        Me.txtTipoCambioUSD.Size = New System.Drawing.Size(86, 22)
        Me.txtTipoCambioUSD.TabIndex = 20
        Me.txtTipoCambioUSD.Tag = "Precio"
        Me.txtTipoCambioUSD.Text = "0"
        Me.txtTipoCambioUSD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(23, 117)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(104, 13)
        Me.Label11.TabIndex = 19
        Me.Label11.Text = "Tipo cambio USD:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(233, 117)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(65, 13)
        Me.Label12.TabIndex = 21
        Me.Label12.Text = "Total USD:"
        '
        'txtTotalUSD
        '
        Me.txtTotalUSD.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalUSD.Location = New System.Drawing.Point(303, 114)
        Me.txtTotalUSD.MaxLength = 20
        Me.txtTotalUSD.Name = "txtTotalUSD"
        Me.txtTotalUSD.Size = New System.Drawing.Size(86, 22)
        Me.txtTotalUSD.TabIndex = 22
        Me.txtTotalUSD.Tag = "Precio"
        Me.txtTotalUSD.Text = "0"
        Me.txtTotalUSD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(28, 179)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(209, 13)
        Me.Label1.TabIndex = 29
        Me.Label1.Text = "Num identif o Reg Fiscal Propietario:"
        Me.Label1.Visible = False
        '
        'txtNumRegIdTribPropietario
        '
        Me.txtNumRegIdTribPropietario.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNumRegIdTribPropietario.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNumRegIdTribPropietario.Location = New System.Drawing.Point(240, 176)
        Me.txtNumRegIdTribPropietario.MaxLength = 40
        Me.txtNumRegIdTribPropietario.Name = "txtNumRegIdTribPropietario"
        Me.txtNumRegIdTribPropietario.Size = New System.Drawing.Size(214, 20)
        Me.txtNumRegIdTribPropietario.TabIndex = 30
        Me.txtNumRegIdTribPropietario.Tag = ""
        Me.txtNumRegIdTribPropietario.Visible = False
        '
        'cbPaisPropietario
        '
        Me.cbPaisPropietario.BackColor = System.Drawing.Color.AliceBlue
        Me.cbPaisPropietario.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbPaisPropietario.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbPaisPropietario.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.cbPaisPropietario.FormattingEnabled = True
        Me.cbPaisPropietario.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbPaisPropietario.IntegralHeight = False
        Me.cbPaisPropietario.Location = New System.Drawing.Point(569, 174)
        Me.cbPaisPropietario.Name = "cbPaisPropietario"
        Me.cbPaisPropietario.Size = New System.Drawing.Size(155, 22)
        Me.cbPaisPropietario.TabIndex = 32
        Me.cbPaisPropietario.Tag = "PAC"
        Me.cbPaisPropietario.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(463, 179)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(99, 13)
        Me.Label3.TabIndex = 31
        Me.Label3.Text = "País propietario:"
        Me.Label3.Visible = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(357, 289)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(85, 13)
        Me.Label13.TabIndex = 37
        Me.Label13.Text = "País receptor:"
        '
        'cbPaisReceptor
        '
        Me.cbPaisReceptor.BackColor = System.Drawing.Color.AliceBlue
        Me.cbPaisReceptor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbPaisReceptor.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbPaisReceptor.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.cbPaisReceptor.FormattingEnabled = True
        Me.cbPaisReceptor.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbPaisReceptor.IntegralHeight = False
        Me.cbPaisReceptor.Location = New System.Drawing.Point(450, 284)
        Me.cbPaisReceptor.Name = "cbPaisReceptor"
        Me.cbPaisReceptor.Size = New System.Drawing.Size(97, 22)
        Me.cbPaisReceptor.TabIndex = 38
        Me.cbPaisReceptor.Tag = "PAC"
        '
        'cbEstadoReceptor
        '
        Me.cbEstadoReceptor.BackColor = System.Drawing.Color.AliceBlue
        Me.cbEstadoReceptor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbEstadoReceptor.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbEstadoReceptor.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.cbEstadoReceptor.FormattingEnabled = True
        Me.cbEstadoReceptor.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbEstadoReceptor.IntegralHeight = False
        Me.cbEstadoReceptor.Location = New System.Drawing.Point(665, 286)
        Me.cbEstadoReceptor.Name = "cbEstadoReceptor"
        Me.cbEstadoReceptor.Size = New System.Drawing.Size(135, 22)
        Me.cbEstadoReceptor.TabIndex = 40
        Me.cbEstadoReceptor.Tag = "PAC"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(562, 289)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(100, 13)
        Me.Label15.TabIndex = 39
        Me.Label15.Text = "Estado receptor:"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(27, 287)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(92, 13)
        Me.Label16.TabIndex = 35
        Me.Label16.Text = "Calle Receptor:"
        '
        'txtCalleReceptor
        '
        Me.txtCalleReceptor.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCalleReceptor.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCalleReceptor.Location = New System.Drawing.Point(126, 284)
        Me.txtCalleReceptor.MaxLength = 100
        Me.txtCalleReceptor.Name = "txtCalleReceptor"
        Me.txtCalleReceptor.Size = New System.Drawing.Size(214, 20)
        Me.txtCalleReceptor.TabIndex = 36
        Me.txtCalleReceptor.Tag = ""
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(808, 289)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(79, 13)
        Me.Label17.TabIndex = 41
        Me.Label17.Text = "CP Receptor:"
        '
        'txtCodigoPostalreceptor
        '
        Me.txtCodigoPostalreceptor.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCodigoPostalreceptor.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodigoPostalreceptor.Location = New System.Drawing.Point(894, 286)
        Me.txtCodigoPostalreceptor.MaxLength = 12
        Me.txtCodigoPostalreceptor.Name = "txtCodigoPostalreceptor"
        Me.txtCodigoPostalreceptor.Size = New System.Drawing.Size(68, 20)
        Me.txtCodigoPostalreceptor.TabIndex = 42
        Me.txtCodigoPostalreceptor.Tag = ""
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(301, 339)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(106, 13)
        Me.Label18.TabIndex = 49
        Me.Label18.Text = "País Destinatario:"
        '
        'cbPaisDestinatario
        '
        Me.cbPaisDestinatario.BackColor = System.Drawing.Color.AliceBlue
        Me.cbPaisDestinatario.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbPaisDestinatario.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbPaisDestinatario.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.cbPaisDestinatario.FormattingEnabled = True
        Me.cbPaisDestinatario.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbPaisDestinatario.IntegralHeight = False
        Me.cbPaisDestinatario.Location = New System.Drawing.Point(406, 334)
        Me.cbPaisDestinatario.Name = "cbPaisDestinatario"
        Me.cbPaisDestinatario.Size = New System.Drawing.Size(97, 22)
        Me.cbPaisDestinatario.TabIndex = 50
        Me.cbPaisDestinatario.Tag = "PAC"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(16, 313)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(216, 13)
        Me.Label19.TabIndex = 43
        Me.Label19.Text = "Num identif o Reg Fiscal Destinatario:"
        '
        'txtNumRegIdTribDestinatario
        '
        Me.txtNumRegIdTribDestinatario.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNumRegIdTribDestinatario.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNumRegIdTribDestinatario.Location = New System.Drawing.Point(235, 310)
        Me.txtNumRegIdTribDestinatario.MaxLength = 40
        Me.txtNumRegIdTribDestinatario.Name = "txtNumRegIdTribDestinatario"
        Me.txtNumRegIdTribDestinatario.Size = New System.Drawing.Size(214, 20)
        Me.txtNumRegIdTribDestinatario.TabIndex = 44
        Me.txtNumRegIdTribDestinatario.Tag = ""
        '
        'btnAgregarDestinatario
        '
        Me.btnAgregarDestinatario.BackColor = System.Drawing.Color.Transparent
        Me.btnAgregarDestinatario.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAgregarDestinatario.Image = My.Resources.Resources.Save
        Me.btnAgregarDestinatario.Location = New System.Drawing.Point(918, 332)
        Me.btnAgregarDestinatario.Name = "btnAgregarDestinatario"
        Me.btnAgregarDestinatario.Size = New System.Drawing.Size(40, 34)
        Me.btnAgregarDestinatario.TabIndex = 55
        Me.btnAgregarDestinatario.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'dgDestinatario
        '
        Me.dgDestinatario.AllowUserToAddRows = False
        Me.dgDestinatario.AllowUserToDeleteRows = False
        Me.dgDestinatario.AllowUserToOrderColumns = True
        Me.dgDestinatario.AllowUserToResizeRows = False
        DataGridViewCellStyle155.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle155.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle155.SelectionBackColor = System.Drawing.SystemColors.MenuHighlight
        DataGridViewCellStyle155.SelectionForeColor = System.Drawing.Color.White
        Me.dgDestinatario.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle155
        Me.dgDestinatario.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle156.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle156.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle156.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle156.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle156.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle156.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle156.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgDestinatario.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle156
        Me.dgDestinatario.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgDestinatario.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.clNumRegIdTribDestinatario, Me.clNombreDestinatario, Me.clCalleDestinatario, Me.clPaisDestinatario, Me.clEstadoDestinatario, Me.clCodigoPostalDestinatario, Me.clEliminarDestinatario})
        DataGridViewCellStyle157.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle157.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle157.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle157.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle157.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle157.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle157.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgDestinatario.DefaultCellStyle = DataGridViewCellStyle157
        Me.dgDestinatario.Location = New System.Drawing.Point(19, 364)
        Me.dgDestinatario.MultiSelect = False
        Me.dgDestinatario.Name = "dgDestinatario"
        Me.dgDestinatario.ReadOnly = True
        DataGridViewCellStyle158.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle158.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle158.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle158.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle158.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle158.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle158.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgDestinatario.RowHeadersDefaultCellStyle = DataGridViewCellStyle158
        Me.dgDestinatario.RowHeadersVisible = False
        Me.dgDestinatario.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgDestinatario.Size = New System.Drawing.Size(947, 75)
        Me.dgDestinatario.TabIndex = 56
        '
        'clNumRegIdTribDestinatario
        '
        Me.clNumRegIdTribDestinatario.HeaderText = "NumRegIdTrib"
        Me.clNumRegIdTribDestinatario.Name = "clNumRegIdTribDestinatario"
        Me.clNumRegIdTribDestinatario.ReadOnly = True
        Me.clNumRegIdTribDestinatario.Width = 250
        '
        'clNombreDestinatario
        '
        Me.clNombreDestinatario.HeaderText = "Nombre"
        Me.clNombreDestinatario.Name = "clNombreDestinatario"
        Me.clNombreDestinatario.ReadOnly = True
        '
        'clCalleDestinatario
        '
        Me.clCalleDestinatario.HeaderText = "Calle"
        Me.clCalleDestinatario.Name = "clCalleDestinatario"
        Me.clCalleDestinatario.ReadOnly = True
        '
        'clPaisDestinatario
        '
        Me.clPaisDestinatario.HeaderText = "Pais"
        Me.clPaisDestinatario.Name = "clPaisDestinatario"
        Me.clPaisDestinatario.ReadOnly = True
        Me.clPaisDestinatario.Width = 150
        '
        'clEstadoDestinatario
        '
        Me.clEstadoDestinatario.HeaderText = "Estado"
        Me.clEstadoDestinatario.Name = "clEstadoDestinatario"
        Me.clEstadoDestinatario.ReadOnly = True
        '
        'clCodigoPostalDestinatario
        '
        Me.clCodigoPostalDestinatario.HeaderText = "CP"
        Me.clCodigoPostalDestinatario.Name = "clCodigoPostalDestinatario"
        Me.clCodigoPostalDestinatario.ReadOnly = True
        '
        'clEliminarDestinatario
        '
        Me.clEliminarDestinatario.HeaderText = "Eliminar"
        Me.clEliminarDestinatario.Name = "clEliminarDestinatario"
        Me.clEliminarDestinatario.ReadOnly = True
        Me.clEliminarDestinatario.Text = "Eliminar"
        Me.clEliminarDestinatario.UseColumnTextForButtonValue = True
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(13, 339)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(110, 13)
        Me.Label20.TabIndex = 47
        Me.Label20.Text = "Calle Destinatario:"
        '
        'txtCalleDestinatario
        '
        Me.txtCalleDestinatario.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCalleDestinatario.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCalleDestinatario.Location = New System.Drawing.Point(126, 336)
        Me.txtCalleDestinatario.MaxLength = 100
        Me.txtCalleDestinatario.Name = "txtCalleDestinatario"
        Me.txtCalleDestinatario.Size = New System.Drawing.Size(169, 20)
        Me.txtCalleDestinatario.TabIndex = 48
        Me.txtCalleDestinatario.Tag = ""
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(755, 339)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(97, 13)
        Me.Label21.TabIndex = 53
        Me.Label21.Text = "CP Destinatario:"
        '
        'txtCodigoPostalDestinatario
        '
        Me.txtCodigoPostalDestinatario.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCodigoPostalDestinatario.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodigoPostalDestinatario.Location = New System.Drawing.Point(855, 336)
        Me.txtCodigoPostalDestinatario.MaxLength = 12
        Me.txtCodigoPostalDestinatario.Name = "txtCodigoPostalDestinatario"
        Me.txtCodigoPostalDestinatario.Size = New System.Drawing.Size(59, 20)
        Me.txtCodigoPostalDestinatario.TabIndex = 54
        Me.txtCodigoPostalDestinatario.Tag = ""
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(509, 339)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(121, 13)
        Me.Label22.TabIndex = 51
        Me.Label22.Text = "Estado Destinatario:"
        '
        'cbEstadoDestinatario
        '
        Me.cbEstadoDestinatario.BackColor = System.Drawing.Color.AliceBlue
        Me.cbEstadoDestinatario.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbEstadoDestinatario.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbEstadoDestinatario.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.cbEstadoDestinatario.FormattingEnabled = True
        Me.cbEstadoDestinatario.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbEstadoDestinatario.IntegralHeight = False
        Me.cbEstadoDestinatario.Location = New System.Drawing.Point(636, 336)
        Me.cbEstadoDestinatario.Name = "cbEstadoDestinatario"
        Me.cbEstadoDestinatario.Size = New System.Drawing.Size(111, 22)
        Me.cbEstadoDestinatario.TabIndex = 52
        Me.cbEstadoDestinatario.Tag = "PAC"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(457, 313)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(127, 13)
        Me.Label23.TabIndex = 45
        Me.Label23.Text = "Nombre Destinatario:"
        '
        'txtNombreDestinatario
        '
        Me.txtNombreDestinatario.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNombreDestinatario.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNombreDestinatario.Location = New System.Drawing.Point(590, 310)
        Me.txtNombreDestinatario.MaxLength = 40
        Me.txtNombreDestinatario.Name = "txtNombreDestinatario"
        Me.txtNombreDestinatario.Size = New System.Drawing.Size(368, 20)
        Me.txtNombreDestinatario.TabIndex = 46
        Me.txtNombreDestinatario.Tag = ""
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(712, 487)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(84, 13)
        Me.Label24.TabIndex = 67
        Me.Label24.Text = "Valor dólares:"
        '
        'txtValorDolares
        '
        Me.txtValorDolares.Location = New System.Drawing.Point(800, 484)
        Me.txtValorDolares.MaxLength = 10
        Me.txtValorDolares.Name = "txtValorDolares"
        Me.txtValorDolares.Size = New System.Drawing.Size(65, 20)
        Me.txtValorDolares.TabIndex = 68
        Me.txtValorDolares.Tag = "Cantidad aduana"
        Me.txtValorDolares.Text = "0"
        Me.txtValorDolares.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(494, 487)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(131, 13)
        Me.Label25.TabIndex = 65
        Me.Label25.Text = "Valor unitario aduana:"
        '
        'txtValorUnitarioAduana
        '
        Me.txtValorUnitarioAduana.Location = New System.Drawing.Point(632, 484)
        Me.txtValorUnitarioAduana.MaxLength = 10
        Me.txtValorUnitarioAduana.Name = "txtValorUnitarioAduana"
        Me.txtValorUnitarioAduana.Size = New System.Drawing.Size(65, 20)
        Me.txtValorUnitarioAduana.TabIndex = 66
        Me.txtValorUnitarioAduana.Tag = "Cantidad aduana"
        Me.txtValorUnitarioAduana.Text = "0"
        Me.txtValorUnitarioAduana.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(23, 484)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(105, 13)
        Me.Label26.TabIndex = 61
        Me.Label26.Text = "Cantidad aduana:"
        '
        'txtCantidadAduana
        '
        Me.txtCantidadAduana.Location = New System.Drawing.Point(132, 481)
        Me.txtCantidadAduana.MaxLength = 10
        Me.txtCantidadAduana.Name = "txtCantidadAduana"
        Me.txtCantidadAduana.Size = New System.Drawing.Size(65, 20)
        Me.txtCantidadAduana.TabIndex = 62
        Me.txtCantidadAduana.Tag = "Cantidad aduana"
        Me.txtCantidadAduana.Text = "0"
        Me.txtCantidadAduana.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(349, 458)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(124, 13)
        Me.Label27.TabIndex = 59
        Me.Label27.Text = "Fracción arancelaria:"
        '
        'txtFraccionArancelaria
        '
        Me.txtFraccionArancelaria.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtFraccionArancelaria.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFraccionArancelaria.Location = New System.Drawing.Point(479, 455)
        Me.txtFraccionArancelaria.MaxLength = 100
        Me.txtFraccionArancelaria.Name = "txtFraccionArancelaria"
        Me.txtFraccionArancelaria.Size = New System.Drawing.Size(109, 20)
        Me.txtFraccionArancelaria.TabIndex = 60
        Me.txtFraccionArancelaria.Tag = ""
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(13, 458)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(115, 13)
        Me.Label28.TabIndex = 57
        Me.Label28.Text = "Núm Identificación:"
        '
        'txtNoIdentificacion
        '
        Me.txtNoIdentificacion.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNoIdentificacion.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNoIdentificacion.Location = New System.Drawing.Point(132, 455)
        Me.txtNoIdentificacion.MaxLength = 100
        Me.txtNoIdentificacion.Name = "txtNoIdentificacion"
        Me.txtNoIdentificacion.Size = New System.Drawing.Size(194, 20)
        Me.txtNoIdentificacion.TabIndex = 58
        Me.txtNoIdentificacion.Tag = ""
        '
        'cbUnidadAduana
        '
        Me.cbUnidadAduana.BackColor = System.Drawing.Color.AliceBlue
        Me.cbUnidadAduana.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbUnidadAduana.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbUnidadAduana.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbUnidadAduana.FormattingEnabled = True
        Me.cbUnidadAduana.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbUnidadAduana.Location = New System.Drawing.Point(310, 481)
        Me.cbUnidadAduana.Name = "cbUnidadAduana"
        Me.cbUnidadAduana.Size = New System.Drawing.Size(161, 22)
        Me.cbUnidadAduana.TabIndex = 64
        Me.cbUnidadAduana.Tag = ""
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(213, 484)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(94, 13)
        Me.Label29.TabIndex = 63
        Me.Label29.Text = "Unidad aduana:"
        '
        'btnAgregarDetalle
        '
        Me.btnAgregarDetalle.BackColor = System.Drawing.Color.Transparent
        Me.btnAgregarDetalle.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAgregarDetalle.Image = My.Resources.Resources.Save
        Me.btnAgregarDetalle.Location = New System.Drawing.Point(887, 469)
        Me.btnAgregarDetalle.Name = "btnAgregarDetalle"
        Me.btnAgregarDetalle.Size = New System.Drawing.Size(40, 34)
        Me.btnAgregarDetalle.TabIndex = 69
        Me.btnAgregarDetalle.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'dgMercancias
        '
        Me.dgMercancias.AllowUserToAddRows = False
        Me.dgMercancias.AllowUserToDeleteRows = False
        Me.dgMercancias.AllowUserToOrderColumns = True
        Me.dgMercancias.AllowUserToResizeRows = False
        DataGridViewCellStyle159.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle159.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle159.SelectionBackColor = System.Drawing.SystemColors.MenuHighlight
        DataGridViewCellStyle159.SelectionForeColor = System.Drawing.Color.White
        Me.dgMercancias.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle159
        Me.dgMercancias.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle149.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle149.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle149.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle149.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle149.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle149.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle149.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgMercancias.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle149
        Me.dgMercancias.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgMercancias.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.clNoIdentificacion, Me.clFraccionArancelaria, Me.clCantidadAduanal, Me.clUnidadAduana, Me.clValorUnitarioAduana, Me.clValorDolares, Me.clDescripcion, Me.clEliminarDetalle})
        DataGridViewCellStyle150.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle150.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle150.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle150.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle150.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle150.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle150.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgMercancias.DefaultCellStyle = DataGridViewCellStyle150
        Me.dgMercancias.Location = New System.Drawing.Point(16, 509)
        Me.dgMercancias.MultiSelect = False
        Me.dgMercancias.Name = "dgMercancias"
        Me.dgMercancias.ReadOnly = True
        DataGridViewCellStyle160.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle160.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle160.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle160.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle160.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle160.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle160.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgMercancias.RowHeadersDefaultCellStyle = DataGridViewCellStyle160
        Me.dgMercancias.RowHeadersVisible = False
        Me.dgMercancias.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgMercancias.Size = New System.Drawing.Size(1031, 111)
        Me.dgMercancias.TabIndex = 70
        '
        'clNoIdentificacion
        '
        Me.clNoIdentificacion.HeaderText = "No Identif"
        Me.clNoIdentificacion.Name = "clNoIdentificacion"
        Me.clNoIdentificacion.ReadOnly = True
        Me.clNoIdentificacion.Width = 250
        '
        'clFraccionArancelaria
        '
        Me.clFraccionArancelaria.HeaderText = "F. Arancelaria"
        Me.clFraccionArancelaria.Name = "clFraccionArancelaria"
        Me.clFraccionArancelaria.ReadOnly = True
        Me.clFraccionArancelaria.Width = 150
        '
        'clCantidadAduanal
        '
        Me.clCantidadAduanal.HeaderText = "Cant Aduanal"
        Me.clCantidadAduanal.Name = "clCantidadAduanal"
        Me.clCantidadAduanal.ReadOnly = True
        '
        'clUnidadAduana
        '
        Me.clUnidadAduana.HeaderText = "U. Aduana"
        Me.clUnidadAduana.Name = "clUnidadAduana"
        Me.clUnidadAduana.ReadOnly = True
        '
        'clValorUnitarioAduana
        '
        Me.clValorUnitarioAduana.HeaderText = "Valor U. Aduana"
        Me.clValorUnitarioAduana.Name = "clValorUnitarioAduana"
        Me.clValorUnitarioAduana.ReadOnly = True
        '
        'clValorDolares
        '
        Me.clValorDolares.HeaderText = "Valor Dolares"
        Me.clValorDolares.Name = "clValorDolares"
        Me.clValorDolares.ReadOnly = True
        '
        'clDescripcion
        '
        Me.clDescripcion.HeaderText = "Descripciones"
        Me.clDescripcion.Name = "clDescripcion"
        Me.clDescripcion.ReadOnly = True
        Me.clDescripcion.Text = "Descripciones"
        Me.clDescripcion.UseColumnTextForButtonValue = True
        '
        'clEliminarDetalle
        '
        Me.clEliminarDetalle.HeaderText = "Eliminar"
        Me.clEliminarDetalle.Name = "clEliminarDetalle"
        Me.clEliminarDetalle.ReadOnly = True
        Me.clEliminarDetalle.Text = "Eliminar"
        Me.clEliminarDetalle.UseColumnTextForButtonValue = True
        '
        'txtSelloDigital
        '
        Me.txtSelloDigital.Location = New System.Drawing.Point(855, 8)
        Me.txtSelloDigital.Multiline = True
        Me.txtSelloDigital.Name = "txtSelloDigital"
        Me.txtSelloDigital.ReadOnly = True
        Me.txtSelloDigital.RootElement.StretchVertically = True
        Me.txtSelloDigital.Size = New System.Drawing.Size(52, 13)
        Me.txtSelloDigital.TabIndex = 8
        Me.txtSelloDigital.TabStop = False
        Me.txtSelloDigital.Tag = "SelloDigital"
        Me.txtSelloDigital.Visible = False
        '
        'txtCadenaOriginal
        '
        Me.txtCadenaOriginal.Location = New System.Drawing.Point(715, 8)
        Me.txtCadenaOriginal.Multiline = True
        Me.txtCadenaOriginal.Name = "txtCadenaOriginal"
        Me.txtCadenaOriginal.ReadOnly = True
        Me.txtCadenaOriginal.RootElement.StretchVertically = True
        Me.txtCadenaOriginal.Size = New System.Drawing.Size(49, 13)
        Me.txtCadenaOriginal.TabIndex = 6
        Me.txtCadenaOriginal.TabStop = False
        Me.txtCadenaOriginal.Tag = "cadenaoriginal"
        Me.txtCadenaOriginal.Visible = False
        '
        'txtMunicipio
        '
        Me.txtMunicipio.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtMunicipio.Location = New System.Drawing.Point(540, 149)
        Me.txtMunicipio.MaxLength = 100
        Me.txtMunicipio.Name = "txtMunicipio"
        Me.txtMunicipio.Size = New System.Drawing.Size(65, 20)
        Me.txtMunicipio.TabIndex = 28
        Me.txtMunicipio.Tag = "Municipio"
        '
        'RadLabel10
        '
        Me.RadLabel10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel10.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel10.Location = New System.Drawing.Point(408, 151)
        Me.RadLabel10.Name = "RadLabel10"
        Me.RadLabel10.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel10.Size = New System.Drawing.Size(129, 14)
        Me.RadLabel10.TabIndex = 27
        Me.RadLabel10.Text = "Clave Municipio emisor:"
        '
        'txtLocalidad
        '
        Me.txtLocalidad.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLocalidad.Location = New System.Drawing.Point(342, 149)
        Me.txtLocalidad.MaxLength = 100
        Me.txtLocalidad.Name = "txtLocalidad"
        Me.txtLocalidad.Size = New System.Drawing.Size(55, 20)
        Me.txtLocalidad.TabIndex = 26
        Me.txtLocalidad.Tag = "Localidad"
        '
        'RadLabel8
        '
        Me.RadLabel8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel8.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel8.Location = New System.Drawing.Point(208, 152)
        Me.RadLabel8.Name = "RadLabel8"
        Me.RadLabel8.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel8.Size = New System.Drawing.Size(130, 14)
        Me.RadLabel8.TabIndex = 25
        Me.RadLabel8.Text = "Clave Localidad emisor:"
        '
        'txtColonia
        '
        Me.txtColonia.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtColonia.Location = New System.Drawing.Point(130, 149)
        Me.txtColonia.MaxLength = 100
        Me.txtColonia.Name = "txtColonia"
        Me.txtColonia.Size = New System.Drawing.Size(67, 20)
        Me.txtColonia.TabIndex = 24
        Me.txtColonia.Tag = "Colonia"
        '
        'RadLabel7
        '
        Me.RadLabel7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel7.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel7.Location = New System.Drawing.Point(7, 152)
        Me.RadLabel7.Name = "RadLabel7"
        Me.RadLabel7.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel7.Size = New System.Drawing.Size(119, 14)
        Me.RadLabel7.TabIndex = 23
        Me.RadLabel7.Text = "Clave Colonia emisor:"
        '
        'frmComplementoComercioExterior33
        '
        Me.AllowResize = False
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.ClientSize = New System.Drawing.Size(1061, 726)
        Me.Controls.Add(Me.txtMunicipio)
        Me.Controls.Add(Me.RadLabel10)
        Me.Controls.Add(Me.txtLocalidad)
        Me.Controls.Add(Me.RadLabel8)
        Me.Controls.Add(Me.txtColonia)
        Me.Controls.Add(Me.RadLabel7)
        Me.Controls.Add(Me.txtSelloDigital)
        Me.Controls.Add(Me.txtCadenaOriginal)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.txtValorDolares)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.txtValorUnitarioAduana)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.txtCantidadAduana)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.txtFraccionArancelaria)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.txtNoIdentificacion)
        Me.Controls.Add(Me.cbUnidadAduana)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.btnAgregarDetalle)
        Me.Controls.Add(Me.dgMercancias)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.txtNombreDestinatario)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.txtCodigoPostalDestinatario)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.cbEstadoDestinatario)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.txtCalleDestinatario)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.cbPaisDestinatario)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.txtNumRegIdTribDestinatario)
        Me.Controls.Add(Me.btnAgregarDestinatario)
        Me.Controls.Add(Me.dgDestinatario)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.txtCodigoPostalreceptor)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.txtCalleReceptor)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.cbEstadoReceptor)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.cbPaisReceptor)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.cbPaisPropietario)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtNumRegIdTribPropietario)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.txtTotalUSD)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.txtTipoCambioUSD)
        Me.Controls.Add(Me.cbSubdivision)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.cbIncoterm)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txtNumeroExportadorConfiable)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txtNumeroCertificadoOrigen)
        Me.Controls.Add(Me.cbCertificadoOrigen)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.cbClavePedimento)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.cbMotivoTraslado)
        Me.Controls.Add(Me.btnAgregarPropietario)
        Me.Controls.Add(Me.dgPropietario)
        Me.Controls.Add(Me.txtidComplementoComercioExterior)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtObservaciones)
        Me.Controls.Add(Me.RadPanelBar3)
        Me.Name = "frmComplementoComercioExterior33"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmComplementoComercioExterior33"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.RadPanelBar3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadPanelBar3.ResumeLayout(False)
        Me.RadPanelBar3.PerformLayout()
        CType(Me.btnBuscar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtObservaciones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtidComplementoComercioExterior, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgPropietario, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnAgregarPropietario, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNumeroCertificadoOrigen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNumeroExportadorConfiable, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNumRegIdTribPropietario, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalleReceptor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCodigoPostalreceptor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNumRegIdTribDestinatario, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnAgregarDestinatario, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgDestinatario, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalleDestinatario, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCodigoPostalDestinatario, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNombreDestinatario, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFraccionArancelaria, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNoIdentificacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnAgregarDetalle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgMercancias, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSelloDigital, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCadenaOriginal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMunicipio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLocalidad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtColonia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
