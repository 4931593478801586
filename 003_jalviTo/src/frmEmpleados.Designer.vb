Partial Class frmEmpleados
    Inherits Telerik.WinControls.UI.ShapedForm

    'NOTE: El Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
		Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
		Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
		Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEmpleados))
		Me.dgEmpleados = New System.Windows.Forms.DataGridView
		Me.clRecibos = New System.Windows.Forms.DataGridViewButtonColumn
		Me.txtidEmpresa = New Telerik.WinControls.UI.RadTextBox
		Me.txtidEmpleado = New Telerik.WinControls.UI.RadTextBox
		Me.txtCodigoPostal = New Telerik.WinControls.UI.RadTextBox
		Me.RadLabel13 = New Telerik.WinControls.UI.RadLabel
		Me.txtPais = New Telerik.WinControls.UI.RadTextBox
		Me.RadLabel12 = New Telerik.WinControls.UI.RadLabel
		Me.txtEstado = New Telerik.WinControls.UI.RadTextBox
		Me.RadLabel11 = New Telerik.WinControls.UI.RadLabel
		Me.txtMunicipio = New Telerik.WinControls.UI.RadTextBox
		Me.RadLabel10 = New Telerik.WinControls.UI.RadLabel
		Me.txtLocalidad = New Telerik.WinControls.UI.RadTextBox
		Me.RadLabel8 = New Telerik.WinControls.UI.RadLabel
		Me.txtColonia = New Telerik.WinControls.UI.RadTextBox
		Me.RadLabel7 = New Telerik.WinControls.UI.RadLabel
		Me.txtNumeroInterior = New Telerik.WinControls.UI.RadTextBox
		Me.RadLabel6 = New Telerik.WinControls.UI.RadLabel
		Me.txtNumeroExterior = New Telerik.WinControls.UI.RadTextBox
		Me.RadLabel5 = New Telerik.WinControls.UI.RadLabel
		Me.txtCalle = New Telerik.WinControls.UI.RadTextBox
		Me.RadLabel4 = New Telerik.WinControls.UI.RadLabel
		Me.txtNombreEmpleado = New Telerik.WinControls.UI.RadTextBox
		Me.RadLabel1 = New Telerik.WinControls.UI.RadLabel
		Me.txtRFC = New Telerik.WinControls.UI.RadTextBox
		Me.RadLabel2 = New Telerik.WinControls.UI.RadLabel
		Me.RadPanelBar1 = New Telerik.WinControls.UI.RadPanelBar
		Me.btnCerrar = New Telerik.WinControls.UI.RadButton
		Me.btnExport = New Telerik.WinControls.UI.RadButton
		Me.btnGuardar = New Telerik.WinControls.UI.RadButton
		Me.btnEliminar = New Telerik.WinControls.UI.RadButton
		Me.btnLimpiar = New Telerik.WinControls.UI.RadButton
		Me.btnBuscar = New Telerik.WinControls.UI.RadButton
		Me.RadPanelBarGroupElement1 = New Telerik.WinControls.UI.RadPanelBarGroupElement
		Me.RadLabel19 = New Telerik.WinControls.UI.RadLabel
		Me.txtNumeroEmpleado = New Telerik.WinControls.UI.RadTextBox
		Me.txtCURP = New Telerik.WinControls.UI.RadTextBox
		Me.RadLabel3 = New Telerik.WinControls.UI.RadLabel
		Me.cbTipoRegimen = New System.Windows.Forms.ComboBox
		Me.RadLabel18 = New Telerik.WinControls.UI.RadLabel
		Me.txtNumSeguridadSocial = New Telerik.WinControls.UI.RadTextBox
		Me.RadLabel21 = New Telerik.WinControls.UI.RadLabel
		Me.cbDepartamento = New System.Windows.Forms.ComboBox
		Me.RadLabel22 = New Telerik.WinControls.UI.RadLabel
		Me.txtCLABE = New Telerik.WinControls.UI.RadTextBox
		Me.cbBanco = New System.Windows.Forms.ComboBox
		Me.RadLabel24 = New Telerik.WinControls.UI.RadLabel
		Me.txtPrecioSalarioBaseCotApor = New System.Windows.Forms.TextBox
		Me.txtFechaInicioRelLaboral = New System.Windows.Forms.MaskedTextBox
		Me.RadLabel9 = New Telerik.WinControls.UI.RadLabel
		Me.txtPuesto = New Telerik.WinControls.UI.RadTextBox
		Me.RadLabel14 = New Telerik.WinControls.UI.RadLabel
		Me.RadLabel15 = New Telerik.WinControls.UI.RadLabel
		Me.RadLabel16 = New Telerik.WinControls.UI.RadLabel
		Me.txtPrecioSalarioDiarioIntegrado = New System.Windows.Forms.TextBox
		Me.cbTipoContrato = New System.Windows.Forms.ComboBox
		Me.RadLabel17 = New Telerik.WinControls.UI.RadLabel
		Me.cbTipoJornada = New System.Windows.Forms.ComboBox
		Me.RadLabel20 = New Telerik.WinControls.UI.RadLabel
		Me.cbRiesgoPuesto = New System.Windows.Forms.ComboBox
		Me.RadLabel26 = New Telerik.WinControls.UI.RadLabel
		Me.txteMail = New Telerik.WinControls.UI.RadTextBox
		Me.RadLabel27 = New Telerik.WinControls.UI.RadLabel
		Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
		Me.cbEstatus = New System.Windows.Forms.ComboBox
		Me.RadLabel29 = New Telerik.WinControls.UI.RadLabel
		Me.RadLabel30 = New Telerik.WinControls.UI.RadLabel
		Me.cbPlantillaRecibo = New System.Windows.Forms.ComboBox
		Me.RadLabel28 = New Telerik.WinControls.UI.RadLabel
		Me.btnPlantillaRecibo = New Telerik.WinControls.UI.RadButton
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
		Me.cbSindicalizado = New System.Windows.Forms.ComboBox
		Me.Label7 = New System.Windows.Forms.Label
		Me.cbEstado = New System.Windows.Forms.ComboBox
		Me.cbPais = New System.Windows.Forms.ComboBox
		Me.cbClaveEntFed = New System.Windows.Forms.ComboBox
		Me.RadLabel31 = New Telerik.WinControls.UI.RadLabel
		Me.txtClavePais = New Telerik.WinControls.UI.RadTextBox
		Me.txtClaveEstado = New Telerik.WinControls.UI.RadTextBox
		Me.Label33 = New System.Windows.Forms.Label
		Me.txtRfcPatronOrigen = New Telerik.WinControls.UI.RadTextBox
		Me.cbCuentaBanco = New System.Windows.Forms.ComboBox
		Me.RadLabel23 = New Telerik.WinControls.UI.RadLabel
		Me.cbRegistroPatronal = New System.Windows.Forms.ComboBox
		CType(Me.dgEmpleados, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtidEmpresa, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtidEmpleado, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtCodigoPostal, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RadLabel13, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtPais, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RadLabel12, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtEstado, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RadLabel11, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtMunicipio, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RadLabel10, System.ComponentModel.ISupportInitialize).BeginInit()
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
		CType(Me.txtNombreEmpleado, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RadLabel1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtRFC, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RadLabel2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RadPanelBar1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.RadPanelBar1.SuspendLayout()
		CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.btnExport, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.btnEliminar, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.btnLimpiar, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.btnBuscar, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RadLabel19, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtNumeroEmpleado, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtCURP, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RadLabel3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RadLabel18, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtNumSeguridadSocial, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RadLabel21, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RadLabel22, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtCLABE, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RadLabel24, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RadLabel9, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtPuesto, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RadLabel14, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RadLabel15, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RadLabel16, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RadLabel17, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RadLabel20, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RadLabel26, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txteMail, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RadLabel27, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RadLabel29, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RadLabel30, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RadLabel28, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.btnPlantillaRecibo, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RadLabel31, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtClavePais, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtClaveEstado, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtRfcPatronOrigen, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RadLabel23, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'dgEmpleados
		'
		Me.dgEmpleados.AllowUserToAddRows = False
		Me.dgEmpleados.AllowUserToDeleteRows = False
		Me.dgEmpleados.AllowUserToOrderColumns = True
		Me.dgEmpleados.AllowUserToResizeRows = False
		DataGridViewCellStyle12.BackColor = System.Drawing.Color.AliceBlue
		DataGridViewCellStyle12.ForeColor = System.Drawing.Color.Black
		DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
		DataGridViewCellStyle12.SelectionForeColor = System.Drawing.Color.White
		Me.dgEmpleados.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle12
		Me.dgEmpleados.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top _
						Or System.Windows.Forms.AnchorStyles.Bottom) _
						Or System.Windows.Forms.AnchorStyles.Left) _
						Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.dgEmpleados.BackgroundColor = System.Drawing.Color.White
		DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
		DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.Control
		DataGridViewCellStyle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		DataGridViewCellStyle13.ForeColor = System.Drawing.SystemColors.WindowText
		DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.Highlight
		DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
		DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
		Me.dgEmpleados.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle13
		Me.dgEmpleados.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
		Me.dgEmpleados.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.clRecibos})
		DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
		DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.Window
		DataGridViewCellStyle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		DataGridViewCellStyle14.ForeColor = System.Drawing.Color.MidnightBlue
		DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
		DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
		DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
		Me.dgEmpleados.DefaultCellStyle = DataGridViewCellStyle14
		Me.dgEmpleados.Location = New System.Drawing.Point(12, 297)
		Me.dgEmpleados.MultiSelect = False
		Me.dgEmpleados.Name = "dgEmpleados"
		Me.dgEmpleados.ReadOnly = True
		DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
		DataGridViewCellStyle15.BackColor = System.Drawing.SystemColors.Control
		DataGridViewCellStyle15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		DataGridViewCellStyle15.ForeColor = System.Drawing.SystemColors.WindowText
		DataGridViewCellStyle15.SelectionBackColor = System.Drawing.SystemColors.Highlight
		DataGridViewCellStyle15.SelectionForeColor = System.Drawing.SystemColors.HighlightText
		DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
		Me.dgEmpleados.RowHeadersDefaultCellStyle = DataGridViewCellStyle15
		Me.dgEmpleados.RowHeadersVisible = False
		Me.dgEmpleados.RowTemplate.Height = 24
		Me.dgEmpleados.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
		Me.dgEmpleados.Size = New System.Drawing.Size(843, 171)
		Me.dgEmpleados.TabIndex = 56
		'
		'clRecibos
		'
		Me.clRecibos.Frozen = True
		Me.clRecibos.HeaderText = ""
		Me.clRecibos.Name = "clRecibos"
		Me.clRecibos.ReadOnly = True
		Me.clRecibos.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
		Me.clRecibos.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
		Me.clRecibos.Text = "Recibos"
		Me.clRecibos.ToolTipText = "Recibos elaborados al empleado por rango de fecha"
		Me.clRecibos.UseColumnTextForButtonValue = True
		Me.clRecibos.Width = 80
		'
		'txtidEmpresa
		'
		Me.txtidEmpresa.ForeColor = System.Drawing.Color.MidnightBlue
		Me.txtidEmpresa.Location = New System.Drawing.Point(148, 6)
		Me.txtidEmpresa.MaxLength = 5
		Me.txtidEmpresa.Name = "txtidEmpresa"
		Me.txtidEmpresa.ReadOnly = True
		Me.txtidEmpresa.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
		Me.txtidEmpresa.Size = New System.Drawing.Size(29, 20)
		Me.txtidEmpresa.TabIndex = 1
		Me.txtidEmpresa.TabStop = False
		Me.txtidEmpresa.Tag = "idEmpresa"
		Me.txtidEmpresa.Visible = False
		'
		'txtidEmpleado
		'
		Me.txtidEmpleado.ForeColor = System.Drawing.Color.MidnightBlue
		Me.txtidEmpleado.Location = New System.Drawing.Point(37, 6)
		Me.txtidEmpleado.MaxLength = 5
		Me.txtidEmpleado.Name = "txtidEmpleado"
		Me.txtidEmpleado.ReadOnly = True
		Me.txtidEmpleado.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
		Me.txtidEmpleado.Size = New System.Drawing.Size(41, 20)
		Me.txtidEmpleado.TabIndex = 0
		Me.txtidEmpleado.TabStop = False
		Me.txtidEmpleado.Tag = "idEmpleado"
		Me.txtidEmpleado.Visible = False
		'
		'txtCodigoPostal
		'
		Me.txtCodigoPostal.ForeColor = System.Drawing.Color.MidnightBlue
		Me.txtCodigoPostal.Location = New System.Drawing.Point(658, 126)
		Me.txtCodigoPostal.MaxLength = 6
		Me.txtCodigoPostal.Name = "txtCodigoPostal"
		Me.txtCodigoPostal.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
		Me.txtCodigoPostal.Size = New System.Drawing.Size(58, 20)
		Me.txtCodigoPostal.TabIndex = 29
		Me.txtCodigoPostal.Tag = "CodigoPostal"
		'
		'RadLabel13
		'
		Me.RadLabel13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadLabel13.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel13.Location = New System.Drawing.Point(600, 129)
		Me.RadLabel13.Name = "RadLabel13"
		Me.RadLabel13.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel13.Size = New System.Drawing.Size(55, 14)
		Me.RadLabel13.TabIndex = 28
		Me.RadLabel13.Text = "C. Postal:"
		'
		'txtPais
		'
		Me.txtPais.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
		Me.ErrorProvider1.SetError(Me.txtPais, "Requerido")
		Me.txtPais.ForeColor = System.Drawing.Color.MidnightBlue
		Me.txtPais.Location = New System.Drawing.Point(510, 6)
		Me.txtPais.MaxLength = 100
		Me.txtPais.Name = "txtPais"
		Me.txtPais.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
		Me.txtPais.Size = New System.Drawing.Size(23, 20)
		Me.txtPais.TabIndex = 27
		Me.txtPais.Tag = "Pais"
		Me.txtPais.Visible = False
		'
		'RadLabel12
		'
		Me.RadLabel12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadLabel12.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel12.Location = New System.Drawing.Point(215, 126)
		Me.RadLabel12.Name = "RadLabel12"
		Me.RadLabel12.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel12.Size = New System.Drawing.Size(31, 14)
		Me.RadLabel12.TabIndex = 26
		Me.RadLabel12.Text = "País:"
		'
		'txtEstado
		'
		Me.txtEstado.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
		Me.txtEstado.ForeColor = System.Drawing.Color.MidnightBlue
		Me.txtEstado.Location = New System.Drawing.Point(472, 6)
		Me.txtEstado.MaxLength = 100
		Me.txtEstado.Name = "txtEstado"
		Me.txtEstado.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
		Me.txtEstado.Size = New System.Drawing.Size(34, 20)
		Me.txtEstado.TabIndex = 25
		Me.txtEstado.Tag = "Estado"
		Me.txtEstado.Visible = False
		'
		'RadLabel11
		'
		Me.RadLabel11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadLabel11.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel11.Location = New System.Drawing.Point(336, 126)
		Me.RadLabel11.Name = "RadLabel11"
		Me.RadLabel11.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel11.Size = New System.Drawing.Size(44, 14)
		Me.RadLabel11.TabIndex = 24
		Me.RadLabel11.Text = "Estado:"
		'
		'txtMunicipio
		'
		Me.txtMunicipio.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
		Me.txtMunicipio.ForeColor = System.Drawing.Color.MidnightBlue
		Me.txtMunicipio.Location = New System.Drawing.Point(84, 124)
		Me.txtMunicipio.MaxLength = 100
		Me.txtMunicipio.Name = "txtMunicipio"
		Me.txtMunicipio.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
		Me.txtMunicipio.Size = New System.Drawing.Size(125, 20)
		Me.txtMunicipio.TabIndex = 23
		Me.txtMunicipio.Tag = "Municipio"
		'
		'RadLabel10
		'
		Me.RadLabel10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadLabel10.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel10.Location = New System.Drawing.Point(23, 126)
		Me.RadLabel10.Name = "RadLabel10"
		Me.RadLabel10.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel10.Size = New System.Drawing.Size(58, 14)
		Me.RadLabel10.TabIndex = 22
		Me.RadLabel10.Text = "Municipio:"
		'
		'txtLocalidad
		'
		Me.txtLocalidad.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
		Me.txtLocalidad.ForeColor = System.Drawing.Color.MidnightBlue
		Me.txtLocalidad.Location = New System.Drawing.Point(545, 101)
		Me.txtLocalidad.MaxLength = 100
		Me.txtLocalidad.Name = "txtLocalidad"
		Me.txtLocalidad.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
		Me.txtLocalidad.Size = New System.Drawing.Size(308, 20)
		Me.txtLocalidad.TabIndex = 21
		Me.txtLocalidad.Tag = "Localidad"
		'
		'RadLabel8
		'
		Me.RadLabel8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadLabel8.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel8.Location = New System.Drawing.Point(482, 104)
		Me.RadLabel8.Name = "RadLabel8"
		Me.RadLabel8.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel8.Size = New System.Drawing.Size(58, 14)
		Me.RadLabel8.TabIndex = 20
		Me.RadLabel8.Text = "Localidad:"
		'
		'txtColonia
		'
		Me.txtColonia.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
		Me.txtColonia.ForeColor = System.Drawing.Color.MidnightBlue
		Me.txtColonia.Location = New System.Drawing.Point(84, 101)
		Me.txtColonia.MaxLength = 100
		Me.txtColonia.Name = "txtColonia"
		Me.txtColonia.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
		Me.txtColonia.Size = New System.Drawing.Size(388, 20)
		Me.txtColonia.TabIndex = 19
		Me.txtColonia.Tag = "Colonia"
		'
		'RadLabel7
		'
		Me.RadLabel7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadLabel7.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel7.Location = New System.Drawing.Point(33, 104)
		Me.RadLabel7.Name = "RadLabel7"
		Me.RadLabel7.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel7.Size = New System.Drawing.Size(48, 14)
		Me.RadLabel7.TabIndex = 18
		Me.RadLabel7.Text = "Colonia:"
		'
		'txtNumeroInterior
		'
		Me.txtNumeroInterior.ForeColor = System.Drawing.Color.MidnightBlue
		Me.txtNumeroInterior.Location = New System.Drawing.Point(777, 78)
		Me.txtNumeroInterior.MaxLength = 50
		Me.txtNumeroInterior.Name = "txtNumeroInterior"
		Me.txtNumeroInterior.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
		Me.txtNumeroInterior.Size = New System.Drawing.Size(76, 20)
		Me.txtNumeroInterior.TabIndex = 17
		Me.txtNumeroInterior.Tag = "NumeroInterior"
		'
		'RadLabel6
		'
		Me.RadLabel6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadLabel6.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel6.Location = New System.Drawing.Point(697, 81)
		Me.RadLabel6.Name = "RadLabel6"
		Me.RadLabel6.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel6.Size = New System.Drawing.Size(76, 14)
		Me.RadLabel6.TabIndex = 16
		Me.RadLabel6.Text = "Núm. Interior:"
		'
		'txtNumeroExterior
		'
		Me.txtNumeroExterior.ForeColor = System.Drawing.Color.MidnightBlue
		Me.txtNumeroExterior.Location = New System.Drawing.Point(621, 78)
		Me.txtNumeroExterior.MaxLength = 50
		Me.txtNumeroExterior.Name = "txtNumeroExterior"
		Me.txtNumeroExterior.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
		Me.txtNumeroExterior.Size = New System.Drawing.Size(68, 20)
		Me.txtNumeroExterior.TabIndex = 15
		Me.txtNumeroExterior.Tag = "NumeroExterior"
		'
		'RadLabel5
		'
		Me.RadLabel5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadLabel5.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel5.Location = New System.Drawing.Point(536, 81)
		Me.RadLabel5.Name = "RadLabel5"
		Me.RadLabel5.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel5.Size = New System.Drawing.Size(79, 14)
		Me.RadLabel5.TabIndex = 14
		Me.RadLabel5.Text = "Núm. Exterior:"
		'
		'txtCalle
		'
		Me.txtCalle.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
		Me.txtCalle.ForeColor = System.Drawing.Color.MidnightBlue
		Me.txtCalle.Location = New System.Drawing.Point(84, 78)
		Me.txtCalle.MaxLength = 100
		Me.txtCalle.Name = "txtCalle"
		Me.txtCalle.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
		Me.txtCalle.Size = New System.Drawing.Size(445, 20)
		Me.txtCalle.TabIndex = 13
		Me.txtCalle.Tag = "Calle"
		'
		'RadLabel4
		'
		Me.RadLabel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadLabel4.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel4.Location = New System.Drawing.Point(46, 81)
		Me.RadLabel4.Name = "RadLabel4"
		Me.RadLabel4.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel4.Size = New System.Drawing.Size(35, 14)
		Me.RadLabel4.TabIndex = 12
		Me.RadLabel4.Text = "Calle:"
		'
		'txtNombreEmpleado
		'
		Me.txtNombreEmpleado.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
		Me.ErrorProvider1.SetError(Me.txtNombreEmpleado, "Requerido")
		Me.txtNombreEmpleado.ForeColor = System.Drawing.Color.MidnightBlue
		Me.txtNombreEmpleado.Location = New System.Drawing.Point(290, 32)
		Me.txtNombreEmpleado.MaxLength = 150
		Me.txtNombreEmpleado.Name = "txtNombreEmpleado"
		Me.txtNombreEmpleado.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
		Me.txtNombreEmpleado.Size = New System.Drawing.Size(530, 20)
		Me.txtNombreEmpleado.TabIndex = 5
		Me.txtNombreEmpleado.Tag = "NombreEmpleado"
		'
		'RadLabel1
		'
		Me.RadLabel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
						Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.RadLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadLabel1.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel1.Location = New System.Drawing.Point(235, 35)
		Me.RadLabel1.Name = "RadLabel1"
		Me.RadLabel1.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel1.Size = New System.Drawing.Size(49, 14)
		Me.RadLabel1.TabIndex = 4
		Me.RadLabel1.Text = "Nombre:"
		'
		'txtRFC
		'
		Me.txtRFC.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
		Me.ErrorProvider1.SetError(Me.txtRFC, "Requerido")
		Me.txtRFC.ForeColor = System.Drawing.Color.MidnightBlue
		Me.txtRFC.Location = New System.Drawing.Point(84, 55)
		Me.txtRFC.MaxLength = 13
		Me.txtRFC.Name = "txtRFC"
		Me.txtRFC.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
		Me.txtRFC.Size = New System.Drawing.Size(120, 20)
		Me.txtRFC.TabIndex = 7
		Me.txtRFC.Tag = "RFC"
		'
		'RadLabel2
		'
		Me.RadLabel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
						Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.RadLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadLabel2.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel2.Location = New System.Drawing.Point(49, 58)
		Me.RadLabel2.Name = "RadLabel2"
		Me.RadLabel2.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel2.Size = New System.Drawing.Size(32, 14)
		Me.RadLabel2.TabIndex = 6
		Me.RadLabel2.Text = "RFC:"
		'
		'RadPanelBar1
		'
		Me.RadPanelBar1.BackColor = System.Drawing.SystemColors.MenuHighlight
		Me.RadPanelBar1.Caption = "Default Caption"
		Me.RadPanelBar1.CaptionTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadPanelBar1.Controls.Add(Me.btnCerrar)
		Me.RadPanelBar1.Controls.Add(Me.btnExport)
		Me.RadPanelBar1.Controls.Add(Me.btnGuardar)
		Me.RadPanelBar1.Controls.Add(Me.btnEliminar)
		Me.RadPanelBar1.Controls.Add(Me.btnLimpiar)
		Me.RadPanelBar1.Controls.Add(Me.btnBuscar)
		Me.RadPanelBar1.Dock = System.Windows.Forms.DockStyle.Bottom
		Me.RadPanelBar1.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadPanelBar1.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadPanelBarGroupElement1})
		Me.RadPanelBar1.Location = New System.Drawing.Point(0, 471)
		Me.RadPanelBar1.Name = "RadPanelBar1"
		Me.RadPanelBar1.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadPanelBar1.Size = New System.Drawing.Size(865, 86)
		Me.RadPanelBar1.TabIndex = 57
		Me.RadPanelBar1.Text = "Mantenimiento a clientes"
		'
		'btnCerrar
		'
		Me.btnCerrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.btnCerrar.BackColor = System.Drawing.Color.Transparent
		Me.btnCerrar.Cursor = System.Windows.Forms.Cursors.Hand
		Me.btnCerrar.DialogResult = System.Windows.Forms.DialogResult.Cancel
		Me.btnCerrar.ForeColor = System.Drawing.Color.MidnightBlue
		Me.btnCerrar.Image = My.Resources.Resources.Close1
		Me.btnCerrar.Location = New System.Drawing.Point(774, 38)
		Me.btnCerrar.Name = "btnCerrar"
		Me.btnCerrar.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
		Me.btnCerrar.Size = New System.Drawing.Size(80, 35)
		Me.btnCerrar.TabIndex = 5
		Me.btnCerrar.Text = "&Cerrar"
		Me.btnCerrar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
		Me.ToolTip1.SetToolTip(Me.btnCerrar, "Cerrar ventana.")
		'
		'btnExport
		'
		Me.btnExport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.btnExport.BackColor = System.Drawing.Color.Transparent
		Me.btnExport.Cursor = System.Windows.Forms.Cursors.Hand
		Me.btnExport.ForeColor = System.Drawing.Color.MidnightBlue
		Me.btnExport.Image = My.Resources.Resources.export_excel_icon
		Me.btnExport.Location = New System.Drawing.Point(688, 38)
		Me.btnExport.Name = "btnExport"
		Me.btnExport.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
		Me.btnExport.Size = New System.Drawing.Size(80, 35)
		Me.btnExport.TabIndex = 4
		Me.btnExport.Text = "E&xportar"
		Me.btnExport.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
		Me.ToolTip1.SetToolTip(Me.btnExport, "Clic para exportar la información a Microsoft Excel.")
		'
		'btnGuardar
		'
		Me.btnGuardar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.btnGuardar.BackColor = System.Drawing.Color.Transparent
		Me.btnGuardar.Cursor = System.Windows.Forms.Cursors.Hand
		Me.btnGuardar.ForeColor = System.Drawing.Color.MidnightBlue
		Me.btnGuardar.Image = My.Resources.Resources.Save1
		Me.btnGuardar.Location = New System.Drawing.Point(520, 38)
		Me.btnGuardar.Name = "btnGuardar"
		Me.btnGuardar.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
		Me.btnGuardar.Size = New System.Drawing.Size(80, 35)
		Me.btnGuardar.TabIndex = 2
		Me.btnGuardar.Text = "&Guardar"
		Me.btnGuardar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
		Me.ToolTip1.SetToolTip(Me.btnGuardar, "Clic para guardar la información ingresada en el formulario.")
		'
		'btnEliminar
		'
		Me.btnEliminar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.btnEliminar.BackColor = System.Drawing.Color.Transparent
		Me.btnEliminar.Cursor = System.Windows.Forms.Cursors.Hand
		Me.btnEliminar.ForeColor = System.Drawing.Color.MidnightBlue
		Me.btnEliminar.Image = My.Resources.Resources.Actions_trash_empty_icon
		Me.btnEliminar.Location = New System.Drawing.Point(606, 38)
		Me.btnEliminar.Name = "btnEliminar"
		Me.btnEliminar.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
		Me.btnEliminar.Size = New System.Drawing.Size(76, 35)
		Me.btnEliminar.TabIndex = 3
		Me.btnEliminar.Text = "&Eliminar"
		Me.btnEliminar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
		Me.ToolTip1.SetToolTip(Me.btnEliminar, "Seleccione al empleado que desea eliminar.")
		'
		'btnLimpiar
		'
		Me.btnLimpiar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.btnLimpiar.BackColor = System.Drawing.Color.Transparent
		Me.btnLimpiar.Cursor = System.Windows.Forms.Cursors.Hand
		Me.btnLimpiar.ForeColor = System.Drawing.Color.MidnightBlue
		Me.btnLimpiar.Image = My.Resources.Resources._38
		Me.btnLimpiar.Location = New System.Drawing.Point(434, 38)
		Me.btnLimpiar.Name = "btnLimpiar"
		Me.btnLimpiar.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
		Me.btnLimpiar.Size = New System.Drawing.Size(80, 35)
		Me.btnLimpiar.TabIndex = 1
		Me.btnLimpiar.Text = "&Limpiar"
		Me.btnLimpiar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
		Me.ToolTip1.SetToolTip(Me.btnLimpiar, "Clic para limpiar la información que se encuentra en la parte superior")
		'
		'btnBuscar
		'
		Me.btnBuscar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.btnBuscar.BackColor = System.Drawing.Color.Transparent
		Me.btnBuscar.Cursor = System.Windows.Forms.Cursors.Hand
		Me.btnBuscar.ForeColor = System.Drawing.Color.MidnightBlue
		Me.btnBuscar.Image = My.Resources.Resources.Buscar
		Me.btnBuscar.Location = New System.Drawing.Point(348, 38)
		Me.btnBuscar.Name = "btnBuscar"
		Me.btnBuscar.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
		Me.btnBuscar.Size = New System.Drawing.Size(80, 35)
		Me.btnBuscar.TabIndex = 0
		Me.btnBuscar.Text = "&Buscar"
		Me.btnBuscar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
		'
		'RadPanelBarGroupElement1
		'
		Me.RadPanelBarGroupElement1.Caption = "Mantenimiento a clientes"
		Me.RadPanelBarGroupElement1.ContentPanel.BackColor = System.Drawing.SystemColors.Control
		Me.RadPanelBarGroupElement1.ContentPanel.CausesValidation = True
		Me.RadPanelBarGroupElement1.Expanded = True
		Me.RadPanelBarGroupElement1.GroupCollapseExplorerBarImage = CType(resources.GetObject("RadPanelBarGroupElement1.GroupCollapseExplorerBarImage"), System.Drawing.Image)
		Me.RadPanelBarGroupElement1.GroupCollapseVSImage = CType(resources.GetObject("RadPanelBarGroupElement1.GroupCollapseVSImage"), System.Drawing.Image)
		Me.RadPanelBarGroupElement1.GroupExpandExplorerBarImage = CType(resources.GetObject("RadPanelBarGroupElement1.GroupExpandExplorerBarImage"), System.Drawing.Image)
		Me.RadPanelBarGroupElement1.GroupExpandVSImage = CType(resources.GetObject("RadPanelBarGroupElement1.GroupExpandVSImage"), System.Drawing.Image)
		Me.RadPanelBarGroupElement1.Name = "RadPanelBarGroupElement1"
		Me.RadPanelBarGroupElement1.Selected = True
		Me.RadPanelBarGroupElement1.Text = "Mantenimiento a empleados"
		'
		'RadLabel19
		'
		Me.RadLabel19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadLabel19.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel19.Location = New System.Drawing.Point(32, 35)
		Me.RadLabel19.Name = "RadLabel19"
		Me.RadLabel19.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel19.Size = New System.Drawing.Size(49, 14)
		Me.RadLabel19.TabIndex = 2
		Me.RadLabel19.Text = "Número:"
		'
		'txtNumeroEmpleado
		'
		Me.txtNumeroEmpleado.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
		Me.ErrorProvider1.SetError(Me.txtNumeroEmpleado, "Requerido")
		Me.txtNumeroEmpleado.ForeColor = System.Drawing.Color.MidnightBlue
		Me.txtNumeroEmpleado.Location = New System.Drawing.Point(84, 32)
		Me.txtNumeroEmpleado.MaxLength = 15
		Me.txtNumeroEmpleado.Name = "txtNumeroEmpleado"
		Me.txtNumeroEmpleado.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
		Me.txtNumeroEmpleado.Size = New System.Drawing.Size(123, 20)
		Me.txtNumeroEmpleado.TabIndex = 3
		Me.txtNumeroEmpleado.Tag = "NumeroEmpleado"
		'
		'txtCURP
		'
		Me.txtCURP.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
		Me.ErrorProvider1.SetError(Me.txtCURP, "Requerido")
		Me.txtCURP.ForeColor = System.Drawing.Color.MidnightBlue
		Me.txtCURP.Location = New System.Drawing.Point(289, 55)
		Me.txtCURP.MaxLength = 18
		Me.txtCURP.Name = "txtCURP"
		Me.txtCURP.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
		Me.txtCURP.Size = New System.Drawing.Size(193, 20)
		Me.txtCURP.TabIndex = 9
		Me.txtCURP.Tag = "CURP"
		'
		'RadLabel3
		'
		Me.RadLabel3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
						Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.RadLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadLabel3.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel3.Location = New System.Drawing.Point(243, 58)
		Me.RadLabel3.Name = "RadLabel3"
		Me.RadLabel3.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel3.Size = New System.Drawing.Size(41, 14)
		Me.RadLabel3.TabIndex = 8
		Me.RadLabel3.Text = "CURP:"
		'
		'cbTipoRegimen
		'
		Me.cbTipoRegimen.BackColor = System.Drawing.Color.AliceBlue
		Me.cbTipoRegimen.DropDownHeight = 200
		Me.cbTipoRegimen.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cbTipoRegimen.DropDownWidth = 450
		Me.ErrorProvider1.SetError(Me.cbTipoRegimen, "Requerido")
		Me.cbTipoRegimen.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.cbTipoRegimen.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cbTipoRegimen.FormattingEnabled = True
		Me.cbTipoRegimen.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.cbTipoRegimen.IntegralHeight = False
		Me.cbTipoRegimen.Location = New System.Drawing.Point(84, 147)
		Me.cbTipoRegimen.Name = "cbTipoRegimen"
		Me.cbTipoRegimen.Size = New System.Drawing.Size(205, 22)
		Me.cbTipoRegimen.TabIndex = 31
		Me.cbTipoRegimen.Tag = "TipoRegimen"
		'
		'RadLabel18
		'
		Me.RadLabel18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadLabel18.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel18.Location = New System.Drawing.Point(26, 151)
		Me.RadLabel18.Name = "RadLabel18"
		Me.RadLabel18.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel18.Size = New System.Drawing.Size(55, 14)
		Me.RadLabel18.TabIndex = 30
		Me.RadLabel18.Text = "Régimen:"
		'
		'txtNumSeguridadSocial
		'
		Me.txtNumSeguridadSocial.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
		Me.txtNumSeguridadSocial.ForeColor = System.Drawing.Color.MidnightBlue
		Me.txtNumSeguridadSocial.Location = New System.Drawing.Point(414, 148)
		Me.txtNumSeguridadSocial.MaxLength = 15
		Me.txtNumSeguridadSocial.Name = "txtNumSeguridadSocial"
		Me.txtNumSeguridadSocial.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
		Me.txtNumSeguridadSocial.Size = New System.Drawing.Size(142, 20)
		Me.txtNumSeguridadSocial.TabIndex = 33
		Me.txtNumSeguridadSocial.Tag = "NumSeguridadSocial"
		'
		'RadLabel21
		'
		Me.RadLabel21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadLabel21.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel21.Location = New System.Drawing.Point(320, 151)
		Me.RadLabel21.Name = "RadLabel21"
		Me.RadLabel21.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel21.Size = New System.Drawing.Size(86, 14)
		Me.RadLabel21.TabIndex = 32
		Me.RadLabel21.Text = "Núm. Seg Soc.:"
		'
		'cbDepartamento
		'
		Me.cbDepartamento.BackColor = System.Drawing.Color.AliceBlue
		Me.cbDepartamento.DropDownHeight = 200
		Me.cbDepartamento.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cbDepartamento.DropDownWidth = 450
		Me.cbDepartamento.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.cbDepartamento.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cbDepartamento.FormattingEnabled = True
		Me.cbDepartamento.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.cbDepartamento.IntegralHeight = False
		Me.cbDepartamento.Location = New System.Drawing.Point(601, 148)
		Me.cbDepartamento.Name = "cbDepartamento"
		Me.cbDepartamento.Size = New System.Drawing.Size(251, 22)
		Me.cbDepartamento.TabIndex = 35
		Me.cbDepartamento.Tag = "Departamento"
		'
		'RadLabel22
		'
		Me.RadLabel22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadLabel22.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel22.Location = New System.Drawing.Point(563, 152)
		Me.RadLabel22.Name = "RadLabel22"
		Me.RadLabel22.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel22.Size = New System.Drawing.Size(32, 14)
		Me.RadLabel22.TabIndex = 34
		Me.RadLabel22.Text = "Dpto:"
		'
		'txtCLABE
		'
		Me.txtCLABE.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
		Me.txtCLABE.ForeColor = System.Drawing.Color.MidnightBlue
		Me.txtCLABE.Location = New System.Drawing.Point(184, 172)
		Me.txtCLABE.MaxLength = 18
		Me.txtCLABE.Name = "txtCLABE"
		Me.txtCLABE.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
		Me.txtCLABE.Size = New System.Drawing.Size(200, 20)
		Me.txtCLABE.TabIndex = 37
		Me.txtCLABE.Tag = "CLABE"
		'
		'cbBanco
		'
		Me.cbBanco.BackColor = System.Drawing.Color.AliceBlue
		Me.cbBanco.DropDownHeight = 200
		Me.cbBanco.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cbBanco.DropDownWidth = 450
		Me.cbBanco.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.cbBanco.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cbBanco.FormattingEnabled = True
		Me.cbBanco.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.cbBanco.IntegralHeight = False
		Me.cbBanco.Location = New System.Drawing.Point(441, 170)
		Me.cbBanco.Name = "cbBanco"
		Me.cbBanco.Size = New System.Drawing.Size(254, 22)
		Me.cbBanco.TabIndex = 39
		Me.cbBanco.Tag = "Banco"
		'
		'RadLabel24
		'
		Me.RadLabel24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadLabel24.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel24.Location = New System.Drawing.Point(394, 174)
		Me.RadLabel24.Name = "RadLabel24"
		Me.RadLabel24.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel24.Size = New System.Drawing.Size(41, 14)
		Me.RadLabel24.TabIndex = 38
		Me.RadLabel24.Text = "Banco:"
		'
		'txtPrecioSalarioBaseCotApor
		'
		Me.txtPrecioSalarioBaseCotApor.Location = New System.Drawing.Point(613, 195)
		Me.txtPrecioSalarioBaseCotApor.Name = "txtPrecioSalarioBaseCotApor"
		Me.txtPrecioSalarioBaseCotApor.Size = New System.Drawing.Size(76, 20)
		Me.txtPrecioSalarioBaseCotApor.TabIndex = 45
		Me.txtPrecioSalarioBaseCotApor.Tag = "SalarioBaseCotApor"
		Me.txtPrecioSalarioBaseCotApor.Text = "0.000000"
		Me.txtPrecioSalarioBaseCotApor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'txtFechaInicioRelLaboral
		'
		Me.txtFechaInicioRelLaboral.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtFechaInicioRelLaboral.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
		Me.txtFechaInicioRelLaboral.Location = New System.Drawing.Point(84, 195)
		Me.txtFechaInicioRelLaboral.Mask = "00/00/0000"
		Me.txtFechaInicioRelLaboral.Name = "txtFechaInicioRelLaboral"
		Me.txtFechaInicioRelLaboral.Size = New System.Drawing.Size(100, 20)
		Me.txtFechaInicioRelLaboral.TabIndex = 41
		Me.txtFechaInicioRelLaboral.Tag = "FechaInicioRelLaboral"
		Me.txtFechaInicioRelLaboral.ValidatingType = GetType(Date)
		'
		'RadLabel9
		'
		Me.RadLabel9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadLabel9.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel9.Location = New System.Drawing.Point(10, 199)
		Me.RadLabel9.Name = "RadLabel9"
		Me.RadLabel9.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel9.Size = New System.Drawing.Size(71, 14)
		Me.RadLabel9.TabIndex = 40
		Me.RadLabel9.Text = "Fecha inicio:"
		'
		'txtPuesto
		'
		Me.txtPuesto.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
		Me.txtPuesto.ForeColor = System.Drawing.Color.MidnightBlue
		Me.txtPuesto.Location = New System.Drawing.Point(239, 195)
		Me.txtPuesto.MaxLength = 100
		Me.txtPuesto.Name = "txtPuesto"
		Me.txtPuesto.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
		Me.txtPuesto.Size = New System.Drawing.Size(287, 20)
		Me.txtPuesto.TabIndex = 43
		Me.txtPuesto.Tag = "Puesto"
		'
		'RadLabel14
		'
		Me.RadLabel14.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
						Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.RadLabel14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadLabel14.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel14.Location = New System.Drawing.Point(190, 198)
		Me.RadLabel14.Name = "RadLabel14"
		Me.RadLabel14.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel14.Size = New System.Drawing.Size(44, 14)
		Me.RadLabel14.TabIndex = 42
		Me.RadLabel14.Text = "Puesto:"
		'
		'RadLabel15
		'
		Me.RadLabel15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadLabel15.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel15.Location = New System.Drawing.Point(528, 198)
		Me.RadLabel15.Name = "RadLabel15"
		Me.RadLabel15.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel15.Size = New System.Drawing.Size(80, 14)
		Me.RadLabel15.TabIndex = 44
		Me.RadLabel15.Text = "Sal. Base cot.:"
		'
		'RadLabel16
		'
		Me.RadLabel16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadLabel16.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel16.Location = New System.Drawing.Point(695, 198)
		Me.RadLabel16.Name = "RadLabel16"
		Me.RadLabel16.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel16.Size = New System.Drawing.Size(81, 14)
		Me.RadLabel16.TabIndex = 46
		Me.RadLabel16.Text = "Sal. Diario int.:"
		'
		'txtPrecioSalarioDiarioIntegrado
		'
		Me.txtPrecioSalarioDiarioIntegrado.Location = New System.Drawing.Point(780, 195)
		Me.txtPrecioSalarioDiarioIntegrado.Name = "txtPrecioSalarioDiarioIntegrado"
		Me.txtPrecioSalarioDiarioIntegrado.Size = New System.Drawing.Size(73, 20)
		Me.txtPrecioSalarioDiarioIntegrado.TabIndex = 47
		Me.txtPrecioSalarioDiarioIntegrado.Tag = "SalarioDiarioIntegrado"
		Me.txtPrecioSalarioDiarioIntegrado.Text = "0.000000"
		Me.txtPrecioSalarioDiarioIntegrado.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'cbTipoContrato
		'
		Me.cbTipoContrato.BackColor = System.Drawing.Color.AliceBlue
		Me.cbTipoContrato.DropDownHeight = 200
		Me.cbTipoContrato.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cbTipoContrato.DropDownWidth = 450
		Me.cbTipoContrato.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.cbTipoContrato.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cbTipoContrato.FormattingEnabled = True
		Me.cbTipoContrato.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.cbTipoContrato.IntegralHeight = False
		Me.cbTipoContrato.Location = New System.Drawing.Point(81, 218)
		Me.cbTipoContrato.Name = "cbTipoContrato"
		Me.cbTipoContrato.Size = New System.Drawing.Size(249, 22)
		Me.cbTipoContrato.TabIndex = 49
		Me.cbTipoContrato.Tag = "TipoContrato"
		'
		'RadLabel17
		'
		Me.RadLabel17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadLabel17.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel17.Location = New System.Drawing.Point(23, 222)
		Me.RadLabel17.Name = "RadLabel17"
		Me.RadLabel17.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel17.Size = New System.Drawing.Size(53, 14)
		Me.RadLabel17.TabIndex = 48
		Me.RadLabel17.Text = "Contrato:"
		'
		'cbTipoJornada
		'
		Me.cbTipoJornada.BackColor = System.Drawing.Color.AliceBlue
		Me.cbTipoJornada.DropDownHeight = 200
		Me.cbTipoJornada.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cbTipoJornada.DropDownWidth = 450
		Me.cbTipoJornada.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.cbTipoJornada.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cbTipoJornada.FormattingEnabled = True
		Me.cbTipoJornada.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.cbTipoJornada.IntegralHeight = False
		Me.cbTipoJornada.Location = New System.Drawing.Point(460, 218)
		Me.cbTipoJornada.Name = "cbTipoJornada"
		Me.cbTipoJornada.Size = New System.Drawing.Size(236, 22)
		Me.cbTipoJornada.TabIndex = 51
		Me.cbTipoJornada.Tag = "TipoJornada"
		'
		'RadLabel20
		'
		Me.RadLabel20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadLabel20.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel20.Location = New System.Drawing.Point(363, 222)
		Me.RadLabel20.Name = "RadLabel20"
		Me.RadLabel20.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel20.Size = New System.Drawing.Size(92, 14)
		Me.RadLabel20.TabIndex = 50
		Me.RadLabel20.Text = "Tipo de Jornada:"
		'
		'cbRiesgoPuesto
		'
		Me.cbRiesgoPuesto.BackColor = System.Drawing.Color.AliceBlue
		Me.cbRiesgoPuesto.DropDownHeight = 200
		Me.cbRiesgoPuesto.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cbRiesgoPuesto.DropDownWidth = 450
		Me.cbRiesgoPuesto.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.cbRiesgoPuesto.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cbRiesgoPuesto.FormattingEnabled = True
		Me.cbRiesgoPuesto.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.cbRiesgoPuesto.IntegralHeight = False
		Me.cbRiesgoPuesto.Location = New System.Drawing.Point(81, 244)
		Me.cbRiesgoPuesto.Name = "cbRiesgoPuesto"
		Me.cbRiesgoPuesto.Size = New System.Drawing.Size(123, 22)
		Me.cbRiesgoPuesto.TabIndex = 53
		Me.cbRiesgoPuesto.Tag = "RiesgoPuesto"
		'
		'RadLabel26
		'
		Me.RadLabel26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadLabel26.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel26.Location = New System.Drawing.Point(33, 247)
		Me.RadLabel26.Name = "RadLabel26"
		Me.RadLabel26.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel26.Size = New System.Drawing.Size(44, 14)
		Me.RadLabel26.TabIndex = 52
		Me.RadLabel26.Text = "Riesgo:"
		'
		'txteMail
		'
		Me.txteMail.CharacterCasing = System.Windows.Forms.CharacterCasing.Lower
		Me.txteMail.ForeColor = System.Drawing.Color.MidnightBlue
		Me.txteMail.Location = New System.Drawing.Point(566, 55)
		Me.txteMail.MaxLength = 100
		Me.txteMail.Name = "txteMail"
		Me.txteMail.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
		Me.txteMail.Size = New System.Drawing.Size(287, 20)
		Me.txteMail.TabIndex = 11
		Me.txteMail.Tag = "eMail"
		'
		'RadLabel27
		'
		Me.RadLabel27.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
						Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.RadLabel27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadLabel27.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel27.Location = New System.Drawing.Point(517, 58)
		Me.RadLabel27.Name = "RadLabel27"
		Me.RadLabel27.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel27.Size = New System.Drawing.Size(36, 14)
		Me.RadLabel27.TabIndex = 10
		Me.RadLabel27.Text = "eMail:"
		'
		'ErrorProvider1
		'
		Me.ErrorProvider1.ContainerControl = Me
		'
		'cbEstatus
		'
		Me.cbEstatus.BackColor = System.Drawing.Color.AliceBlue
		Me.cbEstatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ErrorProvider1.SetError(Me.cbEstatus, "Requerido")
		Me.cbEstatus.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.cbEstatus.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cbEstatus.FormattingEnabled = True
		Me.cbEstatus.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.cbEstatus.Location = New System.Drawing.Point(268, 273)
		Me.cbEstatus.Name = "cbEstatus"
		Me.cbEstatus.Size = New System.Drawing.Size(108, 22)
		Me.cbEstatus.TabIndex = 59
		Me.cbEstatus.Tag = ""
		'
		'RadLabel29
		'
		Me.ErrorProvider1.SetError(Me.RadLabel29, "Aviso")
		Me.RadLabel29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadLabel29.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel29.Location = New System.Drawing.Point(585, 9)
		Me.RadLabel29.Name = "RadLabel29"
		Me.RadLabel29.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel29.Size = New System.Drawing.Size(250, 14)
		Me.RadLabel29.TabIndex = 3
		Me.RadLabel29.Text = "Los campos marcados en rojo son obligatorios."
		'
		'RadLabel30
		'
		Me.RadLabel30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadLabel30.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel30.Location = New System.Drawing.Point(213, 277)
		Me.RadLabel30.Name = "RadLabel30"
		Me.RadLabel30.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel30.Size = New System.Drawing.Size(47, 14)
		Me.RadLabel30.TabIndex = 58
		Me.RadLabel30.Text = "Estatus:"
		'
		'cbPlantillaRecibo
		'
		Me.cbPlantillaRecibo.BackColor = System.Drawing.Color.AliceBlue
		Me.cbPlantillaRecibo.DropDownHeight = 200
		Me.cbPlantillaRecibo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cbPlantillaRecibo.DropDownWidth = 450
		Me.cbPlantillaRecibo.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.cbPlantillaRecibo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cbPlantillaRecibo.FormattingEnabled = True
		Me.cbPlantillaRecibo.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.cbPlantillaRecibo.IntegralHeight = False
		Me.cbPlantillaRecibo.Location = New System.Drawing.Point(592, 272)
		Me.cbPlantillaRecibo.Name = "cbPlantillaRecibo"
		Me.cbPlantillaRecibo.Size = New System.Drawing.Size(225, 22)
		Me.cbPlantillaRecibo.TabIndex = 61
		Me.cbPlantillaRecibo.Tag = "PlantillaRecibo"
		'
		'RadLabel28
		'
		Me.RadLabel28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadLabel28.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel28.Location = New System.Drawing.Point(537, 276)
		Me.RadLabel28.Name = "RadLabel28"
		Me.RadLabel28.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel28.Size = New System.Drawing.Size(50, 14)
		Me.RadLabel28.TabIndex = 60
		Me.RadLabel28.Text = "Plantilla:"
		'
		'btnPlantillaRecibo
		'
		Me.btnPlantillaRecibo.BackColor = System.Drawing.Color.Transparent
		Me.btnPlantillaRecibo.Cursor = System.Windows.Forms.Cursors.Hand
		Me.btnPlantillaRecibo.ForeColor = System.Drawing.Color.MidnightBlue
		Me.btnPlantillaRecibo.Image = My.Resources.Resources.Add
		Me.btnPlantillaRecibo.ImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
		Me.btnPlantillaRecibo.Location = New System.Drawing.Point(822, 268)
		Me.btnPlantillaRecibo.Name = "btnPlantillaRecibo"
		Me.btnPlantillaRecibo.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
		Me.btnPlantillaRecibo.Size = New System.Drawing.Size(30, 30)
		Me.btnPlantillaRecibo.TabIndex = 62
		Me.btnPlantillaRecibo.TabStop = False
		Me.btnPlantillaRecibo.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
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
		'cbSindicalizado
		'
		Me.cbSindicalizado.BackColor = System.Drawing.Color.AliceBlue
		Me.cbSindicalizado.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cbSindicalizado.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.cbSindicalizado.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cbSindicalizado.FormattingEnabled = True
		Me.cbSindicalizado.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.cbSindicalizado.Location = New System.Drawing.Point(481, 272)
		Me.cbSindicalizado.Name = "cbSindicalizado"
		Me.cbSindicalizado.Size = New System.Drawing.Size(50, 22)
		Me.cbSindicalizado.TabIndex = 64
		Me.cbSindicalizado.Tag = "esCFD"
		'
		'Label7
		'
		Me.Label7.AutoSize = True
		Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label7.Location = New System.Drawing.Point(399, 276)
		Me.Label7.Name = "Label7"
		Me.Label7.Size = New System.Drawing.Size(80, 13)
		Me.Label7.TabIndex = 63
		Me.Label7.Text = "Sindicalizado"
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
		Me.cbEstado.Location = New System.Drawing.Point(383, 124)
		Me.cbEstado.Name = "cbEstado"
		Me.cbEstado.Size = New System.Drawing.Size(212, 22)
		Me.cbEstado.TabIndex = 118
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
		Me.cbPais.Location = New System.Drawing.Point(249, 123)
		Me.cbPais.Name = "cbPais"
		Me.cbPais.Size = New System.Drawing.Size(82, 22)
		Me.cbPais.TabIndex = 117
		Me.cbPais.Tag = "PAC"
		'
		'cbClaveEntFed
		'
		Me.cbClaveEntFed.BackColor = System.Drawing.Color.AliceBlue
		Me.cbClaveEntFed.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cbClaveEntFed.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.cbClaveEntFed.Font = New System.Drawing.Font("Calibri", 9.0!)
		Me.cbClaveEntFed.FormattingEnabled = True
		Me.cbClaveEntFed.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.cbClaveEntFed.IntegralHeight = False
		Me.cbClaveEntFed.Location = New System.Drawing.Point(256, 247)
		Me.cbClaveEntFed.Name = "cbClaveEntFed"
		Me.cbClaveEntFed.Size = New System.Drawing.Size(199, 22)
		Me.cbClaveEntFed.TabIndex = 120
		Me.cbClaveEntFed.Tag = "PAC"
		'
		'RadLabel31
		'
		Me.RadLabel31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadLabel31.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel31.Location = New System.Drawing.Point(206, 250)
		Me.RadLabel31.Name = "RadLabel31"
		Me.RadLabel31.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel31.Size = New System.Drawing.Size(48, 14)
		Me.RadLabel31.TabIndex = 119
		Me.RadLabel31.Text = "Ent Fed:"
		'
		'txtClavePais
		'
		Me.txtClavePais.ForeColor = System.Drawing.Color.MidnightBlue
		Me.txtClavePais.Location = New System.Drawing.Point(394, 6)
		Me.txtClavePais.Margin = New System.Windows.Forms.Padding(4)
		Me.txtClavePais.MaxLength = 5
		Me.txtClavePais.Name = "txtClavePais"
		Me.txtClavePais.ReadOnly = True
		Me.txtClavePais.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
		Me.txtClavePais.Size = New System.Drawing.Size(35, 20)
		Me.txtClavePais.TabIndex = 122
		Me.txtClavePais.TabStop = False
		Me.txtClavePais.Tag = "ClavePais"
		Me.txtClavePais.Visible = False
		'
		'txtClaveEstado
		'
		Me.txtClaveEstado.ForeColor = System.Drawing.Color.MidnightBlue
		Me.txtClaveEstado.Location = New System.Drawing.Point(434, 5)
		Me.txtClaveEstado.Margin = New System.Windows.Forms.Padding(4)
		Me.txtClaveEstado.MaxLength = 5
		Me.txtClaveEstado.Name = "txtClaveEstado"
		Me.txtClaveEstado.ReadOnly = True
		Me.txtClaveEstado.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
		Me.txtClaveEstado.Size = New System.Drawing.Size(35, 20)
		Me.txtClaveEstado.TabIndex = 121
		Me.txtClaveEstado.TabStop = False
		Me.txtClaveEstado.Tag = "ClaveEstado"
		Me.txtClaveEstado.Visible = False
		'
		'Label33
		'
		Me.Label33.AutoSize = True
		Me.Label33.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label33.Location = New System.Drawing.Point(3, 275)
		Me.Label33.Name = "Label33"
		Me.Label33.Size = New System.Drawing.Size(109, 13)
		Me.Label33.TabIndex = 123
		Me.Label33.Text = "Rfc Patron Origen:"
		Me.Label33.Visible = False
		'
		'txtRfcPatronOrigen
		'
		Me.txtRfcPatronOrigen.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
		Me.txtRfcPatronOrigen.ForeColor = System.Drawing.Color.MidnightBlue
		Me.txtRfcPatronOrigen.Location = New System.Drawing.Point(114, 274)
		Me.txtRfcPatronOrigen.MaxLength = 13
		Me.txtRfcPatronOrigen.Name = "txtRfcPatronOrigen"
		Me.txtRfcPatronOrigen.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
		Me.txtRfcPatronOrigen.Size = New System.Drawing.Size(93, 20)
		Me.txtRfcPatronOrigen.TabIndex = 8
		Me.txtRfcPatronOrigen.Tag = "RfcPatronOrigen"
		Me.txtRfcPatronOrigen.Visible = False
		'
		'cbCuentaBanco
		'
		Me.cbCuentaBanco.BackColor = System.Drawing.Color.AliceBlue
		Me.cbCuentaBanco.DropDownHeight = 200
		Me.cbCuentaBanco.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cbCuentaBanco.DropDownWidth = 450
		Me.cbCuentaBanco.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.cbCuentaBanco.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cbCuentaBanco.FormattingEnabled = True
		Me.cbCuentaBanco.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.cbCuentaBanco.IntegralHeight = False
		Me.cbCuentaBanco.Location = New System.Drawing.Point(32, 171)
		Me.cbCuentaBanco.Name = "cbCuentaBanco"
		Me.cbCuentaBanco.Size = New System.Drawing.Size(145, 22)
		Me.cbCuentaBanco.TabIndex = 124
		Me.cbCuentaBanco.Tag = "Banco"
		'
		'RadLabel23
		'
		Me.RadLabel23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadLabel23.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel23.Location = New System.Drawing.Point(466, 250)
		Me.RadLabel23.Name = "RadLabel23"
		Me.RadLabel23.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel23.Size = New System.Drawing.Size(78, 14)
		Me.RadLabel23.TabIndex = 120
		Me.RadLabel23.Text = "Reg. patronal:"
		'
		'cbRegistroPatronal
		'
		Me.cbRegistroPatronal.BackColor = System.Drawing.Color.AliceBlue
		Me.cbRegistroPatronal.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cbRegistroPatronal.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.cbRegistroPatronal.Font = New System.Drawing.Font("Calibri", 9.0!)
		Me.cbRegistroPatronal.FormattingEnabled = True
		Me.cbRegistroPatronal.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.cbRegistroPatronal.IntegralHeight = False
		Me.cbRegistroPatronal.Location = New System.Drawing.Point(554, 246)
		Me.cbRegistroPatronal.Name = "cbRegistroPatronal"
		Me.cbRegistroPatronal.Size = New System.Drawing.Size(263, 22)
		Me.cbRegistroPatronal.TabIndex = 125
		Me.cbRegistroPatronal.Tag = "RegistroPatronal"
		'
		'frmEmpleados
		'
		Me.AllowResize = False
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.AliceBlue
		Me.CancelButton = Me.btnCerrar
		Me.ClientSize = New System.Drawing.Size(865, 557)
		Me.Controls.Add(Me.cbRegistroPatronal)
		Me.Controls.Add(Me.RadLabel23)
		Me.Controls.Add(Me.cbCuentaBanco)
		Me.Controls.Add(Me.txtRfcPatronOrigen)
		Me.Controls.Add(Me.Label33)
		Me.Controls.Add(Me.txtClavePais)
		Me.Controls.Add(Me.txtClaveEstado)
		Me.Controls.Add(Me.cbClaveEntFed)
		Me.Controls.Add(Me.RadLabel31)
		Me.Controls.Add(Me.cbEstado)
		Me.Controls.Add(Me.cbPais)
		Me.Controls.Add(Me.cbSindicalizado)
		Me.Controls.Add(Me.Label7)
		Me.Controls.Add(Me.RadLabel29)
		Me.Controls.Add(Me.btnPlantillaRecibo)
		Me.Controls.Add(Me.cbPlantillaRecibo)
		Me.Controls.Add(Me.RadLabel28)
		Me.Controls.Add(Me.cbEstatus)
		Me.Controls.Add(Me.RadLabel30)
		Me.Controls.Add(Me.txteMail)
		Me.Controls.Add(Me.RadLabel27)
		Me.Controls.Add(Me.cbRiesgoPuesto)
		Me.Controls.Add(Me.RadLabel26)
		Me.Controls.Add(Me.cbTipoJornada)
		Me.Controls.Add(Me.cbTipoContrato)
		Me.Controls.Add(Me.RadLabel20)
		Me.Controls.Add(Me.RadLabel17)
		Me.Controls.Add(Me.RadLabel16)
		Me.Controls.Add(Me.txtPrecioSalarioDiarioIntegrado)
		Me.Controls.Add(Me.RadLabel15)
		Me.Controls.Add(Me.txtPuesto)
		Me.Controls.Add(Me.RadLabel14)
		Me.Controls.Add(Me.RadLabel9)
		Me.Controls.Add(Me.txtFechaInicioRelLaboral)
		Me.Controls.Add(Me.txtPrecioSalarioBaseCotApor)
		Me.Controls.Add(Me.cbBanco)
		Me.Controls.Add(Me.txtCLABE)
		Me.Controls.Add(Me.RadLabel24)
		Me.Controls.Add(Me.cbDepartamento)
		Me.Controls.Add(Me.RadLabel22)
		Me.Controls.Add(Me.txtNumSeguridadSocial)
		Me.Controls.Add(Me.RadLabel21)
		Me.Controls.Add(Me.cbTipoRegimen)
		Me.Controls.Add(Me.RadLabel18)
		Me.Controls.Add(Me.txtCURP)
		Me.Controls.Add(Me.RadLabel3)
		Me.Controls.Add(Me.txtNumeroEmpleado)
		Me.Controls.Add(Me.RadLabel19)
		Me.Controls.Add(Me.RadPanelBar1)
		Me.Controls.Add(Me.dgEmpleados)
		Me.Controls.Add(Me.txtidEmpresa)
		Me.Controls.Add(Me.txtidEmpleado)
		Me.Controls.Add(Me.txtCodigoPostal)
		Me.Controls.Add(Me.RadLabel13)
		Me.Controls.Add(Me.txtPais)
		Me.Controls.Add(Me.RadLabel12)
		Me.Controls.Add(Me.txtEstado)
		Me.Controls.Add(Me.RadLabel11)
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
		Me.Controls.Add(Me.txtNombreEmpleado)
		Me.Controls.Add(Me.RadLabel1)
		Me.Controls.Add(Me.txtRFC)
		Me.Controls.Add(Me.RadLabel2)
		Me.ForeColor = System.Drawing.Color.MidnightBlue
		Me.KeyPreview = True
		Me.Margin = New System.Windows.Forms.Padding(4)
		Me.Name = "frmEmpleados"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "frmEmpleados"
		CType(Me.dgEmpleados, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtidEmpresa, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtidEmpleado, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtCodigoPostal, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RadLabel13, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtPais, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RadLabel12, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtEstado, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RadLabel11, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtMunicipio, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RadLabel10, System.ComponentModel.ISupportInitialize).EndInit()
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
		CType(Me.txtNombreEmpleado, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RadLabel1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtRFC, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RadLabel2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RadPanelBar1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.RadPanelBar1.ResumeLayout(False)
		Me.RadPanelBar1.PerformLayout()
		CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.btnExport, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.btnEliminar, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.btnLimpiar, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.btnBuscar, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RadLabel19, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtNumeroEmpleado, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtCURP, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RadLabel3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RadLabel18, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtNumSeguridadSocial, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RadLabel21, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RadLabel22, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtCLABE, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RadLabel24, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RadLabel9, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtPuesto, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RadLabel14, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RadLabel15, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RadLabel16, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RadLabel17, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RadLabel20, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RadLabel26, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txteMail, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RadLabel27, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RadLabel29, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RadLabel30, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RadLabel28, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.btnPlantillaRecibo, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RadLabel31, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtClavePais, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtClaveEstado, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtRfcPatronOrigen, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RadLabel23, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
End Class
