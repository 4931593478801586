<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCargarInventarios
    Inherits Telerik.WinControls.UI.ShapedForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCargarInventarios))
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.RadPanelBar3 = New Telerik.WinControls.UI.RadPanelBar()
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton()
        Me.btnLimpiar = New Telerik.WinControls.UI.RadButton()
        Me.btnGuardar = New Telerik.WinControls.UI.RadButton()
        Me.RadPanelBarGroupElement3 = New Telerik.WinControls.UI.RadPanelBarGroupElement()
        Me.txtidEmpresa = New Telerik.WinControls.UI.RadTextBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.dgDetalle = New System.Windows.Forms.DataGridView()
        Me.clidProducto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clModelo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clIdentificador = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clProducto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clCantidad = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnidadMedida = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Eliminar = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtIdentificador = New System.Windows.Forms.TextBox()
        Me.btnBuscarProducto = New Telerik.WinControls.UI.RadButton()
        Me.lblNombreProducto = New Telerik.WinControls.UI.RadLabel()
        Me.txtCantidad = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.dgProductos = New System.Windows.Forms.DataGridView()
        Me.PanelDetalle = New Telerik.WinControls.UI.RadPanel()
        Me.btnAgregar = New Telerik.WinControls.UI.RadButton()
        CType(Me.RadPanelBar3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadPanelBar3.SuspendLayout()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnLimpiar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtidEmpresa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgDetalle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnBuscarProducto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNombreProducto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgProductos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelDetalle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelDetalle.SuspendLayout()
        CType(Me.btnAgregar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RadPanelBar3
        '
        Me.RadPanelBar3.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.RadPanelBar3.Caption = "Default Caption"
        Me.RadPanelBar3.CaptionTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadPanelBar3.Controls.Add(Me.btnCerrar)
        Me.RadPanelBar3.Controls.Add(Me.btnLimpiar)
        Me.RadPanelBar3.Controls.Add(Me.btnGuardar)
        Me.RadPanelBar3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RadPanelBar3.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadPanelBarGroupElement3})
        Me.RadPanelBar3.Location = New System.Drawing.Point(0, 527)
        Me.RadPanelBar3.Name = "RadPanelBar3"
        Me.RadPanelBar3.Size = New System.Drawing.Size(1007, 87)
        Me.RadPanelBar3.TabIndex = 3
        Me.RadPanelBar3.Text = "RadPanelBar3"
        '
        'btnCerrar
        '
        Me.btnCerrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCerrar.BackColor = System.Drawing.Color.Transparent
        Me.btnCerrar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCerrar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCerrar.Image = My.Resources.Resources.Close1
        Me.btnCerrar.Location = New System.Drawing.Point(922, 40)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.Size = New System.Drawing.Size(75, 35)
        Me.btnCerrar.TabIndex = 7
        Me.btnCerrar.Text = "&Cerrar"
        Me.btnCerrar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnLimpiar
        '
        Me.btnLimpiar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnLimpiar.BackColor = System.Drawing.Color.Transparent
        Me.btnLimpiar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnLimpiar.Image = My.Resources.Resources._New
        Me.btnLimpiar.Location = New System.Drawing.Point(757, 40)
        Me.btnLimpiar.Name = "btnLimpiar"
        Me.btnLimpiar.Size = New System.Drawing.Size(77, 35)
        Me.btnLimpiar.TabIndex = 3
        Me.btnLimpiar.Text = "&Nueva"
        Me.btnLimpiar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnGuardar
        '
        Me.btnGuardar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnGuardar.BackColor = System.Drawing.Color.Transparent
        Me.btnGuardar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnGuardar.Image = My.Resources.Resources.Save
        Me.btnGuardar.Location = New System.Drawing.Point(840, 40)
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.Size = New System.Drawing.Size(76, 35)
        Me.btnGuardar.TabIndex = 4
        Me.btnGuardar.Text = "&Guardar"
        Me.btnGuardar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'RadPanelBarGroupElement3
        '
        Me.RadPanelBarGroupElement3.Caption = "Carga de inventarios"
        Me.RadPanelBarGroupElement3.ContentPanel.BackColor = System.Drawing.SystemColors.Control
        Me.RadPanelBarGroupElement3.ContentPanel.CausesValidation = True
        Me.RadPanelBarGroupElement3.Expanded = True
        Me.RadPanelBarGroupElement3.GroupCollapseExplorerBarImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupCollapseExplorerBarImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.GroupCollapseVSImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupCollapseVSImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.GroupExpandExplorerBarImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupExpandExplorerBarImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.GroupExpandVSImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupExpandVSImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.Name = "RadPanelBarGroupElement3"
        Me.RadPanelBarGroupElement3.Text = "Carga de inventarios"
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
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'dgDetalle
        '
        Me.dgDetalle.AllowUserToAddRows = False
        Me.dgDetalle.AllowUserToDeleteRows = False
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.MenuHighlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.Color.White
        Me.dgDetalle.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle11
        Me.dgDetalle.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgDetalle.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgDetalle.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle14
        Me.dgDetalle.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgDetalle.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.clidProducto, Me.clModelo, Me.clIdentificador, Me.clProducto, Me.clCantidad, Me.UnidadMedida, Me.Eliminar})
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle16.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle16.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle16.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgDetalle.DefaultCellStyle = DataGridViewCellStyle16
        Me.dgDetalle.Location = New System.Drawing.Point(11, 81)
        Me.dgDetalle.Name = "dgDetalle"
        Me.dgDetalle.ReadOnly = True
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle15.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgDetalle.RowHeadersDefaultCellStyle = DataGridViewCellStyle15
        Me.dgDetalle.Size = New System.Drawing.Size(967, 356)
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
        'clIdentificador
        '
        Me.clIdentificador.HeaderText = "Identificador"
        Me.clIdentificador.Name = "clIdentificador"
        Me.clIdentificador.ReadOnly = True
        Me.clIdentificador.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.clIdentificador.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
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
        'clCantidad
        '
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle17.Format = "N4"
        DataGridViewCellStyle17.NullValue = Nothing
        Me.clCantidad.DefaultCellStyle = DataGridViewCellStyle17
        Me.clCantidad.HeaderText = "Cantidad"
        Me.clCantidad.Name = "clCantidad"
        Me.clCantidad.ReadOnly = True
        Me.clCantidad.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.clCantidad.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.clCantidad.Width = 60
        '
        'UnidadMedida
        '
        Me.UnidadMedida.HeaderText = "U.Medida"
        Me.UnidadMedida.Name = "UnidadMedida"
        Me.UnidadMedida.ReadOnly = True
        Me.UnidadMedida.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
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
        'dgProductos
        '
        Me.dgProductos.AllowUserToAddRows = False
        Me.dgProductos.AllowUserToDeleteRows = False
        Me.dgProductos.AllowUserToOrderColumns = True
        Me.dgProductos.AllowUserToResizeRows = False
        DataGridViewCellStyle18.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle18.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.SystemColors.MenuHighlight
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.Color.White
        Me.dgProductos.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle18
        Me.dgProductos.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgProductos.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle19.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle19.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle19.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle19.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle19.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgProductos.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle19
        Me.dgProductos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgProductos.DefaultCellStyle = DataGridViewCellStyle12
        Me.dgProductos.Location = New System.Drawing.Point(200, 3)
        Me.dgProductos.MultiSelect = False
        Me.dgProductos.Name = "dgProductos"
        Me.dgProductos.ReadOnly = True
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgProductos.RowHeadersDefaultCellStyle = DataGridViewCellStyle13
        Me.dgProductos.RowHeadersVisible = False
        Me.dgProductos.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgProductos.Size = New System.Drawing.Size(783, 431)
        Me.dgProductos.TabIndex = 2
        Me.dgProductos.Visible = False
        '
        'PanelDetalle
        '
        Me.PanelDetalle.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelDetalle.Controls.Add(Me.btnAgregar)
        Me.PanelDetalle.Controls.Add(Me.dgProductos)
        Me.PanelDetalle.Controls.Add(Me.Label9)
        Me.PanelDetalle.Controls.Add(Me.txtCantidad)
        Me.PanelDetalle.Controls.Add(Me.lblNombreProducto)
        Me.PanelDetalle.Controls.Add(Me.btnBuscarProducto)
        Me.PanelDetalle.Controls.Add(Me.txtIdentificador)
        Me.PanelDetalle.Controls.Add(Me.Label7)
        Me.PanelDetalle.Controls.Add(Me.dgDetalle)
        Me.PanelDetalle.Location = New System.Drawing.Point(10, 48)
        Me.PanelDetalle.Name = "PanelDetalle"
        Me.PanelDetalle.Size = New System.Drawing.Size(987, 440)
        Me.PanelDetalle.TabIndex = 1
        '
        'btnAgregar
        '
        Me.btnAgregar.BackColor = System.Drawing.Color.Transparent
        Me.btnAgregar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAgregar.Image = My.Resources.Resources.Agregar_venta32
        Me.btnAgregar.ImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAgregar.Location = New System.Drawing.Point(163, 40)
        Me.btnAgregar.Name = "btnAgregar"
        Me.btnAgregar.Size = New System.Drawing.Size(36, 35)
        Me.btnAgregar.TabIndex = 19
        Me.btnAgregar.TabStop = False
        Me.btnAgregar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'frmCargarInventarios
        '
        Me.AllowResize = False
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.ClientSize = New System.Drawing.Size(1007, 614)
        Me.Controls.Add(Me.PanelDetalle)
        Me.Controls.Add(Me.txtidEmpresa)
        Me.Controls.Add(Me.RadPanelBar3)
        Me.Name = "frmCargarInventarios"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "r"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.RadPanelBar3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadPanelBar3.ResumeLayout(False)
        Me.RadPanelBar3.PerformLayout()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnLimpiar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtidEmpresa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgDetalle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnBuscarProducto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNombreProducto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgProductos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelDetalle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelDetalle.ResumeLayout(False)
        Me.PanelDetalle.PerformLayout()
        CType(Me.btnAgregar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RadPanelBar3 As Telerik.WinControls.UI.RadPanelBar
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnGuardar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnLimpiar As Telerik.WinControls.UI.RadButton
    Friend WithEvents RadPanelBarGroupElement3 As Telerik.WinControls.UI.RadPanelBarGroupElement
    Friend WithEvents txtidEmpresa As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents dgDetalle As System.Windows.Forms.DataGridView
    Public WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtIdentificador As System.Windows.Forms.TextBox
    Friend WithEvents btnBuscarProducto As Telerik.WinControls.UI.RadButton
    Friend WithEvents lblNombreProducto As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txtCantidad As System.Windows.Forms.TextBox
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents dgProductos As System.Windows.Forms.DataGridView
    Friend WithEvents PanelDetalle As Telerik.WinControls.UI.RadPanel
    Friend WithEvents btnAgregar As Telerik.WinControls.UI.RadButton
    Friend WithEvents clidProducto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clModelo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clIdentificador As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clProducto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clCantidad As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UnidadMedida As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Eliminar As System.Windows.Forms.DataGridViewButtonColumn
End Class
