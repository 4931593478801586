Partial Class frmObra
    Inherits Telerik.WinControls.UI.ShapedForm

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmObra))
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.RadPanelBar1 = New Telerik.WinControls.UI.RadPanelBar()
        Me.btnGastos = New Telerik.WinControls.UI.RadButton()
        Me.btnExport = New Telerik.WinControls.UI.RadButton()
        Me.btnCompras = New Telerik.WinControls.UI.RadButton()
        Me.btnFacturar = New Telerik.WinControls.UI.RadButton()
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton()
        Me.btnEliminar = New Telerik.WinControls.UI.RadButton()
        Me.btnGuardar = New Telerik.WinControls.UI.RadButton()
        Me.btnBuscar = New Telerik.WinControls.UI.RadButton()
        Me.btnLimpiar = New Telerik.WinControls.UI.RadButton()
        Me.RadPanelBarGroupElement1 = New Telerik.WinControls.UI.RadPanelBarGroupElement()
        Me.btnMateriales = New Telerik.WinControls.UI.RadButton()
        Me.dgObra = New System.Windows.Forms.DataGridView()
        Me.clEmpleados = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.clDocumentos = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.txtidEmpresa = New Telerik.WinControls.UI.RadTextBox()
        Me.txtidObra = New Telerik.WinControls.UI.RadTextBox()
        Me.txtCodigoPostal = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel13 = New Telerik.WinControls.UI.RadLabel()
        Me.txtMunicipio = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel10 = New Telerik.WinControls.UI.RadLabel()
        Me.txtColonia = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel7 = New Telerik.WinControls.UI.RadLabel()
        Me.txtNumeroInterior = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel6 = New Telerik.WinControls.UI.RadLabel()
        Me.txtNumeroExterior = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel5 = New Telerik.WinControls.UI.RadLabel()
        Me.txtCalle = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel4 = New Telerik.WinControls.UI.RadLabel()
        Me.txtDescripcion = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel1 = New Telerik.WinControls.UI.RadLabel()
        Me.RadLabel11 = New Telerik.WinControls.UI.RadLabel()
        Me.RadLabel12 = New Telerik.WinControls.UI.RadLabel()
        Me.txtLocalidad = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel8 = New Telerik.WinControls.UI.RadLabel()
        Me.txtPais = New Telerik.WinControls.UI.RadTextBox()
        Me.txtEstado = New Telerik.WinControls.UI.RadTextBox()
        Me.txtLugar = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel2 = New Telerik.WinControls.UI.RadLabel()
        Me.txtLugarDos = New Telerik.WinControls.UI.RadTextBox()
        Me.txtFechaFinContrato = New System.Windows.Forms.MaskedTextBox()
        Me.txtFechaInicioContrato = New System.Windows.Forms.MaskedTextBox()
        Me.RadLabel3 = New Telerik.WinControls.UI.RadLabel()
        Me.RadLabel9 = New Telerik.WinControls.UI.RadLabel()
        Me.cbTipoObra = New System.Windows.Forms.ComboBox()
        Me.RadLabel15 = New Telerik.WinControls.UI.RadLabel()
        Me.btnTipoObra = New Telerik.WinControls.UI.RadButton()
        Me.txtidCliente = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel16 = New Telerik.WinControls.UI.RadLabel()
        Me.txtRFCCliente = New System.Windows.Forms.TextBox()
        Me.lblNombreCliente = New Telerik.WinControls.UI.RadLabel()
        Me.RadLabel17 = New Telerik.WinControls.UI.RadLabel()
        Me.cbEmpleadoResponsable = New System.Windows.Forms.ComboBox()
        Me.cbEstatus = New System.Windows.Forms.ComboBox()
        Me.RadLabel30 = New Telerik.WinControls.UI.RadLabel()
        Me.dgPresupuesto = New System.Windows.Forms.DataGridView()
        Me.clFechaPresupuesto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clPresupuesto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RadLabel18 = New Telerik.WinControls.UI.RadLabel()
        Me.txtAcumulado = New System.Windows.Forms.TextBox()
        Me.RadLabel19 = New Telerik.WinControls.UI.RadLabel()
        Me.txtViaticos = New System.Windows.Forms.TextBox()
        Me.btnViaticos = New Telerik.WinControls.UI.RadButton()
        Me.txtDiasContrato = New System.Windows.Forms.TextBox()
        Me.RadLabel20 = New Telerik.WinControls.UI.RadLabel()
        Me.RadLabel24 = New Telerik.WinControls.UI.RadLabel()
        Me.txtDiasReales = New System.Windows.Forms.TextBox()
        Me.RadLabel25 = New Telerik.WinControls.UI.RadLabel()
        Me.RadLabel26 = New Telerik.WinControls.UI.RadLabel()
        Me.txtFechaFinReal = New System.Windows.Forms.MaskedTextBox()
        Me.txtFechaInicioReal = New System.Windows.Forms.MaskedTextBox()
        Me.RadLabel21 = New Telerik.WinControls.UI.RadLabel()
        Me.txtObservaciones = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel22 = New Telerik.WinControls.UI.RadLabel()
        Me.txtPrecioSubTotal = New System.Windows.Forms.TextBox()
        Me.RadLabel23 = New Telerik.WinControls.UI.RadLabel()
        Me.txtPrecio5alMillar = New System.Windows.Forms.TextBox()
        Me.RadLabel27 = New Telerik.WinControls.UI.RadLabel()
        Me.txtPrecioAmortizacion = New System.Windows.Forms.TextBox()
        Me.RadLabel28 = New Telerik.WinControls.UI.RadLabel()
        Me.txtPrecioIVA = New System.Windows.Forms.TextBox()
        Me.RadLabel29 = New Telerik.WinControls.UI.RadLabel()
        Me.txtPrecioTotal = New System.Windows.Forms.TextBox()
        Me.txtidPresupuesto = New Telerik.WinControls.UI.RadTextBox()
        Me.btnAgregarPresupuesto = New Telerik.WinControls.UI.RadButton()
        Me.RadLabel14 = New Telerik.WinControls.UI.RadLabel()
        Me.txtPrecioPresupuesto = New System.Windows.Forms.TextBox()
        Me.dgClientes = New System.Windows.Forms.DataGridView()
        Me.lblDiferenciaDias = New Telerik.WinControls.UI.RadLabel()
        Me.txtNumeroContrato = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel31 = New Telerik.WinControls.UI.RadLabel()
        Me.txtidProducto = New Telerik.WinControls.UI.RadTextBox()
        Me.txtAnno = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel32 = New Telerik.WinControls.UI.RadLabel()
        Me.btnVerFacturas = New Telerik.WinControls.UI.RadButton()
        Me.btnVerCompras = New Telerik.WinControls.UI.RadButton()
        CType(Me.RadPanelBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadPanelBar1.SuspendLayout()
        CType(Me.btnGastos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnExport, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnCompras, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnFacturar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnEliminar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnBuscar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnLimpiar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnMateriales, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgObra, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtidEmpresa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtidObra, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCodigoPostal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMunicipio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtColonia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNumeroInterior, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNumeroExterior, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCalle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDescripcion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLocalidad, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPais, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEstado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLugar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLugarDos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnTipoObra, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtidCliente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNombreCliente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgPresupuesto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnViaticos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObservaciones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtidPresupuesto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnAgregarPresupuesto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgClientes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDiferenciaDias, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNumeroContrato, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtidProducto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAnno, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnVerFacturas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnVerCompras, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RadPanelBar1
        '
        Me.RadPanelBar1.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.RadPanelBar1.Caption = "Default Caption"
        Me.RadPanelBar1.CaptionTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadPanelBar1.Controls.Add(Me.btnGastos)
        Me.RadPanelBar1.Controls.Add(Me.btnExport)
        Me.RadPanelBar1.Controls.Add(Me.btnCompras)
        Me.RadPanelBar1.Controls.Add(Me.btnFacturar)
        Me.RadPanelBar1.Controls.Add(Me.btnCerrar)
        Me.RadPanelBar1.Controls.Add(Me.btnEliminar)
        Me.RadPanelBar1.Controls.Add(Me.btnGuardar)
        Me.RadPanelBar1.Controls.Add(Me.btnBuscar)
        Me.RadPanelBar1.Controls.Add(Me.btnLimpiar)
        Me.RadPanelBar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RadPanelBar1.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadPanelBarGroupElement1})
        Me.RadPanelBar1.Location = New System.Drawing.Point(0, 472)
        Me.RadPanelBar1.Name = "RadPanelBar1"
        Me.RadPanelBar1.Size = New System.Drawing.Size(1245, 85)
        Me.RadPanelBar1.TabIndex = 46
        Me.RadPanelBar1.Text = "Mantenimiento a clientes"
        '
        'btnGastos
        '
        Me.btnGastos.BackColor = System.Drawing.Color.Transparent
        Me.btnGastos.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnGastos.Image = My.Resources.Resources.Seal
        Me.btnGastos.Location = New System.Drawing.Point(214, 38)
        Me.btnGastos.Name = "btnGastos"
        Me.btnGastos.Size = New System.Drawing.Size(92, 35)
        Me.btnGastos.TabIndex = 7
        Me.btnGastos.Text = "&Gastos"
        Me.btnGastos.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnExport
        '
        Me.btnExport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExport.BackColor = System.Drawing.Color.Transparent
        Me.btnExport.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnExport.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnExport.Image = My.Resources.Resources.export_excel_icon
        Me.btnExport.Location = New System.Drawing.Point(1072, 38)
        Me.btnExport.Name = "btnExport"
        Me.btnExport.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnExport.Size = New System.Drawing.Size(79, 35)
        Me.btnExport.TabIndex = 7
        Me.btnExport.Text = "E&xportar"
        Me.btnExport.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnCompras
        '
        Me.btnCompras.BackColor = System.Drawing.Color.Transparent
        Me.btnCompras.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCompras.Image = My.Resources.Resources.Seal
        Me.btnCompras.Location = New System.Drawing.Point(116, 38)
        Me.btnCompras.Name = "btnCompras"
        Me.btnCompras.Size = New System.Drawing.Size(92, 35)
        Me.btnCompras.TabIndex = 6
        Me.btnCompras.Text = "&Compras"
        Me.btnCompras.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnFacturar
        '
        Me.btnFacturar.BackColor = System.Drawing.Color.Transparent
        Me.btnFacturar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnFacturar.Image = My.Resources.Resources.Seal
        Me.btnFacturar.Location = New System.Drawing.Point(18, 38)
        Me.btnFacturar.Name = "btnFacturar"
        Me.btnFacturar.Size = New System.Drawing.Size(92, 35)
        Me.btnFacturar.TabIndex = 5
        Me.btnFacturar.Text = "&Facturar"
        Me.btnFacturar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnCerrar
        '
        Me.btnCerrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCerrar.BackColor = System.Drawing.Color.Transparent
        Me.btnCerrar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCerrar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCerrar.Image = My.Resources.Resources.Close1
        Me.btnCerrar.Location = New System.Drawing.Point(1155, 38)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.Size = New System.Drawing.Size(80, 35)
        Me.btnCerrar.TabIndex = 4
        Me.btnCerrar.Text = "&Cerrar"
        Me.btnCerrar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnEliminar
        '
        Me.btnEliminar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEliminar.BackColor = System.Drawing.Color.Transparent
        Me.btnEliminar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnEliminar.Image = My.Resources.Resources.Actions_trash_empty_icon
        Me.btnEliminar.Location = New System.Drawing.Point(989, 38)
        Me.btnEliminar.Name = "btnEliminar"
        Me.btnEliminar.Size = New System.Drawing.Size(80, 35)
        Me.btnEliminar.TabIndex = 3
        Me.btnEliminar.Text = "&Eliminar"
        Me.btnEliminar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnGuardar
        '
        Me.btnGuardar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnGuardar.BackColor = System.Drawing.Color.Transparent
        Me.btnGuardar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnGuardar.Image = My.Resources.Resources.Save
        Me.btnGuardar.Location = New System.Drawing.Point(903, 38)
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.Size = New System.Drawing.Size(80, 35)
        Me.btnGuardar.TabIndex = 2
        Me.btnGuardar.Text = "&Guardar"
        Me.btnGuardar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnBuscar
        '
        Me.btnBuscar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBuscar.BackColor = System.Drawing.Color.Transparent
        Me.btnBuscar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBuscar.Image = My.Resources.Resources.Buscar2uscar
        Me.btnBuscar.Location = New System.Drawing.Point(731, 38)
        Me.btnBuscar.Name = "btnBuscar"
        Me.btnBuscar.Size = New System.Drawing.Size(80, 35)
        Me.btnBuscar.TabIndex = 0
        Me.btnBuscar.Text = "&Buscar"
        Me.btnBuscar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnLimpiar
        '
        Me.btnLimpiar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnLimpiar.BackColor = System.Drawing.Color.Transparent
        Me.btnLimpiar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnLimpiar.Image = My.Resources.Resources.Limpiar
        Me.btnLimpiar.Location = New System.Drawing.Point(817, 38)
        Me.btnLimpiar.Name = "btnLimpiar"
        Me.btnLimpiar.Size = New System.Drawing.Size(80, 35)
        Me.btnLimpiar.TabIndex = 1
        Me.btnLimpiar.Text = "&Limpiar"
        Me.btnLimpiar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'RadPanelBarGroupElement1
        '
        Me.RadPanelBarGroupElement1.Caption = "Mantenimiento a obras                                                       Ctrl+T = Ca" & _
    "rgar presupuesto"
        Me.RadPanelBarGroupElement1.ContentPanel.BackColor = System.Drawing.SystemColors.Control
        Me.RadPanelBarGroupElement1.ContentPanel.CausesValidation = True
        Me.RadPanelBarGroupElement1.Expanded = True
        Me.RadPanelBarGroupElement1.GroupCollapseExplorerBarImage = CType(resources.GetObject("RadPanelBarGroupElement1.GroupCollapseExplorerBarImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement1.GroupCollapseVSImage = CType(resources.GetObject("RadPanelBarGroupElement1.GroupCollapseVSImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement1.GroupExpandExplorerBarImage = CType(resources.GetObject("RadPanelBarGroupElement1.GroupExpandExplorerBarImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement1.GroupExpandVSImage = CType(resources.GetObject("RadPanelBarGroupElement1.GroupExpandVSImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement1.Name = "RadPanelBarGroupElement1"
        Me.RadPanelBarGroupElement1.Selected = True
        Me.RadPanelBarGroupElement1.Text = "Mantenimiento a obras"
        '
        'btnMateriales
        '
        Me.btnMateriales.BackColor = System.Drawing.Color.Transparent
        Me.btnMateriales.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnMateriales.Image = My.Resources.Resources.Operaciones
        Me.btnMateriales.Location = New System.Drawing.Point(566, 315)
        Me.btnMateriales.Name = "btnMateriales"
        Me.btnMateriales.Size = New System.Drawing.Size(37, 35)
        Me.btnMateriales.TabIndex = 1
        Me.btnMateriales.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'dgObra
        '
        Me.dgObra.AllowUserToAddRows = False
        Me.dgObra.AllowUserToDeleteRows = False
        Me.dgObra.AllowUserToOrderColumns = True
        Me.dgObra.AllowUserToResizeRows = False
        DataGridViewCellStyle15.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle15.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.SystemColors.MenuHighlight
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.Color.White
        Me.dgObra.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle15
        Me.dgObra.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgObra.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle16.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle16.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle16.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgObra.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle16
        Me.dgObra.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgObra.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.clEmpleados, Me.clDocumentos})
        Me.dgObra.Location = New System.Drawing.Point(9, 352)
        Me.dgObra.MultiSelect = False
        Me.dgObra.Name = "dgObra"
        Me.dgObra.ReadOnly = True
        Me.dgObra.RowHeadersVisible = False
        Me.dgObra.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgObra.Size = New System.Drawing.Size(1224, 114)
        Me.dgObra.TabIndex = 45
        '
        'clEmpleados
        '
        Me.clEmpleados.HeaderText = "Empleados"
        Me.clEmpleados.Name = "clEmpleados"
        Me.clEmpleados.ReadOnly = True
        Me.clEmpleados.Text = "Empleados"
        Me.clEmpleados.ToolTipText = "Capturar empleados de la obra"
        Me.clEmpleados.UseColumnTextForButtonValue = True
        Me.clEmpleados.Width = 80
        '
        'clDocumentos
        '
        Me.clDocumentos.HeaderText = "Docs"
        Me.clDocumentos.Name = "clDocumentos"
        Me.clDocumentos.ReadOnly = True
        Me.clDocumentos.Text = "Documentos"
        Me.clDocumentos.UseColumnTextForButtonValue = True
        Me.clDocumentos.Width = 60
        '
        'txtidEmpresa
        '
        Me.txtidEmpresa.Location = New System.Drawing.Point(145, 4)
        Me.txtidEmpresa.MaxLength = 5
        Me.txtidEmpresa.Name = "txtidEmpresa"
        Me.txtidEmpresa.ReadOnly = True
        Me.txtidEmpresa.Size = New System.Drawing.Size(92, 21)
        Me.txtidEmpresa.TabIndex = 1
        Me.txtidEmpresa.TabStop = False
        Me.txtidEmpresa.Tag = "idEmpresa"
        Me.txtidEmpresa.Visible = False
        '
        'txtidObra
        '
        Me.txtidObra.Location = New System.Drawing.Point(34, 4)
        Me.txtidObra.MaxLength = 5
        Me.txtidObra.Name = "txtidObra"
        Me.txtidObra.ReadOnly = True
        Me.txtidObra.Size = New System.Drawing.Size(92, 21)
        Me.txtidObra.TabIndex = 0
        Me.txtidObra.TabStop = False
        Me.txtidObra.Tag = "idObra"
        Me.txtidObra.Visible = False
        '
        'txtCodigoPostal
        '
        Me.txtCodigoPostal.Location = New System.Drawing.Point(645, 137)
        Me.txtCodigoPostal.MaxLength = 10
        Me.txtCodigoPostal.Name = "txtCodigoPostal"
        Me.txtCodigoPostal.Size = New System.Drawing.Size(90, 21)
        Me.txtCodigoPostal.TabIndex = 26
        Me.txtCodigoPostal.Tag = "CodigoPostal"
        '
        'RadLabel13
        '
        Me.RadLabel13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.RadLabel13.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel13.Location = New System.Drawing.Point(581, 139)
        Me.RadLabel13.Name = "RadLabel13"
        Me.RadLabel13.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel13.Size = New System.Drawing.Size(60, 16)
        Me.RadLabel13.TabIndex = 25
        Me.RadLabel13.Text = "C. Postal:"
        '
        'txtMunicipio
        '
        Me.txtMunicipio.Location = New System.Drawing.Point(352, 112)
        Me.txtMunicipio.MaxLength = 100
        Me.txtMunicipio.Name = "txtMunicipio"
        Me.txtMunicipio.Size = New System.Drawing.Size(149, 21)
        Me.txtMunicipio.TabIndex = 18
        Me.txtMunicipio.Tag = "Municipio"
        '
        'RadLabel10
        '
        Me.RadLabel10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.RadLabel10.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel10.Location = New System.Drawing.Point(285, 114)
        Me.RadLabel10.Name = "RadLabel10"
        Me.RadLabel10.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel10.Size = New System.Drawing.Size(63, 16)
        Me.RadLabel10.TabIndex = 17
        Me.RadLabel10.Text = "Municipio:"
        '
        'txtColonia
        '
        Me.txtColonia.Location = New System.Drawing.Point(64, 112)
        Me.txtColonia.MaxLength = 100
        Me.txtColonia.Name = "txtColonia"
        Me.txtColonia.Size = New System.Drawing.Size(215, 21)
        Me.txtColonia.TabIndex = 16
        Me.txtColonia.Tag = "Colonia"
        '
        'RadLabel7
        '
        Me.RadLabel7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.RadLabel7.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel7.Location = New System.Drawing.Point(8, 114)
        Me.RadLabel7.Name = "RadLabel7"
        Me.RadLabel7.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel7.Size = New System.Drawing.Size(52, 16)
        Me.RadLabel7.TabIndex = 15
        Me.RadLabel7.Text = "Colonia:"
        '
        'txtNumeroInterior
        '
        Me.txtNumeroInterior.Location = New System.Drawing.Point(529, 87)
        Me.txtNumeroInterior.MaxLength = 50
        Me.txtNumeroInterior.Name = "txtNumeroInterior"
        Me.txtNumeroInterior.Size = New System.Drawing.Size(76, 21)
        Me.txtNumeroInterior.TabIndex = 14
        Me.txtNumeroInterior.Tag = "NumeroInterior"
        '
        'RadLabel6
        '
        Me.RadLabel6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.RadLabel6.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel6.Location = New System.Drawing.Point(444, 89)
        Me.RadLabel6.Name = "RadLabel6"
        Me.RadLabel6.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel6.Size = New System.Drawing.Size(82, 16)
        Me.RadLabel6.TabIndex = 13
        Me.RadLabel6.Text = "Núm. Interior:"
        '
        'txtNumeroExterior
        '
        Me.txtNumeroExterior.Location = New System.Drawing.Point(371, 87)
        Me.txtNumeroExterior.MaxLength = 50
        Me.txtNumeroExterior.Name = "txtNumeroExterior"
        Me.txtNumeroExterior.Size = New System.Drawing.Size(68, 21)
        Me.txtNumeroExterior.TabIndex = 12
        Me.txtNumeroExterior.Tag = "NumeroExterior"
        '
        'RadLabel5
        '
        Me.RadLabel5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.RadLabel5.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel5.Location = New System.Drawing.Point(281, 89)
        Me.RadLabel5.Name = "RadLabel5"
        Me.RadLabel5.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel5.Size = New System.Drawing.Size(87, 16)
        Me.RadLabel5.TabIndex = 11
        Me.RadLabel5.Text = "Núm. Exterior:"
        '
        'txtCalle
        '
        Me.txtCalle.Location = New System.Drawing.Point(64, 87)
        Me.txtCalle.MaxLength = 100
        Me.txtCalle.Name = "txtCalle"
        Me.txtCalle.Size = New System.Drawing.Size(215, 21)
        Me.txtCalle.TabIndex = 10
        Me.txtCalle.Tag = "Calle"
        '
        'RadLabel4
        '
        Me.RadLabel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.RadLabel4.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel4.Location = New System.Drawing.Point(22, 89)
        Me.RadLabel4.Name = "RadLabel4"
        Me.RadLabel4.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel4.Size = New System.Drawing.Size(38, 16)
        Me.RadLabel4.TabIndex = 9
        Me.RadLabel4.Text = "Calle:"
        '
        'txtDescripcion
        '
        Me.txtDescripcion.Location = New System.Drawing.Point(64, 37)
        Me.txtDescripcion.MaxLength = 50
        Me.txtDescripcion.Name = "txtDescripcion"
        Me.txtDescripcion.Size = New System.Drawing.Size(462, 21)
        Me.txtDescripcion.TabIndex = 4
        Me.txtDescripcion.Tag = "Descripcion"
        '
        'RadLabel1
        '
        Me.RadLabel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RadLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.RadLabel1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel1.Location = New System.Drawing.Point(6, 39)
        Me.RadLabel1.Name = "RadLabel1"
        Me.RadLabel1.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel1.Size = New System.Drawing.Size(54, 16)
        Me.RadLabel1.TabIndex = 3
        Me.RadLabel1.Text = "Nombre:"
        '
        'RadLabel11
        '
        Me.RadLabel11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel11.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel11.Location = New System.Drawing.Point(12, 139)
        Me.RadLabel11.Margin = New System.Windows.Forms.Padding(4)
        Me.RadLabel11.Name = "RadLabel11"
        Me.RadLabel11.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel11.Size = New System.Drawing.Size(48, 16)
        Me.RadLabel11.TabIndex = 21
        Me.RadLabel11.Text = "Estado:"
        '
        'RadLabel12
        '
        Me.RadLabel12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel12.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel12.Location = New System.Drawing.Point(315, 139)
        Me.RadLabel12.Margin = New System.Windows.Forms.Padding(4)
        Me.RadLabel12.Name = "RadLabel12"
        Me.RadLabel12.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel12.Size = New System.Drawing.Size(33, 16)
        Me.RadLabel12.TabIndex = 23
        Me.RadLabel12.Text = "País:"
        '
        'txtLocalidad
        '
        Me.txtLocalidad.Location = New System.Drawing.Point(581, 112)
        Me.txtLocalidad.MaxLength = 100
        Me.txtLocalidad.Name = "txtLocalidad"
        Me.txtLocalidad.Size = New System.Drawing.Size(154, 21)
        Me.txtLocalidad.TabIndex = 20
        Me.txtLocalidad.Tag = "Localidad"
        '
        'RadLabel8
        '
        Me.RadLabel8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.RadLabel8.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel8.Location = New System.Drawing.Point(514, 114)
        Me.RadLabel8.Name = "RadLabel8"
        Me.RadLabel8.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel8.Size = New System.Drawing.Size(63, 16)
        Me.RadLabel8.TabIndex = 19
        Me.RadLabel8.Text = "Localidad:"
        '
        'txtPais
        '
        Me.txtPais.Location = New System.Drawing.Point(352, 137)
        Me.txtPais.MaxLength = 100
        Me.txtPais.Name = "txtPais"
        Me.txtPais.Size = New System.Drawing.Size(215, 21)
        Me.txtPais.TabIndex = 24
        Me.txtPais.Tag = "Calle"
        '
        'txtEstado
        '
        Me.txtEstado.Location = New System.Drawing.Point(64, 137)
        Me.txtEstado.MaxLength = 100
        Me.txtEstado.Name = "txtEstado"
        Me.txtEstado.Size = New System.Drawing.Size(215, 21)
        Me.txtEstado.TabIndex = 22
        Me.txtEstado.Tag = "Calle"
        '
        'txtLugar
        '
        Me.txtLugar.Location = New System.Drawing.Point(64, 164)
        Me.txtLugar.MaxLength = 500
        Me.txtLugar.Name = "txtLugar"
        Me.txtLugar.Size = New System.Drawing.Size(1005, 21)
        Me.txtLugar.TabIndex = 28
        Me.txtLugar.Tag = "Lugar"
        '
        'RadLabel2
        '
        Me.RadLabel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RadLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.RadLabel2.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel2.Location = New System.Drawing.Point(18, 166)
        Me.RadLabel2.Name = "RadLabel2"
        Me.RadLabel2.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel2.Size = New System.Drawing.Size(41, 16)
        Me.RadLabel2.TabIndex = 27
        Me.RadLabel2.Text = "Lugar:"
        '
        'txtLugarDos
        '
        Me.txtLugarDos.Location = New System.Drawing.Point(64, 187)
        Me.txtLugarDos.MaxLength = 500
        Me.txtLugarDos.Name = "txtLugarDos"
        Me.txtLugarDos.Size = New System.Drawing.Size(1005, 21)
        Me.txtLugarDos.TabIndex = 29
        Me.txtLugarDos.Tag = "LugarDos"
        '
        'txtFechaFinContrato
        '
        Me.txtFechaFinContrato.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFechaFinContrato.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.txtFechaFinContrato.Location = New System.Drawing.Point(202, 213)
        Me.txtFechaFinContrato.Mask = "00/00/0000"
        Me.txtFechaFinContrato.Name = "txtFechaFinContrato"
        Me.txtFechaFinContrato.Size = New System.Drawing.Size(81, 20)
        Me.txtFechaFinContrato.TabIndex = 33
        Me.txtFechaFinContrato.Tag = "FechaFinContrato"
        Me.txtFechaFinContrato.ValidatingType = GetType(Date)
        '
        'txtFechaInicioContrato
        '
        Me.txtFechaInicioContrato.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFechaInicioContrato.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.txtFechaInicioContrato.Location = New System.Drawing.Point(64, 212)
        Me.txtFechaInicioContrato.Mask = "00/00/0000"
        Me.txtFechaInicioContrato.Name = "txtFechaInicioContrato"
        Me.txtFechaInicioContrato.Size = New System.Drawing.Size(81, 20)
        Me.txtFechaInicioContrato.TabIndex = 31
        Me.txtFechaInicioContrato.Tag = "FechaInicioContrato"
        Me.txtFechaInicioContrato.ValidatingType = GetType(Date)
        '
        'RadLabel3
        '
        Me.RadLabel3.AutoSize = False
        Me.RadLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel3.Location = New System.Drawing.Point(8, 207)
        Me.RadLabel3.Margin = New System.Windows.Forms.Padding(4)
        Me.RadLabel3.Name = "RadLabel3"
        Me.RadLabel3.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel3.RootElement.StretchHorizontally = True
        Me.RadLabel3.RootElement.StretchVertically = True
        Me.RadLabel3.Size = New System.Drawing.Size(56, 31)
        Me.RadLabel3.TabIndex = 30
        Me.RadLabel3.Text = "Inicio contrato:"
        '
        'RadLabel9
        '
        Me.RadLabel9.AutoSize = False
        Me.RadLabel9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel9.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel9.Location = New System.Drawing.Point(149, 207)
        Me.RadLabel9.Margin = New System.Windows.Forms.Padding(4)
        Me.RadLabel9.Name = "RadLabel9"
        Me.RadLabel9.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel9.RootElement.StretchHorizontally = True
        Me.RadLabel9.RootElement.StretchVertically = True
        Me.RadLabel9.Size = New System.Drawing.Size(53, 30)
        Me.RadLabel9.TabIndex = 32
        Me.RadLabel9.Text = "Fin contrato:"
        '
        'cbTipoObra
        '
        Me.cbTipoObra.BackColor = System.Drawing.Color.AliceBlue
        Me.cbTipoObra.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbTipoObra.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbTipoObra.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbTipoObra.FormattingEnabled = True
        Me.cbTipoObra.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbTipoObra.Items.AddRange(New Object() {"Formato general", "Formato Morelia"})
        Me.cbTipoObra.Location = New System.Drawing.Point(109, 272)
        Me.cbTipoObra.Name = "cbTipoObra"
        Me.cbTipoObra.Size = New System.Drawing.Size(206, 22)
        Me.cbTipoObra.TabIndex = 39
        Me.cbTipoObra.Tag = "idTipoObra"
        '
        'RadLabel15
        '
        Me.RadLabel15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel15.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel15.Location = New System.Drawing.Point(15, 275)
        Me.RadLabel15.Margin = New System.Windows.Forms.Padding(4)
        Me.RadLabel15.Name = "RadLabel15"
        Me.RadLabel15.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel15.Size = New System.Drawing.Size(80, 16)
        Me.RadLabel15.TabIndex = 38
        Me.RadLabel15.Text = "Tipo de obra:"
        '
        'btnTipoObra
        '
        Me.btnTipoObra.BackColor = System.Drawing.Color.Transparent
        Me.btnTipoObra.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnTipoObra.Image = My.Resources.Resources.money_wallet_icon
        Me.btnTipoObra.ImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnTipoObra.Location = New System.Drawing.Point(322, 263)
        Me.btnTipoObra.Name = "btnTipoObra"
        Me.btnTipoObra.Size = New System.Drawing.Size(36, 35)
        Me.btnTipoObra.TabIndex = 40
        Me.btnTipoObra.TabStop = False
        Me.btnTipoObra.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtidCliente
        '
        Me.txtidCliente.Location = New System.Drawing.Point(256, 4)
        Me.txtidCliente.MaxLength = 5
        Me.txtidCliente.Name = "txtidCliente"
        Me.txtidCliente.ReadOnly = True
        Me.txtidCliente.Size = New System.Drawing.Size(92, 21)
        Me.txtidCliente.TabIndex = 2
        Me.txtidCliente.TabStop = False
        Me.txtidCliente.Tag = "idCliente"
        Me.txtidCliente.Visible = False
        '
        'RadLabel16
        '
        Me.RadLabel16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel16.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel16.Location = New System.Drawing.Point(11, 62)
        Me.RadLabel16.Margin = New System.Windows.Forms.Padding(4)
        Me.RadLabel16.Name = "RadLabel16"
        Me.RadLabel16.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel16.Size = New System.Drawing.Size(49, 16)
        Me.RadLabel16.TabIndex = 5
        Me.RadLabel16.Text = "Cliente:"
        '
        'txtRFCCliente
        '
        Me.txtRFCCliente.AcceptsReturn = True
        Me.txtRFCCliente.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtRFCCliente.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRFCCliente.Location = New System.Drawing.Point(64, 61)
        Me.txtRFCCliente.MaxLength = 13
        Me.txtRFCCliente.Name = "txtRFCCliente"
        Me.txtRFCCliente.Size = New System.Drawing.Size(101, 22)
        Me.txtRFCCliente.TabIndex = 6
        Me.txtRFCCliente.Tag = "RFC"
        Me.txtRFCCliente.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblNombreCliente
        '
        Me.lblNombreCliente.AutoSize = False
        Me.lblNombreCliente.Location = New System.Drawing.Point(171, 62)
        Me.lblNombreCliente.Name = "lblNombreCliente"
        Me.lblNombreCliente.RootElement.StretchHorizontally = True
        Me.lblNombreCliente.RootElement.StretchVertically = True
        Me.lblNombreCliente.Size = New System.Drawing.Size(355, 20)
        Me.lblNombreCliente.TabIndex = 8
        '
        'RadLabel17
        '
        Me.RadLabel17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel17.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel17.Location = New System.Drawing.Point(379, 217)
        Me.RadLabel17.Margin = New System.Windows.Forms.Padding(4)
        Me.RadLabel17.Name = "RadLabel17"
        Me.RadLabel17.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel17.Size = New System.Drawing.Size(83, 16)
        Me.RadLabel17.TabIndex = 34
        Me.RadLabel17.Text = "Responsable:"
        '
        'cbEmpleadoResponsable
        '
        Me.cbEmpleadoResponsable.BackColor = System.Drawing.Color.AliceBlue
        Me.cbEmpleadoResponsable.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbEmpleadoResponsable.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbEmpleadoResponsable.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbEmpleadoResponsable.FormattingEnabled = True
        Me.cbEmpleadoResponsable.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbEmpleadoResponsable.Items.AddRange(New Object() {"Formato general", "Formato Morelia"})
        Me.cbEmpleadoResponsable.Location = New System.Drawing.Point(473, 214)
        Me.cbEmpleadoResponsable.Name = "cbEmpleadoResponsable"
        Me.cbEmpleadoResponsable.Size = New System.Drawing.Size(232, 22)
        Me.cbEmpleadoResponsable.TabIndex = 35
        Me.cbEmpleadoResponsable.Tag = "idEmpleadoResponsable"
        '
        'cbEstatus
        '
        Me.cbEstatus.BackColor = System.Drawing.Color.AliceBlue
        Me.cbEstatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbEstatus.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbEstatus.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbEstatus.FormattingEnabled = True
        Me.cbEstatus.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbEstatus.Location = New System.Drawing.Point(770, 213)
        Me.cbEstatus.Margin = New System.Windows.Forms.Padding(4)
        Me.cbEstatus.Name = "cbEstatus"
        Me.cbEstatus.Size = New System.Drawing.Size(90, 22)
        Me.cbEstatus.TabIndex = 37
        Me.cbEstatus.Tag = ""
        '
        'RadLabel30
        '
        Me.RadLabel30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel30.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel30.Location = New System.Drawing.Point(712, 217)
        Me.RadLabel30.Margin = New System.Windows.Forms.Padding(4)
        Me.RadLabel30.Name = "RadLabel30"
        Me.RadLabel30.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel30.Size = New System.Drawing.Size(51, 16)
        Me.RadLabel30.TabIndex = 36
        Me.RadLabel30.Text = "Estatus:"
        '
        'dgPresupuesto
        '
        Me.dgPresupuesto.AllowUserToAddRows = False
        Me.dgPresupuesto.AllowUserToOrderColumns = True
        Me.dgPresupuesto.AllowUserToResizeRows = False
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.MenuHighlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.Color.White
        Me.dgPresupuesto.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle7
        Me.dgPresupuesto.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgPresupuesto.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.dgPresupuesto.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgPresupuesto.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.clFechaPresupuesto, Me.clPresupuesto})
        Me.dgPresupuesto.Location = New System.Drawing.Point(609, 240)
        Me.dgPresupuesto.MultiSelect = False
        Me.dgPresupuesto.Name = "dgPresupuesto"
        Me.dgPresupuesto.ReadOnly = True
        Me.dgPresupuesto.RowHeadersVisible = False
        Me.dgPresupuesto.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgPresupuesto.Size = New System.Drawing.Size(226, 106)
        Me.dgPresupuesto.TabIndex = 44
        '
        'clFechaPresupuesto
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.Format = "d"
        Me.clFechaPresupuesto.DefaultCellStyle = DataGridViewCellStyle9
        Me.clFechaPresupuesto.HeaderText = "Fecha"
        Me.clFechaPresupuesto.Name = "clFechaPresupuesto"
        Me.clFechaPresupuesto.ReadOnly = True
        '
        'clPresupuesto
        '
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "c"
        Me.clPresupuesto.DefaultCellStyle = DataGridViewCellStyle10
        Me.clPresupuesto.HeaderText = "Presupuesto"
        Me.clPresupuesto.Name = "clPresupuesto"
        Me.clPresupuesto.ReadOnly = True
        '
        'RadLabel18
        '
        Me.RadLabel18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel18.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel18.Location = New System.Drawing.Point(382, 324)
        Me.RadLabel18.Margin = New System.Windows.Forms.Padding(4)
        Me.RadLabel18.Name = "RadLabel18"
        Me.RadLabel18.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel18.Size = New System.Drawing.Size(68, 16)
        Me.RadLabel18.TabIndex = 43
        Me.RadLabel18.Text = "Materiales:"
        '
        'txtAcumulado
        '
        Me.txtAcumulado.Enabled = False
        Me.txtAcumulado.Location = New System.Drawing.Point(454, 322)
        Me.txtAcumulado.MaxLength = 20
        Me.txtAcumulado.Name = "txtAcumulado"
        Me.txtAcumulado.ReadOnly = True
        Me.txtAcumulado.Size = New System.Drawing.Size(105, 21)
        Me.txtAcumulado.TabIndex = 44
        Me.txtAcumulado.TabStop = False
        Me.txtAcumulado.Tag = "Acumulado"
        Me.txtAcumulado.Text = "0"
        Me.txtAcumulado.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RadLabel19
        '
        Me.RadLabel19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel19.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel19.Location = New System.Drawing.Point(396, 291)
        Me.RadLabel19.Margin = New System.Windows.Forms.Padding(4)
        Me.RadLabel19.Name = "RadLabel19"
        Me.RadLabel19.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel19.Size = New System.Drawing.Size(54, 16)
        Me.RadLabel19.TabIndex = 45
        Me.RadLabel19.Text = "Viáticos:"
        '
        'txtViaticos
        '
        Me.txtViaticos.Enabled = False
        Me.txtViaticos.Location = New System.Drawing.Point(456, 290)
        Me.txtViaticos.MaxLength = 20
        Me.txtViaticos.Name = "txtViaticos"
        Me.txtViaticos.ReadOnly = True
        Me.txtViaticos.Size = New System.Drawing.Size(105, 21)
        Me.txtViaticos.TabIndex = 46
        Me.txtViaticos.TabStop = False
        Me.txtViaticos.Tag = "Viaticos"
        Me.txtViaticos.Text = "0"
        Me.txtViaticos.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnViaticos
        '
        Me.btnViaticos.BackColor = System.Drawing.Color.Transparent
        Me.btnViaticos.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnViaticos.Image = My.Resources.Resources.Binoculars
        Me.btnViaticos.ImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnViaticos.Location = New System.Drawing.Point(567, 280)
        Me.btnViaticos.Name = "btnViaticos"
        Me.btnViaticos.Size = New System.Drawing.Size(36, 35)
        Me.btnViaticos.TabIndex = 41
        Me.btnViaticos.TabStop = False
        Me.btnViaticos.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtDiasContrato
        '
        Me.txtDiasContrato.Enabled = False
        Me.txtDiasContrato.Location = New System.Drawing.Point(327, 213)
        Me.txtDiasContrato.MaxLength = 20
        Me.txtDiasContrato.Name = "txtDiasContrato"
        Me.txtDiasContrato.ReadOnly = True
        Me.txtDiasContrato.Size = New System.Drawing.Size(46, 21)
        Me.txtDiasContrato.TabIndex = 47
        Me.txtDiasContrato.TabStop = False
        Me.txtDiasContrato.Tag = "DiasContrato"
        Me.txtDiasContrato.Text = "0"
        Me.txtDiasContrato.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RadLabel20
        '
        Me.RadLabel20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel20.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel20.Location = New System.Drawing.Point(285, 214)
        Me.RadLabel20.Margin = New System.Windows.Forms.Padding(4)
        Me.RadLabel20.Name = "RadLabel20"
        Me.RadLabel20.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel20.Size = New System.Drawing.Size(34, 16)
        Me.RadLabel20.TabIndex = 35
        Me.RadLabel20.Text = "Días:"
        '
        'RadLabel24
        '
        Me.RadLabel24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel24.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel24.Location = New System.Drawing.Point(285, 241)
        Me.RadLabel24.Margin = New System.Windows.Forms.Padding(4)
        Me.RadLabel24.Name = "RadLabel24"
        Me.RadLabel24.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel24.Size = New System.Drawing.Size(34, 16)
        Me.RadLabel24.TabIndex = 58
        Me.RadLabel24.Text = "Días:"
        '
        'txtDiasReales
        '
        Me.txtDiasReales.Enabled = False
        Me.txtDiasReales.Location = New System.Drawing.Point(327, 240)
        Me.txtDiasReales.MaxLength = 20
        Me.txtDiasReales.Name = "txtDiasReales"
        Me.txtDiasReales.ReadOnly = True
        Me.txtDiasReales.Size = New System.Drawing.Size(46, 21)
        Me.txtDiasReales.TabIndex = 59
        Me.txtDiasReales.TabStop = False
        Me.txtDiasReales.Tag = "DiasReales"
        Me.txtDiasReales.Text = "0"
        Me.txtDiasReales.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RadLabel25
        '
        Me.RadLabel25.AutoSize = False
        Me.RadLabel25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel25.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel25.Location = New System.Drawing.Point(149, 234)
        Me.RadLabel25.Margin = New System.Windows.Forms.Padding(4)
        Me.RadLabel25.Name = "RadLabel25"
        Me.RadLabel25.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel25.RootElement.StretchHorizontally = True
        Me.RadLabel25.RootElement.StretchVertically = True
        Me.RadLabel25.Size = New System.Drawing.Size(53, 30)
        Me.RadLabel25.TabIndex = 56
        Me.RadLabel25.Text = "Fin real:"
        '
        'RadLabel26
        '
        Me.RadLabel26.AutoSize = False
        Me.RadLabel26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel26.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel26.Location = New System.Drawing.Point(8, 234)
        Me.RadLabel26.Margin = New System.Windows.Forms.Padding(4)
        Me.RadLabel26.Name = "RadLabel26"
        Me.RadLabel26.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel26.RootElement.StretchHorizontally = True
        Me.RadLabel26.RootElement.StretchVertically = True
        Me.RadLabel26.Size = New System.Drawing.Size(56, 31)
        Me.RadLabel26.TabIndex = 54
        Me.RadLabel26.Text = "Inicio real:"
        '
        'txtFechaFinReal
        '
        Me.txtFechaFinReal.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFechaFinReal.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.txtFechaFinReal.Location = New System.Drawing.Point(202, 240)
        Me.txtFechaFinReal.Mask = "00/00/0000"
        Me.txtFechaFinReal.Name = "txtFechaFinReal"
        Me.txtFechaFinReal.Size = New System.Drawing.Size(81, 20)
        Me.txtFechaFinReal.TabIndex = 57
        Me.txtFechaFinReal.Tag = "FechaFinReal"
        Me.txtFechaFinReal.ValidatingType = GetType(Date)
        '
        'txtFechaInicioReal
        '
        Me.txtFechaInicioReal.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFechaInicioReal.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.txtFechaInicioReal.Location = New System.Drawing.Point(64, 239)
        Me.txtFechaInicioReal.Mask = "00/00/0000"
        Me.txtFechaInicioReal.Name = "txtFechaInicioReal"
        Me.txtFechaInicioReal.Size = New System.Drawing.Size(81, 20)
        Me.txtFechaInicioReal.TabIndex = 55
        Me.txtFechaInicioReal.Tag = "FechaInicioReal"
        Me.txtFechaInicioReal.ValidatingType = GetType(Date)
        '
        'RadLabel21
        '
        Me.RadLabel21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel21.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel21.Location = New System.Drawing.Point(16, 293)
        Me.RadLabel21.Margin = New System.Windows.Forms.Padding(4)
        Me.RadLabel21.Name = "RadLabel21"
        Me.RadLabel21.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel21.Size = New System.Drawing.Size(94, 16)
        Me.RadLabel21.TabIndex = 39
        Me.RadLabel21.Text = "Observaciones:"
        '
        'txtObservaciones
        '
        Me.txtObservaciones.Location = New System.Drawing.Point(12, 311)
        Me.txtObservaciones.MaxLength = 100
        Me.txtObservaciones.Multiline = True
        Me.txtObservaciones.Name = "txtObservaciones"
        Me.txtObservaciones.RootElement.StretchVertically = True
        Me.txtObservaciones.Size = New System.Drawing.Size(368, 37)
        Me.txtObservaciones.TabIndex = 11
        Me.txtObservaciones.Tag = "Observaciones"
        '
        'RadLabel22
        '
        Me.RadLabel22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel22.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel22.Location = New System.Drawing.Point(897, 220)
        Me.RadLabel22.Margin = New System.Windows.Forms.Padding(4)
        Me.RadLabel22.Name = "RadLabel22"
        Me.RadLabel22.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel22.Size = New System.Drawing.Size(63, 16)
        Me.RadLabel22.TabIndex = 60
        Me.RadLabel22.Text = "Sub Total:"
        '
        'txtPrecioSubTotal
        '
        Me.txtPrecioSubTotal.Location = New System.Drawing.Point(964, 217)
        Me.txtPrecioSubTotal.MaxLength = 20
        Me.txtPrecioSubTotal.Name = "txtPrecioSubTotal"
        Me.txtPrecioSubTotal.Size = New System.Drawing.Size(105, 21)
        Me.txtPrecioSubTotal.TabIndex = 61
        Me.txtPrecioSubTotal.Tag = "SubTotal"
        Me.txtPrecioSubTotal.Text = "0"
        Me.txtPrecioSubTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RadLabel23
        '
        Me.RadLabel23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel23.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel23.Location = New System.Drawing.Point(897, 244)
        Me.RadLabel23.Margin = New System.Windows.Forms.Padding(4)
        Me.RadLabel23.Name = "RadLabel23"
        Me.RadLabel23.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel23.Size = New System.Drawing.Size(63, 16)
        Me.RadLabel23.TabIndex = 62
        Me.RadLabel23.Text = "5 al millar:"
        '
        'txtPrecio5alMillar
        '
        Me.txtPrecio5alMillar.Location = New System.Drawing.Point(964, 241)
        Me.txtPrecio5alMillar.MaxLength = 20
        Me.txtPrecio5alMillar.Name = "txtPrecio5alMillar"
        Me.txtPrecio5alMillar.Size = New System.Drawing.Size(105, 21)
        Me.txtPrecio5alMillar.TabIndex = 63
        Me.txtPrecio5alMillar.Tag = "CincoAlMillar"
        Me.txtPrecio5alMillar.Text = "0"
        Me.txtPrecio5alMillar.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RadLabel27
        '
        Me.RadLabel27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel27.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel27.Location = New System.Drawing.Point(877, 269)
        Me.RadLabel27.Margin = New System.Windows.Forms.Padding(4)
        Me.RadLabel27.Name = "RadLabel27"
        Me.RadLabel27.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel27.Size = New System.Drawing.Size(83, 16)
        Me.RadLabel27.TabIndex = 64
        Me.RadLabel27.Text = "Amortización:"
        '
        'txtPrecioAmortizacion
        '
        Me.txtPrecioAmortizacion.Location = New System.Drawing.Point(964, 266)
        Me.txtPrecioAmortizacion.MaxLength = 20
        Me.txtPrecioAmortizacion.Name = "txtPrecioAmortizacion"
        Me.txtPrecioAmortizacion.Size = New System.Drawing.Size(105, 21)
        Me.txtPrecioAmortizacion.TabIndex = 65
        Me.txtPrecioAmortizacion.Tag = "Amortizacion"
        Me.txtPrecioAmortizacion.Text = "0"
        Me.txtPrecioAmortizacion.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RadLabel28
        '
        Me.RadLabel28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel28.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel28.Location = New System.Drawing.Point(931, 293)
        Me.RadLabel28.Margin = New System.Windows.Forms.Padding(4)
        Me.RadLabel28.Name = "RadLabel28"
        Me.RadLabel28.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel28.Size = New System.Drawing.Size(29, 16)
        Me.RadLabel28.TabIndex = 66
        Me.RadLabel28.Text = "IVA:"
        '
        'txtPrecioIVA
        '
        Me.txtPrecioIVA.Location = New System.Drawing.Point(964, 290)
        Me.txtPrecioIVA.MaxLength = 20
        Me.txtPrecioIVA.Name = "txtPrecioIVA"
        Me.txtPrecioIVA.Size = New System.Drawing.Size(105, 21)
        Me.txtPrecioIVA.TabIndex = 67
        Me.txtPrecioIVA.Tag = "IVA"
        Me.txtPrecioIVA.Text = "0"
        Me.txtPrecioIVA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RadLabel29
        '
        Me.RadLabel29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel29.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel29.Location = New System.Drawing.Point(923, 318)
        Me.RadLabel29.Margin = New System.Windows.Forms.Padding(4)
        Me.RadLabel29.Name = "RadLabel29"
        Me.RadLabel29.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel29.Size = New System.Drawing.Size(37, 16)
        Me.RadLabel29.TabIndex = 68
        Me.RadLabel29.Text = "Total:"
        '
        'txtPrecioTotal
        '
        Me.txtPrecioTotal.Location = New System.Drawing.Point(964, 315)
        Me.txtPrecioTotal.MaxLength = 20
        Me.txtPrecioTotal.Name = "txtPrecioTotal"
        Me.txtPrecioTotal.Size = New System.Drawing.Size(105, 21)
        Me.txtPrecioTotal.TabIndex = 69
        Me.txtPrecioTotal.Tag = "Total"
        Me.txtPrecioTotal.Text = "0"
        Me.txtPrecioTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtidPresupuesto
        '
        Me.txtidPresupuesto.Location = New System.Drawing.Point(369, 4)
        Me.txtidPresupuesto.MaxLength = 5
        Me.txtidPresupuesto.Name = "txtidPresupuesto"
        Me.txtidPresupuesto.ReadOnly = True
        Me.txtidPresupuesto.Size = New System.Drawing.Size(92, 21)
        Me.txtidPresupuesto.TabIndex = 3
        Me.txtidPresupuesto.TabStop = False
        Me.txtidPresupuesto.Tag = "idPresupuesto"
        Me.txtidPresupuesto.Visible = False
        '
        'btnAgregarPresupuesto
        '
        Me.btnAgregarPresupuesto.BackColor = System.Drawing.Color.Transparent
        Me.btnAgregarPresupuesto.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAgregarPresupuesto.Image = My.Resources.Resources.money_wallet_icon
        Me.btnAgregarPresupuesto.ImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAgregarPresupuesto.Location = New System.Drawing.Point(568, 247)
        Me.btnAgregarPresupuesto.Name = "btnAgregarPresupuesto"
        Me.btnAgregarPresupuesto.Size = New System.Drawing.Size(36, 34)
        Me.btnAgregarPresupuesto.TabIndex = 72
        Me.btnAgregarPresupuesto.TabStop = False
        Me.btnAgregarPresupuesto.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'RadLabel14
        '
        Me.RadLabel14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel14.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel14.Location = New System.Drawing.Point(370, 256)
        Me.RadLabel14.Margin = New System.Windows.Forms.Padding(4)
        Me.RadLabel14.Name = "RadLabel14"
        Me.RadLabel14.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel14.Size = New System.Drawing.Size(80, 16)
        Me.RadLabel14.TabIndex = 70
        Me.RadLabel14.Text = "Presupuesto:"
        '
        'txtPrecioPresupuesto
        '
        Me.txtPrecioPresupuesto.Location = New System.Drawing.Point(455, 254)
        Me.txtPrecioPresupuesto.MaxLength = 20
        Me.txtPrecioPresupuesto.Name = "txtPrecioPresupuesto"
        Me.txtPrecioPresupuesto.Size = New System.Drawing.Size(105, 21)
        Me.txtPrecioPresupuesto.TabIndex = 71
        Me.txtPrecioPresupuesto.Tag = "Presupuesto"
        Me.txtPrecioPresupuesto.Text = "0"
        Me.txtPrecioPresupuesto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'dgClientes
        '
        Me.dgClientes.AllowUserToAddRows = False
        Me.dgClientes.AllowUserToDeleteRows = False
        Me.dgClientes.AllowUserToOrderColumns = True
        Me.dgClientes.AllowUserToResizeRows = False
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.Color.White
        Me.dgClientes.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle11
        Me.dgClientes.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgClientes.BackgroundColor = System.Drawing.Color.White
        Me.dgClientes.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgClientes.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle12
        Me.dgClientes.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgClientes.GridColor = System.Drawing.SystemColors.HotTrack
        Me.dgClientes.Location = New System.Drawing.Point(176, 61)
        Me.dgClientes.MultiSelect = False
        Me.dgClientes.Name = "dgClientes"
        Me.dgClientes.ReadOnly = True
        Me.dgClientes.RowHeadersVisible = False
        Me.dgClientes.RowTemplate.Height = 24
        Me.dgClientes.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgClientes.Size = New System.Drawing.Size(1053, 147)
        Me.dgClientes.TabIndex = 7
        Me.dgClientes.Visible = False
        '
        'lblDiferenciaDias
        '
        Me.lblDiferenciaDias.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDiferenciaDias.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblDiferenciaDias.Location = New System.Drawing.Point(382, 241)
        Me.lblDiferenciaDias.Margin = New System.Windows.Forms.Padding(4)
        Me.lblDiferenciaDias.Name = "lblDiferenciaDias"
        Me.lblDiferenciaDias.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblDiferenciaDias.Size = New System.Drawing.Size(34, 16)
        Me.lblDiferenciaDias.TabIndex = 59
        Me.lblDiferenciaDias.Text = "Días:"
        '
        'txtNumeroContrato
        '
        Me.txtNumeroContrato.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNumeroContrato.Location = New System.Drawing.Point(630, 37)
        Me.txtNumeroContrato.MaxLength = 50
        Me.txtNumeroContrato.Name = "txtNumeroContrato"
        Me.txtNumeroContrato.Size = New System.Drawing.Size(339, 21)
        Me.txtNumeroContrato.TabIndex = 14
        Me.txtNumeroContrato.Tag = "NumeroContrato"
        '
        'RadLabel31
        '
        Me.RadLabel31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.RadLabel31.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel31.Location = New System.Drawing.Point(534, 39)
        Me.RadLabel31.Name = "RadLabel31"
        Me.RadLabel31.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel31.Size = New System.Drawing.Size(91, 16)
        Me.RadLabel31.TabIndex = 13
        Me.RadLabel31.Text = "Núm. Contrato:"
        '
        'txtidProducto
        '
        Me.txtidProducto.Location = New System.Drawing.Point(483, 4)
        Me.txtidProducto.MaxLength = 5
        Me.txtidProducto.Name = "txtidProducto"
        Me.txtidProducto.ReadOnly = True
        Me.txtidProducto.Size = New System.Drawing.Size(43, 21)
        Me.txtidProducto.TabIndex = 4
        Me.txtidProducto.TabStop = False
        Me.txtidProducto.Tag = "idProducto"
        Me.txtidProducto.Visible = False
        '
        'txtAnno
        '
        Me.txtAnno.Location = New System.Drawing.Point(630, 64)
        Me.txtAnno.MaxLength = 4
        Me.txtAnno.Name = "txtAnno"
        Me.txtAnno.Size = New System.Drawing.Size(76, 21)
        Me.txtAnno.TabIndex = 16
        Me.txtAnno.Tag = "Anno"
        '
        'RadLabel32
        '
        Me.RadLabel32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.RadLabel32.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel32.Location = New System.Drawing.Point(592, 66)
        Me.RadLabel32.Name = "RadLabel32"
        Me.RadLabel32.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel32.Size = New System.Drawing.Size(31, 16)
        Me.RadLabel32.TabIndex = 15
        Me.RadLabel32.Text = "Año:"
        '
        'btnVerFacturas
        '
        Me.btnVerFacturas.BackColor = System.Drawing.Color.Transparent
        Me.btnVerFacturas.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnVerFacturas.Image = My.Resources.Resources._New
        Me.btnVerFacturas.Location = New System.Drawing.Point(799, 75)
        Me.btnVerFacturas.Name = "btnVerFacturas"
        Me.btnVerFacturas.Size = New System.Drawing.Size(107, 35)
        Me.btnVerFacturas.TabIndex = 6
        Me.btnVerFacturas.Text = "Ver facturas"
        Me.btnVerFacturas.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnVerCompras
        '
        Me.btnVerCompras.BackColor = System.Drawing.Color.Transparent
        Me.btnVerCompras.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnVerCompras.Image = My.Resources.Resources._17
        Me.btnVerCompras.Location = New System.Drawing.Point(799, 118)
        Me.btnVerCompras.Name = "btnVerCompras"
        Me.btnVerCompras.Size = New System.Drawing.Size(107, 35)
        Me.btnVerCompras.TabIndex = 7
        Me.btnVerCompras.Text = "Ver gastos"
        Me.btnVerCompras.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'frmObra
        '
        Me.AllowResize = False
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.CancelButton = Me.btnCerrar
        Me.ClientSize = New System.Drawing.Size(1245, 557)
        Me.Controls.Add(Me.txtidProducto)
        Me.Controls.Add(Me.lblDiferenciaDias)
        Me.Controls.Add(Me.btnAgregarPresupuesto)
        Me.Controls.Add(Me.RadLabel14)
        Me.Controls.Add(Me.txtPrecioPresupuesto)
        Me.Controls.Add(Me.txtidPresupuesto)
        Me.Controls.Add(Me.RadLabel29)
        Me.Controls.Add(Me.txtPrecioTotal)
        Me.Controls.Add(Me.RadLabel28)
        Me.Controls.Add(Me.txtPrecioIVA)
        Me.Controls.Add(Me.RadLabel27)
        Me.Controls.Add(Me.txtPrecioAmortizacion)
        Me.Controls.Add(Me.RadLabel23)
        Me.Controls.Add(Me.txtPrecio5alMillar)
        Me.Controls.Add(Me.RadLabel22)
        Me.Controls.Add(Me.txtPrecioSubTotal)
        Me.Controls.Add(Me.txtObservaciones)
        Me.Controls.Add(Me.RadLabel21)
        Me.Controls.Add(Me.RadLabel24)
        Me.Controls.Add(Me.txtDiasReales)
        Me.Controls.Add(Me.RadLabel25)
        Me.Controls.Add(Me.RadLabel26)
        Me.Controls.Add(Me.txtFechaFinReal)
        Me.Controls.Add(Me.txtFechaInicioReal)
        Me.Controls.Add(Me.RadLabel20)
        Me.Controls.Add(Me.txtDiasContrato)
        Me.Controls.Add(Me.btnViaticos)
        Me.Controls.Add(Me.btnMateriales)
        Me.Controls.Add(Me.RadLabel19)
        Me.Controls.Add(Me.RadLabel18)
        Me.Controls.Add(Me.txtViaticos)
        Me.Controls.Add(Me.txtAcumulado)
        Me.Controls.Add(Me.dgPresupuesto)
        Me.Controls.Add(Me.cbEstatus)
        Me.Controls.Add(Me.RadLabel30)
        Me.Controls.Add(Me.RadLabel17)
        Me.Controls.Add(Me.cbEmpleadoResponsable)
        Me.Controls.Add(Me.dgClientes)
        Me.Controls.Add(Me.lblNombreCliente)
        Me.Controls.Add(Me.RadLabel16)
        Me.Controls.Add(Me.txtRFCCliente)
        Me.Controls.Add(Me.txtidCliente)
        Me.Controls.Add(Me.btnTipoObra)
        Me.Controls.Add(Me.RadLabel15)
        Me.Controls.Add(Me.cbTipoObra)
        Me.Controls.Add(Me.RadLabel9)
        Me.Controls.Add(Me.RadLabel3)
        Me.Controls.Add(Me.txtFechaFinContrato)
        Me.Controls.Add(Me.txtFechaInicioContrato)
        Me.Controls.Add(Me.txtLugarDos)
        Me.Controls.Add(Me.txtLugar)
        Me.Controls.Add(Me.RadLabel2)
        Me.Controls.Add(Me.txtEstado)
        Me.Controls.Add(Me.txtPais)
        Me.Controls.Add(Me.RadLabel11)
        Me.Controls.Add(Me.RadLabel12)
        Me.Controls.Add(Me.dgObra)
        Me.Controls.Add(Me.txtidEmpresa)
        Me.Controls.Add(Me.txtidObra)
        Me.Controls.Add(Me.txtCodigoPostal)
        Me.Controls.Add(Me.RadLabel13)
        Me.Controls.Add(Me.txtMunicipio)
        Me.Controls.Add(Me.RadLabel10)
        Me.Controls.Add(Me.txtLocalidad)
        Me.Controls.Add(Me.RadLabel8)
        Me.Controls.Add(Me.txtColonia)
        Me.Controls.Add(Me.RadLabel7)
        Me.Controls.Add(Me.txtNumeroInterior)
        Me.Controls.Add(Me.RadLabel6)
        Me.Controls.Add(Me.txtNumeroExterior)
        Me.Controls.Add(Me.RadLabel5)
        Me.Controls.Add(Me.txtCalle)
        Me.Controls.Add(Me.RadLabel4)
        Me.Controls.Add(Me.txtDescripcion)
        Me.Controls.Add(Me.RadLabel1)
        Me.Controls.Add(Me.RadPanelBar1)
        Me.Controls.Add(Me.txtNumeroContrato)
        Me.Controls.Add(Me.RadLabel31)
        Me.Controls.Add(Me.txtAnno)
        Me.Controls.Add(Me.RadLabel32)
        Me.Controls.Add(Me.btnVerCompras)
        Me.Controls.Add(Me.btnVerFacturas)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.KeyPreview = True
        Me.Name = "frmObra"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmObra"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.RadPanelBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadPanelBar1.ResumeLayout(False)
        Me.RadPanelBar1.PerformLayout()
        CType(Me.btnGastos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnExport, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnCompras, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnFacturar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnEliminar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnBuscar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnLimpiar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnMateriales, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgObra, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtidEmpresa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtidObra, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCodigoPostal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMunicipio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtColonia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNumeroInterior, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNumeroExterior, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDescripcion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLocalidad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPais, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEstado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLugar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLugarDos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnTipoObra, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtidCliente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNombreCliente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgPresupuesto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnViaticos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtObservaciones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtidPresupuesto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnAgregarPresupuesto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgClientes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDiferenciaDias, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNumeroContrato, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtidProducto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAnno, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnVerFacturas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnVerCompras, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
