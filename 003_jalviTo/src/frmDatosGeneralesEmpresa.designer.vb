Partial Class frmDatosGeneralesEmpresa
  Inherits Telerik.WinControls.UI.ShapedForm

  'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
  'Se puede modificar usando el Diseñador de Windows Forms.  
  'No lo modifique con el editor de código.
  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDatosGeneralesEmpresa))
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.txtPaginaWeb = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel17 = New Telerik.WinControls.UI.RadLabel()
        Me.txtEmail = New Telerik.WinControls.UI.RadTextBox()
        Me.txtCodigoPostal = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel14 = New Telerik.WinControls.UI.RadLabel()
        Me.RadLabel13 = New Telerik.WinControls.UI.RadLabel()
        Me.txtTelefonos = New Telerik.WinControls.UI.RadTextBox()
        Me.txtPais = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel15 = New Telerik.WinControls.UI.RadLabel()
        Me.RadLabel12 = New Telerik.WinControls.UI.RadLabel()
        Me.txtRepresentanteLegal = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel16 = New Telerik.WinControls.UI.RadLabel()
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
        Me.txtLogo = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel3 = New Telerik.WinControls.UI.RadLabel()
        Me.txtRFC = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel2 = New Telerik.WinControls.UI.RadLabel()
        Me.txtidEmpresa = New Telerik.WinControls.UI.RadTextBox()
        Me.btnBuscar = New Telerik.WinControls.UI.RadButton()
        Me.dgEmisor = New System.Windows.Forms.DataGridView()
        Me.RadPanelBar1 = New Telerik.WinControls.UI.RadPanelBar()
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton()
        Me.btnGuardar = New Telerik.WinControls.UI.RadButton()
        Me.RadPanelBarGroupElement1 = New Telerik.WinControls.UI.RadPanelBarGroupElement()
        Me.btnExpedicion = New Telerik.WinControls.UI.RadButton()
        Me.btnImpuestos = New Telerik.WinControls.UI.RadButton()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.btnOpenLogo = New Telerik.WinControls.UI.RadButton()
        Me.txtLeyenda = New Telerik.WinControls.UI.RadTextBox()
        Me.btnConfigurarMail = New Telerik.WinControls.UI.RadButton()
        Me.btnRutaArchivos = New Telerik.WinControls.UI.RadButton()
        Me.btnRutaArchivosNomina = New Telerik.WinControls.UI.RadButton()
        Me.chkLogo = New System.Windows.Forms.CheckBox()
        Me.txtRutaArchivos = New Telerik.WinControls.UI.RadTextBox()
        Me.txtAlias = New Telerik.WinControls.UI.RadTextBox()
        Me.txtRutaArchivosNomina = New Telerik.WinControls.UI.RadTextBox()
        Me.txtLeyendaCotizacion = New Telerik.WinControls.UI.RadTextBox()
        Me.btnRegistroPatronal = New Telerik.WinControls.UI.RadButton()
        Me.txtidSYBERIA = New Telerik.WinControls.UI.RadTextBox()
        Me.btnidSYBERIA = New Telerik.WinControls.UI.RadButton()
        Me.txtRegistroGasolinera = New Telerik.WinControls.UI.RadTextBox()
        Me.txtRegimenFiscal = New Telerik.WinControls.UI.RadTextBox()
        Me.PictureLogo = New System.Windows.Forms.PictureBox()
        Me.RadLabel18 = New Telerik.WinControls.UI.RadLabel()
        Me.RadLabel19 = New Telerik.WinControls.UI.RadLabel()
        Me.cbesGas = New System.Windows.Forms.ComboBox()
        Me.txtCuentaContablePoliza = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel20 = New Telerik.WinControls.UI.RadLabel()
        Me.txtNombreCuentaContable = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel21 = New Telerik.WinControls.UI.RadLabel()
        Me.RadLabel23 = New Telerik.WinControls.UI.RadLabel()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.RadLabel24 = New Telerik.WinControls.UI.RadLabel()
        Me.RadLabel25 = New Telerik.WinControls.UI.RadLabel()
        Me.txtCURP = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel22 = New Telerik.WinControls.UI.RadLabel()
        Me.txtRegistroPatronal = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel27 = New Telerik.WinControls.UI.RadLabel()
        Me.RadLabel28 = New Telerik.WinControls.UI.RadLabel()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.txtBanco = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel29 = New Telerik.WinControls.UI.RadLabel()
        Me.txtCuentaBanco = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel30 = New Telerik.WinControls.UI.RadLabel()
        Me.txtCLABEBanco = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel31 = New Telerik.WinControls.UI.RadLabel()
        Me.btnContaConfiguracion = New Telerik.WinControls.UI.RadButton()
        Me.RadLabel32 = New Telerik.WinControls.UI.RadLabel()
        Me.cbEsPuntoVenta = New System.Windows.Forms.ComboBox()
        Me.lblPuntoVenta = New Telerik.WinControls.UI.RadLabel()
        Me.cbRegimenFiscal = New System.Windows.Forms.ComboBox()
        Me.txtClaveRegimenFiscal = New Telerik.WinControls.UI.RadTextBox()
        Me.txtClaveEstado = New Telerik.WinControls.UI.RadTextBox()
        Me.txtClavePais = New Telerik.WinControls.UI.RadTextBox()
        Me.cbPais = New System.Windows.Forms.ComboBox()
        Me.cbEstado = New System.Windows.Forms.ComboBox()
        Me.cbesEscuela = New System.Windows.Forms.ComboBox()
        Me.RadLabel34 = New Telerik.WinControls.UI.RadLabel()
        Me.txtDescripcionRegistroPatronal = New Telerik.WinControls.UI.RadTextBox()
        Me.dgRegistroPatronal = New System.Windows.Forms.DataGridView()
        Me.clRegistroPatronal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clDescripcionRegistroPatronal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clEliminar = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.lblidSYBERIA = New Telerik.WinControls.UI.RadLabel()
        Me.btnPagoServicios = New Telerik.WinControls.UI.RadButton()
        Me.btnDEMO = New Telerik.WinControls.UI.RadButton()
        CType(Me.txtPaginaWeb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEmail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCodigoPostal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTelefonos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPais, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRepresentanteLegal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel16, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.txtLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRFC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtidEmpresa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnBuscar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgEmisor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadPanelBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadPanelBar1.SuspendLayout()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnExpedicion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnImpuestos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnOpenLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLeyenda, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnConfigurarMail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnRutaArchivos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnRutaArchivosNomina, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRutaArchivos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAlias, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRutaArchivosNomina, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLeyendaCotizacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnRegistroPatronal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtidSYBERIA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnidSYBERIA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRegistroGasolinera, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRegimenFiscal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCuentaContablePoliza, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNombreCuentaContable, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCURP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRegistroPatronal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBanco, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCuentaBanco, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCLABEBanco, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnContaConfiguracion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPuntoVenta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtClaveRegimenFiscal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtClaveEstado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtClavePais, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDescripcionRegistroPatronal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgRegistroPatronal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblidSYBERIA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnPagoServicios, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnDEMO, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtPaginaWeb
        '
        Me.txtPaginaWeb.Location = New System.Drawing.Point(108, 190)
        Me.txtPaginaWeb.MaxLength = 100
        Me.txtPaginaWeb.Name = "txtPaginaWeb"
        Me.txtPaginaWeb.Size = New System.Drawing.Size(493, 20)
        Me.txtPaginaWeb.TabIndex = 27
        Me.txtPaginaWeb.Tag = "PaginaWeb"
        '
        'RadLabel17
        '
        Me.RadLabel17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel17.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel17.Location = New System.Drawing.Point(35, 193)
        Me.RadLabel17.Name = "RadLabel17"
        Me.RadLabel17.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel17.Size = New System.Drawing.Size(69, 14)
        Me.RadLabel17.TabIndex = 26
        Me.RadLabel17.Text = "Página web:"
        '
        'txtEmail
        '
        Me.txtEmail.Location = New System.Drawing.Point(362, 166)
        Me.txtEmail.MaxLength = 100
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(208, 20)
        Me.txtEmail.TabIndex = 23
        Me.txtEmail.Tag = "eMail"
        '
        'txtCodigoPostal
        '
        Me.ErrorProvider1.SetError(Me.txtCodigoPostal, "Información Requerida")
        Me.txtCodigoPostal.Location = New System.Drawing.Point(522, 286)
        Me.txtCodigoPostal.MaxLength = 5
        Me.txtCodigoPostal.Name = "txtCodigoPostal"
        Me.txtCodigoPostal.Size = New System.Drawing.Size(77, 20)
        Me.txtCodigoPostal.TabIndex = 47
        Me.txtCodigoPostal.Tag = "CodigoPostal"
        Me.ToolTip1.SetToolTip(Me.txtCodigoPostal, "Ingrese codigo postal como se muestra en su RFC.")
        '
        'RadLabel14
        '
        Me.RadLabel14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel14.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel14.Location = New System.Drawing.Point(322, 168)
        Me.RadLabel14.Name = "RadLabel14"
        Me.RadLabel14.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel14.Size = New System.Drawing.Size(36, 14)
        Me.RadLabel14.TabIndex = 22
        Me.RadLabel14.Text = "email:"
        '
        'RadLabel13
        '
        Me.RadLabel13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel13.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel13.Location = New System.Drawing.Point(464, 289)
        Me.RadLabel13.Name = "RadLabel13"
        Me.RadLabel13.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel13.Size = New System.Drawing.Size(55, 14)
        Me.RadLabel13.TabIndex = 46
        Me.RadLabel13.Text = "C. Postal:"
        '
        'txtTelefonos
        '
        Me.txtTelefonos.Location = New System.Drawing.Point(108, 166)
        Me.txtTelefonos.MaxLength = 100
        Me.txtTelefonos.Name = "txtTelefonos"
        Me.txtTelefonos.Size = New System.Drawing.Size(208, 20)
        Me.txtTelefonos.TabIndex = 21
        Me.txtTelefonos.Tag = "Telefonos"
        '
        'txtPais
        '
        Me.txtPais.Location = New System.Drawing.Point(968, 177)
        Me.txtPais.MaxLength = 100
        Me.txtPais.Name = "txtPais"
        Me.txtPais.Size = New System.Drawing.Size(39, 20)
        Me.txtPais.TabIndex = 80
        Me.txtPais.Tag = "Pais"
        Me.ToolTip1.SetToolTip(Me.txtPais, "Ingrese el país como se muestra en su RFC.")
        Me.txtPais.Visible = False
        '
        'RadLabel15
        '
        Me.RadLabel15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel15.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel15.Location = New System.Drawing.Point(50, 169)
        Me.RadLabel15.Name = "RadLabel15"
        Me.RadLabel15.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel15.Size = New System.Drawing.Size(54, 14)
        Me.RadLabel15.TabIndex = 20
        Me.RadLabel15.Text = "Teléfono:"
        '
        'RadLabel12
        '
        Me.RadLabel12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel12.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel12.Location = New System.Drawing.Point(69, 286)
        Me.RadLabel12.Name = "RadLabel12"
        Me.RadLabel12.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel12.Size = New System.Drawing.Size(31, 14)
        Me.RadLabel12.TabIndex = 42
        Me.RadLabel12.Text = "País:"
        '
        'txtRepresentanteLegal
        '
        Me.txtRepresentanteLegal.Location = New System.Drawing.Point(108, 142)
        Me.txtRepresentanteLegal.MaxLength = 100
        Me.txtRepresentanteLegal.Name = "txtRepresentanteLegal"
        Me.txtRepresentanteLegal.Size = New System.Drawing.Size(493, 20)
        Me.txtRepresentanteLegal.TabIndex = 19
        Me.txtRepresentanteLegal.Tag = "RepresentanteLegal"
        '
        'RadLabel16
        '
        Me.RadLabel16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel16.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel16.Location = New System.Drawing.Point(19, 145)
        Me.RadLabel16.Name = "RadLabel16"
        Me.RadLabel16.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel16.Size = New System.Drawing.Size(85, 14)
        Me.RadLabel16.TabIndex = 18
        Me.RadLabel16.Text = "Representante:"
        '
        'txtEstado
        '
        Me.txtEstado.Location = New System.Drawing.Point(968, 138)
        Me.txtEstado.MaxLength = 100
        Me.txtEstado.Name = "txtEstado"
        Me.txtEstado.Size = New System.Drawing.Size(35, 20)
        Me.txtEstado.TabIndex = 79
        Me.txtEstado.Tag = "Estado"
        Me.ToolTip1.SetToolTip(Me.txtEstado, "Ingrese el estado como se muestra en su RFC.")
        Me.txtEstado.Visible = False
        '
        'RadLabel11
        '
        Me.RadLabel11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel11.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel11.Location = New System.Drawing.Point(196, 290)
        Me.RadLabel11.Name = "RadLabel11"
        Me.RadLabel11.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel11.Size = New System.Drawing.Size(44, 14)
        Me.RadLabel11.TabIndex = 44
        Me.RadLabel11.Text = "Estado:"
        '
        'txtMunicipio
        '
        Me.txtMunicipio.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtMunicipio.Location = New System.Drawing.Point(383, 262)
        Me.txtMunicipio.MaxLength = 100
        Me.txtMunicipio.Name = "txtMunicipio"
        Me.txtMunicipio.Size = New System.Drawing.Size(216, 20)
        Me.txtMunicipio.TabIndex = 41
        Me.txtMunicipio.Tag = "Municipio"
        Me.ToolTip1.SetToolTip(Me.txtMunicipio, "Ingrese el municipio como se muestra en su RFC.")
        '
        'RadLabel10
        '
        Me.RadLabel10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel10.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel10.Location = New System.Drawing.Point(321, 264)
        Me.RadLabel10.Name = "RadLabel10"
        Me.RadLabel10.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel10.Size = New System.Drawing.Size(58, 14)
        Me.RadLabel10.TabIndex = 40
        Me.RadLabel10.Text = "Municipio:"
        '
        'txtReferencia
        '
        Me.txtReferencia.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtReferencia.Location = New System.Drawing.Point(108, 262)
        Me.txtReferencia.MaxLength = 100
        Me.txtReferencia.Name = "txtReferencia"
        Me.txtReferencia.Size = New System.Drawing.Size(215, 20)
        Me.txtReferencia.TabIndex = 39
        Me.txtReferencia.Tag = "Referencia"
        '
        'RadLabel9
        '
        Me.RadLabel9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel9.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel9.Location = New System.Drawing.Point(39, 265)
        Me.RadLabel9.Name = "RadLabel9"
        Me.RadLabel9.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel9.Size = New System.Drawing.Size(65, 14)
        Me.RadLabel9.TabIndex = 38
        Me.RadLabel9.Text = "Referencia:"
        '
        'txtLocalidad
        '
        Me.txtLocalidad.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLocalidad.Location = New System.Drawing.Point(396, 238)
        Me.txtLocalidad.MaxLength = 100
        Me.txtLocalidad.Name = "txtLocalidad"
        Me.txtLocalidad.Size = New System.Drawing.Size(203, 20)
        Me.txtLocalidad.TabIndex = 37
        Me.txtLocalidad.Tag = "Localidad"
        Me.ToolTip1.SetToolTip(Me.txtLocalidad, "Ingrese la Delegación o Localidad.")
        '
        'RadLabel8
        '
        Me.RadLabel8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel8.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel8.Location = New System.Drawing.Point(338, 241)
        Me.RadLabel8.Name = "RadLabel8"
        Me.RadLabel8.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel8.Size = New System.Drawing.Size(58, 14)
        Me.RadLabel8.TabIndex = 36
        Me.RadLabel8.Text = "Localidad:"
        '
        'txtColonia
        '
        Me.txtColonia.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtColonia.Location = New System.Drawing.Point(108, 238)
        Me.txtColonia.MaxLength = 100
        Me.txtColonia.Name = "txtColonia"
        Me.txtColonia.Size = New System.Drawing.Size(215, 20)
        Me.txtColonia.TabIndex = 35
        Me.txtColonia.Tag = "Colonia"
        Me.ToolTip1.SetToolTip(Me.txtColonia, "Ingrese la colonia como se muestra en su RFC.")
        '
        'RadLabel7
        '
        Me.RadLabel7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel7.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel7.Location = New System.Drawing.Point(56, 241)
        Me.RadLabel7.Name = "RadLabel7"
        Me.RadLabel7.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel7.Size = New System.Drawing.Size(48, 14)
        Me.RadLabel7.TabIndex = 34
        Me.RadLabel7.Text = "Colonia:"
        '
        'txtNumeroInterior
        '
        Me.txtNumeroInterior.Location = New System.Drawing.Point(532, 214)
        Me.txtNumeroInterior.MaxLength = 50
        Me.txtNumeroInterior.Name = "txtNumeroInterior"
        Me.txtNumeroInterior.Size = New System.Drawing.Size(68, 20)
        Me.txtNumeroInterior.TabIndex = 33
        Me.txtNumeroInterior.Tag = "NumeroInterior"
        '
        'RadLabel6
        '
        Me.RadLabel6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel6.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel6.Location = New System.Drawing.Point(475, 217)
        Me.RadLabel6.Name = "RadLabel6"
        Me.RadLabel6.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel6.Size = New System.Drawing.Size(55, 14)
        Me.RadLabel6.TabIndex = 32
        Me.RadLabel6.Text = "Núm. Int.:"
        '
        'txtNumeroExterior
        '
        Me.txtNumeroExterior.Location = New System.Drawing.Point(396, 214)
        Me.txtNumeroExterior.MaxLength = 50
        Me.txtNumeroExterior.Name = "txtNumeroExterior"
        Me.txtNumeroExterior.Size = New System.Drawing.Size(68, 20)
        Me.txtNumeroExterior.TabIndex = 31
        Me.txtNumeroExterior.Tag = "NumeroExterior"
        Me.ToolTip1.SetToolTip(Me.txtNumeroExterior, "Ingrese numero exterior como se muestra en su RFC.")
        '
        'RadLabel5
        '
        Me.RadLabel5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel5.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel5.Location = New System.Drawing.Point(335, 217)
        Me.RadLabel5.Name = "RadLabel5"
        Me.RadLabel5.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel5.Size = New System.Drawing.Size(59, 14)
        Me.RadLabel5.TabIndex = 30
        Me.RadLabel5.Text = "Núm. Ext.:"
        '
        'txtCalle
        '
        Me.txtCalle.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCalle.Location = New System.Drawing.Point(108, 214)
        Me.txtCalle.MaxLength = 100
        Me.txtCalle.Name = "txtCalle"
        Me.txtCalle.Size = New System.Drawing.Size(216, 20)
        Me.txtCalle.TabIndex = 29
        Me.txtCalle.Tag = "Calle"
        Me.ToolTip1.SetToolTip(Me.txtCalle, "Ingrese la calle como se muestra en su RFC.")
        '
        'RadLabel4
        '
        Me.RadLabel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel4.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel4.Location = New System.Drawing.Point(69, 217)
        Me.RadLabel4.Name = "RadLabel4"
        Me.RadLabel4.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel4.Size = New System.Drawing.Size(35, 14)
        Me.RadLabel4.TabIndex = 28
        Me.RadLabel4.Text = "Calle:"
        '
        'txtNombre
        '
        Me.txtNombre.BackColor = System.Drawing.SystemColors.Control
        Me.txtNombre.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNombre.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtNombre.Location = New System.Drawing.Point(108, 41)
        Me.txtNombre.MaxLength = 300
        Me.txtNombre.Name = "txtNombre"
        Me.txtNombre.Size = New System.Drawing.Size(493, 20)
        Me.txtNombre.TabIndex = 8
        Me.txtNombre.Tag = "Nombre"
        Me.ToolTip1.SetToolTip(Me.txtNombre, "Ingrese su nombre completo o razón social, tal y como esta inscrito en el SAT")
        '
        'RadLabel1
        '
        Me.RadLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel1.Location = New System.Drawing.Point(55, 44)
        Me.RadLabel1.Name = "RadLabel1"
        Me.RadLabel1.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel1.Size = New System.Drawing.Size(49, 14)
        Me.RadLabel1.TabIndex = 7
        Me.RadLabel1.Text = "Nombre:"
        '
        'txtLogo
        '
        Me.txtLogo.Location = New System.Drawing.Point(296, 9)
        Me.txtLogo.MaxLength = 300
        Me.txtLogo.Name = "txtLogo"
        Me.txtLogo.Size = New System.Drawing.Size(180, 20)
        Me.txtLogo.TabIndex = 2
        Me.txtLogo.Tag = "Logo"
        Me.txtLogo.Visible = False
        '
        'RadLabel3
        '
        Me.RadLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel3.Location = New System.Drawing.Point(444, 68)
        Me.RadLabel3.Name = "RadLabel3"
        Me.RadLabel3.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel3.Size = New System.Drawing.Size(34, 14)
        Me.RadLabel3.TabIndex = 11
        Me.RadLabel3.Text = "Logo:"
        '
        'txtRFC
        '
        Me.txtRFC.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ErrorProvider1.SetError(Me.txtRFC, "Información Requerida")
        Me.txtRFC.Location = New System.Drawing.Point(108, 89)
        Me.txtRFC.MaxLength = 13
        Me.txtRFC.Name = "txtRFC"
        Me.txtRFC.Size = New System.Drawing.Size(135, 20)
        Me.txtRFC.TabIndex = 15
        Me.txtRFC.Tag = "RFC"
        Me.ToolTip1.SetToolTip(Me.txtRFC, "Ingrese su RFC.")
        '
        'RadLabel2
        '
        Me.RadLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel2.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel2.Location = New System.Drawing.Point(72, 92)
        Me.RadLabel2.Name = "RadLabel2"
        Me.RadLabel2.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel2.Size = New System.Drawing.Size(32, 14)
        Me.RadLabel2.TabIndex = 14
        Me.RadLabel2.Text = "RFC:"
        '
        'txtidEmpresa
        '
        Me.txtidEmpresa.Location = New System.Drawing.Point(75, 15)
        Me.txtidEmpresa.Name = "txtidEmpresa"
        Me.txtidEmpresa.Size = New System.Drawing.Size(100, 20)
        Me.txtidEmpresa.TabIndex = 0
        Me.txtidEmpresa.TabStop = False
        Me.txtidEmpresa.Tag = "idEmpresa"
        Me.txtidEmpresa.Visible = False
        '
        'btnBuscar
        '
        Me.btnBuscar.Location = New System.Drawing.Point(181, 12)
        Me.btnBuscar.Name = "btnBuscar"
        Me.btnBuscar.Size = New System.Drawing.Size(75, 23)
        Me.btnBuscar.TabIndex = 1
        Me.btnBuscar.TabStop = False
        Me.btnBuscar.Text = "Buscar"
        Me.btnBuscar.Visible = False
        '
        'dgEmisor
        '
        Me.dgEmisor.AllowUserToAddRows = False
        Me.dgEmisor.AllowUserToDeleteRows = False
        Me.dgEmisor.AllowUserToOrderColumns = True
        Me.dgEmisor.AllowUserToResizeRows = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgEmisor.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgEmisor.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgEmisor.DefaultCellStyle = DataGridViewCellStyle2
        Me.dgEmisor.Location = New System.Drawing.Point(671, 144)
        Me.dgEmisor.MultiSelect = False
        Me.dgEmisor.Name = "dgEmisor"
        Me.dgEmisor.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgEmisor.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.dgEmisor.RowHeadersVisible = False
        Me.dgEmisor.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgEmisor.Size = New System.Drawing.Size(103, 42)
        Me.dgEmisor.TabIndex = 25
        Me.dgEmisor.TabStop = False
        '
        'RadPanelBar1
        '
        Me.RadPanelBar1.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.RadPanelBar1.Caption = "Default Caption"
        Me.RadPanelBar1.CaptionTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadPanelBar1.Controls.Add(Me.btnCerrar)
        Me.RadPanelBar1.Controls.Add(Me.btnGuardar)
        Me.RadPanelBar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RadPanelBar1.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadPanelBarGroupElement1})
        Me.RadPanelBar1.Location = New System.Drawing.Point(0, 539)
        Me.RadPanelBar1.Name = "RadPanelBar1"
        Me.RadPanelBar1.Size = New System.Drawing.Size(1097, 83)
        Me.RadPanelBar1.TabIndex = 87
        Me.RadPanelBar1.Text = "RadPanelBar1"
        '
        'btnCerrar
        '
        Me.btnCerrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCerrar.BackColor = System.Drawing.Color.Transparent
        Me.btnCerrar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCerrar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCerrar.Image = My.Resources.Resources.Close1
        Me.btnCerrar.Location = New System.Drawing.Point(1009, 38)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.Size = New System.Drawing.Size(80, 35)
        Me.btnCerrar.TabIndex = 1
        Me.btnCerrar.Text = "&Cerrar"
        Me.btnCerrar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnGuardar
        '
        Me.btnGuardar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnGuardar.BackColor = System.Drawing.Color.Transparent
        Me.btnGuardar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnGuardar.Image = My.Resources.Resources.Save1
        Me.btnGuardar.Location = New System.Drawing.Point(923, 38)
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.Size = New System.Drawing.Size(80, 35)
        Me.btnGuardar.TabIndex = 0
        Me.btnGuardar.Text = "&Guardar"
        Me.btnGuardar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'RadPanelBarGroupElement1
        '
        Me.RadPanelBarGroupElement1.Caption = "Datos generales de la empresa"
        Me.RadPanelBarGroupElement1.ContentPanel.BackColor = System.Drawing.SystemColors.Control
        Me.RadPanelBarGroupElement1.ContentPanel.CausesValidation = True
        Me.RadPanelBarGroupElement1.Expanded = True
        Me.RadPanelBarGroupElement1.GroupCollapseExplorerBarImage = CType(resources.GetObject("RadPanelBarGroupElement1.GroupCollapseExplorerBarImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement1.GroupCollapseVSImage = CType(resources.GetObject("RadPanelBarGroupElement1.GroupCollapseVSImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement1.GroupExpandExplorerBarImage = CType(resources.GetObject("RadPanelBarGroupElement1.GroupExpandExplorerBarImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement1.GroupExpandVSImage = CType(resources.GetObject("RadPanelBarGroupElement1.GroupExpandVSImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement1.Name = "RadPanelBarGroupElement1"
        Me.RadPanelBarGroupElement1.Selected = True
        Me.RadPanelBarGroupElement1.Text = "Datos generales de la empresa"
        '
        'btnExpedicion
        '
        Me.btnExpedicion.BackColor = System.Drawing.Color.Transparent
        Me.btnExpedicion.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnExpedicion.Image = My.Resources.Resources.bank32
        Me.btnExpedicion.Location = New System.Drawing.Point(642, 224)
        Me.btnExpedicion.Name = "btnExpedicion"
        Me.btnExpedicion.Size = New System.Drawing.Size(176, 38)
        Me.btnExpedicion.TabIndex = 66
        Me.btnExpedicion.Text = "Lugar de expedición"
        Me.btnExpedicion.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnImpuestos
        '
        Me.btnImpuestos.BackColor = System.Drawing.Color.Transparent
        Me.btnImpuestos.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnImpuestos.Image = My.Resources.Resources.Dinero
        Me.btnImpuestos.Location = New System.Drawing.Point(642, 266)
        Me.btnImpuestos.Name = "btnImpuestos"
        Me.btnImpuestos.Size = New System.Drawing.Size(176, 38)
        Me.btnImpuestos.TabIndex = 67
        Me.btnImpuestos.Text = "Configurar Impuestos "
        Me.btnImpuestos.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'btnOpenLogo
        '
        Me.btnOpenLogo.BackColor = System.Drawing.Color.Transparent
        Me.btnOpenLogo.DisplayStyle = Telerik.WinControls.DisplayStyle.Image
        Me.btnOpenLogo.Image = My.Resources.Resources.Inbox
        Me.btnOpenLogo.ImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnOpenLogo.Location = New System.Drawing.Point(487, 63)
        Me.btnOpenLogo.Name = "btnOpenLogo"
        Me.btnOpenLogo.Size = New System.Drawing.Size(29, 23)
        Me.btnOpenLogo.TabIndex = 12
        Me.btnOpenLogo.ThemeName = "Vista"
        Me.ToolTip1.SetToolTip(Me.btnOpenLogo, "Clic para seleccionar la imagen de su logotipo. (.Jpg o .Png)")
        '
        'txtLeyenda
        '
        Me.txtLeyenda.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtLeyenda.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLeyenda.Location = New System.Drawing.Point(103, 490)
        Me.txtLeyenda.MaxLength = 1000
        Me.txtLeyenda.Multiline = True
        Me.txtLeyenda.Name = "txtLeyenda"
        Me.txtLeyenda.RootElement.StretchVertically = True
        Me.txtLeyenda.Size = New System.Drawing.Size(964, 21)
        Me.txtLeyenda.TabIndex = 84
        Me.txtLeyenda.Tag = "Leyenda"
        Me.ToolTip1.SetToolTip(Me.txtLeyenda, "Leyenda que se muestra en la fcatura para los recibos de donativos")
        '
        'btnConfigurarMail
        '
        Me.btnConfigurarMail.BackColor = System.Drawing.Color.Transparent
        Me.btnConfigurarMail.DisplayStyle = Telerik.WinControls.DisplayStyle.Image
        Me.btnConfigurarMail.Image = My.Resources.Resources.Inbox
        Me.btnConfigurarMail.ImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnConfigurarMail.Location = New System.Drawing.Point(570, 162)
        Me.btnConfigurarMail.Name = "btnConfigurarMail"
        Me.btnConfigurarMail.Size = New System.Drawing.Size(29, 23)
        Me.btnConfigurarMail.TabIndex = 24
        Me.btnConfigurarMail.ThemeName = "Vista"
        Me.ToolTip1.SetToolTip(Me.btnConfigurarMail, "Configurar servidor de correo electrónico desde donde se enviaran las facturas")
        '
        'btnRutaArchivos
        '
        Me.btnRutaArchivos.BackColor = System.Drawing.Color.Transparent
        Me.btnRutaArchivos.DisplayStyle = Telerik.WinControls.DisplayStyle.Image
        Me.btnRutaArchivos.Image = My.Resources.Resources.Inbox
        Me.btnRutaArchivos.ImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnRutaArchivos.Location = New System.Drawing.Point(565, 310)
        Me.btnRutaArchivos.Name = "btnRutaArchivos"
        Me.btnRutaArchivos.Size = New System.Drawing.Size(29, 23)
        Me.btnRutaArchivos.TabIndex = 50
        Me.btnRutaArchivos.ThemeName = "Vista"
        Me.ToolTip1.SetToolTip(Me.btnRutaArchivos, "Configurar ruta donde se guardarán los archivos xml y pdf")
        '
        'btnRutaArchivosNomina
        '
        Me.btnRutaArchivosNomina.BackColor = System.Drawing.Color.Transparent
        Me.btnRutaArchivosNomina.DisplayStyle = Telerik.WinControls.DisplayStyle.Image
        Me.btnRutaArchivosNomina.Image = My.Resources.Resources.Inbox
        Me.btnRutaArchivosNomina.ImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnRutaArchivosNomina.Location = New System.Drawing.Point(565, 335)
        Me.btnRutaArchivosNomina.Name = "btnRutaArchivosNomina"
        Me.btnRutaArchivosNomina.Size = New System.Drawing.Size(29, 23)
        Me.btnRutaArchivosNomina.TabIndex = 53
        Me.btnRutaArchivosNomina.ThemeName = "Vista"
        Me.ToolTip1.SetToolTip(Me.btnRutaArchivosNomina, "Configurar ruta donde se guardarán los archivos xml y pdf")
        '
        'chkLogo
        '
        Me.chkLogo.AutoSize = True
        Me.chkLogo.ForeColor = System.Drawing.Color.MidnightBlue
        Me.chkLogo.Location = New System.Drawing.Point(522, 67)
        Me.chkLogo.Name = "chkLogo"
        Me.chkLogo.Size = New System.Drawing.Size(85, 17)
        Me.chkLogo.TabIndex = 13
        Me.chkLogo.Text = "Sin Logotipo"
        Me.ToolTip1.SetToolTip(Me.chkLogo, "Clic para no mostrar logotipo.")
        Me.chkLogo.UseVisualStyleBackColor = True
        '
        'txtRutaArchivos
        '
        Me.txtRutaArchivos.Location = New System.Drawing.Point(108, 310)
        Me.txtRutaArchivos.MaxLength = 100
        Me.txtRutaArchivos.Name = "txtRutaArchivos"
        Me.txtRutaArchivos.ReadOnly = True
        Me.txtRutaArchivos.Size = New System.Drawing.Size(445, 20)
        Me.txtRutaArchivos.TabIndex = 49
        Me.txtRutaArchivos.Tag = "RutaArchivos"
        Me.ToolTip1.SetToolTip(Me.txtRutaArchivos, "Seleccione la Ruta donde quiere que se guarden sus archivos XML y PDF")
        '
        'txtAlias
        '
        Me.txtAlias.BackColor = System.Drawing.SystemColors.Control
        Me.txtAlias.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtAlias.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtAlias.Location = New System.Drawing.Point(108, 65)
        Me.txtAlias.MaxLength = 300
        Me.txtAlias.Name = "txtAlias"
        Me.txtAlias.Size = New System.Drawing.Size(331, 20)
        Me.txtAlias.TabIndex = 10
        Me.txtAlias.Tag = "Alias"
        Me.ToolTip1.SetToolTip(Me.txtAlias, "Nombre comercial.")
        '
        'txtRutaArchivosNomina
        '
        Me.txtRutaArchivosNomina.Location = New System.Drawing.Point(108, 334)
        Me.txtRutaArchivosNomina.MaxLength = 100
        Me.txtRutaArchivosNomina.Name = "txtRutaArchivosNomina"
        Me.txtRutaArchivosNomina.ReadOnly = True
        Me.txtRutaArchivosNomina.Size = New System.Drawing.Size(445, 20)
        Me.txtRutaArchivosNomina.TabIndex = 52
        Me.txtRutaArchivosNomina.Tag = "RutaArchivosNomina"
        Me.ToolTip1.SetToolTip(Me.txtRutaArchivosNomina, "Seleccione la Ruta donde quiere que se guarden sus archivos XML y PDF, de sus nom" & _
                "inas" & ChrW(13) & ChrW(10))
        '
        'txtLeyendaCotizacion
        '
        Me.txtLeyendaCotizacion.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtLeyendaCotizacion.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLeyendaCotizacion.Location = New System.Drawing.Point(103, 514)
        Me.txtLeyendaCotizacion.MaxLength = 1000
        Me.txtLeyendaCotizacion.Multiline = True
        Me.txtLeyendaCotizacion.Name = "txtLeyendaCotizacion"
        Me.txtLeyendaCotizacion.RootElement.StretchVertically = True
        Me.txtLeyendaCotizacion.Size = New System.Drawing.Size(964, 21)
        Me.txtLeyendaCotizacion.TabIndex = 86
        Me.txtLeyendaCotizacion.Tag = "LeyendaCotizacion"
        Me.ToolTip1.SetToolTip(Me.txtLeyendaCotizacion, "Leyenda que se muestra en la fcatura para los recibos de donativos")
        '
        'btnRegistroPatronal
        '
        Me.btnRegistroPatronal.BackColor = System.Drawing.Color.Transparent
        Me.btnRegistroPatronal.DisplayStyle = Telerik.WinControls.DisplayStyle.Image
        Me.btnRegistroPatronal.Image = My.Resources.Resources.Inbox
        Me.btnRegistroPatronal.ImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnRegistroPatronal.Location = New System.Drawing.Point(396, 358)
        Me.btnRegistroPatronal.Name = "btnRegistroPatronal"
        Me.btnRegistroPatronal.Size = New System.Drawing.Size(29, 23)
        Me.btnRegistroPatronal.TabIndex = 54
        Me.btnRegistroPatronal.ThemeName = "Vista"
        Me.ToolTip1.SetToolTip(Me.btnRegistroPatronal, "Configurar ruta donde se guardarán los archivos xml y pdf")
        '
        'txtidSYBERIA
        '
        Me.txtidSYBERIA.Location = New System.Drawing.Point(820, 468)
        Me.txtidSYBERIA.MaxLength = 100
        Me.txtidSYBERIA.Name = "txtidSYBERIA"
        Me.txtidSYBERIA.Size = New System.Drawing.Size(39, 20)
        Me.txtidSYBERIA.TabIndex = 81
        Me.txtidSYBERIA.Tag = "idSYBERIA"
        Me.ToolTip1.SetToolTip(Me.txtidSYBERIA, "Ingrese el país como se muestra en su RFC.")
        Me.txtidSYBERIA.Visible = False
        '
        'btnidSYBERIA
        '
        Me.btnidSYBERIA.BackColor = System.Drawing.Color.Transparent
        Me.btnidSYBERIA.DisplayStyle = Telerik.WinControls.DisplayStyle.Image
        Me.btnidSYBERIA.Image = My.Resources.Resources.CostoVendido32
        Me.btnidSYBERIA.ImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnidSYBERIA.Location = New System.Drawing.Point(865, 461)
        Me.btnidSYBERIA.Name = "btnidSYBERIA"
        Me.btnidSYBERIA.Size = New System.Drawing.Size(31, 27)
        Me.btnidSYBERIA.TabIndex = 54
        Me.btnidSYBERIA.ThemeName = "Vista"
        Me.ToolTip1.SetToolTip(Me.btnidSYBERIA, "Guardar idSYBERIA")
        Me.btnidSYBERIA.Visible = False
        '
        'txtRegistroGasolinera
        '
        Me.txtRegistroGasolinera.Location = New System.Drawing.Point(902, 203)
        Me.txtRegistroGasolinera.MaxLength = 100
        Me.txtRegistroGasolinera.Name = "txtRegistroGasolinera"
        Me.txtRegistroGasolinera.Size = New System.Drawing.Size(144, 20)
        Me.txtRegistroGasolinera.TabIndex = 82
        Me.txtRegistroGasolinera.Tag = "RegistroGasolinera"
        Me.ToolTip1.SetToolTip(Me.txtRegistroGasolinera, "Ingrese el país como se muestra en su RFC.")
        Me.txtRegistroGasolinera.Visible = False
        '
        'txtRegimenFiscal
        '
        Me.txtRegimenFiscal.Location = New System.Drawing.Point(965, 44)
        Me.txtRegimenFiscal.MaxLength = 100
        Me.txtRegimenFiscal.Name = "txtRegimenFiscal"
        Me.txtRegimenFiscal.Size = New System.Drawing.Size(53, 20)
        Me.txtRegimenFiscal.TabIndex = 75
        Me.txtRegimenFiscal.Tag = "RegimenFiscal"
        Me.txtRegimenFiscal.Visible = False
        '
        'PictureLogo
        '
        Me.PictureLogo.Location = New System.Drawing.Point(642, 30)
        Me.PictureLogo.Name = "PictureLogo"
        Me.PictureLogo.Size = New System.Drawing.Size(176, 188)
        Me.PictureLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureLogo.TabIndex = 34
        Me.PictureLogo.TabStop = False
        '
        'RadLabel18
        '
        Me.RadLabel18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel18.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel18.Location = New System.Drawing.Point(46, 492)
        Me.RadLabel18.Name = "RadLabel18"
        Me.RadLabel18.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel18.Size = New System.Drawing.Size(53, 14)
        Me.RadLabel18.TabIndex = 83
        Me.RadLabel18.Text = "Leyenda:"
        '
        'RadLabel19
        '
        Me.RadLabel19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel19.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel19.Location = New System.Drawing.Point(724, 402)
        Me.RadLabel19.Name = "RadLabel19"
        Me.RadLabel19.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel19.Size = New System.Drawing.Size(123, 14)
        Me.RadLabel19.TabIndex = 69
        Me.RadLabel19.Text = "es Gasolinera u Hotel?"
        '
        'cbesGas
        '
        Me.cbesGas.BackColor = System.Drawing.Color.AliceBlue
        Me.cbesGas.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbesGas.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbesGas.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.cbesGas.FormattingEnabled = True
        Me.cbesGas.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbesGas.IntegralHeight = False
        Me.cbesGas.Location = New System.Drawing.Point(855, 400)
        Me.cbesGas.Name = "cbesGas"
        Me.cbesGas.Size = New System.Drawing.Size(55, 22)
        Me.cbesGas.TabIndex = 70
        Me.cbesGas.Tag = "esGas"
        '
        'txtCuentaContablePoliza
        '
        Me.txtCuentaContablePoliza.Location = New System.Drawing.Point(687, 9)
        Me.txtCuentaContablePoliza.MaxLength = 20
        Me.txtCuentaContablePoliza.Name = "txtCuentaContablePoliza"
        Me.txtCuentaContablePoliza.Size = New System.Drawing.Size(47, 20)
        Me.txtCuentaContablePoliza.TabIndex = 5
        Me.txtCuentaContablePoliza.Tag = "CuentaContablePoliza"
        Me.txtCuentaContablePoliza.Visible = False
        '
        'RadLabel20
        '
        Me.RadLabel20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel20.Location = New System.Drawing.Point(588, 9)
        Me.RadLabel20.Name = "RadLabel20"
        Me.RadLabel20.Size = New System.Drawing.Size(93, 14)
        Me.RadLabel20.TabIndex = 4
        Me.RadLabel20.Text = "Cuenta contable:"
        Me.RadLabel20.Visible = False
        '
        'txtNombreCuentaContable
        '
        Me.txtNombreCuentaContable.Location = New System.Drawing.Point(506, 6)
        Me.txtNombreCuentaContable.MaxLength = 255
        Me.txtNombreCuentaContable.Name = "txtNombreCuentaContable"
        Me.txtNombreCuentaContable.Size = New System.Drawing.Size(82, 20)
        Me.txtNombreCuentaContable.TabIndex = 3
        Me.txtNombreCuentaContable.Tag = "NombreCuentaContable"
        Me.txtNombreCuentaContable.Visible = False
        '
        'RadLabel21
        '
        Me.RadLabel21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel21.Location = New System.Drawing.Point(752, 12)
        Me.RadLabel21.Name = "RadLabel21"
        Me.RadLabel21.Size = New System.Drawing.Size(118, 14)
        Me.RadLabel21.TabIndex = 6
        Me.RadLabel21.Text = "Nombre Cta contable:"
        Me.RadLabel21.Visible = False
        '
        'RadLabel23
        '
        Me.RadLabel23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel23.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel23.Location = New System.Drawing.Point(45, 313)
        Me.RadLabel23.Name = "RadLabel23"
        Me.RadLabel23.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel23.Size = New System.Drawing.Size(59, 14)
        Me.RadLabel23.TabIndex = 48
        Me.RadLabel23.Text = "Ruta XML:"
        '
        'RadLabel24
        '
        Me.RadLabel24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel24.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel24.Location = New System.Drawing.Point(15, 119)
        Me.RadLabel24.Name = "RadLabel24"
        Me.RadLabel24.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel24.Size = New System.Drawing.Size(89, 14)
        Me.RadLabel24.TabIndex = 16
        Me.RadLabel24.Text = "Régimen Fiscal:"
        '
        'RadLabel25
        '
        Me.RadLabel25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel25.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel25.Location = New System.Drawing.Point(71, 68)
        Me.RadLabel25.Name = "RadLabel25"
        Me.RadLabel25.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel25.Size = New System.Drawing.Size(33, 14)
        Me.RadLabel25.TabIndex = 9
        Me.RadLabel25.Text = "Alias:"
        '
        'txtCURP
        '
        Me.txtCURP.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCURP.Location = New System.Drawing.Point(506, 400)
        Me.txtCURP.MaxLength = 18
        Me.txtCURP.Name = "txtCURP"
        Me.txtCURP.Size = New System.Drawing.Size(215, 20)
        Me.txtCURP.TabIndex = 59
        Me.txtCURP.Tag = "CURP"
        '
        'RadLabel22
        '
        Me.RadLabel22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel22.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel22.Location = New System.Drawing.Point(461, 403)
        Me.RadLabel22.Name = "RadLabel22"
        Me.RadLabel22.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel22.Size = New System.Drawing.Size(41, 14)
        Me.RadLabel22.TabIndex = 58
        Me.RadLabel22.Text = "CURP:"
        '
        'txtRegistroPatronal
        '
        Me.txtRegistroPatronal.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtRegistroPatronal.Location = New System.Drawing.Point(108, 358)
        Me.txtRegistroPatronal.MaxLength = 20
        Me.txtRegistroPatronal.Name = "txtRegistroPatronal"
        Me.txtRegistroPatronal.Size = New System.Drawing.Size(105, 20)
        Me.txtRegistroPatronal.TabIndex = 55
        Me.txtRegistroPatronal.Tag = "RegistroPatronal"
        '
        'RadLabel27
        '
        Me.RadLabel27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel27.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel27.Location = New System.Drawing.Point(7, 361)
        Me.RadLabel27.Name = "RadLabel27"
        Me.RadLabel27.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel27.Size = New System.Drawing.Size(97, 14)
        Me.RadLabel27.TabIndex = 54
        Me.RadLabel27.Text = "Registro patronal:"
        '
        'RadLabel28
        '
        Me.RadLabel28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel28.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel28.Location = New System.Drawing.Point(28, 337)
        Me.RadLabel28.Name = "RadLabel28"
        Me.RadLabel28.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel28.Size = New System.Drawing.Size(76, 14)
        Me.RadLabel28.TabIndex = 51
        Me.RadLabel28.Text = "Ruta Nómina:"
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'txtBanco
        '
        Me.txtBanco.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtBanco.Location = New System.Drawing.Point(506, 423)
        Me.txtBanco.MaxLength = 25
        Me.txtBanco.Name = "txtBanco"
        Me.txtBanco.Size = New System.Drawing.Size(135, 20)
        Me.txtBanco.TabIndex = 61
        Me.txtBanco.Tag = "Banco"
        '
        'RadLabel29
        '
        Me.RadLabel29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel29.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel29.Location = New System.Drawing.Point(459, 428)
        Me.RadLabel29.Name = "RadLabel29"
        Me.RadLabel29.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel29.Size = New System.Drawing.Size(41, 14)
        Me.RadLabel29.TabIndex = 60
        Me.RadLabel29.Text = "Banco:"
        '
        'txtCuentaBanco
        '
        Me.txtCuentaBanco.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCuentaBanco.Location = New System.Drawing.Point(507, 446)
        Me.txtCuentaBanco.MaxLength = 25
        Me.txtCuentaBanco.Name = "txtCuentaBanco"
        Me.txtCuentaBanco.Size = New System.Drawing.Size(144, 20)
        Me.txtCuentaBanco.TabIndex = 63
        Me.txtCuentaBanco.Tag = "CuentaBanco"
        '
        'RadLabel30
        '
        Me.RadLabel30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel30.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel30.Location = New System.Drawing.Point(458, 449)
        Me.RadLabel30.Name = "RadLabel30"
        Me.RadLabel30.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel30.Size = New System.Drawing.Size(45, 14)
        Me.RadLabel30.TabIndex = 62
        Me.RadLabel30.Text = "Cuenta:"
        '
        'txtCLABEBanco
        '
        Me.txtCLABEBanco.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCLABEBanco.Location = New System.Drawing.Point(506, 468)
        Me.txtCLABEBanco.MaxLength = 25
        Me.txtCLABEBanco.Name = "txtCLABEBanco"
        Me.txtCLABEBanco.Size = New System.Drawing.Size(148, 20)
        Me.txtCLABEBanco.TabIndex = 65
        Me.txtCLABEBanco.Tag = "CLABEBanco"
        '
        'RadLabel31
        '
        Me.RadLabel31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel31.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel31.Location = New System.Drawing.Point(454, 472)
        Me.RadLabel31.Name = "RadLabel31"
        Me.RadLabel31.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel31.Size = New System.Drawing.Size(46, 14)
        Me.RadLabel31.TabIndex = 64
        Me.RadLabel31.Text = "CLABE:"
        '
        'btnContaConfiguracion
        '
        Me.btnContaConfiguracion.BackColor = System.Drawing.Color.Transparent
        Me.btnContaConfiguracion.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnContaConfiguracion.Image = My.Resources.Resources.Agregar_Producto
        Me.btnContaConfiguracion.Location = New System.Drawing.Point(642, 310)
        Me.btnContaConfiguracion.Name = "btnContaConfiguracion"
        Me.btnContaConfiguracion.Size = New System.Drawing.Size(176, 38)
        Me.btnContaConfiguracion.TabIndex = 68
        Me.btnContaConfiguracion.Text = "Otras configuraciones "
        Me.btnContaConfiguracion.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'RadLabel32
        '
        Me.RadLabel32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel32.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel32.Location = New System.Drawing.Point(18, 514)
        Me.RadLabel32.Name = "RadLabel32"
        Me.RadLabel32.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel32.Size = New System.Drawing.Size(80, 14)
        Me.RadLabel32.TabIndex = 85
        Me.RadLabel32.Text = "Leyenda cotiz:"
        '
        'cbEsPuntoVenta
        '
        Me.cbEsPuntoVenta.BackColor = System.Drawing.Color.AliceBlue
        Me.cbEsPuntoVenta.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbEsPuntoVenta.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbEsPuntoVenta.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.cbEsPuntoVenta.FormattingEnabled = True
        Me.cbEsPuntoVenta.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbEsPuntoVenta.IntegralHeight = False
        Me.cbEsPuntoVenta.Location = New System.Drawing.Point(855, 424)
        Me.cbEsPuntoVenta.Name = "cbEsPuntoVenta"
        Me.cbEsPuntoVenta.Size = New System.Drawing.Size(55, 22)
        Me.cbEsPuntoVenta.TabIndex = 72
        Me.cbEsPuntoVenta.Tag = "esGas"
        Me.cbEsPuntoVenta.Visible = False
        '
        'lblPuntoVenta
        '
        Me.lblPuntoVenta.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPuntoVenta.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblPuntoVenta.Location = New System.Drawing.Point(740, 426)
        Me.lblPuntoVenta.Name = "lblPuntoVenta"
        Me.lblPuntoVenta.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblPuntoVenta.Size = New System.Drawing.Size(107, 14)
        Me.lblPuntoVenta.TabIndex = 71
        Me.lblPuntoVenta.Text = "es Punto de Venta?"
        Me.lblPuntoVenta.Visible = False
        '
        'cbRegimenFiscal
        '
        Me.cbRegimenFiscal.BackColor = System.Drawing.Color.AliceBlue
        Me.cbRegimenFiscal.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbRegimenFiscal.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbRegimenFiscal.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.cbRegimenFiscal.FormattingEnabled = True
        Me.cbRegimenFiscal.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbRegimenFiscal.IntegralHeight = False
        Me.cbRegimenFiscal.Location = New System.Drawing.Point(108, 114)
        Me.cbRegimenFiscal.Name = "cbRegimenFiscal"
        Me.cbRegimenFiscal.Size = New System.Drawing.Size(492, 22)
        Me.cbRegimenFiscal.TabIndex = 17
        Me.cbRegimenFiscal.Tag = "PAC"
        '
        'txtClaveRegimenFiscal
        '
        Me.txtClaveRegimenFiscal.Location = New System.Drawing.Point(965, 66)
        Me.txtClaveRegimenFiscal.MaxLength = 20
        Me.txtClaveRegimenFiscal.Name = "txtClaveRegimenFiscal"
        Me.txtClaveRegimenFiscal.Size = New System.Drawing.Size(47, 20)
        Me.txtClaveRegimenFiscal.TabIndex = 76
        Me.txtClaveRegimenFiscal.Tag = "ClaveRegimenFiscal"
        Me.txtClaveRegimenFiscal.Visible = False
        '
        'txtClaveEstado
        '
        Me.txtClaveEstado.Location = New System.Drawing.Point(968, 112)
        Me.txtClaveEstado.MaxLength = 20
        Me.txtClaveEstado.Name = "txtClaveEstado"
        Me.txtClaveEstado.Size = New System.Drawing.Size(47, 20)
        Me.txtClaveEstado.TabIndex = 78
        Me.txtClaveEstado.Tag = "ClaveEstado"
        Me.txtClaveEstado.Visible = False
        '
        'txtClavePais
        '
        Me.txtClavePais.Location = New System.Drawing.Point(968, 88)
        Me.txtClavePais.MaxLength = 20
        Me.txtClavePais.Name = "txtClavePais"
        Me.txtClavePais.Size = New System.Drawing.Size(47, 20)
        Me.txtClavePais.TabIndex = 77
        Me.txtClavePais.Tag = "ClavePais"
        Me.txtClavePais.Visible = False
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
        Me.cbPais.Location = New System.Drawing.Point(108, 285)
        Me.cbPais.Name = "cbPais"
        Me.cbPais.Size = New System.Drawing.Size(82, 22)
        Me.cbPais.TabIndex = 43
        Me.cbPais.Tag = "PAC"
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
        Me.cbEstado.Location = New System.Drawing.Point(246, 286)
        Me.cbEstado.Name = "cbEstado"
        Me.cbEstado.Size = New System.Drawing.Size(212, 22)
        Me.cbEstado.TabIndex = 45
        Me.cbEstado.Tag = "PAC"
        '
        'cbesEscuela
        '
        Me.cbesEscuela.BackColor = System.Drawing.Color.AliceBlue
        Me.cbesEscuela.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbesEscuela.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbesEscuela.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.cbesEscuela.FormattingEnabled = True
        Me.cbesEscuela.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbesEscuela.IntegralHeight = False
        Me.cbesEscuela.Location = New System.Drawing.Point(856, 445)
        Me.cbesEscuela.Name = "cbesEscuela"
        Me.cbesEscuela.Size = New System.Drawing.Size(55, 22)
        Me.cbesEscuela.TabIndex = 74
        Me.cbesEscuela.Tag = "esEscuela"
        '
        'RadLabel34
        '
        Me.RadLabel34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel34.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel34.Location = New System.Drawing.Point(779, 448)
        Me.RadLabel34.Name = "RadLabel34"
        Me.RadLabel34.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel34.Size = New System.Drawing.Size(68, 14)
        Me.RadLabel34.TabIndex = 73
        Me.RadLabel34.Text = "es Escuela?"
        '
        'txtDescripcionRegistroPatronal
        '
        Me.txtDescripcionRegistroPatronal.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDescripcionRegistroPatronal.Location = New System.Drawing.Point(219, 358)
        Me.txtDescripcionRegistroPatronal.MaxLength = 20
        Me.txtDescripcionRegistroPatronal.Name = "txtDescripcionRegistroPatronal"
        Me.txtDescripcionRegistroPatronal.Size = New System.Drawing.Size(171, 20)
        Me.txtDescripcionRegistroPatronal.TabIndex = 56
        Me.txtDescripcionRegistroPatronal.Tag = "DescripcionRegistroPatronal"
        '
        'dgRegistroPatronal
        '
        Me.dgRegistroPatronal.AllowUserToAddRows = False
        Me.dgRegistroPatronal.AllowUserToOrderColumns = True
        Me.dgRegistroPatronal.AllowUserToResizeRows = False
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.MenuHighlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.White
        Me.dgRegistroPatronal.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle4
        Me.dgRegistroPatronal.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgRegistroPatronal.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.dgRegistroPatronal.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgRegistroPatronal.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.clRegistroPatronal, Me.clDescripcionRegistroPatronal, Me.clEliminar})
        Me.dgRegistroPatronal.Location = New System.Drawing.Point(103, 381)
        Me.dgRegistroPatronal.MultiSelect = False
        Me.dgRegistroPatronal.Name = "dgRegistroPatronal"
        Me.dgRegistroPatronal.ReadOnly = True
        Me.dgRegistroPatronal.RowHeadersVisible = False
        Me.dgRegistroPatronal.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgRegistroPatronal.Size = New System.Drawing.Size(336, 106)
        Me.dgRegistroPatronal.TabIndex = 88
        '
        'clRegistroPatronal
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.Format = "d"
        Me.clRegistroPatronal.DefaultCellStyle = DataGridViewCellStyle6
        Me.clRegistroPatronal.HeaderText = "Registro "
        Me.clRegistroPatronal.Name = "clRegistroPatronal"
        Me.clRegistroPatronal.ReadOnly = True
        '
        'clDescripcionRegistroPatronal
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "c"
        Me.clDescripcionRegistroPatronal.DefaultCellStyle = DataGridViewCellStyle7
        Me.clDescripcionRegistroPatronal.HeaderText = "Descripción"
        Me.clDescripcionRegistroPatronal.Name = "clDescripcionRegistroPatronal"
        Me.clDescripcionRegistroPatronal.ReadOnly = True
        Me.clDescripcionRegistroPatronal.Width = 120
        '
        'clEliminar
        '
        Me.clEliminar.HeaderText = "Eliminar"
        Me.clEliminar.Name = "clEliminar"
        Me.clEliminar.ReadOnly = True
        Me.clEliminar.Text = "Eliminar"
        Me.clEliminar.ToolTipText = "Eliminar registro patronal"
        Me.clEliminar.UseColumnTextForButtonValue = True
        Me.clEliminar.Width = 80
        '
        'lblidSYBERIA
        '
        Me.lblidSYBERIA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblidSYBERIA.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblidSYBERIA.Location = New System.Drawing.Point(746, 470)
        Me.lblidSYBERIA.Name = "lblidSYBERIA"
        Me.lblidSYBERIA.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblidSYBERIA.Size = New System.Drawing.Size(56, 14)
        Me.lblidSYBERIA.TabIndex = 74
        Me.lblidSYBERIA.Text = "idSYBERIA"
        Me.lblidSYBERIA.Visible = False
        '
        'btnPagoServicios
        '
        Me.btnPagoServicios.BackColor = System.Drawing.Color.Transparent
        Me.btnPagoServicios.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPagoServicios.Image = My.Resources.Resources.Actualización_masiva_de_Precios
        Me.btnPagoServicios.Location = New System.Drawing.Point(642, 354)
        Me.btnPagoServicios.Name = "btnPagoServicios"
        Me.btnPagoServicios.Size = New System.Drawing.Size(176, 38)
        Me.btnPagoServicios.TabIndex = 69
        Me.btnPagoServicios.Text = "Pago servicios y Tiempo Aire"
        Me.btnPagoServicios.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnDEMO
        '
        Me.btnDEMO.BackColor = System.Drawing.Color.Transparent
        Me.btnDEMO.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnDEMO.Image = My.Resources.Resources.Actualización_masiva_de_Precios
        Me.btnDEMO.Location = New System.Drawing.Point(824, 264)
        Me.btnDEMO.Name = "btnDEMO"
        Me.btnDEMO.Size = New System.Drawing.Size(123, 84)
        Me.btnDEMO.TabIndex = 70
        Me.btnDEMO.Text = "Activar DEMO"
        Me.btnDEMO.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.btnDEMO.Visible = False
        '
        'frmDatosGeneralesEmpresa
        '
        Me.AllowResize = False
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.BorderColor = System.Drawing.Color.AliceBlue
        Me.CancelButton = Me.btnCerrar
        Me.ClientSize = New System.Drawing.Size(1097, 622)
        Me.Controls.Add(Me.btnDEMO)
        Me.Controls.Add(Me.txtRegistroGasolinera)
        Me.Controls.Add(Me.btnPagoServicios)
        Me.Controls.Add(Me.btnidSYBERIA)
        Me.Controls.Add(Me.lblidSYBERIA)
        Me.Controls.Add(Me.txtidSYBERIA)
        Me.Controls.Add(Me.btnRegistroPatronal)
        Me.Controls.Add(Me.dgRegistroPatronal)
        Me.Controls.Add(Me.txtDescripcionRegistroPatronal)
        Me.Controls.Add(Me.txtCLABEBanco)
        Me.Controls.Add(Me.RadLabel31)
        Me.Controls.Add(Me.cbesEscuela)
        Me.Controls.Add(Me.cbEstado)
        Me.Controls.Add(Me.RadLabel34)
        Me.Controls.Add(Me.cbPais)
        Me.Controls.Add(Me.txtEstado)
        Me.Controls.Add(Me.txtClavePais)
        Me.Controls.Add(Me.txtClaveEstado)
        Me.Controls.Add(Me.txtClaveRegimenFiscal)
        Me.Controls.Add(Me.cbRegimenFiscal)
        Me.Controls.Add(Me.cbEsPuntoVenta)
        Me.Controls.Add(Me.lblPuntoVenta)
        Me.Controls.Add(Me.txtLeyendaCotizacion)
        Me.Controls.Add(Me.RadLabel32)
        Me.Controls.Add(Me.btnContaConfiguracion)
        Me.Controls.Add(Me.txtCuentaBanco)
        Me.Controls.Add(Me.RadLabel30)
        Me.Controls.Add(Me.txtBanco)
        Me.Controls.Add(Me.RadLabel29)
        Me.Controls.Add(Me.btnRutaArchivosNomina)
        Me.Controls.Add(Me.txtCURP)
        Me.Controls.Add(Me.txtRutaArchivosNomina)
        Me.Controls.Add(Me.RadLabel28)
        Me.Controls.Add(Me.RadLabel22)
        Me.Controls.Add(Me.txtRegistroPatronal)
        Me.Controls.Add(Me.RadLabel27)
        Me.Controls.Add(Me.txtAlias)
        Me.Controls.Add(Me.RadLabel25)
        Me.Controls.Add(Me.RadLabel24)
        Me.Controls.Add(Me.txtRegimenFiscal)
        Me.Controls.Add(Me.btnRutaArchivos)
        Me.Controls.Add(Me.txtRutaArchivos)
        Me.Controls.Add(Me.RadLabel23)
        Me.Controls.Add(Me.btnConfigurarMail)
        Me.Controls.Add(Me.RadLabel21)
        Me.Controls.Add(Me.txtNombreCuentaContable)
        Me.Controls.Add(Me.txtCuentaContablePoliza)
        Me.Controls.Add(Me.RadLabel20)
        Me.Controls.Add(Me.chkLogo)
        Me.Controls.Add(Me.cbesGas)
        Me.Controls.Add(Me.RadLabel19)
        Me.Controls.Add(Me.txtLeyenda)
        Me.Controls.Add(Me.RadLabel18)
        Me.Controls.Add(Me.btnImpuestos)
        Me.Controls.Add(Me.btnExpedicion)
        Me.Controls.Add(Me.RadPanelBar1)
        Me.Controls.Add(Me.txtPaginaWeb)
        Me.Controls.Add(Me.RadLabel17)
        Me.Controls.Add(Me.txtEmail)
        Me.Controls.Add(Me.txtCodigoPostal)
        Me.Controls.Add(Me.RadLabel14)
        Me.Controls.Add(Me.RadLabel13)
        Me.Controls.Add(Me.txtTelefonos)
        Me.Controls.Add(Me.txtPais)
        Me.Controls.Add(Me.RadLabel15)
        Me.Controls.Add(Me.RadLabel12)
        Me.Controls.Add(Me.txtRepresentanteLegal)
        Me.Controls.Add(Me.RadLabel16)
        Me.Controls.Add(Me.RadLabel11)
        Me.Controls.Add(Me.txtMunicipio)
        Me.Controls.Add(Me.RadLabel10)
        Me.Controls.Add(Me.txtReferencia)
        Me.Controls.Add(Me.RadLabel9)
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
        Me.Controls.Add(Me.txtNombre)
        Me.Controls.Add(Me.RadLabel1)
        Me.Controls.Add(Me.txtLogo)
        Me.Controls.Add(Me.RadLabel3)
        Me.Controls.Add(Me.txtRFC)
        Me.Controls.Add(Me.RadLabel2)
        Me.Controls.Add(Me.txtidEmpresa)
        Me.Controls.Add(Me.btnBuscar)
        Me.Controls.Add(Me.btnOpenLogo)
        Me.Controls.Add(Me.PictureLogo)
        Me.Controls.Add(Me.dgEmisor)
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "frmDatosGeneralesEmpresa"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmDatosGeneralesEmpresa"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.txtPaginaWeb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEmail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCodigoPostal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTelefonos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPais, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRepresentanteLegal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel16, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.txtLogo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRFC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtidEmpresa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnBuscar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgEmisor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadPanelBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadPanelBar1.ResumeLayout(False)
        Me.RadPanelBar1.PerformLayout()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnExpedicion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnImpuestos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnOpenLogo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLeyenda, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnConfigurarMail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnRutaArchivos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnRutaArchivosNomina, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRutaArchivos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAlias, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRutaArchivosNomina, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLeyendaCotizacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnRegistroPatronal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtidSYBERIA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnidSYBERIA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegistroGasolinera, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegimenFiscal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureLogo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCuentaContablePoliza, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNombreCuentaContable, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCURP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegistroPatronal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBanco, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCuentaBanco, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCLABEBanco, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnContaConfiguracion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPuntoVenta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtClaveRegimenFiscal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtClaveEstado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtClavePais, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDescripcionRegistroPatronal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgRegistroPatronal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblidSYBERIA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnPagoServicios, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnDEMO, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Private components As System.ComponentModel.IContainer
End Class
