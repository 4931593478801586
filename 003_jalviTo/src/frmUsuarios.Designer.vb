<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmUsuarios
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
        Me.lblNombre = New System.Windows.Forms.Label()
        Me.txtNombre = New System.Windows.Forms.TextBox()
        Me.lblApellido_Paterno = New System.Windows.Forms.Label()
        Me.txtApellido_Paterno = New System.Windows.Forms.TextBox()
        Me.lblApellido_Materno = New System.Windows.Forms.Label()
        Me.txtApellido_Materno = New System.Windows.Forms.TextBox()
        Me.lblUsuario = New System.Windows.Forms.Label()
        Me.txtUsuario = New System.Windows.Forms.TextBox()
        Me.lblPassword = New System.Windows.Forms.Label()
        Me.txtPassword = New System.Windows.Forms.TextBox()
        Me.lblTipoUsuario = New System.Windows.Forms.Label()
        Me.cbTipoUsuario = New System.Windows.Forms.ComboBox()
        Me.lblEstatus = New System.Windows.Forms.Label()
        Me.cbEstatus = New System.Windows.Forms.ComboBox()
        Me.lblidVendedor = New System.Windows.Forms.Label()
        Me.cbidVendedor = New System.Windows.Forms.ComboBox()
        Me.txtidUsuario = New System.Windows.Forms.TextBox()
        Me.txtidEmpresa = New System.Windows.Forms.TextBox()
        Me.lblExportarExcel = New System.Windows.Forms.Label()
        Me.cbExportarExcel = New System.Windows.Forms.ComboBox()
        Me.lblReportesTodosUsuarios = New System.Windows.Forms.Label()
        Me.cbReportesTodosUsuarios = New System.Windows.Forms.ComboBox()
        Me.lblPrecioCompra = New System.Windows.Forms.Label()
        Me.cbPrecioCompra = New System.Windows.Forms.ComboBox()
        Me.lblCancelarFacturas = New System.Windows.Forms.Label()
        Me.cbCancelarFacturas = New System.Windows.Forms.ComboBox()
        Me.lblPtoVentaPrecio = New System.Windows.Forms.Label()
        Me.cbPtoVentaPrecio = New System.Windows.Forms.ComboBox()
        Me.lblPtoVentaDescuento = New System.Windows.Forms.Label()
        Me.cbPtoVentaDescuento = New System.Windows.Forms.ComboBox()
        Me.lblVerificarCobrosPagos = New System.Windows.Forms.Label()
        Me.cbVerificarCobrosPagos = New System.Windows.Forms.ComboBox()
        Me.lblCapturaPagosCobros = New System.Windows.Forms.Label()
        Me.cbCapturaPagosCobros = New System.Windows.Forms.ComboBox()
        Me.lblEstatusPedaceria = New System.Windows.Forms.Label()
        Me.cbEstatusPedaceria = New System.Windows.Forms.ComboBox()
        Me.lblAgregarFamilias = New System.Windows.Forms.Label()
        Me.cbAgregarFamilias = New System.Windows.Forms.ComboBox()
        Me.lblPermisos = New System.Windows.Forms.Label()
        Me.tvPermisos = New System.Windows.Forms.TreeView()
        Me.btnBuscar = New Telerik.WinControls.UI.RadButton()
        Me.btnLimpiar = New Telerik.WinControls.UI.RadButton()
        Me.btnGuardar = New Telerik.WinControls.UI.RadButton()
        Me.btnEliminar = New Telerik.WinControls.UI.RadButton()
        Me.btnPermisos = New Telerik.WinControls.UI.RadButton()
        Me.btnMail = New Telerik.WinControls.UI.RadButton()
        Me.btnExport = New Telerik.WinControls.UI.RadButton()
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton()
        Me.dgUsuarios = New System.Windows.Forms.DataGridView()
        CType(Me.btnBuscar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnLimpiar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnEliminar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnPermisos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnMail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnExport, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgUsuarios, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblNombre
        '
        Me.lblNombre.Text = "Nombre"
        Me.lblNombre.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNombre.Location = New System.Drawing.Point(15, 15)
        Me.lblNombre.Name = "lblNombre"
        Me.lblNombre.Size = New System.Drawing.Size(120, 20)
        Me.lblNombre.TabIndex = 0
        '
        'txtNombre
        '
        Me.txtNombre.Tag = "Nombre"
        Me.txtNombre.MaxLength = 20
        Me.txtNombre.Location = New System.Drawing.Point(140, 15)
        Me.txtNombre.Name = "txtNombre"
        Me.txtNombre.Size = New System.Drawing.Size(200, 20)
        Me.txtNombre.TabIndex = 1
        '
        'lblApellido_Paterno
        '
        Me.lblApellido_Paterno.Text = "Apellido paterno"
        Me.lblApellido_Paterno.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblApellido_Paterno.Location = New System.Drawing.Point(15, 42)
        Me.lblApellido_Paterno.Name = "lblApellido_Paterno"
        Me.lblApellido_Paterno.Size = New System.Drawing.Size(120, 20)
        Me.lblApellido_Paterno.TabIndex = 2
        '
        'txtApellido_Paterno
        '
        Me.txtApellido_Paterno.Tag = "Apellido paterno"
        Me.txtApellido_Paterno.MaxLength = 20
        Me.txtApellido_Paterno.Location = New System.Drawing.Point(140, 42)
        Me.txtApellido_Paterno.Name = "txtApellido_Paterno"
        Me.txtApellido_Paterno.Size = New System.Drawing.Size(200, 20)
        Me.txtApellido_Paterno.TabIndex = 3
        '
        'lblApellido_Materno
        '
        Me.lblApellido_Materno.Text = "Apellido materno"
        Me.lblApellido_Materno.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblApellido_Materno.Location = New System.Drawing.Point(15, 69)
        Me.lblApellido_Materno.Name = "lblApellido_Materno"
        Me.lblApellido_Materno.Size = New System.Drawing.Size(120, 20)
        Me.lblApellido_Materno.TabIndex = 4
        '
        'txtApellido_Materno
        '
        Me.txtApellido_Materno.Tag = "Apellido materno"
        Me.txtApellido_Materno.MaxLength = 20
        Me.txtApellido_Materno.Location = New System.Drawing.Point(140, 69)
        Me.txtApellido_Materno.Name = "txtApellido_Materno"
        Me.txtApellido_Materno.Size = New System.Drawing.Size(200, 20)
        Me.txtApellido_Materno.TabIndex = 5
        '
        'lblUsuario
        '
        Me.lblUsuario.Text = "Usuario"
        Me.lblUsuario.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUsuario.Location = New System.Drawing.Point(15, 96)
        Me.lblUsuario.Name = "lblUsuario"
        Me.lblUsuario.Size = New System.Drawing.Size(120, 20)
        Me.lblUsuario.TabIndex = 6
        '
        'txtUsuario
        '
        Me.txtUsuario.Tag = "Usuario"
        Me.txtUsuario.MaxLength = 20
        Me.txtUsuario.Location = New System.Drawing.Point(140, 96)
        Me.txtUsuario.Name = "txtUsuario"
        Me.txtUsuario.Size = New System.Drawing.Size(200, 20)
        Me.txtUsuario.TabIndex = 7
        '
        'lblPassword
        '
        Me.lblPassword.Text = "Contraseña"
        Me.lblPassword.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPassword.Location = New System.Drawing.Point(15, 123)
        Me.lblPassword.Name = "lblPassword"
        Me.lblPassword.Size = New System.Drawing.Size(120, 20)
        Me.lblPassword.TabIndex = 8
        '
        'txtPassword
        '
        Me.txtPassword.Tag = "Contraseña"
        Me.txtPassword.MaxLength = 20
        Me.txtPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPassword.Location = New System.Drawing.Point(140, 123)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.Size = New System.Drawing.Size(200, 20)
        Me.txtPassword.TabIndex = 9
        '
        'lblTipoUsuario
        '
        Me.lblTipoUsuario.Text = "Tipo de usuario"
        Me.lblTipoUsuario.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTipoUsuario.Location = New System.Drawing.Point(15, 150)
        Me.lblTipoUsuario.Name = "lblTipoUsuario"
        Me.lblTipoUsuario.Size = New System.Drawing.Size(120, 20)
        Me.lblTipoUsuario.TabIndex = 10
        '
        'cbTipoUsuario
        '
        Me.cbTipoUsuario.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbTipoUsuario.FormattingEnabled = True
        Me.cbTipoUsuario.Tag = "Tipo de usuario"
        Me.cbTipoUsuario.Location = New System.Drawing.Point(140, 150)
        Me.cbTipoUsuario.Name = "cbTipoUsuario"
        Me.cbTipoUsuario.Size = New System.Drawing.Size(200, 21)
        Me.cbTipoUsuario.TabIndex = 11
        '
        'lblEstatus
        '
        Me.lblEstatus.Text = "Estatus"
        Me.lblEstatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEstatus.Location = New System.Drawing.Point(15, 177)
        Me.lblEstatus.Name = "lblEstatus"
        Me.lblEstatus.Size = New System.Drawing.Size(120, 20)
        Me.lblEstatus.TabIndex = 12
        '
        'cbEstatus
        '
        Me.cbEstatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbEstatus.FormattingEnabled = True
        Me.cbEstatus.Tag = "Estatus"
        Me.cbEstatus.Location = New System.Drawing.Point(140, 177)
        Me.cbEstatus.Name = "cbEstatus"
        Me.cbEstatus.Size = New System.Drawing.Size(200, 21)
        Me.cbEstatus.TabIndex = 13
        '
        'lblidVendedor
        '
        Me.lblidVendedor.Text = "Vendedor"
        Me.lblidVendedor.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblidVendedor.Location = New System.Drawing.Point(15, 204)
        Me.lblidVendedor.Name = "lblidVendedor"
        Me.lblidVendedor.Size = New System.Drawing.Size(120, 20)
        Me.lblidVendedor.TabIndex = 14
        '
        'cbidVendedor
        '
        Me.cbidVendedor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbidVendedor.FormattingEnabled = True
        Me.cbidVendedor.Tag = "Vendedor"
        Me.cbidVendedor.Location = New System.Drawing.Point(140, 204)
        Me.cbidVendedor.Name = "cbidVendedor"
        Me.cbidVendedor.Size = New System.Drawing.Size(200, 21)
        Me.cbidVendedor.TabIndex = 15
        '
        'txtidUsuario
        '
        Me.txtidUsuario.Tag = "idUsuario"
        Me.txtidUsuario.Visible = False
        Me.txtidUsuario.Location = New System.Drawing.Point(140, 231)
        Me.txtidUsuario.Name = "txtidUsuario"
        Me.txtidUsuario.Size = New System.Drawing.Size(60, 20)
        Me.txtidUsuario.TabIndex = 16
        '
        'txtidEmpresa
        '
        Me.txtidEmpresa.Tag = "idEmpresa"
        Me.txtidEmpresa.Visible = False
        Me.txtidEmpresa.Location = New System.Drawing.Point(210, 231)
        Me.txtidEmpresa.Name = "txtidEmpresa"
        Me.txtidEmpresa.Size = New System.Drawing.Size(60, 20)
        Me.txtidEmpresa.TabIndex = 17
        '
        'lblExportarExcel
        '
        Me.lblExportarExcel.Text = "Exportar a Excel"
        Me.lblExportarExcel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblExportarExcel.Location = New System.Drawing.Point(360, 15)
        Me.lblExportarExcel.Name = "lblExportarExcel"
        Me.lblExportarExcel.Size = New System.Drawing.Size(175, 20)
        Me.lblExportarExcel.TabIndex = 18
        '
        'cbExportarExcel
        '
        Me.cbExportarExcel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbExportarExcel.FormattingEnabled = True
        Me.cbExportarExcel.Tag = "Exportar a Excel"
        Me.cbExportarExcel.Location = New System.Drawing.Point(540, 15)
        Me.cbExportarExcel.Name = "cbExportarExcel"
        Me.cbExportarExcel.Size = New System.Drawing.Size(70, 21)
        Me.cbExportarExcel.TabIndex = 19
        '
        'lblReportesTodosUsuarios
        '
        Me.lblReportesTodosUsuarios.Text = "Reportes de todos los usuarios"
        Me.lblReportesTodosUsuarios.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblReportesTodosUsuarios.Location = New System.Drawing.Point(360, 42)
        Me.lblReportesTodosUsuarios.Name = "lblReportesTodosUsuarios"
        Me.lblReportesTodosUsuarios.Size = New System.Drawing.Size(175, 20)
        Me.lblReportesTodosUsuarios.TabIndex = 20
        '
        'cbReportesTodosUsuarios
        '
        Me.cbReportesTodosUsuarios.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbReportesTodosUsuarios.FormattingEnabled = True
        Me.cbReportesTodosUsuarios.Tag = "Reportes de todos los usuarios"
        Me.cbReportesTodosUsuarios.Location = New System.Drawing.Point(540, 42)
        Me.cbReportesTodosUsuarios.Name = "cbReportesTodosUsuarios"
        Me.cbReportesTodosUsuarios.Size = New System.Drawing.Size(70, 21)
        Me.cbReportesTodosUsuarios.TabIndex = 21
        '
        'lblPrecioCompra
        '
        Me.lblPrecioCompra.Text = "Ver precio de compra"
        Me.lblPrecioCompra.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPrecioCompra.Location = New System.Drawing.Point(360, 69)
        Me.lblPrecioCompra.Name = "lblPrecioCompra"
        Me.lblPrecioCompra.Size = New System.Drawing.Size(175, 20)
        Me.lblPrecioCompra.TabIndex = 22
        '
        'cbPrecioCompra
        '
        Me.cbPrecioCompra.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbPrecioCompra.FormattingEnabled = True
        Me.cbPrecioCompra.Tag = "Ver precio de compra"
        Me.cbPrecioCompra.Location = New System.Drawing.Point(540, 69)
        Me.cbPrecioCompra.Name = "cbPrecioCompra"
        Me.cbPrecioCompra.Size = New System.Drawing.Size(70, 21)
        Me.cbPrecioCompra.TabIndex = 23
        '
        'lblCancelarFacturas
        '
        Me.lblCancelarFacturas.Text = "Cancelar facturas"
        Me.lblCancelarFacturas.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCancelarFacturas.Location = New System.Drawing.Point(360, 96)
        Me.lblCancelarFacturas.Name = "lblCancelarFacturas"
        Me.lblCancelarFacturas.Size = New System.Drawing.Size(175, 20)
        Me.lblCancelarFacturas.TabIndex = 24
        '
        'cbCancelarFacturas
        '
        Me.cbCancelarFacturas.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbCancelarFacturas.FormattingEnabled = True
        Me.cbCancelarFacturas.Tag = "Cancelar facturas"
        Me.cbCancelarFacturas.Location = New System.Drawing.Point(540, 96)
        Me.cbCancelarFacturas.Name = "cbCancelarFacturas"
        Me.cbCancelarFacturas.Size = New System.Drawing.Size(70, 21)
        Me.cbCancelarFacturas.TabIndex = 25
        '
        'lblPtoVentaPrecio
        '
        Me.lblPtoVentaPrecio.Text = "Cambiar precio al vender"
        Me.lblPtoVentaPrecio.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPtoVentaPrecio.Location = New System.Drawing.Point(360, 123)
        Me.lblPtoVentaPrecio.Name = "lblPtoVentaPrecio"
        Me.lblPtoVentaPrecio.Size = New System.Drawing.Size(175, 20)
        Me.lblPtoVentaPrecio.TabIndex = 26
        '
        'cbPtoVentaPrecio
        '
        Me.cbPtoVentaPrecio.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbPtoVentaPrecio.FormattingEnabled = True
        Me.cbPtoVentaPrecio.Tag = "Cambiar precio al vender"
        Me.cbPtoVentaPrecio.Location = New System.Drawing.Point(540, 123)
        Me.cbPtoVentaPrecio.Name = "cbPtoVentaPrecio"
        Me.cbPtoVentaPrecio.Size = New System.Drawing.Size(70, 21)
        Me.cbPtoVentaPrecio.TabIndex = 27
        '
        'lblPtoVentaDescuento
        '
        Me.lblPtoVentaDescuento.Text = "Dar descuento al vender"
        Me.lblPtoVentaDescuento.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPtoVentaDescuento.Location = New System.Drawing.Point(360, 150)
        Me.lblPtoVentaDescuento.Name = "lblPtoVentaDescuento"
        Me.lblPtoVentaDescuento.Size = New System.Drawing.Size(175, 20)
        Me.lblPtoVentaDescuento.TabIndex = 28
        '
        'cbPtoVentaDescuento
        '
        Me.cbPtoVentaDescuento.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbPtoVentaDescuento.FormattingEnabled = True
        Me.cbPtoVentaDescuento.Tag = "Dar descuento al vender"
        Me.cbPtoVentaDescuento.Location = New System.Drawing.Point(540, 150)
        Me.cbPtoVentaDescuento.Name = "cbPtoVentaDescuento"
        Me.cbPtoVentaDescuento.Size = New System.Drawing.Size(70, 21)
        Me.cbPtoVentaDescuento.TabIndex = 29
        '
        'lblVerificarCobrosPagos
        '
        Me.lblVerificarCobrosPagos.Text = "Verificar cobros y pagos"
        Me.lblVerificarCobrosPagos.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblVerificarCobrosPagos.Location = New System.Drawing.Point(360, 177)
        Me.lblVerificarCobrosPagos.Name = "lblVerificarCobrosPagos"
        Me.lblVerificarCobrosPagos.Size = New System.Drawing.Size(175, 20)
        Me.lblVerificarCobrosPagos.TabIndex = 30
        '
        'cbVerificarCobrosPagos
        '
        Me.cbVerificarCobrosPagos.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbVerificarCobrosPagos.FormattingEnabled = True
        Me.cbVerificarCobrosPagos.Tag = "Verificar cobros y pagos"
        Me.cbVerificarCobrosPagos.Location = New System.Drawing.Point(540, 177)
        Me.cbVerificarCobrosPagos.Name = "cbVerificarCobrosPagos"
        Me.cbVerificarCobrosPagos.Size = New System.Drawing.Size(70, 21)
        Me.cbVerificarCobrosPagos.TabIndex = 31
        '
        'lblCapturaPagosCobros
        '
        Me.lblCapturaPagosCobros.Text = "Capturar cobros y pagos"
        Me.lblCapturaPagosCobros.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCapturaPagosCobros.Location = New System.Drawing.Point(360, 204)
        Me.lblCapturaPagosCobros.Name = "lblCapturaPagosCobros"
        Me.lblCapturaPagosCobros.Size = New System.Drawing.Size(175, 20)
        Me.lblCapturaPagosCobros.TabIndex = 32
        '
        'cbCapturaPagosCobros
        '
        Me.cbCapturaPagosCobros.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbCapturaPagosCobros.FormattingEnabled = True
        Me.cbCapturaPagosCobros.Tag = "Capturar cobros y pagos"
        Me.cbCapturaPagosCobros.Location = New System.Drawing.Point(540, 204)
        Me.cbCapturaPagosCobros.Name = "cbCapturaPagosCobros"
        Me.cbCapturaPagosCobros.Size = New System.Drawing.Size(70, 21)
        Me.cbCapturaPagosCobros.TabIndex = 33
        '
        'lblEstatusPedaceria
        '
        Me.lblEstatusPedaceria.Text = "Estatus de pedacería"
        Me.lblEstatusPedaceria.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEstatusPedaceria.Location = New System.Drawing.Point(360, 231)
        Me.lblEstatusPedaceria.Name = "lblEstatusPedaceria"
        Me.lblEstatusPedaceria.Size = New System.Drawing.Size(175, 20)
        Me.lblEstatusPedaceria.TabIndex = 34
        '
        'cbEstatusPedaceria
        '
        Me.cbEstatusPedaceria.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbEstatusPedaceria.FormattingEnabled = True
        Me.cbEstatusPedaceria.Tag = "Estatus de pedacería"
        Me.cbEstatusPedaceria.Location = New System.Drawing.Point(540, 231)
        Me.cbEstatusPedaceria.Name = "cbEstatusPedaceria"
        Me.cbEstatusPedaceria.Size = New System.Drawing.Size(70, 21)
        Me.cbEstatusPedaceria.TabIndex = 35
        '
        'lblAgregarFamilias
        '
        Me.lblAgregarFamilias.Text = "Agregar familias"
        Me.lblAgregarFamilias.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblAgregarFamilias.Location = New System.Drawing.Point(360, 258)
        Me.lblAgregarFamilias.Name = "lblAgregarFamilias"
        Me.lblAgregarFamilias.Size = New System.Drawing.Size(175, 20)
        Me.lblAgregarFamilias.TabIndex = 36
        '
        'cbAgregarFamilias
        '
        Me.cbAgregarFamilias.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbAgregarFamilias.FormattingEnabled = True
        Me.cbAgregarFamilias.Tag = "Agregar familias"
        Me.cbAgregarFamilias.Location = New System.Drawing.Point(540, 258)
        Me.cbAgregarFamilias.Name = "cbAgregarFamilias"
        Me.cbAgregarFamilias.Size = New System.Drawing.Size(70, 21)
        Me.cbAgregarFamilias.TabIndex = 37
        '
        'lblPermisos
        '
        Me.lblPermisos.Text = "Permisos del menú"
        Me.lblPermisos.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPermisos.Location = New System.Drawing.Point(630, 15)
        Me.lblPermisos.Name = "lblPermisos"
        Me.lblPermisos.Size = New System.Drawing.Size(200, 20)
        Me.lblPermisos.TabIndex = 38
        '
        'tvPermisos
        '
        Me.tvPermisos.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tvPermisos.CheckBoxes = True
        Me.tvPermisos.Location = New System.Drawing.Point(630, 38)
        Me.tvPermisos.Name = "tvPermisos"
        Me.tvPermisos.Size = New System.Drawing.Size(255, 290)
        Me.tvPermisos.TabIndex = 39
        '
        'btnBuscar
        '
        Me.btnBuscar.BackColor = System.Drawing.Color.Transparent
        Me.btnBuscar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBuscar.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnBuscar.Image = My.Resources.Resources.Buscar
        Me.btnBuscar.Text = "&Buscar"
        Me.btnBuscar.Location = New System.Drawing.Point(15, 340)
        Me.btnBuscar.Name = "btnBuscar"
        Me.btnBuscar.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnBuscar.Size = New System.Drawing.Size(85, 35)
        Me.btnBuscar.TabIndex = 40
        Me.btnBuscar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnLimpiar
        '
        Me.btnLimpiar.BackColor = System.Drawing.Color.Transparent
        Me.btnLimpiar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnLimpiar.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnLimpiar.Image = My.Resources.Resources._38
        Me.btnLimpiar.Text = "&Limpiar"
        Me.btnLimpiar.Location = New System.Drawing.Point(110, 340)
        Me.btnLimpiar.Name = "btnLimpiar"
        Me.btnLimpiar.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnLimpiar.Size = New System.Drawing.Size(85, 35)
        Me.btnLimpiar.TabIndex = 41
        Me.btnLimpiar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnGuardar
        '
        Me.btnGuardar.BackColor = System.Drawing.Color.Transparent
        Me.btnGuardar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnGuardar.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnGuardar.Image = My.Resources.Resources.Save
        Me.btnGuardar.Text = "&Guardar"
        Me.btnGuardar.Location = New System.Drawing.Point(205, 340)
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnGuardar.Size = New System.Drawing.Size(90, 35)
        Me.btnGuardar.TabIndex = 42
        Me.btnGuardar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnEliminar
        '
        Me.btnEliminar.BackColor = System.Drawing.Color.Transparent
        Me.btnEliminar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnEliminar.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnEliminar.Image = My.Resources.Resources.Actions_trash_empty_icon
        Me.btnEliminar.Text = "&Eliminar"
        Me.btnEliminar.Location = New System.Drawing.Point(305, 340)
        Me.btnEliminar.Name = "btnEliminar"
        Me.btnEliminar.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnEliminar.Size = New System.Drawing.Size(90, 35)
        Me.btnEliminar.TabIndex = 43
        Me.btnEliminar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnPermisos
        '
        Me.btnPermisos.BackColor = System.Drawing.Color.Transparent
        Me.btnPermisos.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPermisos.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnPermisos.Image = My.Resources.Resources.Save
        Me.btnPermisos.Text = "&Permisos"
        Me.btnPermisos.Location = New System.Drawing.Point(405, 340)
        Me.btnPermisos.Name = "btnPermisos"
        Me.btnPermisos.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnPermisos.Size = New System.Drawing.Size(100, 35)
        Me.btnPermisos.TabIndex = 44
        Me.btnPermisos.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnMail
        '
        Me.btnMail.BackColor = System.Drawing.Color.Transparent
        Me.btnMail.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnMail.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnMail.Image = My.Resources.Resources.email_icon_32x32
        Me.btnMail.Text = "&Correo"
        Me.btnMail.Location = New System.Drawing.Point(515, 340)
        Me.btnMail.Name = "btnMail"
        Me.btnMail.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnMail.Size = New System.Drawing.Size(90, 35)
        Me.btnMail.TabIndex = 45
        Me.btnMail.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnExport
        '
        Me.btnExport.BackColor = System.Drawing.Color.Transparent
        Me.btnExport.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnExport.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnExport.Image = My.Resources.Resources.export_excel_icon
        Me.btnExport.Text = "E&xportar"
        Me.btnExport.Location = New System.Drawing.Point(615, 340)
        Me.btnExport.Name = "btnExport"
        Me.btnExport.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnExport.Size = New System.Drawing.Size(95, 35)
        Me.btnExport.TabIndex = 46
        Me.btnExport.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnCerrar
        '
        Me.btnCerrar.BackColor = System.Drawing.Color.Transparent
        Me.btnCerrar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCerrar.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnCerrar.Image = My.Resources.Resources.Close1
        Me.btnCerrar.Text = "&Cerrar"
        Me.btnCerrar.Location = New System.Drawing.Point(720, 340)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnCerrar.Size = New System.Drawing.Size(85, 35)
        Me.btnCerrar.TabIndex = 47
        Me.btnCerrar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'dgUsuarios
        '
        Me.dgUsuarios.AllowUserToAddRows = False
        Me.dgUsuarios.AllowUserToDeleteRows = False
        Me.dgUsuarios.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgUsuarios.BackgroundColor = System.Drawing.Color.White
        Me.dgUsuarios.MultiSelect = False
        Me.dgUsuarios.ReadOnly = True
        Me.dgUsuarios.RowHeadersVisible = False
        Me.dgUsuarios.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgUsuarios.Location = New System.Drawing.Point(15, 385)
        Me.dgUsuarios.Name = "dgUsuarios"
        Me.dgUsuarios.Size = New System.Drawing.Size(870, 200)
        Me.dgUsuarios.TabIndex = 48
        '
        'frmUsuarios
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.CancelButton = Me.btnCerrar
        Me.ClientSize = New System.Drawing.Size(900, 600)
        Me.Controls.Add(Me.dgUsuarios)
        Me.Controls.Add(Me.btnCerrar)
        Me.Controls.Add(Me.btnExport)
        Me.Controls.Add(Me.btnMail)
        Me.Controls.Add(Me.btnPermisos)
        Me.Controls.Add(Me.btnEliminar)
        Me.Controls.Add(Me.btnGuardar)
        Me.Controls.Add(Me.btnLimpiar)
        Me.Controls.Add(Me.btnBuscar)
        Me.Controls.Add(Me.tvPermisos)
        Me.Controls.Add(Me.lblPermisos)
        Me.Controls.Add(Me.cbAgregarFamilias)
        Me.Controls.Add(Me.lblAgregarFamilias)
        Me.Controls.Add(Me.cbEstatusPedaceria)
        Me.Controls.Add(Me.lblEstatusPedaceria)
        Me.Controls.Add(Me.cbCapturaPagosCobros)
        Me.Controls.Add(Me.lblCapturaPagosCobros)
        Me.Controls.Add(Me.cbVerificarCobrosPagos)
        Me.Controls.Add(Me.lblVerificarCobrosPagos)
        Me.Controls.Add(Me.cbPtoVentaDescuento)
        Me.Controls.Add(Me.lblPtoVentaDescuento)
        Me.Controls.Add(Me.cbPtoVentaPrecio)
        Me.Controls.Add(Me.lblPtoVentaPrecio)
        Me.Controls.Add(Me.cbCancelarFacturas)
        Me.Controls.Add(Me.lblCancelarFacturas)
        Me.Controls.Add(Me.cbPrecioCompra)
        Me.Controls.Add(Me.lblPrecioCompra)
        Me.Controls.Add(Me.cbReportesTodosUsuarios)
        Me.Controls.Add(Me.lblReportesTodosUsuarios)
        Me.Controls.Add(Me.cbExportarExcel)
        Me.Controls.Add(Me.lblExportarExcel)
        Me.Controls.Add(Me.txtidEmpresa)
        Me.Controls.Add(Me.txtidUsuario)
        Me.Controls.Add(Me.cbidVendedor)
        Me.Controls.Add(Me.lblidVendedor)
        Me.Controls.Add(Me.cbEstatus)
        Me.Controls.Add(Me.lblEstatus)
        Me.Controls.Add(Me.cbTipoUsuario)
        Me.Controls.Add(Me.lblTipoUsuario)
        Me.Controls.Add(Me.txtPassword)
        Me.Controls.Add(Me.lblPassword)
        Me.Controls.Add(Me.txtUsuario)
        Me.Controls.Add(Me.lblUsuario)
        Me.Controls.Add(Me.txtApellido_Materno)
        Me.Controls.Add(Me.lblApellido_Materno)
        Me.Controls.Add(Me.txtApellido_Paterno)
        Me.Controls.Add(Me.lblApellido_Paterno)
        Me.Controls.Add(Me.txtNombre)
        Me.Controls.Add(Me.lblNombre)
        Me.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Name = "frmUsuarios"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Usuarios"
        CType(Me.btnBuscar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnLimpiar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnEliminar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnPermisos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnMail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnExport, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgUsuarios, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblNombre As System.Windows.Forms.Label
    Friend WithEvents txtNombre As System.Windows.Forms.TextBox
    Friend WithEvents lblApellido_Paterno As System.Windows.Forms.Label
    Friend WithEvents txtApellido_Paterno As System.Windows.Forms.TextBox
    Friend WithEvents lblApellido_Materno As System.Windows.Forms.Label
    Friend WithEvents txtApellido_Materno As System.Windows.Forms.TextBox
    Friend WithEvents lblUsuario As System.Windows.Forms.Label
    Friend WithEvents txtUsuario As System.Windows.Forms.TextBox
    Friend WithEvents lblPassword As System.Windows.Forms.Label
    Friend WithEvents txtPassword As System.Windows.Forms.TextBox
    Friend WithEvents lblTipoUsuario As System.Windows.Forms.Label
    Friend WithEvents cbTipoUsuario As System.Windows.Forms.ComboBox
    Friend WithEvents lblEstatus As System.Windows.Forms.Label
    Friend WithEvents cbEstatus As System.Windows.Forms.ComboBox
    Friend WithEvents lblidVendedor As System.Windows.Forms.Label
    Friend WithEvents cbidVendedor As System.Windows.Forms.ComboBox
    Friend WithEvents txtidUsuario As System.Windows.Forms.TextBox
    Friend WithEvents txtidEmpresa As System.Windows.Forms.TextBox
    Friend WithEvents lblExportarExcel As System.Windows.Forms.Label
    Friend WithEvents cbExportarExcel As System.Windows.Forms.ComboBox
    Friend WithEvents lblReportesTodosUsuarios As System.Windows.Forms.Label
    Friend WithEvents cbReportesTodosUsuarios As System.Windows.Forms.ComboBox
    Friend WithEvents lblPrecioCompra As System.Windows.Forms.Label
    Friend WithEvents cbPrecioCompra As System.Windows.Forms.ComboBox
    Friend WithEvents lblCancelarFacturas As System.Windows.Forms.Label
    Friend WithEvents cbCancelarFacturas As System.Windows.Forms.ComboBox
    Friend WithEvents lblPtoVentaPrecio As System.Windows.Forms.Label
    Friend WithEvents cbPtoVentaPrecio As System.Windows.Forms.ComboBox
    Friend WithEvents lblPtoVentaDescuento As System.Windows.Forms.Label
    Friend WithEvents cbPtoVentaDescuento As System.Windows.Forms.ComboBox
    Friend WithEvents lblVerificarCobrosPagos As System.Windows.Forms.Label
    Friend WithEvents cbVerificarCobrosPagos As System.Windows.Forms.ComboBox
    Friend WithEvents lblCapturaPagosCobros As System.Windows.Forms.Label
    Friend WithEvents cbCapturaPagosCobros As System.Windows.Forms.ComboBox
    Friend WithEvents lblEstatusPedaceria As System.Windows.Forms.Label
    Friend WithEvents cbEstatusPedaceria As System.Windows.Forms.ComboBox
    Friend WithEvents lblAgregarFamilias As System.Windows.Forms.Label
    Friend WithEvents cbAgregarFamilias As System.Windows.Forms.ComboBox
    Friend WithEvents lblPermisos As System.Windows.Forms.Label
    Friend WithEvents tvPermisos As System.Windows.Forms.TreeView
    Friend WithEvents btnBuscar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnLimpiar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnGuardar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnEliminar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnPermisos As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnMail As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnExport As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
    Friend WithEvents dgUsuarios As System.Windows.Forms.DataGridView
End Class
