<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAgregarEmpresa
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAgregarEmpresa))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.RadPanelBar1 = New Telerik.WinControls.UI.RadPanelBar
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton
        Me.btnGuardar = New Telerik.WinControls.UI.RadButton
        Me.RadPanelBarGroupElement1 = New Telerik.WinControls.UI.RadPanelBarGroupElement
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.btnRutaArchivosNomina = New Telerik.WinControls.UI.RadButton
        Me.txtRutaArchivosNomina = New Telerik.WinControls.UI.RadTextBox
        Me.txtAlias = New Telerik.WinControls.UI.RadTextBox
        Me.txtRegimenFiscal = New Telerik.WinControls.UI.RadTextBox
        Me.btnRutaArchivos = New Telerik.WinControls.UI.RadButton
        Me.txtRutaArchivos = New Telerik.WinControls.UI.RadTextBox
        Me.btnConfigurarMail = New Telerik.WinControls.UI.RadButton
        Me.chkLogo = New System.Windows.Forms.CheckBox
        Me.txtLeyenda = New Telerik.WinControls.UI.RadTextBox
        Me.txtCodigoPostal = New Telerik.WinControls.UI.RadTextBox
        Me.txtPais = New Telerik.WinControls.UI.RadTextBox
        Me.txtEstado = New Telerik.WinControls.UI.RadTextBox
        Me.txtMunicipio = New Telerik.WinControls.UI.RadTextBox
        Me.txtLocalidad = New Telerik.WinControls.UI.RadTextBox
        Me.txtColonia = New Telerik.WinControls.UI.RadTextBox
        Me.txtNumeroExterior = New Telerik.WinControls.UI.RadTextBox
        Me.txtCalle = New Telerik.WinControls.UI.RadTextBox
        Me.txtNombre = New Telerik.WinControls.UI.RadTextBox
        Me.txtRFC = New Telerik.WinControls.UI.RadTextBox
        Me.btnOpenLogo = New Telerik.WinControls.UI.RadButton
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
        Me.txtCLABEBanco = New Telerik.WinControls.UI.RadTextBox
        Me.RadLabel31 = New Telerik.WinControls.UI.RadLabel
        Me.txtCuentaBanco = New Telerik.WinControls.UI.RadTextBox
        Me.RadLabel30 = New Telerik.WinControls.UI.RadLabel
        Me.txtBanco = New Telerik.WinControls.UI.RadTextBox
        Me.RadLabel29 = New Telerik.WinControls.UI.RadLabel
        Me.txtCURP = New Telerik.WinControls.UI.RadTextBox
        Me.RadLabel28 = New Telerik.WinControls.UI.RadLabel
        Me.RadLabel22 = New Telerik.WinControls.UI.RadLabel
        Me.txtRegistroPatronal = New Telerik.WinControls.UI.RadTextBox
        Me.RadLabel27 = New Telerik.WinControls.UI.RadLabel
        Me.RadLabel26 = New Telerik.WinControls.UI.RadLabel
        Me.cbPAC = New System.Windows.Forms.ComboBox
        Me.RadLabel25 = New Telerik.WinControls.UI.RadLabel
        Me.RadLabel24 = New Telerik.WinControls.UI.RadLabel
        Me.RadLabel23 = New Telerik.WinControls.UI.RadLabel
        Me.RadLabel21 = New Telerik.WinControls.UI.RadLabel
        Me.txtNombreCuentaContable = New Telerik.WinControls.UI.RadTextBox
        Me.txtCuentaContablePoliza = New Telerik.WinControls.UI.RadTextBox
        Me.RadLabel20 = New Telerik.WinControls.UI.RadLabel
        Me.cbesGas = New System.Windows.Forms.ComboBox
        Me.RadLabel19 = New Telerik.WinControls.UI.RadLabel
        Me.RadLabel18 = New Telerik.WinControls.UI.RadLabel
        Me.btnImpuestos = New Telerik.WinControls.UI.RadButton
        Me.btnExpedicion = New Telerik.WinControls.UI.RadButton
        Me.txtPaginaWeb = New Telerik.WinControls.UI.RadTextBox
        Me.RadLabel17 = New Telerik.WinControls.UI.RadLabel
        Me.txtEmail = New Telerik.WinControls.UI.RadTextBox
        Me.RadLabel14 = New Telerik.WinControls.UI.RadLabel
        Me.RadLabel13 = New Telerik.WinControls.UI.RadLabel
        Me.txtTelefonos = New Telerik.WinControls.UI.RadTextBox
        Me.RadLabel15 = New Telerik.WinControls.UI.RadLabel
        Me.RadLabel12 = New Telerik.WinControls.UI.RadLabel
        Me.txtRepresentanteLegal = New Telerik.WinControls.UI.RadTextBox
        Me.RadLabel16 = New Telerik.WinControls.UI.RadLabel
        Me.RadLabel11 = New Telerik.WinControls.UI.RadLabel
        Me.RadLabel10 = New Telerik.WinControls.UI.RadLabel
        Me.txtReferencia = New Telerik.WinControls.UI.RadTextBox
        Me.RadLabel9 = New Telerik.WinControls.UI.RadLabel
        Me.RadLabel8 = New Telerik.WinControls.UI.RadLabel
        Me.RadLabel7 = New Telerik.WinControls.UI.RadLabel
        Me.txtNumeroInterior = New Telerik.WinControls.UI.RadTextBox
        Me.RadLabel6 = New Telerik.WinControls.UI.RadLabel
        Me.RadLabel5 = New Telerik.WinControls.UI.RadLabel
        Me.RadLabel4 = New Telerik.WinControls.UI.RadLabel
        Me.RadLabel1 = New Telerik.WinControls.UI.RadLabel
        Me.txtLogo = New Telerik.WinControls.UI.RadTextBox
        Me.RadLabel3 = New Telerik.WinControls.UI.RadLabel
        Me.RadLabel2 = New Telerik.WinControls.UI.RadLabel
        Me.txtidEmpresa = New Telerik.WinControls.UI.RadTextBox
        Me.btnBuscar = New Telerik.WinControls.UI.RadButton
        Me.PictureLogo = New System.Windows.Forms.PictureBox
        Me.dgEmisor = New System.Windows.Forms.DataGridView
        CType(Me.RadPanelBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadPanelBar1.SuspendLayout()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnRutaArchivosNomina, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRutaArchivosNomina, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAlias, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRegimenFiscal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnRutaArchivos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRutaArchivos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnConfigurarMail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLeyenda, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCodigoPostal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPais, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEstado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMunicipio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLocalidad, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtColonia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNumeroExterior, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCalle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNombre, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRFC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnOpenLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCLABEBanco, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCuentaBanco, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBanco, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCURP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRegistroPatronal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNombreCuentaContable, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCuentaContablePoliza, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnImpuestos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnExpedicion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPaginaWeb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEmail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTelefonos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRepresentanteLegal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtReferencia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNumeroInterior, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtidEmpresa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnBuscar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgEmisor, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.RadPanelBar1.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadPanelBarGroupElement1})
        Me.RadPanelBar1.Location = New System.Drawing.Point(0, 584)
        Me.RadPanelBar1.Name = "RadPanelBar1"
        Me.RadPanelBar1.Size = New System.Drawing.Size(1171, 88)
        Me.RadPanelBar1.TabIndex = 60
        Me.RadPanelBar1.Text = "RadPanelBar1"
        '
        'btnCerrar
        '
        Me.btnCerrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCerrar.BackColor = System.Drawing.Color.Transparent
        Me.btnCerrar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCerrar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCerrar.Image = My.Resources.Resources.Close1
        Me.btnCerrar.Location = New System.Drawing.Point(1079, 43)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.Size = New System.Drawing.Size(79, 36)
        Me.btnCerrar.TabIndex = 1
        Me.btnCerrar.Text = "&Cerrar"
        Me.btnCerrar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnGuardar
        '
        Me.btnGuardar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnGuardar.BackColor = System.Drawing.Color.Transparent
        Me.btnGuardar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnGuardar.Image = My.Resources.Resources.Save
        Me.btnGuardar.Location = New System.Drawing.Point(994, 43)
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.Size = New System.Drawing.Size(79, 36)
        Me.btnGuardar.TabIndex = 0
        Me.btnGuardar.Text = "&Guardar"
        Me.btnGuardar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'RadPanelBarGroupElement1
        '
        Me.RadPanelBarGroupElement1.Caption = "Agregar nueva empresa"
        Me.RadPanelBarGroupElement1.ContentPanel.BackColor = System.Drawing.SystemColors.Control
        Me.RadPanelBarGroupElement1.ContentPanel.CausesValidation = True
        Me.RadPanelBarGroupElement1.Expanded = True
        Me.RadPanelBarGroupElement1.GroupCollapseExplorerBarImage = CType(resources.GetObject("RadPanelBarGroupElement1.GroupCollapseExplorerBarImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement1.GroupCollapseVSImage = CType(resources.GetObject("RadPanelBarGroupElement1.GroupCollapseVSImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement1.GroupExpandExplorerBarImage = CType(resources.GetObject("RadPanelBarGroupElement1.GroupExpandExplorerBarImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement1.GroupExpandVSImage = CType(resources.GetObject("RadPanelBarGroupElement1.GroupExpandVSImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement1.Name = "RadPanelBarGroupElement1"
        Me.RadPanelBarGroupElement1.Text = "Agregar nueva empresa"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'btnRutaArchivosNomina
        '
        Me.btnRutaArchivosNomina.BackColor = System.Drawing.Color.Transparent
        Me.btnRutaArchivosNomina.DisplayStyle = Global.Telerik.WinControls.DisplayStyle.Image
        Me.btnRutaArchivosNomina.Image = My.Resources.Resources.Inbox
        Me.btnRutaArchivosNomina.ImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnRutaArchivosNomina.Location = New System.Drawing.Point(569, 303)
        Me.btnRutaArchivosNomina.Name = "btnRutaArchivosNomina"
        Me.btnRutaArchivosNomina.Size = New System.Drawing.Size(29, 23)
        Me.btnRutaArchivosNomina.TabIndex = 158
        Me.btnRutaArchivosNomina.ThemeName = "Vista"
        Me.ToolTip1.SetToolTip(Me.btnRutaArchivosNomina, "Configurar ruta donde se guardarán los archivos xml y pdf")
        '
        'txtRutaArchivosNomina
        '
        Me.txtRutaArchivosNomina.Location = New System.Drawing.Point(112, 302)
        Me.txtRutaArchivosNomina.MaxLength = 100
        Me.txtRutaArchivosNomina.Name = "txtRutaArchivosNomina"
        Me.txtRutaArchivosNomina.ReadOnly = True
        Me.txtRutaArchivosNomina.Size = New System.Drawing.Size(445, 20)
        Me.txtRutaArchivosNomina.TabIndex = 156
        Me.txtRutaArchivosNomina.Tag = "RutaArchivosNomina"
        Me.ToolTip1.SetToolTip(Me.txtRutaArchivosNomina, "Seleccione la Ruta donde quiere que se guarden sus archivos XML y PDF, de sus nomi" & _
                "nas" & ChrW(13) & ChrW(10))
        '
        'txtAlias
        '
        Me.txtAlias.BackColor = System.Drawing.SystemColors.Control
        Me.txtAlias.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtAlias.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtAlias.Location = New System.Drawing.Point(112, 62)
        Me.txtAlias.MaxLength = 300
        Me.txtAlias.Name = "txtAlias"
        Me.txtAlias.Size = New System.Drawing.Size(331, 20)
        Me.txtAlias.TabIndex = 111
        Me.txtAlias.Tag = "Alias"
        Me.ToolTip1.SetToolTip(Me.txtAlias, "Nombre comercial.")
        '
        'txtRegimenFiscal
        '
        Me.txtRegimenFiscal.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ErrorProvider1.SetError(Me.txtRegimenFiscal, "Información Requerida")
        Me.txtRegimenFiscal.Location = New System.Drawing.Point(364, 86)
        Me.txtRegimenFiscal.MaxLength = 100
        Me.txtRegimenFiscal.Name = "txtRegimenFiscal"
        Me.txtRegimenFiscal.Size = New System.Drawing.Size(239, 20)
        Me.txtRegimenFiscal.TabIndex = 118
        Me.txtRegimenFiscal.Tag = "RegimenFiscal"
        Me.ToolTip1.SetToolTip(Me.txtRegimenFiscal, "Ingrese su regimen fiscal en caso de no conocerlo agregar NO APLICA.")
        '
        'btnRutaArchivos
        '
        Me.btnRutaArchivos.BackColor = System.Drawing.Color.Transparent
        Me.btnRutaArchivos.DisplayStyle = Global.Telerik.WinControls.DisplayStyle.Image
        Me.btnRutaArchivos.Image = My.Resources.Resources.Inbox
        Me.btnRutaArchivos.ImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnRutaArchivos.Location = New System.Drawing.Point(569, 278)
        Me.btnRutaArchivos.Name = "btnRutaArchivos"
        Me.btnRutaArchivos.Size = New System.Drawing.Size(29, 23)
        Me.btnRutaArchivos.TabIndex = 152
        Me.btnRutaArchivos.ThemeName = "Vista"
        Me.ToolTip1.SetToolTip(Me.btnRutaArchivos, "Configurar ruta donde se guardarán los archivos xml y pdf")
        '
        'txtRutaArchivos
        '
        Me.txtRutaArchivos.Location = New System.Drawing.Point(112, 278)
        Me.txtRutaArchivos.MaxLength = 100
        Me.txtRutaArchivos.Name = "txtRutaArchivos"
        Me.txtRutaArchivos.ReadOnly = True
        Me.txtRutaArchivos.Size = New System.Drawing.Size(445, 20)
        Me.txtRutaArchivos.TabIndex = 151
        Me.txtRutaArchivos.Tag = "RutaArchivos"
        Me.ToolTip1.SetToolTip(Me.txtRutaArchivos, "Seleccione la Ruta donde quiere que se guarden sus archivos XML y PDF")
        '
        'btnConfigurarMail
        '
        Me.btnConfigurarMail.BackColor = System.Drawing.Color.Transparent
        Me.btnConfigurarMail.DisplayStyle = Global.Telerik.WinControls.DisplayStyle.Image
        Me.btnConfigurarMail.Image = My.Resources.Resources.Inbox
        Me.btnConfigurarMail.ImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnConfigurarMail.Location = New System.Drawing.Point(574, 130)
        Me.btnConfigurarMail.Name = "btnConfigurarMail"
        Me.btnConfigurarMail.Size = New System.Drawing.Size(29, 23)
        Me.btnConfigurarMail.TabIndex = 125
        Me.btnConfigurarMail.ThemeName = "Vista"
        Me.ToolTip1.SetToolTip(Me.btnConfigurarMail, "Configurar servidor de correo electrónico desde donde se enviaran las facturas")
        '
        'chkLogo
        '
        Me.chkLogo.AutoSize = True
        Me.chkLogo.Checked = True
        Me.chkLogo.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkLogo.ForeColor = System.Drawing.Color.MidnightBlue
        Me.chkLogo.Location = New System.Drawing.Point(526, 64)
        Me.chkLogo.Name = "chkLogo"
        Me.chkLogo.Size = New System.Drawing.Size(85, 17)
        Me.chkLogo.TabIndex = 114
        Me.chkLogo.Text = "Sin Logotipo"
        Me.ToolTip1.SetToolTip(Me.chkLogo, "Clic para no mostrar logotipo.")
        Me.chkLogo.UseVisualStyleBackColor = True
        Me.chkLogo.Visible = False
        '
        'txtLeyenda
        '
        Me.txtLeyenda.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtLeyenda.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLeyenda.Location = New System.Drawing.Point(110, 427)
        Me.txtLeyenda.MaxLength = 1000
        Me.txtLeyenda.Multiline = True
        Me.txtLeyenda.Name = "txtLeyenda"
        Me.txtLeyenda.RootElement.StretchVertically = True
        Me.txtLeyenda.Size = New System.Drawing.Size(818, 93)
        Me.txtLeyenda.TabIndex = 164
        Me.txtLeyenda.Tag = "Leyenda"
        Me.ToolTip1.SetToolTip(Me.txtLeyenda, "Leyenda que se muestra en la fcatura para los recibos de donativos")
        '
        'txtCodigoPostal
        '
        Me.ErrorProvider1.SetError(Me.txtCodigoPostal, "Información Requerida")
        Me.txtCodigoPostal.Location = New System.Drawing.Point(526, 254)
        Me.txtCodigoPostal.MaxLength = 5
        Me.txtCodigoPostal.Name = "txtCodigoPostal"
        Me.txtCodigoPostal.Size = New System.Drawing.Size(77, 20)
        Me.txtCodigoPostal.TabIndex = 149
        Me.txtCodigoPostal.Tag = "CodigoPostal"
        Me.ToolTip1.SetToolTip(Me.txtCodigoPostal, "Ingrese codigo postal como se muestra en su RFC.")
        '
        'txtPais
        '
        Me.txtPais.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ErrorProvider1.SetError(Me.txtPais, "Información Requerida")
        Me.txtPais.Location = New System.Drawing.Point(373, 254)
        Me.txtPais.MaxLength = 100
        Me.txtPais.Name = "txtPais"
        Me.txtPais.Size = New System.Drawing.Size(82, 20)
        Me.txtPais.TabIndex = 147
        Me.txtPais.Tag = "Pais"
        Me.ToolTip1.SetToolTip(Me.txtPais, "Ingrese el país como se muestra en su RFC.")
        '
        'txtEstado
        '
        Me.txtEstado.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ErrorProvider1.SetError(Me.txtEstado, "Información Requerida")
        Me.txtEstado.Location = New System.Drawing.Point(112, 254)
        Me.txtEstado.MaxLength = 100
        Me.txtEstado.Name = "txtEstado"
        Me.txtEstado.Size = New System.Drawing.Size(215, 20)
        Me.txtEstado.TabIndex = 145
        Me.txtEstado.Tag = "Estado"
        Me.ToolTip1.SetToolTip(Me.txtEstado, "Ingrese el estado como se muestra en su RFC.")
        '
        'txtMunicipio
        '
        Me.txtMunicipio.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ErrorProvider1.SetError(Me.txtMunicipio, "Información Requerida")
        Me.txtMunicipio.Location = New System.Drawing.Point(387, 230)
        Me.txtMunicipio.MaxLength = 100
        Me.txtMunicipio.Name = "txtMunicipio"
        Me.txtMunicipio.Size = New System.Drawing.Size(216, 20)
        Me.txtMunicipio.TabIndex = 143
        Me.txtMunicipio.Tag = "Municipio"
        Me.ToolTip1.SetToolTip(Me.txtMunicipio, "Ingrese el municipio como se muestra en su RFC.")
        '
        'txtLocalidad
        '
        Me.txtLocalidad.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLocalidad.Location = New System.Drawing.Point(400, 206)
        Me.txtLocalidad.MaxLength = 100
        Me.txtLocalidad.Name = "txtLocalidad"
        Me.txtLocalidad.Size = New System.Drawing.Size(203, 20)
        Me.txtLocalidad.TabIndex = 138
        Me.txtLocalidad.Tag = "Localidad"
        Me.ToolTip1.SetToolTip(Me.txtLocalidad, "Ingrese la Delegación o Localidad.")
        '
        'txtColonia
        '
        Me.txtColonia.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ErrorProvider1.SetError(Me.txtColonia, "Información Requerida")
        Me.txtColonia.Location = New System.Drawing.Point(112, 206)
        Me.txtColonia.MaxLength = 100
        Me.txtColonia.Name = "txtColonia"
        Me.txtColonia.Size = New System.Drawing.Size(215, 20)
        Me.txtColonia.TabIndex = 135
        Me.txtColonia.Tag = "Colonia"
        Me.ToolTip1.SetToolTip(Me.txtColonia, "Ingrese la colonia como se muestra en su RFC.")
        '
        'txtNumeroExterior
        '
        Me.ErrorProvider1.SetError(Me.txtNumeroExterior, "Información Requerida")
        Me.txtNumeroExterior.Location = New System.Drawing.Point(400, 182)
        Me.txtNumeroExterior.MaxLength = 50
        Me.txtNumeroExterior.Name = "txtNumeroExterior"
        Me.txtNumeroExterior.Size = New System.Drawing.Size(68, 20)
        Me.txtNumeroExterior.TabIndex = 131
        Me.txtNumeroExterior.Tag = "NumeroExterior"
        Me.ToolTip1.SetToolTip(Me.txtNumeroExterior, "Ingrese numero exterior como se muestra en su RFC.")
        '
        'txtCalle
        '
        Me.txtCalle.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ErrorProvider1.SetError(Me.txtCalle, "Información Requerida")
        Me.txtCalle.Location = New System.Drawing.Point(112, 182)
        Me.txtCalle.MaxLength = 100
        Me.txtCalle.Name = "txtCalle"
        Me.txtCalle.Size = New System.Drawing.Size(216, 20)
        Me.txtCalle.TabIndex = 129
        Me.txtCalle.Tag = "Calle"
        Me.ToolTip1.SetToolTip(Me.txtCalle, "Ingrese la calle como se muestra en su RFC.")
        '
        'txtNombre
        '
        Me.txtNombre.BackColor = System.Drawing.SystemColors.Control
        Me.txtNombre.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ErrorProvider1.SetError(Me.txtNombre, "Información Requerida")
        Me.txtNombre.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtNombre.Location = New System.Drawing.Point(112, 38)
        Me.txtNombre.MaxLength = 300
        Me.txtNombre.Name = "txtNombre"
        Me.txtNombre.Size = New System.Drawing.Size(493, 20)
        Me.txtNombre.TabIndex = 109
        Me.txtNombre.Tag = "Nombre"
        Me.ToolTip1.SetToolTip(Me.txtNombre, "Ingrese su nombre completo o razón social, tal y como esta inscrito en el SAT")
        '
        'txtRFC
        '
        Me.txtRFC.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ErrorProvider1.SetError(Me.txtRFC, "Información Requerida")
        Me.txtRFC.Location = New System.Drawing.Point(112, 86)
        Me.txtRFC.MaxLength = 13
        Me.txtRFC.Name = "txtRFC"
        Me.txtRFC.Size = New System.Drawing.Size(135, 20)
        Me.txtRFC.TabIndex = 116
        Me.txtRFC.Tag = "RFC"
        Me.ToolTip1.SetToolTip(Me.txtRFC, "Ingrese su RFC.")
        '
        'btnOpenLogo
        '
        Me.btnOpenLogo.BackColor = System.Drawing.Color.Transparent
        Me.btnOpenLogo.DisplayStyle = Global.Telerik.WinControls.DisplayStyle.Image
        Me.btnOpenLogo.Image = My.Resources.Resources.Inbox
        Me.btnOpenLogo.ImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnOpenLogo.Location = New System.Drawing.Point(491, 60)
        Me.btnOpenLogo.Name = "btnOpenLogo"
        Me.btnOpenLogo.Size = New System.Drawing.Size(29, 23)
        Me.btnOpenLogo.TabIndex = 113
        Me.btnOpenLogo.ThemeName = "Vista"
        Me.ToolTip1.SetToolTip(Me.btnOpenLogo, "Clic para seleccionar la imagen de su logotipo. (.Jpg o .Png)")
        Me.btnOpenLogo.Visible = False
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.BlinkRate = 0
        Me.ErrorProvider1.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.ErrorProvider1.ContainerControl = Me
        '
        'txtCLABEBanco
        '
        Me.txtCLABEBanco.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCLABEBanco.Location = New System.Drawing.Point(112, 373)
        Me.txtCLABEBanco.MaxLength = 25
        Me.txtCLABEBanco.Name = "txtCLABEBanco"
        Me.txtCLABEBanco.Size = New System.Drawing.Size(274, 20)
        Me.txtCLABEBanco.TabIndex = 178
        Me.txtCLABEBanco.Tag = "CLABEBanco"
        '
        'RadLabel31
        '
        Me.RadLabel31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel31.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel31.Location = New System.Drawing.Point(60, 377)
        Me.RadLabel31.Name = "RadLabel31"
        '
        '
        '
        Me.RadLabel31.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel31.Size = New System.Drawing.Size(46, 14)
        Me.RadLabel31.TabIndex = 177
        Me.RadLabel31.Text = "CLABE:"
        '
        'txtCuentaBanco
        '
        Me.txtCuentaBanco.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCuentaBanco.Location = New System.Drawing.Point(459, 349)
        Me.txtCuentaBanco.MaxLength = 25
        Me.txtCuentaBanco.Name = "txtCuentaBanco"
        Me.txtCuentaBanco.Size = New System.Drawing.Size(144, 20)
        Me.txtCuentaBanco.TabIndex = 176
        Me.txtCuentaBanco.Tag = "CuentaBanco"
        '
        'RadLabel30
        '
        Me.RadLabel30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel30.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel30.Location = New System.Drawing.Point(410, 352)
        Me.RadLabel30.Name = "RadLabel30"
        '
        '
        '
        Me.RadLabel30.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel30.Size = New System.Drawing.Size(45, 14)
        Me.RadLabel30.TabIndex = 175
        Me.RadLabel30.Text = "Cuenta:"
        '
        'txtBanco
        '
        Me.txtBanco.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtBanco.Location = New System.Drawing.Point(112, 349)
        Me.txtBanco.MaxLength = 25
        Me.txtBanco.Name = "txtBanco"
        Me.txtBanco.Size = New System.Drawing.Size(274, 20)
        Me.txtBanco.TabIndex = 174
        Me.txtBanco.Tag = "Banco"
        '
        'RadLabel29
        '
        Me.RadLabel29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel29.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel29.Location = New System.Drawing.Point(65, 354)
        Me.RadLabel29.Name = "RadLabel29"
        '
        '
        '
        Me.RadLabel29.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel29.Size = New System.Drawing.Size(41, 14)
        Me.RadLabel29.TabIndex = 173
        Me.RadLabel29.Text = "Banco:"
        '
        'txtCURP
        '
        Me.txtCURP.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCURP.Location = New System.Drawing.Point(389, 326)
        Me.txtCURP.MaxLength = 18
        Me.txtCURP.Name = "txtCURP"
        Me.txtCURP.Size = New System.Drawing.Size(215, 20)
        Me.txtCURP.TabIndex = 172
        Me.txtCURP.Tag = "CURP"
        '
        'RadLabel28
        '
        Me.RadLabel28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel28.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel28.Location = New System.Drawing.Point(32, 305)
        Me.RadLabel28.Name = "RadLabel28"
        '
        '
        '
        Me.RadLabel28.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel28.Size = New System.Drawing.Size(76, 14)
        Me.RadLabel28.TabIndex = 153
        Me.RadLabel28.Text = "Ruta Nómina:"
        '
        'RadLabel22
        '
        Me.RadLabel22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel22.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel22.Location = New System.Drawing.Point(344, 329)
        Me.RadLabel22.Name = "RadLabel22"
        '
        '
        '
        Me.RadLabel22.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel22.Size = New System.Drawing.Size(41, 14)
        Me.RadLabel22.TabIndex = 171
        Me.RadLabel22.Text = "CURP:"
        '
        'txtRegistroPatronal
        '
        Me.txtRegistroPatronal.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtRegistroPatronal.Location = New System.Drawing.Point(112, 326)
        Me.txtRegistroPatronal.MaxLength = 20
        Me.txtRegistroPatronal.Name = "txtRegistroPatronal"
        Me.txtRegistroPatronal.Size = New System.Drawing.Size(215, 20)
        Me.txtRegistroPatronal.TabIndex = 170
        Me.txtRegistroPatronal.Tag = "RegistroPatronal"
        '
        'RadLabel27
        '
        Me.RadLabel27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel27.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel27.Location = New System.Drawing.Point(11, 329)
        Me.RadLabel27.Name = "RadLabel27"
        '
        '
        '
        Me.RadLabel27.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel27.Size = New System.Drawing.Size(97, 14)
        Me.RadLabel27.TabIndex = 169
        Me.RadLabel27.Text = "Registro patronal:"
        '
        'RadLabel26
        '
        Me.RadLabel26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel26.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel26.Location = New System.Drawing.Point(76, 403)
        Me.RadLabel26.Name = "RadLabel26"
        '
        '
        '
        Me.RadLabel26.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel26.Size = New System.Drawing.Size(28, 14)
        Me.RadLabel26.TabIndex = 155
        Me.RadLabel26.Text = "PAC"
        Me.RadLabel26.Visible = False
        '
        'cbPAC
        '
        Me.cbPAC.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbPAC.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbPAC.FormattingEnabled = True
        Me.cbPAC.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbPAC.Location = New System.Drawing.Point(112, 399)
        Me.cbPAC.Name = "cbPAC"
        Me.cbPAC.Size = New System.Drawing.Size(284, 22)
        Me.cbPAC.TabIndex = 168
        Me.cbPAC.Tag = "PAC"
        Me.cbPAC.Visible = False
        '
        'RadLabel25
        '
        Me.RadLabel25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel25.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel25.Location = New System.Drawing.Point(75, 65)
        Me.RadLabel25.Name = "RadLabel25"
        '
        '
        '
        Me.RadLabel25.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel25.Size = New System.Drawing.Size(33, 14)
        Me.RadLabel25.TabIndex = 110
        Me.RadLabel25.Text = "Alias:"
        '
        'RadLabel24
        '
        Me.RadLabel24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel24.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel24.Location = New System.Drawing.Point(271, 89)
        Me.RadLabel24.Name = "RadLabel24"
        '
        '
        '
        Me.RadLabel24.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel24.Size = New System.Drawing.Size(89, 14)
        Me.RadLabel24.TabIndex = 117
        Me.RadLabel24.Text = "Regimen Fiscal:"
        '
        'RadLabel23
        '
        Me.RadLabel23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel23.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel23.Location = New System.Drawing.Point(49, 281)
        Me.RadLabel23.Name = "RadLabel23"
        '
        '
        '
        Me.RadLabel23.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel23.Size = New System.Drawing.Size(59, 14)
        Me.RadLabel23.TabIndex = 150
        Me.RadLabel23.Text = "Ruta XML:"
        '
        'RadLabel21
        '
        Me.RadLabel21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel21.Location = New System.Drawing.Point(756, 9)
        Me.RadLabel21.Name = "RadLabel21"
        Me.RadLabel21.Size = New System.Drawing.Size(118, 14)
        Me.RadLabel21.TabIndex = 161
        Me.RadLabel21.Text = "Nombre Cta contable:"
        Me.RadLabel21.Visible = False
        '
        'txtNombreCuentaContable
        '
        Me.txtNombreCuentaContable.Location = New System.Drawing.Point(510, 3)
        Me.txtNombreCuentaContable.MaxLength = 255
        Me.txtNombreCuentaContable.Name = "txtNombreCuentaContable"
        Me.txtNombreCuentaContable.Size = New System.Drawing.Size(82, 20)
        Me.txtNombreCuentaContable.TabIndex = 162
        Me.txtNombreCuentaContable.Tag = "NombreCuentaContable"
        Me.txtNombreCuentaContable.Visible = False
        '
        'txtCuentaContablePoliza
        '
        Me.txtCuentaContablePoliza.Location = New System.Drawing.Point(691, 6)
        Me.txtCuentaContablePoliza.MaxLength = 20
        Me.txtCuentaContablePoliza.Name = "txtCuentaContablePoliza"
        Me.txtCuentaContablePoliza.Size = New System.Drawing.Size(47, 20)
        Me.txtCuentaContablePoliza.TabIndex = 160
        Me.txtCuentaContablePoliza.Tag = "CuentaContablePoliza"
        Me.txtCuentaContablePoliza.Visible = False
        '
        'RadLabel20
        '
        Me.RadLabel20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel20.Location = New System.Drawing.Point(592, 6)
        Me.RadLabel20.Name = "RadLabel20"
        Me.RadLabel20.Size = New System.Drawing.Size(93, 14)
        Me.RadLabel20.TabIndex = 159
        Me.RadLabel20.Text = "Cuenta contable:"
        Me.RadLabel20.Visible = False
        '
        'cbesGas
        '
        Me.cbesGas.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbesGas.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbesGas.FormattingEnabled = True
        Me.cbesGas.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbesGas.Location = New System.Drawing.Point(548, 375)
        Me.cbesGas.Name = "cbesGas"
        Me.cbesGas.Size = New System.Drawing.Size(55, 22)
        Me.cbesGas.TabIndex = 157
        Me.cbesGas.Tag = "esGas"
        '
        'RadLabel19
        '
        Me.RadLabel19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel19.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel19.Location = New System.Drawing.Point(417, 377)
        Me.RadLabel19.Name = "RadLabel19"
        '
        '
        '
        Me.RadLabel19.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel19.Size = New System.Drawing.Size(123, 14)
        Me.RadLabel19.TabIndex = 154
        Me.RadLabel19.Text = "es Gasolinera u Hotel?"
        '
        'RadLabel18
        '
        Me.RadLabel18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel18.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel18.Location = New System.Drawing.Point(53, 430)
        Me.RadLabel18.Name = "RadLabel18"
        '
        '
        '
        Me.RadLabel18.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel18.Size = New System.Drawing.Size(53, 14)
        Me.RadLabel18.TabIndex = 163
        Me.RadLabel18.Text = "Leyenda:"
        '
        'btnImpuestos
        '
        Me.btnImpuestos.BackColor = System.Drawing.Color.Transparent
        Me.btnImpuestos.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnImpuestos.Image = My.Resources.Resources.Dinero
        Me.btnImpuestos.Location = New System.Drawing.Point(646, 263)
        Me.btnImpuestos.Name = "btnImpuestos"
        Me.btnImpuestos.Size = New System.Drawing.Size(176, 38)
        Me.btnImpuestos.TabIndex = 166
        Me.btnImpuestos.Text = "Configurar Impuestos "
        Me.btnImpuestos.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnExpedicion
        '
        Me.btnExpedicion.BackColor = System.Drawing.Color.Transparent
        Me.btnExpedicion.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnExpedicion.Image = My.Resources.Resources.bank32
        Me.btnExpedicion.Location = New System.Drawing.Point(646, 221)
        Me.btnExpedicion.Name = "btnExpedicion"
        Me.btnExpedicion.Size = New System.Drawing.Size(176, 38)
        Me.btnExpedicion.TabIndex = 165
        Me.btnExpedicion.Text = "Lugar de expedición"
        Me.btnExpedicion.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtPaginaWeb
        '
        Me.txtPaginaWeb.Location = New System.Drawing.Point(112, 158)
        Me.txtPaginaWeb.MaxLength = 100
        Me.txtPaginaWeb.Name = "txtPaginaWeb"
        Me.txtPaginaWeb.Size = New System.Drawing.Size(493, 20)
        Me.txtPaginaWeb.TabIndex = 127
        Me.txtPaginaWeb.Tag = "PaginaWeb"
        '
        'RadLabel17
        '
        Me.RadLabel17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel17.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel17.Location = New System.Drawing.Point(39, 161)
        Me.RadLabel17.Name = "RadLabel17"
        '
        '
        '
        Me.RadLabel17.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel17.Size = New System.Drawing.Size(69, 14)
        Me.RadLabel17.TabIndex = 126
        Me.RadLabel17.Text = "Página web:"
        '
        'txtEmail
        '
        Me.txtEmail.Location = New System.Drawing.Point(366, 134)
        Me.txtEmail.MaxLength = 100
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(208, 20)
        Me.txtEmail.TabIndex = 124
        Me.txtEmail.Tag = "eMail"
        '
        'RadLabel14
        '
        Me.RadLabel14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel14.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel14.Location = New System.Drawing.Point(326, 136)
        Me.RadLabel14.Name = "RadLabel14"
        '
        '
        '
        Me.RadLabel14.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel14.Size = New System.Drawing.Size(36, 14)
        Me.RadLabel14.TabIndex = 123
        Me.RadLabel14.Text = "email:"
        '
        'RadLabel13
        '
        Me.RadLabel13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel13.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel13.Location = New System.Drawing.Point(468, 257)
        Me.RadLabel13.Name = "RadLabel13"
        '
        '
        '
        Me.RadLabel13.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel13.Size = New System.Drawing.Size(55, 14)
        Me.RadLabel13.TabIndex = 148
        Me.RadLabel13.Text = "C. Postal:"
        '
        'txtTelefonos
        '
        Me.txtTelefonos.Location = New System.Drawing.Point(112, 134)
        Me.txtTelefonos.MaxLength = 100
        Me.txtTelefonos.Name = "txtTelefonos"
        Me.txtTelefonos.Size = New System.Drawing.Size(208, 20)
        Me.txtTelefonos.TabIndex = 122
        Me.txtTelefonos.Tag = "Telefonos"
        '
        'RadLabel15
        '
        Me.RadLabel15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel15.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel15.Location = New System.Drawing.Point(54, 137)
        Me.RadLabel15.Name = "RadLabel15"
        '
        '
        '
        Me.RadLabel15.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel15.Size = New System.Drawing.Size(54, 14)
        Me.RadLabel15.TabIndex = 121
        Me.RadLabel15.Text = "Teléfono:"
        '
        'RadLabel12
        '
        Me.RadLabel12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel12.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel12.Location = New System.Drawing.Point(340, 257)
        Me.RadLabel12.Name = "RadLabel12"
        '
        '
        '
        Me.RadLabel12.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel12.Size = New System.Drawing.Size(31, 14)
        Me.RadLabel12.TabIndex = 146
        Me.RadLabel12.Text = "País:"
        '
        'txtRepresentanteLegal
        '
        Me.txtRepresentanteLegal.Location = New System.Drawing.Point(112, 110)
        Me.txtRepresentanteLegal.MaxLength = 100
        Me.txtRepresentanteLegal.Name = "txtRepresentanteLegal"
        Me.txtRepresentanteLegal.Size = New System.Drawing.Size(493, 20)
        Me.txtRepresentanteLegal.TabIndex = 120
        Me.txtRepresentanteLegal.Tag = "RepresentanteLegal"
        '
        'RadLabel16
        '
        Me.RadLabel16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel16.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel16.Location = New System.Drawing.Point(23, 113)
        Me.RadLabel16.Name = "RadLabel16"
        '
        '
        '
        Me.RadLabel16.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel16.Size = New System.Drawing.Size(85, 14)
        Me.RadLabel16.TabIndex = 119
        Me.RadLabel16.Text = "Representante:"
        '
        'RadLabel11
        '
        Me.RadLabel11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel11.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel11.Location = New System.Drawing.Point(64, 257)
        Me.RadLabel11.Name = "RadLabel11"
        '
        '
        '
        Me.RadLabel11.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel11.Size = New System.Drawing.Size(44, 14)
        Me.RadLabel11.TabIndex = 144
        Me.RadLabel11.Text = "Estado:"
        '
        'RadLabel10
        '
        Me.RadLabel10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel10.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel10.Location = New System.Drawing.Point(325, 232)
        Me.RadLabel10.Name = "RadLabel10"
        '
        '
        '
        Me.RadLabel10.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel10.Size = New System.Drawing.Size(58, 14)
        Me.RadLabel10.TabIndex = 142
        Me.RadLabel10.Text = "Municipio:"
        '
        'txtReferencia
        '
        Me.txtReferencia.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtReferencia.Location = New System.Drawing.Point(112, 230)
        Me.txtReferencia.MaxLength = 100
        Me.txtReferencia.Name = "txtReferencia"
        Me.txtReferencia.Size = New System.Drawing.Size(215, 20)
        Me.txtReferencia.TabIndex = 140
        Me.txtReferencia.Tag = "Referencia"
        '
        'RadLabel9
        '
        Me.RadLabel9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel9.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel9.Location = New System.Drawing.Point(43, 233)
        Me.RadLabel9.Name = "RadLabel9"
        '
        '
        '
        Me.RadLabel9.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel9.Size = New System.Drawing.Size(65, 14)
        Me.RadLabel9.TabIndex = 139
        Me.RadLabel9.Text = "Referencia:"
        '
        'RadLabel8
        '
        Me.RadLabel8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel8.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel8.Location = New System.Drawing.Point(342, 209)
        Me.RadLabel8.Name = "RadLabel8"
        '
        '
        '
        Me.RadLabel8.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel8.Size = New System.Drawing.Size(58, 14)
        Me.RadLabel8.TabIndex = 137
        Me.RadLabel8.Text = "Localidad:"
        '
        'RadLabel7
        '
        Me.RadLabel7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel7.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel7.Location = New System.Drawing.Point(60, 209)
        Me.RadLabel7.Name = "RadLabel7"
        '
        '
        '
        Me.RadLabel7.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel7.Size = New System.Drawing.Size(48, 14)
        Me.RadLabel7.TabIndex = 134
        Me.RadLabel7.Text = "Colonia:"
        '
        'txtNumeroInterior
        '
        Me.txtNumeroInterior.Location = New System.Drawing.Point(536, 182)
        Me.txtNumeroInterior.MaxLength = 50
        Me.txtNumeroInterior.Name = "txtNumeroInterior"
        Me.txtNumeroInterior.Size = New System.Drawing.Size(68, 20)
        Me.txtNumeroInterior.TabIndex = 133
        Me.txtNumeroInterior.Tag = "NumeroInterior"
        '
        'RadLabel6
        '
        Me.RadLabel6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel6.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel6.Location = New System.Drawing.Point(479, 185)
        Me.RadLabel6.Name = "RadLabel6"
        '
        '
        '
        Me.RadLabel6.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel6.Size = New System.Drawing.Size(55, 14)
        Me.RadLabel6.TabIndex = 132
        Me.RadLabel6.Text = "Núm. Int.:"
        '
        'RadLabel5
        '
        Me.RadLabel5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel5.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel5.Location = New System.Drawing.Point(339, 185)
        Me.RadLabel5.Name = "RadLabel5"
        '
        '
        '
        Me.RadLabel5.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel5.Size = New System.Drawing.Size(59, 14)
        Me.RadLabel5.TabIndex = 130
        Me.RadLabel5.Text = "Núm. Ext.:"
        '
        'RadLabel4
        '
        Me.RadLabel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel4.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel4.Location = New System.Drawing.Point(73, 185)
        Me.RadLabel4.Name = "RadLabel4"
        '
        '
        '
        Me.RadLabel4.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel4.Size = New System.Drawing.Size(35, 14)
        Me.RadLabel4.TabIndex = 128
        Me.RadLabel4.Text = "Calle:"
        '
        'RadLabel1
        '
        Me.RadLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel1.Location = New System.Drawing.Point(59, 41)
        Me.RadLabel1.Name = "RadLabel1"
        '
        '
        '
        Me.RadLabel1.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel1.Size = New System.Drawing.Size(49, 14)
        Me.RadLabel1.TabIndex = 108
        Me.RadLabel1.Text = "Nombre:"
        '
        'txtLogo
        '
        Me.txtLogo.Location = New System.Drawing.Point(300, 6)
        Me.txtLogo.MaxLength = 300
        Me.txtLogo.Name = "txtLogo"
        Me.txtLogo.Size = New System.Drawing.Size(180, 20)
        Me.txtLogo.TabIndex = 107
        Me.txtLogo.Tag = "Logo"
        Me.txtLogo.Visible = False
        '
        'RadLabel3
        '
        Me.RadLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel3.Location = New System.Drawing.Point(448, 65)
        Me.RadLabel3.Name = "RadLabel3"
        '
        '
        '
        Me.RadLabel3.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel3.Size = New System.Drawing.Size(34, 14)
        Me.RadLabel3.TabIndex = 112
        Me.RadLabel3.Text = "Logo:"
        Me.RadLabel3.Visible = False
        '
        'RadLabel2
        '
        Me.RadLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel2.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel2.Location = New System.Drawing.Point(76, 89)
        Me.RadLabel2.Name = "RadLabel2"
        '
        '
        '
        Me.RadLabel2.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel2.Size = New System.Drawing.Size(32, 14)
        Me.RadLabel2.TabIndex = 115
        Me.RadLabel2.Text = "RFC:"
        '
        'txtidEmpresa
        '
        Me.txtidEmpresa.Location = New System.Drawing.Point(79, 12)
        Me.txtidEmpresa.Name = "txtidEmpresa"
        Me.txtidEmpresa.Size = New System.Drawing.Size(100, 20)
        Me.txtidEmpresa.TabIndex = 105
        Me.txtidEmpresa.TabStop = False
        Me.txtidEmpresa.Tag = "idEmpresa"
        Me.txtidEmpresa.Visible = False
        '
        'btnBuscar
        '
        Me.btnBuscar.Location = New System.Drawing.Point(185, 9)
        Me.btnBuscar.Name = "btnBuscar"
        Me.btnBuscar.Size = New System.Drawing.Size(75, 23)
        Me.btnBuscar.TabIndex = 106
        Me.btnBuscar.TabStop = False
        Me.btnBuscar.Text = "Buscar"
        Me.btnBuscar.Visible = False
        '
        'PictureLogo
        '
        Me.PictureLogo.Location = New System.Drawing.Point(646, 27)
        Me.PictureLogo.Name = "PictureLogo"
        Me.PictureLogo.Size = New System.Drawing.Size(176, 188)
        Me.PictureLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureLogo.TabIndex = 136
        Me.PictureLogo.TabStop = False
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
        Me.dgEmisor.Location = New System.Drawing.Point(675, 159)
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
        Me.dgEmisor.Size = New System.Drawing.Size(103, 35)
        Me.dgEmisor.TabIndex = 141
        Me.dgEmisor.TabStop = False
        '
        'frmAgregarEmpresa
        '
        Me.AllowResize = False
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCerrar
        Me.ClientSize = New System.Drawing.Size(1171, 672)
        Me.Controls.Add(Me.RadPanelBar1)
        Me.Controls.Add(Me.txtCLABEBanco)
        Me.Controls.Add(Me.txtidEmpresa)
        Me.Controls.Add(Me.RadLabel31)
        Me.Controls.Add(Me.txtCuentaBanco)
        Me.Controls.Add(Me.PictureLogo)
        Me.Controls.Add(Me.RadLabel30)
        Me.Controls.Add(Me.btnOpenLogo)
        Me.Controls.Add(Me.txtBanco)
        Me.Controls.Add(Me.btnBuscar)
        Me.Controls.Add(Me.RadLabel29)
        Me.Controls.Add(Me.RadLabel2)
        Me.Controls.Add(Me.btnRutaArchivosNomina)
        Me.Controls.Add(Me.txtRFC)
        Me.Controls.Add(Me.txtCURP)
        Me.Controls.Add(Me.RadLabel3)
        Me.Controls.Add(Me.txtRutaArchivosNomina)
        Me.Controls.Add(Me.txtLogo)
        Me.Controls.Add(Me.RadLabel28)
        Me.Controls.Add(Me.RadLabel1)
        Me.Controls.Add(Me.RadLabel22)
        Me.Controls.Add(Me.txtNombre)
        Me.Controls.Add(Me.txtRegistroPatronal)
        Me.Controls.Add(Me.RadLabel4)
        Me.Controls.Add(Me.RadLabel27)
        Me.Controls.Add(Me.txtCalle)
        Me.Controls.Add(Me.RadLabel26)
        Me.Controls.Add(Me.RadLabel5)
        Me.Controls.Add(Me.cbPAC)
        Me.Controls.Add(Me.txtNumeroExterior)
        Me.Controls.Add(Me.txtAlias)
        Me.Controls.Add(Me.RadLabel6)
        Me.Controls.Add(Me.RadLabel25)
        Me.Controls.Add(Me.txtNumeroInterior)
        Me.Controls.Add(Me.RadLabel24)
        Me.Controls.Add(Me.RadLabel7)
        Me.Controls.Add(Me.txtRegimenFiscal)
        Me.Controls.Add(Me.txtColonia)
        Me.Controls.Add(Me.btnRutaArchivos)
        Me.Controls.Add(Me.RadLabel8)
        Me.Controls.Add(Me.txtRutaArchivos)
        Me.Controls.Add(Me.txtLocalidad)
        Me.Controls.Add(Me.RadLabel23)
        Me.Controls.Add(Me.RadLabel9)
        Me.Controls.Add(Me.btnConfigurarMail)
        Me.Controls.Add(Me.txtReferencia)
        Me.Controls.Add(Me.RadLabel21)
        Me.Controls.Add(Me.RadLabel10)
        Me.Controls.Add(Me.txtNombreCuentaContable)
        Me.Controls.Add(Me.txtMunicipio)
        Me.Controls.Add(Me.txtCuentaContablePoliza)
        Me.Controls.Add(Me.RadLabel11)
        Me.Controls.Add(Me.RadLabel20)
        Me.Controls.Add(Me.txtEstado)
        Me.Controls.Add(Me.chkLogo)
        Me.Controls.Add(Me.RadLabel16)
        Me.Controls.Add(Me.cbesGas)
        Me.Controls.Add(Me.txtRepresentanteLegal)
        Me.Controls.Add(Me.RadLabel19)
        Me.Controls.Add(Me.RadLabel12)
        Me.Controls.Add(Me.txtLeyenda)
        Me.Controls.Add(Me.RadLabel15)
        Me.Controls.Add(Me.RadLabel18)
        Me.Controls.Add(Me.txtPais)
        Me.Controls.Add(Me.btnImpuestos)
        Me.Controls.Add(Me.txtTelefonos)
        Me.Controls.Add(Me.btnExpedicion)
        Me.Controls.Add(Me.RadLabel13)
        Me.Controls.Add(Me.txtPaginaWeb)
        Me.Controls.Add(Me.RadLabel14)
        Me.Controls.Add(Me.RadLabel17)
        Me.Controls.Add(Me.txtCodigoPostal)
        Me.Controls.Add(Me.txtEmail)
        Me.Controls.Add(Me.dgEmisor)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.Name = "frmAgregarEmpresa"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmAgregarEmpresa"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.RadPanelBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadPanelBar1.ResumeLayout(False)
        Me.RadPanelBar1.PerformLayout()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnRutaArchivosNomina, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRutaArchivosNomina, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAlias, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegimenFiscal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnRutaArchivos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRutaArchivos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnConfigurarMail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLeyenda, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCodigoPostal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPais, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEstado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMunicipio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLocalidad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtColonia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNumeroExterior, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNombre, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRFC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnOpenLogo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCLABEBanco, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCuentaBanco, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBanco, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCURP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegistroPatronal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNombreCuentaContable, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCuentaContablePoliza, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnImpuestos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnExpedicion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPaginaWeb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEmail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTelefonos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRepresentanteLegal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtReferencia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNumeroInterior, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLogo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtidEmpresa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnBuscar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureLogo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgEmisor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RadPanelBar1 As Telerik.WinControls.UI.RadPanelBar
    Friend WithEvents RadPanelBarGroupElement1 As Telerik.WinControls.UI.RadPanelBarGroupElement
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnGuardar As Telerik.WinControls.UI.RadButton
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents txtCLABEBanco As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtidEmpresa As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel31 As Telerik.WinControls.UI.RadLabel
    Public WithEvents dgEmisor As System.Windows.Forms.DataGridView
    Friend WithEvents txtCuentaBanco As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents PictureLogo As System.Windows.Forms.PictureBox
    Friend WithEvents RadLabel30 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents btnOpenLogo As Telerik.WinControls.UI.RadButton
    Friend WithEvents txtBanco As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents btnBuscar As Telerik.WinControls.UI.RadButton
    Friend WithEvents RadLabel29 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel2 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents btnRutaArchivosNomina As Telerik.WinControls.UI.RadButton
    Friend WithEvents txtRFC As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtCURP As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel3 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txtRutaArchivosNomina As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtLogo As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel28 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel1 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel22 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txtNombre As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtRegistroPatronal As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel4 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel27 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txtCalle As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel26 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel5 As Telerik.WinControls.UI.RadLabel
    Public WithEvents cbPAC As System.Windows.Forms.ComboBox
    Friend WithEvents txtNumeroExterior As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtAlias As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel6 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel25 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txtNumeroInterior As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel24 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel7 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txtRegimenFiscal As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtColonia As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents btnRutaArchivos As Telerik.WinControls.UI.RadButton
    Friend WithEvents RadLabel8 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txtRutaArchivos As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtLocalidad As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel23 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel9 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents btnConfigurarMail As Telerik.WinControls.UI.RadButton
    Friend WithEvents txtReferencia As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel21 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel10 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txtNombreCuentaContable As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtMunicipio As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtCuentaContablePoliza As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel11 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel20 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txtEstado As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents chkLogo As System.Windows.Forms.CheckBox
    Friend WithEvents RadLabel16 As Telerik.WinControls.UI.RadLabel
    Public WithEvents cbesGas As System.Windows.Forms.ComboBox
    Friend WithEvents txtRepresentanteLegal As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel19 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel12 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txtLeyenda As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel15 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel18 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txtPais As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents btnImpuestos As Telerik.WinControls.UI.RadButton
    Friend WithEvents txtTelefonos As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents btnExpedicion As Telerik.WinControls.UI.RadButton
    Friend WithEvents RadLabel13 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txtPaginaWeb As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel14 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel17 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txtCodigoPostal As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtEmail As Telerik.WinControls.UI.RadTextBox
End Class
