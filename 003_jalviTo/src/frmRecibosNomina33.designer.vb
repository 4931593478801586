Partial Class frmRecibosNomina33
    Inherits Telerik.WinControls.UI.ShapedForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRecibosNomina33))
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.RadPanelBar3 = New Telerik.WinControls.UI.RadPanelBar()
        Me.btnMail = New Telerik.WinControls.UI.RadButton()
        Me.btnImprimir = New Telerik.WinControls.UI.RadButton()
        Me.btnTimbrar = New Telerik.WinControls.UI.RadButton()
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton()
        Me.btnBuscar = New Telerik.WinControls.UI.RadButton()
        Me.RadPanelBarGroupElement3 = New Telerik.WinControls.UI.RadPanelBarGroupElement()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cbNomina = New System.Windows.Forms.ComboBox()
        Me.dgRecibos = New System.Windows.Forms.DataGridView()
        Me.clEditar = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.clCancelar = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.clSeleccionar = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.cbTipoDocumento = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.chkTodos = New System.Windows.Forms.CheckBox()
        Me.txtNeto = New System.Windows.Forms.TextBox()
        Me.txtTotalDeducciones = New System.Windows.Forms.TextBox()
        Me.txtTotalPercepciones = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.btnPagos = New Telerik.WinControls.UI.RadButton()
        CType(Me.RadPanelBar3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadPanelBar3.SuspendLayout()
        CType(Me.btnMail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnImprimir, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnTimbrar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnBuscar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgRecibos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnPagos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RadPanelBar3
        '
        Me.RadPanelBar3.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.RadPanelBar3.Caption = "Default Caption"
        Me.RadPanelBar3.CaptionTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadPanelBar3.Controls.Add(Me.btnPagos)
        Me.RadPanelBar3.Controls.Add(Me.btnMail)
        Me.RadPanelBar3.Controls.Add(Me.btnImprimir)
        Me.RadPanelBar3.Controls.Add(Me.btnTimbrar)
        Me.RadPanelBar3.Controls.Add(Me.btnCerrar)
        Me.RadPanelBar3.Controls.Add(Me.btnBuscar)
        Me.RadPanelBar3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RadPanelBar3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadPanelBar3.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadPanelBarGroupElement3})
        Me.RadPanelBar3.Location = New System.Drawing.Point(0, 416)
        Me.RadPanelBar3.Name = "RadPanelBar3"
        Me.RadPanelBar3.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadPanelBar3.Size = New System.Drawing.Size(930, 89)
        Me.RadPanelBar3.TabIndex = 24
        Me.RadPanelBar3.Text = "RadPanelBar3"
        '
        'btnMail
        '
        Me.btnMail.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMail.BackColor = System.Drawing.Color.Transparent
        Me.btnMail.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnMail.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnMail.Image = My.Resources.Resources.email_icon_32x32
        Me.btnMail.Location = New System.Drawing.Point(746, 42)
        Me.btnMail.Name = "btnMail"
        Me.btnMail.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnMail.Size = New System.Drawing.Size(88, 35)
        Me.btnMail.TabIndex = 11
        Me.btnMail.Text = "En&viar"
        Me.btnMail.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnImprimir
        '
        Me.btnImprimir.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnImprimir.BackColor = System.Drawing.Color.Transparent
        Me.btnImprimir.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnImprimir.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnImprimir.Image = My.Resources.Resources.pdf_file
        Me.btnImprimir.Location = New System.Drawing.Point(660, 42)
        Me.btnImprimir.Name = "btnImprimir"
        Me.btnImprimir.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnImprimir.Size = New System.Drawing.Size(83, 35)
        Me.btnImprimir.TabIndex = 10
        Me.btnImprimir.Text = "Imprimir"
        Me.btnImprimir.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnTimbrar
        '
        Me.btnTimbrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTimbrar.BackColor = System.Drawing.Color.Transparent
        Me.btnTimbrar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnTimbrar.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTimbrar.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnTimbrar.Image = My.Resources.Resources.cfdi
        Me.btnTimbrar.Location = New System.Drawing.Point(575, 42)
        Me.btnTimbrar.Name = "btnTimbrar"
        Me.btnTimbrar.RootElement.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnTimbrar.Size = New System.Drawing.Size(83, 35)
        Me.btnTimbrar.TabIndex = 9
        Me.btnTimbrar.Text = "&Timbrar"
        Me.btnTimbrar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnCerrar
        '
        Me.btnCerrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCerrar.BackColor = System.Drawing.Color.Transparent
        Me.btnCerrar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCerrar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCerrar.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnCerrar.Image = My.Resources.Resources.Close1
        Me.btnCerrar.Location = New System.Drawing.Point(837, 42)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnCerrar.Size = New System.Drawing.Size(80, 35)
        Me.btnCerrar.TabIndex = 4
        Me.btnCerrar.Text = "&Cerrar"
        Me.btnCerrar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnBuscar
        '
        Me.btnBuscar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBuscar.BackColor = System.Drawing.Color.Transparent
        Me.btnBuscar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBuscar.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnBuscar.Image = My.Resources.Resources.Buscar2uscar
        Me.btnBuscar.Location = New System.Drawing.Point(491, 42)
        Me.btnBuscar.Name = "btnBuscar"
        Me.btnBuscar.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnBuscar.Size = New System.Drawing.Size(80, 35)
        Me.btnBuscar.TabIndex = 0
        Me.btnBuscar.Text = "&Buscar"
        Me.btnBuscar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'RadPanelBarGroupElement3
        '
        Me.RadPanelBarGroupElement3.Caption = "Recibos"
        Me.RadPanelBarGroupElement3.ContentPanel.BackColor = System.Drawing.SystemColors.Control
        Me.RadPanelBarGroupElement3.ContentPanel.CausesValidation = True
        Me.RadPanelBarGroupElement3.Expanded = True
        Me.RadPanelBarGroupElement3.GroupCollapseExplorerBarImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupCollapseExplorerBarImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.GroupCollapseVSImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupCollapseVSImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.GroupExpandExplorerBarImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupExpandExplorerBarImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.GroupExpandVSImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupExpandVSImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.Name = "RadPanelBarGroupElement3"
        Me.RadPanelBarGroupElement3.Text = "Recibos"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Calibri", 10.2!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label6.Location = New System.Drawing.Point(18, 40)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(119, 17)
        Me.Label6.TabIndex = 25
        Me.Label6.Text = "Seleccione Nómina:"
        '
        'cbNomina
        '
        Me.cbNomina.BackColor = System.Drawing.Color.AliceBlue
        Me.cbNomina.DropDownHeight = 200
        Me.cbNomina.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbNomina.DropDownWidth = 450
        Me.cbNomina.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbNomina.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbNomina.FormattingEnabled = True
        Me.cbNomina.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbNomina.IntegralHeight = False
        Me.cbNomina.Location = New System.Drawing.Point(140, 37)
        Me.cbNomina.Name = "cbNomina"
        Me.cbNomina.Size = New System.Drawing.Size(522, 22)
        Me.cbNomina.TabIndex = 26
        Me.cbNomina.Tag = "Seleccione Forma Pago"
        '
        'dgRecibos
        '
        Me.dgRecibos.AllowUserToAddRows = False
        Me.dgRecibos.AllowUserToDeleteRows = False
        Me.dgRecibos.AllowUserToResizeColumns = False
        Me.dgRecibos.AllowUserToResizeRows = False
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.Color.White
        Me.dgRecibos.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle8
        Me.dgRecibos.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgRecibos.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.dgRecibos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgRecibos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.clEditar, Me.clCancelar, Me.clSeleccionar})
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.Color.MidnightBlue
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgRecibos.DefaultCellStyle = DataGridViewCellStyle10
        Me.dgRecibos.Location = New System.Drawing.Point(5, 65)
        Me.dgRecibos.Name = "dgRecibos"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgRecibos.RowHeadersDefaultCellStyle = DataGridViewCellStyle11
        Me.dgRecibos.RowHeadersVisible = False
        Me.dgRecibos.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dgRecibos.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgRecibos.Size = New System.Drawing.Size(918, 326)
        Me.dgRecibos.TabIndex = 27
        '
        'clEditar
        '
        Me.clEditar.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.clEditar.FillWeight = 60.0!
        Me.clEditar.Frozen = True
        Me.clEditar.HeaderText = "Editar"
        Me.clEditar.Name = "clEditar"
        Me.clEditar.ReadOnly = True
        Me.clEditar.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.clEditar.Text = "Editar"
        Me.clEditar.UseColumnTextForButtonValue = True
        Me.clEditar.Width = 60
        '
        'clCancelar
        '
        Me.clCancelar.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.clCancelar.FillWeight = 60.0!
        Me.clCancelar.Frozen = True
        Me.clCancelar.HeaderText = "Cancelar"
        Me.clCancelar.Name = "clCancelar"
        Me.clCancelar.ReadOnly = True
        Me.clCancelar.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.clCancelar.Text = "Cancelar"
        Me.clCancelar.UseColumnTextForButtonValue = True
        Me.clCancelar.Width = 60
        '
        'clSeleccionar
        '
        Me.clSeleccionar.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.clSeleccionar.FillWeight = 30.0!
        Me.clSeleccionar.Frozen = True
        Me.clSeleccionar.HeaderText = ""
        Me.clSeleccionar.Name = "clSeleccionar"
        Me.clSeleccionar.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.clSeleccionar.Width = 30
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
        Me.cbTipoDocumento.Items.AddRange(New Object() {"Dobles", "Triples"})
        Me.cbTipoDocumento.Location = New System.Drawing.Point(754, 37)
        Me.cbTipoDocumento.Name = "cbTipoDocumento"
        Me.cbTipoDocumento.Size = New System.Drawing.Size(133, 22)
        Me.cbTipoDocumento.TabIndex = 29
        Me.cbTipoDocumento.Tag = "TipoDocumento"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(686, 41)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(62, 13)
        Me.Label4.TabIndex = 28
        Me.Label4.Text = "Tipo dcto:"
        '
        'chkTodos
        '
        Me.chkTodos.Location = New System.Drawing.Point(115, 71)
        Me.chkTodos.Name = "chkTodos"
        Me.chkTodos.Size = New System.Drawing.Size(14, 14)
        Me.chkTodos.TabIndex = 30
        Me.chkTodos.UseVisualStyleBackColor = True
        '
        'txtNeto
        '
        Me.txtNeto.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNeto.BackColor = System.Drawing.Color.AliceBlue
        Me.txtNeto.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtNeto.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNeto.Enabled = False
        Me.txtNeto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNeto.Location = New System.Drawing.Point(835, 397)
        Me.txtNeto.MaxLength = 20
        Me.txtNeto.Name = "txtNeto"
        Me.txtNeto.ReadOnly = True
        Me.txtNeto.Size = New System.Drawing.Size(82, 13)
        Me.txtNeto.TabIndex = 74
        Me.txtNeto.TabStop = False
        Me.txtNeto.Tag = ""
        Me.txtNeto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTotalDeducciones
        '
        Me.txtTotalDeducciones.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTotalDeducciones.BackColor = System.Drawing.Color.AliceBlue
        Me.txtTotalDeducciones.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTotalDeducciones.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTotalDeducciones.Enabled = False
        Me.txtTotalDeducciones.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalDeducciones.Location = New System.Drawing.Point(697, 397)
        Me.txtTotalDeducciones.MaxLength = 20
        Me.txtTotalDeducciones.Name = "txtTotalDeducciones"
        Me.txtTotalDeducciones.ReadOnly = True
        Me.txtTotalDeducciones.Size = New System.Drawing.Size(82, 13)
        Me.txtTotalDeducciones.TabIndex = 73
        Me.txtTotalDeducciones.TabStop = False
        Me.txtTotalDeducciones.Tag = ""
        Me.txtTotalDeducciones.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTotalPercepciones
        '
        Me.txtTotalPercepciones.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTotalPercepciones.BackColor = System.Drawing.Color.AliceBlue
        Me.txtTotalPercepciones.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTotalPercepciones.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTotalPercepciones.Enabled = False
        Me.txtTotalPercepciones.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalPercepciones.Location = New System.Drawing.Point(488, 397)
        Me.txtTotalPercepciones.MaxLength = 20
        Me.txtTotalPercepciones.Name = "txtTotalPercepciones"
        Me.txtTotalPercepciones.ReadOnly = True
        Me.txtTotalPercepciones.Size = New System.Drawing.Size(82, 13)
        Me.txtTotalPercepciones.TabIndex = 72
        Me.txtTotalPercepciones.TabStop = False
        Me.txtTotalPercepciones.Tag = ""
        Me.txtTotalPercepciones.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label17
        '
        Me.Label17.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(792, 397)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(36, 13)
        Me.Label17.TabIndex = 71
        Me.Label17.Text = "Neto:"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label16
        '
        Me.Label16.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(582, 397)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(112, 13)
        Me.Label16.TabIndex = 70
        Me.Label16.Text = "Total deducciones:"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Me.Label13.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(367, 397)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(116, 13)
        Me.Label13.TabIndex = 69
        Me.Label13.Text = "Total percepciones"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnPagos
        '
        Me.btnPagos.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPagos.BackColor = System.Drawing.Color.Transparent
        Me.btnPagos.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPagos.Enabled = False
        Me.btnPagos.Image = My.Resources.Resources.Dinero
        Me.btnPagos.Location = New System.Drawing.Point(21, 42)
        Me.btnPagos.Name = "btnPagos"
        Me.btnPagos.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnPagos.Size = New System.Drawing.Size(73, 35)
        Me.btnPagos.TabIndex = 12
        Me.btnPagos.Text = "Pa&gos"
        Me.btnPagos.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'frmRecibosNomina33
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.ClientSize = New System.Drawing.Size(930, 505)
        Me.Controls.Add(Me.txtNeto)
        Me.Controls.Add(Me.txtTotalDeducciones)
        Me.Controls.Add(Me.txtTotalPercepciones)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.chkTodos)
        Me.Controls.Add(Me.cbTipoDocumento)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.dgRecibos)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.cbNomina)
        Me.Controls.Add(Me.RadPanelBar3)
        Me.Name = "frmRecibosNomina33"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmRecibosNomina33"
        CType(Me.RadPanelBar3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadPanelBar3.ResumeLayout(False)
        Me.RadPanelBar3.PerformLayout()
        CType(Me.btnMail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnImprimir, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnTimbrar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnBuscar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgRecibos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnPagos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
