<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmComisionista
    Inherits Telerik.WinControls.UI.ShapedForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmComisionista))
        Me.txtCodigoComisionista = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel3 = New Telerik.WinControls.UI.RadLabel()
        Me.dgComisionistas = New System.Windows.Forms.DataGridView()
        Me.txtidEmpresa = New Telerik.WinControls.UI.RadTextBox()
        Me.txtidComisionista = New Telerik.WinControls.UI.RadTextBox()
        Me.txtEmail = New Telerik.WinControls.UI.RadTextBox()
        Me.txtTelefonos = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel15 = New Telerik.WinControls.UI.RadLabel()
        Me.txtNombre = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel1 = New Telerik.WinControls.UI.RadLabel()
        Me.RadPanelBar1 = New Telerik.WinControls.UI.RadPanelBar()
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton()
        Me.btnExport = New Telerik.WinControls.UI.RadButton()
        Me.btnLimpiar = New Telerik.WinControls.UI.RadButton()
        Me.btnGuardar = New Telerik.WinControls.UI.RadButton()
        Me.btnEliminar = New Telerik.WinControls.UI.RadButton()
        Me.btnBuscar = New Telerik.WinControls.UI.RadButton()
        Me.RadPanelBarGroupElement1 = New Telerik.WinControls.UI.RadPanelBarGroupElement()
        Me.txtidUsuario = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel19 = New Telerik.WinControls.UI.RadLabel()
        Me.txtPorcentaje = New System.Windows.Forms.TextBox()
        Me.RadLabel4 = New Telerik.WinControls.UI.RadLabel()
        Me.txtDireccion = New Telerik.WinControls.UI.RadTextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.cbTipoComisionista = New System.Windows.Forms.ComboBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.btnTipoComisionista = New Telerik.WinControls.UI.RadButton()
        Me.RadLabel2 = New Telerik.WinControls.UI.RadLabel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cbUsuarios = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.cbBanco = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtNumeroCuenta = New Telerik.WinControls.UI.RadTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtClabe = New Telerik.WinControls.UI.RadTextBox()
        Me.txtPrecioMeta = New System.Windows.Forms.TextBox()
        Me.lblMeta = New Telerik.WinControls.UI.RadLabel()
        Me.txtPrecioPorcientoPagoComisiones = New System.Windows.Forms.TextBox()
        Me.lblPorcientoPagoComisiones = New Telerik.WinControls.UI.RadLabel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cbEstatus = New System.Windows.Forms.ComboBox()
        Me.txtPrecioSueldoBase = New System.Windows.Forms.TextBox()
        Me.RadLabel5 = New Telerik.WinControls.UI.RadLabel()
        Me.lblLiderUDN = New Telerik.WinControls.UI.RadLabel()
        Me.cbLiderUDN = New System.Windows.Forms.ComboBox()
        Me.clDocumentos = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.clReporte = New System.Windows.Forms.DataGridViewButtonColumn()
        CType(Me.txtCodigoComisionista, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgComisionistas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtidEmpresa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtidComisionista, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEmail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTelefonos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNombre, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadPanelBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadPanelBar1.SuspendLayout()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnExport, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnLimpiar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnEliminar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnBuscar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtidUsuario, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDireccion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnTipoComisionista, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNumeroCuenta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtClabe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblMeta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPorcientoPagoComisiones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblLiderUDN, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtCodigoComisionista
        '
        Me.txtCodigoComisionista.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCodigoComisionista.Location = New System.Drawing.Point(87, 42)
        Me.txtCodigoComisionista.MaxLength = 13
        Me.txtCodigoComisionista.Name = "txtCodigoComisionista"
        Me.txtCodigoComisionista.Size = New System.Drawing.Size(190, 20)
        Me.txtCodigoComisionista.TabIndex = 4
        Me.txtCodigoComisionista.Tag = "CodigoComisionista"
        '
        'RadLabel3
        '
        Me.RadLabel3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RadLabel3.Font = New System.Drawing.Font("Calibri", 10.2!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.RadLabel3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel3.Location = New System.Drawing.Point(33, 43)
        Me.RadLabel3.Name = "RadLabel3"
        Me.RadLabel3.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel3.Size = New System.Drawing.Size(49, 19)
        Me.RadLabel3.TabIndex = 3
        Me.RadLabel3.Text = "Código:"
        '
        'dgComisionistas
        '
        Me.dgComisionistas.AllowUserToAddRows = False
        Me.dgComisionistas.AllowUserToDeleteRows = False
        Me.dgComisionistas.AllowUserToOrderColumns = True
        Me.dgComisionistas.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.MenuHighlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.White
        Me.dgComisionistas.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgComisionistas.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgComisionistas.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgComisionistas.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.dgComisionistas.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgComisionistas.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.clDocumentos, Me.clReporte})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgComisionistas.DefaultCellStyle = DataGridViewCellStyle3
        Me.dgComisionistas.Location = New System.Drawing.Point(12, 200)
        Me.dgComisionistas.MultiSelect = False
        Me.dgComisionistas.Name = "dgComisionistas"
        Me.dgComisionistas.ReadOnly = True
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgComisionistas.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.dgComisionistas.RowHeadersVisible = False
        Me.dgComisionistas.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgComisionistas.Size = New System.Drawing.Size(915, 265)
        Me.dgComisionistas.TabIndex = 19
        '
        'txtidEmpresa
        '
        Me.txtidEmpresa.Location = New System.Drawing.Point(148, 6)
        Me.txtidEmpresa.MaxLength = 5
        Me.txtidEmpresa.Name = "txtidEmpresa"
        Me.txtidEmpresa.ReadOnly = True
        Me.txtidEmpresa.Size = New System.Drawing.Size(92, 20)
        Me.txtidEmpresa.TabIndex = 1
        Me.txtidEmpresa.TabStop = False
        Me.txtidEmpresa.Tag = "idEmpresa"
        Me.txtidEmpresa.Visible = False
        '
        'txtidComisionista
        '
        Me.txtidComisionista.Location = New System.Drawing.Point(37, 6)
        Me.txtidComisionista.MaxLength = 5
        Me.txtidComisionista.Name = "txtidComisionista"
        Me.txtidComisionista.ReadOnly = True
        Me.txtidComisionista.Size = New System.Drawing.Size(92, 20)
        Me.txtidComisionista.TabIndex = 0
        Me.txtidComisionista.TabStop = False
        Me.txtidComisionista.Tag = "idComisionista"
        Me.txtidComisionista.Visible = False
        '
        'txtEmail
        '
        Me.txtEmail.Location = New System.Drawing.Point(455, 92)
        Me.txtEmail.MaxLength = 100
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(304, 20)
        Me.txtEmail.TabIndex = 11
        Me.txtEmail.Tag = "eMail"
        '
        'txtTelefonos
        '
        Me.txtTelefonos.Location = New System.Drawing.Point(87, 92)
        Me.txtTelefonos.MaxLength = 100
        Me.txtTelefonos.Name = "txtTelefonos"
        Me.txtTelefonos.Size = New System.Drawing.Size(323, 20)
        Me.txtTelefonos.TabIndex = 9
        Me.txtTelefonos.Tag = "Telefonos"
        '
        'RadLabel15
        '
        Me.RadLabel15.Font = New System.Drawing.Font("Calibri", 10.2!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.RadLabel15.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel15.Location = New System.Drawing.Point(22, 93)
        Me.RadLabel15.Name = "RadLabel15"
        Me.RadLabel15.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel15.Size = New System.Drawing.Size(60, 19)
        Me.RadLabel15.TabIndex = 8
        Me.RadLabel15.Text = "Teléfono:"
        '
        'txtNombre
        '
        Me.txtNombre.Location = New System.Drawing.Point(87, 67)
        Me.txtNombre.MaxLength = 300
        Me.txtNombre.Name = "txtNombre"
        Me.txtNombre.Size = New System.Drawing.Size(515, 20)
        Me.txtNombre.TabIndex = 7
        Me.txtNombre.Tag = "Nombre"
        '
        'RadLabel1
        '
        Me.RadLabel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RadLabel1.Font = New System.Drawing.Font("Calibri", 10.2!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.RadLabel1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel1.Location = New System.Drawing.Point(26, 68)
        Me.RadLabel1.Name = "RadLabel1"
        Me.RadLabel1.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel1.Size = New System.Drawing.Size(56, 19)
        Me.RadLabel1.TabIndex = 6
        Me.RadLabel1.Text = "Nombre:"
        '
        'RadPanelBar1
        '
        Me.RadPanelBar1.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.RadPanelBar1.Caption = "Default Caption"
        Me.RadPanelBar1.CaptionTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadPanelBar1.Controls.Add(Me.btnCerrar)
        Me.RadPanelBar1.Controls.Add(Me.btnExport)
        Me.RadPanelBar1.Controls.Add(Me.btnLimpiar)
        Me.RadPanelBar1.Controls.Add(Me.btnGuardar)
        Me.RadPanelBar1.Controls.Add(Me.btnEliminar)
        Me.RadPanelBar1.Controls.Add(Me.btnBuscar)
        Me.RadPanelBar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RadPanelBar1.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadPanelBarGroupElement1})
        Me.RadPanelBar1.Location = New System.Drawing.Point(0, 471)
        Me.RadPanelBar1.Name = "RadPanelBar1"
        Me.RadPanelBar1.Size = New System.Drawing.Size(937, 86)
        Me.RadPanelBar1.TabIndex = 20
        Me.RadPanelBar1.Text = "Mantenimiento a comisionistas"
        '
        'btnCerrar
        '
        Me.btnCerrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCerrar.BackColor = System.Drawing.Color.Transparent
        Me.btnCerrar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCerrar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCerrar.Image = My.Resources.Resources.Close1
        Me.btnCerrar.Location = New System.Drawing.Point(847, 39)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.Size = New System.Drawing.Size(80, 35)
        Me.btnCerrar.TabIndex = 5
        Me.btnCerrar.Text = "&Cerrar"
        Me.btnCerrar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnExport
        '
        Me.btnExport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExport.BackColor = System.Drawing.Color.Transparent
        Me.btnExport.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnExport.Image = My.Resources.Resources.Exportar
        Me.btnExport.Location = New System.Drawing.Point(761, 39)
        Me.btnExport.Name = "btnExport"
        Me.btnExport.Size = New System.Drawing.Size(80, 35)
        Me.btnExport.TabIndex = 4
        Me.btnExport.Text = "E&xportar"
        Me.btnExport.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnLimpiar
        '
        Me.btnLimpiar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnLimpiar.BackColor = System.Drawing.Color.Transparent
        Me.btnLimpiar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnLimpiar.Image = My.Resources.Resources.Limpiar
        Me.btnLimpiar.Location = New System.Drawing.Point(507, 39)
        Me.btnLimpiar.Name = "btnLimpiar"
        Me.btnLimpiar.Size = New System.Drawing.Size(80, 35)
        Me.btnLimpiar.TabIndex = 1
        Me.btnLimpiar.Text = "&Limpiar"
        Me.btnLimpiar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnGuardar
        '
        Me.btnGuardar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnGuardar.BackColor = System.Drawing.Color.Transparent
        Me.btnGuardar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnGuardar.Image = My.Resources.Resources.Save
        Me.btnGuardar.Location = New System.Drawing.Point(593, 39)
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.Size = New System.Drawing.Size(80, 35)
        Me.btnGuardar.TabIndex = 2
        Me.btnGuardar.Text = "&Guardar"
        Me.btnGuardar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnEliminar
        '
        Me.btnEliminar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEliminar.BackColor = System.Drawing.Color.Transparent
        Me.btnEliminar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnEliminar.Image = My.Resources.Resources.Actions_trash_empty_icon
        Me.btnEliminar.Location = New System.Drawing.Point(679, 39)
        Me.btnEliminar.Name = "btnEliminar"
        Me.btnEliminar.Size = New System.Drawing.Size(76, 35)
        Me.btnEliminar.TabIndex = 3
        Me.btnEliminar.Text = "&Eliminar"
        Me.btnEliminar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnBuscar
        '
        Me.btnBuscar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBuscar.BackColor = System.Drawing.Color.Transparent
        Me.btnBuscar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBuscar.Image = My.Resources.Resources.Buscar2uscar
        Me.btnBuscar.Location = New System.Drawing.Point(421, 39)
        Me.btnBuscar.Name = "btnBuscar"
        Me.btnBuscar.Size = New System.Drawing.Size(80, 35)
        Me.btnBuscar.TabIndex = 0
        Me.btnBuscar.Text = "&Buscar"
        Me.btnBuscar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'RadPanelBarGroupElement1
        '
        Me.RadPanelBarGroupElement1.Caption = "Mantenimiento a comisionistas"
        Me.RadPanelBarGroupElement1.ContentPanel.BackColor = System.Drawing.SystemColors.Control
        Me.RadPanelBarGroupElement1.ContentPanel.CausesValidation = True
        Me.RadPanelBarGroupElement1.Expanded = True
        Me.RadPanelBarGroupElement1.GroupCollapseExplorerBarImage = CType(resources.GetObject("RadPanelBarGroupElement1.GroupCollapseExplorerBarImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement1.GroupCollapseVSImage = CType(resources.GetObject("RadPanelBarGroupElement1.GroupCollapseVSImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement1.GroupExpandExplorerBarImage = CType(resources.GetObject("RadPanelBarGroupElement1.GroupExpandExplorerBarImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement1.GroupExpandVSImage = CType(resources.GetObject("RadPanelBarGroupElement1.GroupExpandVSImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement1.Name = "RadPanelBarGroupElement1"
        Me.RadPanelBarGroupElement1.Text = "Mantenimiento a comisionistas"
        '
        'txtidUsuario
        '
        Me.txtidUsuario.Location = New System.Drawing.Point(246, 6)
        Me.txtidUsuario.MaxLength = 5
        Me.txtidUsuario.Name = "txtidUsuario"
        Me.txtidUsuario.ReadOnly = True
        Me.txtidUsuario.Size = New System.Drawing.Size(92, 20)
        Me.txtidUsuario.TabIndex = 2
        Me.txtidUsuario.TabStop = False
        Me.txtidUsuario.Tag = "idUsuario"
        Me.txtidUsuario.Visible = False
        '
        'RadLabel19
        '
        Me.RadLabel19.Font = New System.Drawing.Font("Calibri", 10.2!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.RadLabel19.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel19.Location = New System.Drawing.Point(11, 145)
        Me.RadLabel19.Name = "RadLabel19"
        Me.RadLabel19.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel19.Size = New System.Drawing.Size(71, 19)
        Me.RadLabel19.TabIndex = 14
        Me.RadLabel19.Text = "Porcentaje:"
        '
        'txtPorcentaje
        '
        Me.txtPorcentaje.Location = New System.Drawing.Point(87, 143)
        Me.txtPorcentaje.MaxLength = 20
        Me.txtPorcentaje.Name = "txtPorcentaje"
        Me.txtPorcentaje.Size = New System.Drawing.Size(41, 20)
        Me.txtPorcentaje.TabIndex = 15
        Me.txtPorcentaje.Tag = "Porcentaje"
        Me.txtPorcentaje.Text = "0"
        Me.txtPorcentaje.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RadLabel4
        '
        Me.RadLabel4.Font = New System.Drawing.Font("Calibri", 10.2!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.RadLabel4.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel4.Location = New System.Drawing.Point(19, 118)
        Me.RadLabel4.Name = "RadLabel4"
        Me.RadLabel4.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel4.Size = New System.Drawing.Size(63, 19)
        Me.RadLabel4.TabIndex = 12
        Me.RadLabel4.Text = "Dirección:"
        '
        'txtDireccion
        '
        Me.txtDireccion.Location = New System.Drawing.Point(87, 117)
        Me.txtDireccion.MaxLength = 300
        Me.txtDireccion.Name = "txtDireccion"
        Me.txtDireccion.Size = New System.Drawing.Size(672, 20)
        Me.txtDireccion.TabIndex = 13
        Me.txtDireccion.Tag = "Direccion"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(641, 42)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(118, 13)
        Me.Label18.TabIndex = 5
        Me.Label18.Text = "F5 = Observaciones"
        '
        'cbTipoComisionista
        '
        Me.cbTipoComisionista.BackColor = System.Drawing.Color.AliceBlue
        Me.cbTipoComisionista.DropDownHeight = 200
        Me.cbTipoComisionista.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbTipoComisionista.DropDownWidth = 450
        Me.cbTipoComisionista.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbTipoComisionista.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbTipoComisionista.FormattingEnabled = True
        Me.cbTipoComisionista.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbTipoComisionista.IntegralHeight = False
        Me.cbTipoComisionista.Location = New System.Drawing.Point(278, 143)
        Me.cbTipoComisionista.Name = "cbTipoComisionista"
        Me.cbTipoComisionista.Size = New System.Drawing.Size(171, 22)
        Me.cbTipoComisionista.TabIndex = 17
        Me.cbTipoComisionista.Tag = "CondicionesPago"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Calibri", 10.2!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label33.Location = New System.Drawing.Point(147, 146)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(127, 17)
        Me.Label33.TabIndex = 16
        Me.Label33.Text = "Tipo de comisionista:"
        '
        'btnTipoComisionista
        '
        Me.btnTipoComisionista.BackColor = System.Drawing.Color.Transparent
        Me.btnTipoComisionista.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnTipoComisionista.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnTipoComisionista.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnTipoComisionista.Image = My.Resources.Resources.Empleados
        Me.btnTipoComisionista.ImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnTipoComisionista.Location = New System.Drawing.Point(453, 139)
        Me.btnTipoComisionista.Name = "btnTipoComisionista"
        Me.btnTipoComisionista.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnTipoComisionista.Size = New System.Drawing.Size(39, 34)
        Me.btnTipoComisionista.TabIndex = 18
        Me.btnTipoComisionista.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'RadLabel2
        '
        Me.RadLabel2.Font = New System.Drawing.Font("Calibri", 10.2!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.RadLabel2.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel2.Location = New System.Drawing.Point(411, 93)
        Me.RadLabel2.Name = "RadLabel2"
        Me.RadLabel2.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel2.Size = New System.Drawing.Size(42, 19)
        Me.RadLabel2.TabIndex = 10
        Me.RadLabel2.Text = "eMail:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calibri", 10.2!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label1.Location = New System.Drawing.Point(498, 147)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 17)
        Me.Label1.TabIndex = 21
        Me.Label1.Text = "Usuario:"
        '
        'cbUsuarios
        '
        Me.cbUsuarios.BackColor = System.Drawing.Color.AliceBlue
        Me.cbUsuarios.DropDownHeight = 200
        Me.cbUsuarios.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbUsuarios.DropDownWidth = 450
        Me.cbUsuarios.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbUsuarios.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbUsuarios.FormattingEnabled = True
        Me.cbUsuarios.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbUsuarios.IntegralHeight = False
        Me.cbUsuarios.Location = New System.Drawing.Point(553, 143)
        Me.cbUsuarios.Name = "cbUsuarios"
        Me.cbUsuarios.Size = New System.Drawing.Size(162, 22)
        Me.cbUsuarios.TabIndex = 22
        Me.cbUsuarios.Tag = "idUsuario"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label8.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label8.Location = New System.Drawing.Point(36, 174)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(51, 15)
        Me.Label8.TabIndex = 23
        Me.Label8.Text = "Banco:"
        '
        'cbBanco
        '
        Me.cbBanco.BackColor = System.Drawing.Color.AliceBlue
        Me.cbBanco.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbBanco.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbBanco.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbBanco.FormattingEnabled = True
        Me.cbBanco.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbBanco.Location = New System.Drawing.Point(87, 171)
        Me.cbBanco.Name = "cbBanco"
        Me.cbBanco.Size = New System.Drawing.Size(205, 22)
        Me.cbBanco.TabIndex = 24
        Me.cbBanco.Tag = "idBanco"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label2.Location = New System.Drawing.Point(304, 177)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(82, 15)
        Me.Label2.TabIndex = 25
        Me.Label2.Text = "No. Cuenta:"
        '
        'txtNumeroCuenta
        '
        Me.txtNumeroCuenta.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNumeroCuenta.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNumeroCuenta.Location = New System.Drawing.Point(390, 174)
        Me.txtNumeroCuenta.MaxLength = 20
        Me.txtNumeroCuenta.Name = "txtNumeroCuenta"
        Me.txtNumeroCuenta.Size = New System.Drawing.Size(144, 20)
        Me.txtNumeroCuenta.TabIndex = 26
        Me.txtNumeroCuenta.Tag = "NumeroCuenta"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label3.Location = New System.Drawing.Point(548, 177)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(54, 15)
        Me.Label3.TabIndex = 27
        Me.Label3.Text = "CLABE:"
        '
        'txtClabe
        '
        Me.txtClabe.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtClabe.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtClabe.Location = New System.Drawing.Point(608, 174)
        Me.txtClabe.MaxLength = 20
        Me.txtClabe.Name = "txtClabe"
        Me.txtClabe.Size = New System.Drawing.Size(170, 20)
        Me.txtClabe.TabIndex = 28
        Me.txtClabe.Tag = "CLABE"
        '
        'txtPrecioMeta
        '
        Me.txtPrecioMeta.Location = New System.Drawing.Point(654, 66)
        Me.txtPrecioMeta.MaxLength = 20
        Me.txtPrecioMeta.Name = "txtPrecioMeta"
        Me.txtPrecioMeta.Size = New System.Drawing.Size(83, 20)
        Me.txtPrecioMeta.TabIndex = 17
        Me.txtPrecioMeta.Tag = "Porcentaje"
        Me.txtPrecioMeta.Text = "0.00"
        Me.txtPrecioMeta.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtPrecioMeta.Visible = False
        '
        'lblMeta
        '
        Me.lblMeta.Font = New System.Drawing.Font("Calibri", 10.2!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.lblMeta.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblMeta.Location = New System.Drawing.Point(608, 68)
        Me.lblMeta.Name = "lblMeta"
        Me.lblMeta.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblMeta.Size = New System.Drawing.Size(40, 19)
        Me.lblMeta.TabIndex = 16
        Me.lblMeta.Text = "Meta:"
        Me.lblMeta.Visible = False
        '
        'txtPrecioPorcientoPagoComisiones
        '
        Me.txtPrecioPorcientoPagoComisiones.Location = New System.Drawing.Point(789, 66)
        Me.txtPrecioPorcientoPagoComisiones.MaxLength = 20
        Me.txtPrecioPorcientoPagoComisiones.Name = "txtPrecioPorcientoPagoComisiones"
        Me.txtPrecioPorcientoPagoComisiones.Size = New System.Drawing.Size(54, 20)
        Me.txtPrecioPorcientoPagoComisiones.TabIndex = 19
        Me.txtPrecioPorcientoPagoComisiones.Tag = "PorcientoPagoComisiones"
        Me.txtPrecioPorcientoPagoComisiones.Text = "0.00"
        Me.txtPrecioPorcientoPagoComisiones.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtPrecioPorcientoPagoComisiones.Visible = False
        '
        'lblPorcientoPagoComisiones
        '
        Me.lblPorcientoPagoComisiones.Font = New System.Drawing.Font("Calibri", 10.2!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.lblPorcientoPagoComisiones.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblPorcientoPagoComisiones.Location = New System.Drawing.Point(743, 68)
        Me.lblPorcientoPagoComisiones.Name = "lblPorcientoPagoComisiones"
        Me.lblPorcientoPagoComisiones.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblPorcientoPagoComisiones.Size = New System.Drawing.Size(49, 19)
        Me.lblPorcientoPagoComisiones.TabIndex = 18
        Me.lblPorcientoPagoComisiones.Text = "%Pago:"
        Me.lblPorcientoPagoComisiones.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Calibri", 10.2!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.Label5.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label5.Location = New System.Drawing.Point(728, 146)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(51, 17)
        Me.Label5.TabIndex = 38
        Me.Label5.Text = "Estatus"
        '
        'cbEstatus
        '
        Me.cbEstatus.BackColor = System.Drawing.Color.AliceBlue
        Me.cbEstatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbEstatus.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbEstatus.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbEstatus.FormattingEnabled = True
        Me.cbEstatus.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbEstatus.Location = New System.Drawing.Point(785, 143)
        Me.cbEstatus.Name = "cbEstatus"
        Me.cbEstatus.Size = New System.Drawing.Size(128, 22)
        Me.cbEstatus.TabIndex = 37
        Me.cbEstatus.Tag = "Estatus"
        '
        'txtPrecioSueldoBase
        '
        Me.txtPrecioSueldoBase.Location = New System.Drawing.Point(811, 91)
        Me.txtPrecioSueldoBase.MaxLength = 20
        Me.txtPrecioSueldoBase.Name = "txtPrecioSueldoBase"
        Me.txtPrecioSueldoBase.Size = New System.Drawing.Size(83, 20)
        Me.txtPrecioSueldoBase.TabIndex = 19
        Me.txtPrecioSueldoBase.Tag = "SueldoBase"
        Me.txtPrecioSueldoBase.Text = "0.00"
        Me.txtPrecioSueldoBase.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtPrecioSueldoBase.Visible = False
        '
        'RadLabel5
        '
        Me.RadLabel5.Font = New System.Drawing.Font("Calibri", 10.2!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.RadLabel5.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel5.Location = New System.Drawing.Point(765, 93)
        Me.RadLabel5.Name = "RadLabel5"
        Me.RadLabel5.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel5.Size = New System.Drawing.Size(48, 19)
        Me.RadLabel5.TabIndex = 18
        Me.RadLabel5.Text = "Sueldo:"
        Me.RadLabel5.Visible = False
        '
        'lblLiderUDN
        '
        Me.lblLiderUDN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLiderUDN.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblLiderUDN.Location = New System.Drawing.Point(763, 119)
        Me.lblLiderUDN.Name = "lblLiderUDN"
        Me.lblLiderUDN.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblLiderUDN.Size = New System.Drawing.Size(62, 14)
        Me.lblLiderUDN.TabIndex = 39
        Me.lblLiderUDN.Text = "Líder UDN:"
        Me.lblLiderUDN.Visible = False
        '
        'cbLiderUDN
        '
        Me.cbLiderUDN.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbLiderUDN.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbLiderUDN.FormattingEnabled = True
        Me.cbLiderUDN.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbLiderUDN.Location = New System.Drawing.Point(834, 115)
        Me.cbLiderUDN.Name = "cbLiderUDN"
        Me.cbLiderUDN.Size = New System.Drawing.Size(55, 22)
        Me.cbLiderUDN.TabIndex = 40
        Me.cbLiderUDN.Tag = "LiderUDN"
        Me.cbLiderUDN.Visible = False
        '
        'clDocumentos
        '
        Me.clDocumentos.HeaderText = "Documentos"
        Me.clDocumentos.Name = "clDocumentos"
        Me.clDocumentos.ReadOnly = True
        Me.clDocumentos.Text = "Documentos"
        Me.clDocumentos.UseColumnTextForButtonValue = True
        '
        'clReporte
        '
        Me.clReporte.HeaderText = "Reporte"
        Me.clReporte.Name = "clReporte"
        Me.clReporte.ReadOnly = True
        Me.clReporte.Text = "Reporte"
        Me.clReporte.UseColumnTextForButtonValue = True
        '
        'frmComisionista
        '
        Me.AllowResize = False
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.BorderAlignment = System.Drawing.Drawing2D.PenAlignment.Center
        Me.BorderColor = System.Drawing.Color.White
        Me.BorderWidth = 0
        Me.CancelButton = Me.btnCerrar
        Me.ClientSize = New System.Drawing.Size(937, 557)
        Me.Controls.Add(Me.lblLiderUDN)
        Me.Controls.Add(Me.cbLiderUDN)
        Me.Controls.Add(Me.txtPrecioSueldoBase)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.RadLabel5)
        Me.Controls.Add(Me.cbEstatus)
        Me.Controls.Add(Me.txtPrecioPorcientoPagoComisiones)
        Me.Controls.Add(Me.txtPrecioMeta)
        Me.Controls.Add(Me.lblPorcientoPagoComisiones)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblMeta)
        Me.Controls.Add(Me.txtClabe)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.cbBanco)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtNumeroCuenta)
        Me.Controls.Add(Me.cbUsuarios)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.RadLabel2)
        Me.Controls.Add(Me.btnTipoComisionista)
        Me.Controls.Add(Me.cbTipoComisionista)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.txtDireccion)
        Me.Controls.Add(Me.RadLabel4)
        Me.Controls.Add(Me.txtPorcentaje)
        Me.Controls.Add(Me.RadLabel19)
        Me.Controls.Add(Me.txtidUsuario)
        Me.Controls.Add(Me.RadPanelBar1)
        Me.Controls.Add(Me.txtCodigoComisionista)
        Me.Controls.Add(Me.RadLabel3)
        Me.Controls.Add(Me.dgComisionistas)
        Me.Controls.Add(Me.txtidEmpresa)
        Me.Controls.Add(Me.txtidComisionista)
        Me.Controls.Add(Me.txtEmail)
        Me.Controls.Add(Me.txtTelefonos)
        Me.Controls.Add(Me.RadLabel15)
        Me.Controls.Add(Me.txtNombre)
        Me.Controls.Add(Me.RadLabel1)
        Me.KeyPreview = True
        Me.Name = "frmComisionista"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmComisionista"
        CType(Me.txtCodigoComisionista, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgComisionistas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtidEmpresa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtidComisionista, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEmail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTelefonos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNombre, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadPanelBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadPanelBar1.ResumeLayout(False)
        Me.RadPanelBar1.PerformLayout()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnExport, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnLimpiar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnEliminar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnBuscar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtidUsuario, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDireccion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnTipoComisionista, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNumeroCuenta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtClabe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblMeta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPorcientoPagoComisiones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblLiderUDN, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtCodigoComisionista As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel3 As Telerik.WinControls.UI.RadLabel
    Public WithEvents dgComisionistas As System.Windows.Forms.DataGridView
    Friend WithEvents txtidEmpresa As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtidComisionista As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtEmail As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtTelefonos As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel15 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txtNombre As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel1 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadPanelBar1 As Telerik.WinControls.UI.RadPanelBar
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnExport As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnEliminar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnGuardar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnLimpiar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnBuscar As Telerik.WinControls.UI.RadButton
    Friend WithEvents RadPanelBarGroupElement1 As Telerik.WinControls.UI.RadPanelBarGroupElement
    Friend WithEvents txtidUsuario As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel19 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txtPorcentaje As System.Windows.Forms.TextBox
    Friend WithEvents RadLabel4 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txtDireccion As Telerik.WinControls.UI.RadTextBox
    Public WithEvents Label18 As System.Windows.Forms.Label
    Public WithEvents cbTipoComisionista As System.Windows.Forms.ComboBox
    Public WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents btnTipoComisionista As Telerik.WinControls.UI.RadButton
    Friend WithEvents RadLabel2 As Telerik.WinControls.UI.RadLabel
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents cbUsuarios As System.Windows.Forms.ComboBox
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents cbBanco As System.Windows.Forms.ComboBox
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents txtNumeroCuenta As Telerik.WinControls.UI.RadTextBox
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents txtClabe As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtPrecioMeta As System.Windows.Forms.TextBox
    Friend WithEvents lblMeta As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txtPrecioPorcientoPagoComisiones As System.Windows.Forms.TextBox
    Friend WithEvents lblPorcientoPagoComisiones As Telerik.WinControls.UI.RadLabel
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents cbEstatus As System.Windows.Forms.ComboBox
    Friend WithEvents txtPrecioSueldoBase As TextBox
    Friend WithEvents RadLabel5 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents lblLiderUDN As Telerik.WinControls.UI.RadLabel
    Public WithEvents cbLiderUDN As System.Windows.Forms.ComboBox
    Friend WithEvents clDocumentos As DataGridViewButtonColumn
    Friend WithEvents clReporte As DataGridViewButtonColumn
End Class
