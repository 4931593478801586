Partial Class frmAddendaTordatra33
    Inherits Telerik.WinControls.UI.ShapedForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAddendaTordatra33))
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.RadPanelBar1 = New Telerik.WinControls.UI.RadPanelBar()
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton()
        Me.btnGuardar = New Telerik.WinControls.UI.RadButton()
        Me.RadPanelBarGroupElement3 = New Telerik.WinControls.UI.RadPanelBarGroupElement()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtSerie = New Telerik.WinControls.UI.RadTextBox()
        Me.txtRutaXML = New Telerik.WinControls.UI.RadTextBox()
        Me.txtFolio = New Telerik.WinControls.UI.RadTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtretencion = New Telerik.WinControls.UI.RadTextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.dgDetalle = New System.Windows.Forms.DataGridView()
        Me.clidProducto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clProducto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clCantidad = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clPrecioInicial = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clPrecioFinal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clPorcentajeDescuento = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clDescuento = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clIEPS = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clSubTotalSinDesc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clSubTotalConDesc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clIVA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clTotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clUnidadMedida = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clRetencionIVA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clISR = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clIMCD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clISSH = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clObservaciones = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.panelPie = New Telerik.WinControls.UI.RadPanel()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.txtTotalISSH = New System.Windows.Forms.TextBox()
        Me.txtTotalIMCD = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.txtTotalISR = New System.Windows.Forms.TextBox()
        Me.txtTotalRetIVA = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txtTotalIEPS = New System.Windows.Forms.TextBox()
        Me.lblCantidadLetras = New System.Windows.Forms.Label()
        Me.txtTotal = New System.Windows.Forms.TextBox()
        Me.txtTotalIVA = New System.Windows.Forms.TextBox()
        Me.txtSubTotalConDesc = New System.Windows.Forms.TextBox()
        Me.txtTotalDescuento = New System.Windows.Forms.TextBox()
        Me.txtSubTotalSinDesc = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtidFactura = New Telerik.WinControls.UI.RadTextBox()
        Me.btnBuscar = New Telerik.WinControls.UI.RadButton()
        Me.txtBrand = New Telerik.WinControls.UI.RadTextBox()
        Me.txtVendor = New Telerik.WinControls.UI.RadTextBox()
        Me.txtnombre_buque = New Telerik.WinControls.UI.RadTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtviaje_numero = New Telerik.WinControls.UI.RadTextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtfecha_atraque = New Telerik.WinControls.UI.RadTextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtfecha_zarpe = New Telerik.WinControls.UI.RadTextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtcantidad_unidades = New Telerik.WinControls.UI.RadTextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtvalor_unitario = New Telerik.WinControls.UI.RadTextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtline_number = New Telerik.WinControls.UI.RadTextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtorden_trabajo = New Telerik.WinControls.UI.RadTextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.txtorden_compra = New Telerik.WinControls.UI.RadTextBox()
        Me.txtmaterial_number = New Telerik.WinControls.UI.RadTextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtorder_value = New Telerik.WinControls.UI.RadTextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txtmaterial_description = New Telerik.WinControls.UI.RadTextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.txtcontainer_number = New Telerik.WinControls.UI.RadTextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.txtdelivery_date = New Telerik.WinControls.UI.RadTextBox()
        Me.txtsemana_facturar = New Telerik.WinControls.UI.RadTextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.txtcomments = New Telerik.WinControls.UI.RadTextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.txtimporte_retencion = New Telerik.WinControls.UI.RadTextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.txtiva_importe = New Telerik.WinControls.UI.RadTextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.txtporcentaje_iva = New Telerik.WinControls.UI.RadTextBox()
        Me.Eliminar = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.clretencion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btnAgregar = New Telerik.WinControls.UI.RadButton()
        Me.dgTordatra = New System.Windows.Forms.DataGridView()
        Me.EliminarTordatra = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.cl1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cl2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cl3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cl4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cl5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cl6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cl7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cl8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cl9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cl10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cl11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cl12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cl13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cl14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cl15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cl16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cl17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cl18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cl19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cl20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cl21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cl22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.RadPanelBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadPanelBar1.SuspendLayout()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSerie, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRutaXML, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFolio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtretencion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgDetalle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.panelPie, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelPie.SuspendLayout()
        CType(Me.txtidFactura, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnBuscar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBrand, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVendor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtnombre_buque, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtviaje_numero, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtfecha_atraque, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtfecha_zarpe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtcantidad_unidades, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtvalor_unitario, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtline_number, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtorden_trabajo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtorden_compra, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtmaterial_number, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtorder_value, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtmaterial_description, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtcontainer_number, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtdelivery_date, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtsemana_facturar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtcomments, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtimporte_retencion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtiva_importe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtporcentaje_iva, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnAgregar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgTordatra, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RadPanelBar1
        '
        Me.RadPanelBar1.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.RadPanelBar1.Caption = "Default Caption"
        Me.RadPanelBar1.CaptionTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadPanelBar1.Controls.Add(Me.btnCerrar)
        Me.RadPanelBar1.Controls.Add(Me.btnGuardar)
        Me.RadPanelBar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RadPanelBar1.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadPanelBarGroupElement3})
        Me.RadPanelBar1.Location = New System.Drawing.Point(0, 456)
        Me.RadPanelBar1.Name = "RadPanelBar1"
        Me.RadPanelBar1.Size = New System.Drawing.Size(938, 95)
        Me.RadPanelBar1.TabIndex = 54
        Me.RadPanelBar1.Text = "Addenda Zennotro"
        '
        'btnCerrar
        '
        Me.btnCerrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCerrar.BackColor = System.Drawing.Color.Transparent
        Me.btnCerrar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCerrar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCerrar.Image = My.Resources.Resources.Close1
        Me.btnCerrar.Location = New System.Drawing.Point(843, 41)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.Size = New System.Drawing.Size(80, 35)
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
        Me.btnGuardar.Location = New System.Drawing.Point(756, 41)
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.Size = New System.Drawing.Size(81, 35)
        Me.btnGuardar.TabIndex = 1
        Me.btnGuardar.Text = "&Guardar"
        Me.btnGuardar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'RadPanelBarGroupElement3
        '
        Me.RadPanelBarGroupElement3.Caption = "Addenda Tordatra"
        '
        '
        '
        Me.RadPanelBarGroupElement3.ContentPanel.BackColor = System.Drawing.SystemColors.Control
        Me.RadPanelBarGroupElement3.ContentPanel.CausesValidation = True
        Me.RadPanelBarGroupElement3.Expanded = True
        Me.RadPanelBarGroupElement3.GroupCollapseExplorerBarImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupCollapseExplorerBarImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.GroupCollapseVSImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupCollapseVSImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.GroupExpandExplorerBarImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupExpandExplorerBarImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.GroupExpandVSImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupExpandVSImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.Name = "RadPanelBarGroupElement3"
        Me.RadPanelBarGroupElement3.Selected = True
        Me.RadPanelBarGroupElement3.Text = "Addenda Tordatra"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(228, 35)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(252, 19)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "AGREGAR ADDENDA TORDATRA"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(109, 70)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(70, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Factura No:"
        '
        'txtSerie
        '
        Me.txtSerie.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtSerie.Enabled = False
        Me.txtSerie.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSerie.Location = New System.Drawing.Point(183, 67)
        Me.txtSerie.Name = "txtSerie"
        Me.txtSerie.ReadOnly = True
        Me.txtSerie.Size = New System.Drawing.Size(55, 20)
        Me.txtSerie.TabIndex = 4
        Me.txtSerie.TabStop = False
        Me.txtSerie.Tag = "Banco"
        '
        'txtRutaXML
        '
        Me.txtRutaXML.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtRutaXML.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRutaXML.Location = New System.Drawing.Point(329, 67)
        Me.txtRutaXML.MaxLength = 50
        Me.txtRutaXML.Name = "txtRutaXML"
        Me.txtRutaXML.Size = New System.Drawing.Size(426, 20)
        Me.txtRutaXML.TabIndex = 6
        Me.txtRutaXML.Tag = ""
        Me.txtRutaXML.Visible = False
        '
        'txtFolio
        '
        Me.txtFolio.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtFolio.Enabled = False
        Me.txtFolio.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFolio.Location = New System.Drawing.Point(247, 67)
        Me.txtFolio.Name = "txtFolio"
        Me.txtFolio.ReadOnly = True
        Me.txtFolio.Size = New System.Drawing.Size(61, 20)
        Me.txtFolio.TabIndex = 5
        Me.txtFolio.TabStop = False
        Me.txtFolio.Tag = ""
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(23, 177)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(64, 13)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "retencion:"
        '
        'txtretencion
        '
        Me.txtretencion.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtretencion.Location = New System.Drawing.Point(90, 174)
        Me.txtretencion.Name = "txtretencion"
        Me.txtretencion.Size = New System.Drawing.Size(29, 20)
        Me.txtretencion.TabIndex = 10
        Me.txtretencion.Tag = ""
        Me.txtretencion.Text = "1"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(128, 177)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(43, 13)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "Brand:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(241, 177)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(50, 13)
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "Vendor:"
        '
        'dgDetalle
        '
        Me.dgDetalle.AllowUserToAddRows = False
        Me.dgDetalle.AllowUserToDeleteRows = False
        Me.dgDetalle.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgDetalle.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.dgDetalle.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgDetalle.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.clidProducto, Me.clProducto, Me.clCantidad, Me.clPrecioInicial, Me.clPrecioFinal, Me.clPorcentajeDescuento, Me.clDescuento, Me.clIEPS, Me.clSubTotalSinDesc, Me.clSubTotalConDesc, Me.clIVA, Me.clTotal, Me.clUnidadMedida, Me.clRetencionIVA, Me.clISR, Me.clIMCD, Me.clISSH, Me.clObservaciones})
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgDetalle.DefaultCellStyle = DataGridViewCellStyle13
        Me.dgDetalle.Location = New System.Drawing.Point(666, 5)
        Me.dgDetalle.Name = "dgDetalle"
        Me.dgDetalle.ReadOnly = True
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgDetalle.RowHeadersDefaultCellStyle = DataGridViewCellStyle14
        Me.dgDetalle.Size = New System.Drawing.Size(246, 49)
        Me.dgDetalle.TabIndex = 2
        Me.dgDetalle.Visible = False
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
        'clProducto
        '
        Me.clProducto.HeaderText = "Producto"
        Me.clProducto.Name = "clProducto"
        Me.clProducto.ReadOnly = True
        Me.clProducto.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.clProducto.Width = 200
        '
        'clCantidad
        '
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle20.Format = "N4"
        DataGridViewCellStyle20.NullValue = Nothing
        Me.clCantidad.DefaultCellStyle = DataGridViewCellStyle20
        Me.clCantidad.HeaderText = "Cantidad"
        Me.clCantidad.Name = "clCantidad"
        Me.clCantidad.ReadOnly = True
        Me.clCantidad.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.clCantidad.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.clCantidad.Width = 60
        '
        'clPrecioInicial
        '
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle21.Format = "c2"
        DataGridViewCellStyle21.NullValue = Nothing
        Me.clPrecioInicial.DefaultCellStyle = DataGridViewCellStyle21
        Me.clPrecioInicial.HeaderText = "Precio"
        Me.clPrecioInicial.Name = "clPrecioInicial"
        Me.clPrecioInicial.ReadOnly = True
        Me.clPrecioInicial.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.clPrecioInicial.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.clPrecioInicial.Width = 60
        '
        'clPrecioFinal
        '
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle22.Format = "c2"
        Me.clPrecioFinal.DefaultCellStyle = DataGridViewCellStyle22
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
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle23.Format = "C2"
        DataGridViewCellStyle23.NullValue = Nothing
        Me.clDescuento.DefaultCellStyle = DataGridViewCellStyle23
        Me.clDescuento.HeaderText = "Descuento"
        Me.clDescuento.Name = "clDescuento"
        Me.clDescuento.ReadOnly = True
        Me.clDescuento.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.clDescuento.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.clDescuento.Visible = False
        Me.clDescuento.Width = 60
        '
        'clIEPS
        '
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle24.Format = "C2"
        Me.clIEPS.DefaultCellStyle = DataGridViewCellStyle24
        Me.clIEPS.HeaderText = "IEPS"
        Me.clIEPS.Name = "clIEPS"
        Me.clIEPS.ReadOnly = True
        Me.clIEPS.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.clIEPS.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.clIEPS.Width = 60
        '
        'clSubTotalSinDesc
        '
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle25.Format = "C2"
        DataGridViewCellStyle25.NullValue = Nothing
        Me.clSubTotalSinDesc.DefaultCellStyle = DataGridViewCellStyle25
        Me.clSubTotalSinDesc.HeaderText = "SubTotalSinDesc"
        Me.clSubTotalSinDesc.Name = "clSubTotalSinDesc"
        Me.clSubTotalSinDesc.ReadOnly = True
        Me.clSubTotalSinDesc.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.clSubTotalSinDesc.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.clSubTotalSinDesc.Width = 80
        '
        'clSubTotalConDesc
        '
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle26.Format = "C2"
        DataGridViewCellStyle26.NullValue = Nothing
        Me.clSubTotalConDesc.DefaultCellStyle = DataGridViewCellStyle26
        Me.clSubTotalConDesc.HeaderText = "SubTotal"
        Me.clSubTotalConDesc.Name = "clSubTotalConDesc"
        Me.clSubTotalConDesc.ReadOnly = True
        Me.clSubTotalConDesc.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.clSubTotalConDesc.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.clSubTotalConDesc.Visible = False
        Me.clSubTotalConDesc.Width = 80
        '
        'clIVA
        '
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle27.Format = "C2"
        DataGridViewCellStyle27.NullValue = Nothing
        Me.clIVA.DefaultCellStyle = DataGridViewCellStyle27
        Me.clIVA.HeaderText = "IVA"
        Me.clIVA.Name = "clIVA"
        Me.clIVA.ReadOnly = True
        Me.clIVA.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.clIVA.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.clIVA.Width = 60
        '
        'clTotal
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "C2"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.clTotal.DefaultCellStyle = DataGridViewCellStyle3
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
        '
        'clRetencionIVA
        '
        Me.clRetencionIVA.HeaderText = "RetIVA"
        Me.clRetencionIVA.Name = "clRetencionIVA"
        Me.clRetencionIVA.ReadOnly = True
        Me.clRetencionIVA.Visible = False
        '
        'clISR
        '
        Me.clISR.HeaderText = "ISR"
        Me.clISR.Name = "clISR"
        Me.clISR.ReadOnly = True
        Me.clISR.Visible = False
        '
        'clIMCD
        '
        Me.clIMCD.HeaderText = "IMCD"
        Me.clIMCD.Name = "clIMCD"
        Me.clIMCD.ReadOnly = True
        Me.clIMCD.Visible = False
        '
        'clISSH
        '
        Me.clISSH.HeaderText = "ISSH"
        Me.clISSH.Name = "clISSH"
        Me.clISSH.ReadOnly = True
        Me.clISSH.Visible = False
        '
        'clObservaciones
        '
        Me.clObservaciones.HeaderText = "Observaciones"
        Me.clObservaciones.Name = "clObservaciones"
        Me.clObservaciones.ReadOnly = True
        '
        'panelPie
        '
        Me.panelPie.Controls.Add(Me.Label35)
        Me.panelPie.Controls.Add(Me.txtTotalISSH)
        Me.panelPie.Controls.Add(Me.txtTotalIMCD)
        Me.panelPie.Controls.Add(Me.Label36)
        Me.panelPie.Controls.Add(Me.Label25)
        Me.panelPie.Controls.Add(Me.txtTotalISR)
        Me.panelPie.Controls.Add(Me.txtTotalRetIVA)
        Me.panelPie.Controls.Add(Me.Label26)
        Me.panelPie.Controls.Add(Me.Label22)
        Me.panelPie.Controls.Add(Me.txtTotalIEPS)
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
        Me.panelPie.Location = New System.Drawing.Point(12, 103)
        Me.panelPie.Name = "panelPie"
        Me.panelPie.Size = New System.Drawing.Size(917, 62)
        Me.panelPie.TabIndex = 8
        '
        'Label35
        '
        Me.Label35.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(416, 45)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(35, 12)
        Me.Label35.TabIndex = 85
        Me.Label35.Text = "ISSH:"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label35.Visible = False
        '
        'txtTotalISSH
        '
        Me.txtTotalISSH.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTotalISSH.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTotalISSH.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTotalISSH.Enabled = False
        Me.txtTotalISSH.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalISSH.Location = New System.Drawing.Point(458, 45)
        Me.txtTotalISSH.MaxLength = 20
        Me.txtTotalISSH.Name = "txtTotalISSH"
        Me.txtTotalISSH.ReadOnly = True
        Me.txtTotalISSH.Size = New System.Drawing.Size(82, 11)
        Me.txtTotalISSH.TabIndex = 84
        Me.txtTotalISSH.TabStop = False
        Me.txtTotalISSH.Tag = ""
        Me.txtTotalISSH.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTotalISSH.Visible = False
        '
        'txtTotalIMCD
        '
        Me.txtTotalIMCD.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTotalIMCD.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTotalIMCD.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTotalIMCD.Enabled = False
        Me.txtTotalIMCD.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalIMCD.Location = New System.Drawing.Point(455, 2)
        Me.txtTotalIMCD.MaxLength = 20
        Me.txtTotalIMCD.Name = "txtTotalIMCD"
        Me.txtTotalIMCD.ReadOnly = True
        Me.txtTotalIMCD.Size = New System.Drawing.Size(82, 11)
        Me.txtTotalIMCD.TabIndex = 83
        Me.txtTotalIMCD.TabStop = False
        Me.txtTotalIMCD.Tag = ""
        Me.txtTotalIMCD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTotalIMCD.Visible = False
        '
        'Label36
        '
        Me.Label36.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(415, 2)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(39, 12)
        Me.Label36.TabIndex = 82
        Me.Label36.Text = "IMCD:"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label36.Visible = False
        '
        'Label25
        '
        Me.Label25.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(423, 32)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(28, 12)
        Me.Label25.TabIndex = 81
        Me.Label25.Text = "ISR:"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtTotalISR
        '
        Me.txtTotalISR.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTotalISR.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTotalISR.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTotalISR.Enabled = False
        Me.txtTotalISR.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalISR.Location = New System.Drawing.Point(455, 32)
        Me.txtTotalISR.MaxLength = 20
        Me.txtTotalISR.Name = "txtTotalISR"
        Me.txtTotalISR.ReadOnly = True
        Me.txtTotalISR.Size = New System.Drawing.Size(82, 11)
        Me.txtTotalISR.TabIndex = 80
        Me.txtTotalISR.TabStop = False
        Me.txtTotalISR.Tag = ""
        Me.txtTotalISR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTotalRetIVA
        '
        Me.txtTotalRetIVA.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTotalRetIVA.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTotalRetIVA.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTotalRetIVA.Enabled = False
        Me.txtTotalRetIVA.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalRetIVA.Location = New System.Drawing.Point(455, 17)
        Me.txtTotalRetIVA.MaxLength = 20
        Me.txtTotalRetIVA.Name = "txtTotalRetIVA"
        Me.txtTotalRetIVA.ReadOnly = True
        Me.txtTotalRetIVA.Size = New System.Drawing.Size(82, 11)
        Me.txtTotalRetIVA.TabIndex = 79
        Me.txtTotalRetIVA.TabStop = False
        Me.txtTotalRetIVA.Tag = ""
        Me.txtTotalRetIVA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label26
        '
        Me.Label26.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(402, 17)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(50, 12)
        Me.Label26.TabIndex = 78
        Me.Label26.Text = "Ret IVA:"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label22
        '
        Me.Label22.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(593, 41)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(35, 13)
        Me.Label22.TabIndex = 73
        Me.Label22.Text = "IEPS:"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtTotalIEPS
        '
        Me.txtTotalIEPS.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTotalIEPS.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTotalIEPS.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTotalIEPS.Enabled = False
        Me.txtTotalIEPS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalIEPS.Location = New System.Drawing.Point(634, 41)
        Me.txtTotalIEPS.MaxLength = 20
        Me.txtTotalIEPS.Name = "txtTotalIEPS"
        Me.txtTotalIEPS.ReadOnly = True
        Me.txtTotalIEPS.Size = New System.Drawing.Size(82, 13)
        Me.txtTotalIEPS.TabIndex = 72
        Me.txtTotalIEPS.TabStop = False
        Me.txtTotalIEPS.Tag = ""
        Me.txtTotalIEPS.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        'txtTotal
        '
        Me.txtTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTotal.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTotal.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTotal.Enabled = False
        Me.txtTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotal.Location = New System.Drawing.Point(824, 41)
        Me.txtTotal.MaxLength = 20
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.ReadOnly = True
        Me.txtTotal.Size = New System.Drawing.Size(82, 13)
        Me.txtTotal.TabIndex = 68
        Me.txtTotal.TabStop = False
        Me.txtTotal.Tag = ""
        Me.txtTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTotalIVA
        '
        Me.txtTotalIVA.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTotalIVA.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTotalIVA.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTotalIVA.Enabled = False
        Me.txtTotalIVA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalIVA.Location = New System.Drawing.Point(824, 24)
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
        Me.txtSubTotalConDesc.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSubTotalConDesc.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtSubTotalConDesc.Enabled = False
        Me.txtSubTotalConDesc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSubTotalConDesc.Location = New System.Drawing.Point(824, 7)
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
        Me.txtTotalDescuento.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTotalDescuento.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTotalDescuento.Enabled = False
        Me.txtTotalDescuento.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalDescuento.Location = New System.Drawing.Point(634, 24)
        Me.txtTotalDescuento.MaxLength = 20
        Me.txtTotalDescuento.Name = "txtTotalDescuento"
        Me.txtTotalDescuento.ReadOnly = True
        Me.txtTotalDescuento.Size = New System.Drawing.Size(82, 13)
        Me.txtTotalDescuento.TabIndex = 65
        Me.txtTotalDescuento.TabStop = False
        Me.txtTotalDescuento.Tag = ""
        Me.txtTotalDescuento.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSubTotalSinDesc
        '
        Me.txtSubTotalSinDesc.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSubTotalSinDesc.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSubTotalSinDesc.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtSubTotalSinDesc.Enabled = False
        Me.txtSubTotalSinDesc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSubTotalSinDesc.Location = New System.Drawing.Point(634, 7)
        Me.txtSubTotalSinDesc.MaxLength = 20
        Me.txtSubTotalSinDesc.Name = "txtSubTotalSinDesc"
        Me.txtSubTotalSinDesc.ReadOnly = True
        Me.txtSubTotalSinDesc.Size = New System.Drawing.Size(82, 13)
        Me.txtSubTotalSinDesc.TabIndex = 64
        Me.txtSubTotalSinDesc.TabStop = False
        Me.txtSubTotalSinDesc.Tag = ""
        Me.txtSubTotalSinDesc.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label17
        '
        Me.Label17.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(763, 41)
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
        Me.Label16.Location = New System.Drawing.Point(772, 24)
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
        Me.Label15.Location = New System.Drawing.Point(569, 7)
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
        Me.Label14.Location = New System.Drawing.Point(562, 24)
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
        Me.Label13.Location = New System.Drawing.Point(739, 7)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(66, 13)
        Me.Label13.TabIndex = 54
        Me.Label13.Text = "Sub Total:"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtidFactura
        '
        Me.txtidFactura.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtidFactura.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtidFactura.Location = New System.Drawing.Point(12, 54)
        Me.txtidFactura.Name = "txtidFactura"
        Me.txtidFactura.Size = New System.Drawing.Size(55, 20)
        Me.txtidFactura.TabIndex = 0
        Me.txtidFactura.Tag = ""
        Me.txtidFactura.Visible = False
        '
        'btnBuscar
        '
        Me.btnBuscar.BackColor = System.Drawing.Color.Transparent
        Me.btnBuscar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBuscar.Image = My.Resources.Resources.Buscar2uscar
        Me.btnBuscar.Location = New System.Drawing.Point(314, 58)
        Me.btnBuscar.Name = "btnBuscar"
        Me.btnBuscar.Size = New System.Drawing.Size(75, 39)
        Me.btnBuscar.TabIndex = 7
        Me.btnBuscar.Text = "&Buscar"
        Me.btnBuscar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.btnBuscar.Visible = False
        '
        'txtBrand
        '
        Me.txtBrand.Location = New System.Drawing.Point(177, 174)
        Me.txtBrand.Name = "txtBrand"
        Me.txtBrand.Size = New System.Drawing.Size(61, 20)
        Me.txtBrand.TabIndex = 12
        Me.txtBrand.Tag = ""
        Me.txtBrand.Text = "Tordatra"
        '
        'txtVendor
        '
        Me.txtVendor.Location = New System.Drawing.Point(294, 174)
        Me.txtVendor.Name = "txtVendor"
        Me.txtVendor.Size = New System.Drawing.Size(61, 20)
        Me.txtVendor.TabIndex = 14
        Me.txtVendor.Tag = ""
        '
        'txtnombre_buque
        '
        Me.txtnombre_buque.Location = New System.Drawing.Point(415, 174)
        Me.txtnombre_buque.Name = "txtnombre_buque"
        Me.txtnombre_buque.Size = New System.Drawing.Size(61, 20)
        Me.txtnombre_buque.TabIndex = 16
        Me.txtnombre_buque.Tag = ""
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(367, 177)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(45, 13)
        Me.Label1.TabIndex = 15
        Me.Label1.Text = "Buque:"
        '
        'txtviaje_numero
        '
        Me.txtviaje_numero.Location = New System.Drawing.Point(529, 174)
        Me.txtviaje_numero.Name = "txtviaje_numero"
        Me.txtviaje_numero.Size = New System.Drawing.Size(61, 20)
        Me.txtviaje_numero.TabIndex = 18
        Me.txtviaje_numero.Tag = ""
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(487, 177)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(38, 13)
        Me.Label6.TabIndex = 17
        Me.Label6.Text = "Viaje:"
        '
        'txtfecha_atraque
        '
        Me.txtfecha_atraque.Location = New System.Drawing.Point(845, 174)
        Me.txtfecha_atraque.Name = "txtfecha_atraque"
        Me.txtfecha_atraque.Size = New System.Drawing.Size(61, 20)
        Me.txtfecha_atraque.TabIndex = 22
        Me.txtfecha_atraque.Tag = ""
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(751, 177)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(93, 13)
        Me.Label7.TabIndex = 21
        Me.Label7.Text = "fecha_atraque:"
        '
        'txtfecha_zarpe
        '
        Me.txtfecha_zarpe.Location = New System.Drawing.Point(679, 174)
        Me.txtfecha_zarpe.Name = "txtfecha_zarpe"
        Me.txtfecha_zarpe.Size = New System.Drawing.Size(61, 20)
        Me.txtfecha_zarpe.TabIndex = 20
        Me.txtfecha_zarpe.Tag = ""
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(598, 177)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(80, 13)
        Me.Label8.TabIndex = 19
        Me.Label8.Text = "fecha_zarpe:"
        '
        'txtcantidad_unidades
        '
        Me.txtcantidad_unidades.Location = New System.Drawing.Point(617, 200)
        Me.txtcantidad_unidades.Name = "txtcantidad_unidades"
        Me.txtcantidad_unidades.Size = New System.Drawing.Size(61, 20)
        Me.txtcantidad_unidades.TabIndex = 30
        Me.txtcantidad_unidades.Tag = ""
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(501, 203)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(117, 13)
        Me.Label11.TabIndex = 29
        Me.Label11.Text = "cantidad_unidades:"
        '
        'txtvalor_unitario
        '
        Me.txtvalor_unitario.Location = New System.Drawing.Point(778, 200)
        Me.txtvalor_unitario.Name = "txtvalor_unitario"
        Me.txtvalor_unitario.Size = New System.Drawing.Size(61, 20)
        Me.txtvalor_unitario.TabIndex = 32
        Me.txtvalor_unitario.Tag = ""
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(689, 203)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(90, 13)
        Me.Label12.TabIndex = 31
        Me.Label12.Text = "valor_unitario:"
        '
        'txtline_number
        '
        Me.txtline_number.Location = New System.Drawing.Point(430, 200)
        Me.txtline_number.Name = "txtline_number"
        Me.txtline_number.Size = New System.Drawing.Size(61, 20)
        Me.txtline_number.TabIndex = 28
        Me.txtline_number.Tag = ""
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(351, 203)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(81, 13)
        Me.Label18.TabIndex = 27
        Me.Label18.Text = "line_number:"
        '
        'txtorden_trabajo
        '
        Me.txtorden_trabajo.Location = New System.Drawing.Point(282, 200)
        Me.txtorden_trabajo.Name = "txtorden_trabajo"
        Me.txtorden_trabajo.Size = New System.Drawing.Size(61, 20)
        Me.txtorden_trabajo.TabIndex = 26
        Me.txtorden_trabajo.Tag = ""
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(191, 203)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(92, 13)
        Me.Label19.TabIndex = 25
        Me.Label19.Text = "orden_trabajo:"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(23, 203)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(93, 13)
        Me.Label21.TabIndex = 23
        Me.Label21.Text = "orden_compra:"
        '
        'txtorden_compra
        '
        Me.txtorden_compra.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtorden_compra.Location = New System.Drawing.Point(119, 200)
        Me.txtorden_compra.Name = "txtorden_compra"
        Me.txtorden_compra.Size = New System.Drawing.Size(60, 20)
        Me.txtorden_compra.TabIndex = 24
        Me.txtorden_compra.Tag = ""
        '
        'txtmaterial_number
        '
        Me.txtmaterial_number.Location = New System.Drawing.Point(635, 226)
        Me.txtmaterial_number.Name = "txtmaterial_number"
        Me.txtmaterial_number.Size = New System.Drawing.Size(61, 20)
        Me.txtmaterial_number.TabIndex = 40
        Me.txtmaterial_number.Tag = ""
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(524, 229)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(109, 13)
        Me.Label10.TabIndex = 39
        Me.Label10.Text = "material_number:"
        '
        'txtorder_value
        '
        Me.txtorder_value.Location = New System.Drawing.Point(790, 226)
        Me.txtorder_value.Name = "txtorder_value"
        Me.txtorder_value.Size = New System.Drawing.Size(61, 20)
        Me.txtorder_value.TabIndex = 42
        Me.txtorder_value.Tag = ""
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(707, 229)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(79, 13)
        Me.Label20.TabIndex = 41
        Me.Label20.Text = "order_value:"
        '
        'txtmaterial_description
        '
        Me.txtmaterial_description.Location = New System.Drawing.Point(450, 226)
        Me.txtmaterial_description.Name = "txtmaterial_description"
        Me.txtmaterial_description.Size = New System.Drawing.Size(61, 20)
        Me.txtmaterial_description.TabIndex = 38
        Me.txtmaterial_description.Tag = ""
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(374, 229)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(73, 13)
        Me.Label23.TabIndex = 37
        Me.Label23.Text = "description:"
        '
        'txtcontainer_number
        '
        Me.txtcontainer_number.Location = New System.Drawing.Point(303, 226)
        Me.txtcontainer_number.Name = "txtcontainer_number"
        Me.txtcontainer_number.Size = New System.Drawing.Size(61, 20)
        Me.txtcontainer_number.TabIndex = 36
        Me.txtcontainer_number.Tag = ""
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(191, 229)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(115, 13)
        Me.Label24.TabIndex = 35
        Me.Label24.Text = "container_number:"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(23, 229)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(89, 13)
        Me.Label27.TabIndex = 33
        Me.Label27.Text = "delivery_date:"
        '
        'txtdelivery_date
        '
        Me.txtdelivery_date.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdelivery_date.Location = New System.Drawing.Point(119, 226)
        Me.txtdelivery_date.Name = "txtdelivery_date"
        Me.txtdelivery_date.Size = New System.Drawing.Size(60, 20)
        Me.txtdelivery_date.TabIndex = 34
        Me.txtdelivery_date.Tag = ""
        '
        'txtsemana_facturar
        '
        Me.txtsemana_facturar.Location = New System.Drawing.Point(603, 252)
        Me.txtsemana_facturar.Name = "txtsemana_facturar"
        Me.txtsemana_facturar.Size = New System.Drawing.Size(61, 20)
        Me.txtsemana_facturar.TabIndex = 50
        Me.txtsemana_facturar.Tag = ""
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(492, 255)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(108, 13)
        Me.Label28.TabIndex = 49
        Me.Label28.Text = "semana_facturar:"
        '
        'txtcomments
        '
        Me.txtcomments.Location = New System.Drawing.Point(758, 252)
        Me.txtcomments.Name = "txtcomments"
        Me.txtcomments.Size = New System.Drawing.Size(116, 20)
        Me.txtcomments.TabIndex = 52
        Me.txtcomments.Tag = ""
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(667, 255)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(92, 13)
        Me.Label29.TabIndex = 51
        Me.Label29.Text = "commentarios:"
        '
        'txtimporte_retencion
        '
        Me.txtimporte_retencion.Location = New System.Drawing.Point(423, 252)
        Me.txtimporte_retencion.Name = "txtimporte_retencion"
        Me.txtimporte_retencion.Size = New System.Drawing.Size(61, 20)
        Me.txtimporte_retencion.TabIndex = 48
        Me.txtimporte_retencion.Tag = ""
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(307, 255)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(116, 13)
        Me.Label30.TabIndex = 47
        Me.Label30.Text = "importe_retencion:"
        '
        'txtiva_importe
        '
        Me.txtiva_importe.Location = New System.Drawing.Point(244, 252)
        Me.txtiva_importe.Name = "txtiva_importe"
        Me.txtiva_importe.Size = New System.Drawing.Size(61, 20)
        Me.txtiva_importe.TabIndex = 46
        Me.txtiva_importe.Tag = ""
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(161, 255)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(79, 13)
        Me.Label31.TabIndex = 45
        Me.Label31.Text = "iva_importe:"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(23, 255)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(96, 13)
        Me.Label32.TabIndex = 43
        Me.Label32.Text = "porcentaje_iva:"
        '
        'txtporcentaje_iva
        '
        Me.txtporcentaje_iva.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtporcentaje_iva.Location = New System.Drawing.Point(119, 252)
        Me.txtporcentaje_iva.Name = "txtporcentaje_iva"
        Me.txtporcentaje_iva.Size = New System.Drawing.Size(38, 20)
        Me.txtporcentaje_iva.TabIndex = 44
        Me.txtporcentaje_iva.Tag = ""
        Me.txtporcentaje_iva.Text = "16"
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
        'clretencion
        '
        Me.clretencion.HeaderText = "Retencion"
        Me.clretencion.Name = "clretencion"
        Me.clretencion.ReadOnly = True
        '
        'btnAgregar
        '
        Me.btnAgregar.BackColor = System.Drawing.Color.Transparent
        Me.btnAgregar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAgregar.Image = My.Resources.Resources.Agregar_venta32
        Me.btnAgregar.ImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAgregar.Location = New System.Drawing.Point(881, 242)
        Me.btnAgregar.Name = "btnAgregar"
        Me.btnAgregar.Size = New System.Drawing.Size(38, 36)
        Me.btnAgregar.TabIndex = 55
        Me.btnAgregar.TabStop = False
        Me.btnAgregar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'dgTordatra
        '
        Me.dgTordatra.AllowDrop = True
        Me.dgTordatra.AllowUserToAddRows = False
        Me.dgTordatra.AllowUserToDeleteRows = False
        DataGridViewCellStyle17.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle17.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.SystemColors.MenuHighlight
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.Color.White
        Me.dgTordatra.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle17
        Me.dgTordatra.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgTordatra.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle18.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgTordatra.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle18
        Me.dgTordatra.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgTordatra.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.EliminarTordatra, Me.cl1, Me.cl2, Me.cl3, Me.cl4, Me.cl5, Me.cl6, Me.cl7, Me.cl8, Me.cl9, Me.cl10, Me.cl11, Me.cl12, Me.cl13, Me.cl14, Me.cl15, Me.cl16, Me.cl17, Me.cl18, Me.cl19, Me.cl20, Me.cl21, Me.cl22})
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle19.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle19.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle19.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle19.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle19.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgTordatra.DefaultCellStyle = DataGridViewCellStyle19
        Me.dgTordatra.Location = New System.Drawing.Point(21, 278)
        Me.dgTordatra.MultiSelect = False
        Me.dgTordatra.Name = "dgTordatra"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle15.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgTordatra.RowHeadersDefaultCellStyle = DataGridViewCellStyle15
        Me.dgTordatra.RowHeadersVisible = False
        Me.dgTordatra.Size = New System.Drawing.Size(908, 172)
        Me.dgTordatra.TabIndex = 56
        '
        'EliminarTordatra
        '
        Me.EliminarTordatra.HeaderText = "Eliminar"
        Me.EliminarTordatra.Name = "EliminarTordatra"
        Me.EliminarTordatra.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.EliminarTordatra.Text = "Eliminar"
        Me.EliminarTordatra.UseColumnTextForButtonValue = True
        '
        'cl1
        '
        Me.cl1.HeaderText = "Retencion"
        Me.cl1.Name = "cl1"
        '
        'cl2
        '
        Me.cl2.HeaderText = "Brand"
        Me.cl2.Name = "cl2"
        '
        'cl3
        '
        Me.cl3.HeaderText = "Vendor"
        Me.cl3.Name = "cl3"
        '
        'cl4
        '
        Me.cl4.HeaderText = "Buque"
        Me.cl4.Name = "cl4"
        '
        'cl5
        '
        Me.cl5.HeaderText = "Viaje"
        Me.cl5.Name = "cl5"
        '
        'cl6
        '
        Me.cl6.HeaderText = "Zarpe"
        Me.cl6.Name = "cl6"
        '
        'cl7
        '
        Me.cl7.HeaderText = "Atraque"
        Me.cl7.Name = "cl7"
        '
        'cl8
        '
        Me.cl8.HeaderText = "O.Compra"
        Me.cl8.Name = "cl8"
        '
        'cl9
        '
        Me.cl9.HeaderText = "O.Trabajo"
        Me.cl9.Name = "cl9"
        '
        'cl10
        '
        Me.cl10.HeaderText = "Line.No"
        Me.cl10.Name = "cl10"
        '
        'cl11
        '
        Me.cl11.HeaderText = "Cantidad U"
        Me.cl11.Name = "cl11"
        '
        'cl12
        '
        Me.cl12.HeaderText = "Valor U"
        Me.cl12.Name = "cl12"
        '
        'cl13
        '
        Me.cl13.HeaderText = "Delivery"
        Me.cl13.Name = "cl13"
        '
        'cl14
        '
        Me.cl14.HeaderText = "Container"
        Me.cl14.Name = "cl14"
        '
        'cl15
        '
        Me.cl15.HeaderText = "Descripcion"
        Me.cl15.Name = "cl15"
        '
        'cl16
        '
        Me.cl16.HeaderText = "Mat.Num"
        Me.cl16.Name = "cl16"
        '
        'cl17
        '
        Me.cl17.HeaderText = "Order Value"
        Me.cl17.Name = "cl17"
        '
        'cl18
        '
        Me.cl18.HeaderText = "% IVA"
        Me.cl18.Name = "cl18"
        '
        'cl19
        '
        Me.cl19.HeaderText = "Importe IVA"
        Me.cl19.Name = "cl19"
        '
        'cl20
        '
        Me.cl20.HeaderText = "Imp. Retencion"
        Me.cl20.Name = "cl20"
        '
        'cl21
        '
        Me.cl21.HeaderText = "Semana"
        Me.cl21.Name = "cl21"
        '
        'cl22
        '
        Me.cl22.HeaderText = "Comentarios"
        Me.cl22.Name = "cl22"
        '
        'frmAddendaTordatra33
        '
        Me.AcceptButton = Me.btnBuscar
        Me.AllowResize = False
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.CancelButton = Me.btnCerrar
        Me.ClientSize = New System.Drawing.Size(938, 551)
        Me.Controls.Add(Me.dgTordatra)
        Me.Controls.Add(Me.btnAgregar)
        Me.Controls.Add(Me.txtsemana_facturar)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.txtcomments)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.txtimporte_retencion)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.txtiva_importe)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.txtporcentaje_iva)
        Me.Controls.Add(Me.txtmaterial_number)
        Me.Controls.Add(Me.txtfecha_atraque)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.txtcantidad_unidades)
        Me.Controls.Add(Me.txtorder_value)
        Me.Controls.Add(Me.txtviaje_numero)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.txtmaterial_description)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txtcontainer_number)
        Me.Controls.Add(Me.txtvalor_unitario)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.txtdelivery_date)
        Me.Controls.Add(Me.txtfecha_zarpe)
        Me.Controls.Add(Me.txtline_number)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.txtnombre_buque)
        Me.Controls.Add(Me.txtorden_trabajo)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtVendor)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.txtBrand)
        Me.Controls.Add(Me.btnBuscar)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.txtidFactura)
        Me.Controls.Add(Me.txtorden_compra)
        Me.Controls.Add(Me.panelPie)
        Me.Controls.Add(Me.dgDetalle)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtretencion)
        Me.Controls.Add(Me.txtFolio)
        Me.Controls.Add(Me.txtRutaXML)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtSerie)
        Me.Controls.Add(Me.RadPanelBar1)
        Me.Name = "frmAddendaTordatra33"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmAddendaTordatra33"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.RadPanelBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadPanelBar1.ResumeLayout(False)
        Me.RadPanelBar1.PerformLayout()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSerie, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRutaXML, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFolio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtretencion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgDetalle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.panelPie, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelPie.ResumeLayout(False)
        Me.panelPie.PerformLayout()
        CType(Me.txtidFactura, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnBuscar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBrand, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVendor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtnombre_buque, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtviaje_numero, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtfecha_atraque, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtfecha_zarpe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtcantidad_unidades, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtvalor_unitario, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtline_number, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtorden_trabajo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtorden_compra, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtmaterial_number, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtorder_value, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtmaterial_description, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtcontainer_number, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtdelivery_date, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtsemana_facturar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtcomments, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtimporte_retencion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtiva_importe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtporcentaje_iva, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnAgregar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgTordatra, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
