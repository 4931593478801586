<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmReporteCobros
    Inherits Telerik.WinControls.UI.ShapedForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmReporteCobros))
        DataGridViewCellStyle6 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle7 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle8 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle5 = New System.Windows.Forms.DataGridViewCellStyle()
        Me.dgCobros = New System.Windows.Forms.DataGridView()
        Me.clVer = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.dtpFechaFinal = New Telerik.WinControls.UI.RadDateTimePicker()
        Me.dtpFechaInicial = New Telerik.WinControls.UI.RadDateTimePicker()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.RadPanelBar3 = New Telerik.WinControls.UI.RadPanelBar()
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton()
        Me.btnExport = New Telerik.WinControls.UI.RadButton()
        Me.btnImprimir = New Telerik.WinControls.UI.RadButton()
        Me.btnBuscar = New Telerik.WinControls.UI.RadButton()
        Me.RadPanelBarGroupElement3 = New Telerik.WinControls.UI.RadPanelBarGroupElement()
        Me.txtTotal = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cbFormaPago = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtNumDoc = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.rbFechaCaptura = New System.Windows.Forms.RadioButton()
        Me.rbFechaDeposito = New System.Windows.Forms.RadioButton()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cbComisionista = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cbTipoDocumento = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.cbCuentaBanco = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.cbBanco = New System.Windows.Forms.ComboBox()
        Me.cbCondicionesPago = New System.Windows.Forms.ComboBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.dgClientes = New System.Windows.Forms.DataGridView()
        Me.txtRFCCliente = New System.Windows.Forms.TextBox()
        Me.lblNombreCliente = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.cbCobrador = New System.Windows.Forms.ComboBox()
        CType(Me.dgCobros, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpFechaFinal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpFechaInicial, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadPanelBar3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadPanelBar3.SuspendLayout()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnExport, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnImprimir, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnBuscar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.dgClientes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgCobros
        '
        Me.dgCobros.AllowUserToAddRows = False
        Me.dgCobros.AllowUserToDeleteRows = False
        Me.dgCobros.AllowUserToOrderColumns = True
        Me.dgCobros.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.White
        Me.dgCobros.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgCobros.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.dgCobros.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgCobros.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.dgCobros.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgCobros.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.clVer})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgCobros.DefaultCellStyle = DataGridViewCellStyle3
        Me.dgCobros.Location = New System.Drawing.Point(12, 171)
        Me.dgCobros.Name = "dgCobros"
        Me.dgCobros.ReadOnly = True
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgCobros.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.dgCobros.RowHeadersVisible = False
        Me.dgCobros.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgCobros.Size = New System.Drawing.Size(1143, 278)
        Me.dgCobros.TabIndex = 11
        '
        'clVer
        '
        Me.clVer.FillWeight = 50.0!
        Me.clVer.HeaderText = "Ver"
        Me.clVer.Name = "clVer"
        Me.clVer.ReadOnly = True
        Me.clVer.Text = "Ver"
        Me.clVer.UseColumnTextForButtonValue = True
        Me.clVer.Width = 50
        '
        'dtpFechaFinal
        '
        Me.dtpFechaFinal.AutoSize = True
        Me.dtpFechaFinal.Checked = True
        Me.dtpFechaFinal.Culture = New System.Globalization.CultureInfo("es-MX")
        Me.dtpFechaFinal.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpFechaFinal.Location = New System.Drawing.Point(337, 83)
        Me.dtpFechaFinal.MaxDate = New Date(9998, 12, 31, 0, 0, 0, 0)
        Me.dtpFechaFinal.MinDate = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.dtpFechaFinal.Name = "dtpFechaFinal"
        Me.dtpFechaFinal.NullDate = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.dtpFechaFinal.Size = New System.Drawing.Size(95, 22)
        Me.dtpFechaFinal.TabIndex = 4
        Me.dtpFechaFinal.Text = "Fecha final"
        Me.dtpFechaFinal.Value = New Date(2010, 6, 25, 19, 22, 10, 904)
        '
        'dtpFechaInicial
        '
        Me.dtpFechaInicial.AutoSize = True
        Me.dtpFechaInicial.Checked = True
        Me.dtpFechaInicial.Culture = New System.Globalization.CultureInfo("es-MX")
        Me.dtpFechaInicial.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpFechaInicial.Location = New System.Drawing.Point(337, 54)
        Me.dtpFechaInicial.MaxDate = New Date(9998, 12, 31, 0, 0, 0, 0)
        Me.dtpFechaInicial.MinDate = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.dtpFechaInicial.Name = "dtpFechaInicial"
        Me.dtpFechaInicial.NullDate = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.dtpFechaInicial.Size = New System.Drawing.Size(95, 22)
        Me.dtpFechaInicial.TabIndex = 2
        Me.dtpFechaInicial.Text = "Fecha inicial"
        Me.dtpFechaInicial.Value = New Date(2010, 6, 25, 19, 22, 10, 904)
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label2.Location = New System.Drawing.Point(262, 86)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Fecha final:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label1.Location = New System.Drawing.Point(253, 57)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(78, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Fecha inicial:"
        '
        'RadPanelBar3
        '
        Me.RadPanelBar3.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.RadPanelBar3.Caption = "Default Caption"
        Me.RadPanelBar3.CaptionTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadPanelBar3.Controls.Add(Me.btnCerrar)
        Me.RadPanelBar3.Controls.Add(Me.btnExport)
        Me.RadPanelBar3.Controls.Add(Me.btnImprimir)
        Me.RadPanelBar3.Controls.Add(Me.btnBuscar)
        Me.RadPanelBar3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RadPanelBar3.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadPanelBarGroupElement3})
        Me.RadPanelBar3.Location = New System.Drawing.Point(0, 455)
        Me.RadPanelBar3.Name = "RadPanelBar3"
        Me.RadPanelBar3.Size = New System.Drawing.Size(1167, 88)
        Me.RadPanelBar3.TabIndex = 12
        Me.RadPanelBar3.Text = "RadPanelBar3"
        '
        'btnCerrar
        '
        Me.btnCerrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCerrar.BackColor = System.Drawing.Color.Transparent
        Me.btnCerrar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCerrar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCerrar.Image = My.Resources.Resources.Close1
        Me.btnCerrar.Location = New System.Drawing.Point(1074, 41)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.Size = New System.Drawing.Size(80, 35)
        Me.btnCerrar.TabIndex = 3
        Me.btnCerrar.Text = "&Cerrar"
        Me.btnCerrar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnExport
        '
        Me.btnExport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExport.BackColor = System.Drawing.Color.Transparent
        Me.btnExport.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnExport.Image = My.Resources.Resources.Exportar
        Me.btnExport.Location = New System.Drawing.Point(988, 41)
        Me.btnExport.Name = "btnExport"
        Me.btnExport.Size = New System.Drawing.Size(80, 35)
        Me.btnExport.TabIndex = 2
        Me.btnExport.Text = "E&xportar"
        Me.btnExport.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnImprimir
        '
        Me.btnImprimir.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnImprimir.BackColor = System.Drawing.Color.Transparent
        Me.btnImprimir.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnImprimir.Image = CType(resources.GetObject("btnImprimir.Image"), System.Drawing.Image)
        Me.btnImprimir.Location = New System.Drawing.Point(902, 41)
        Me.btnImprimir.Name = "btnImprimir"
        Me.btnImprimir.Size = New System.Drawing.Size(80, 35)
        Me.btnImprimir.TabIndex = 1
        Me.btnImprimir.Text = "Im&primir"
        Me.btnImprimir.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnBuscar
        '
        Me.btnBuscar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBuscar.BackColor = System.Drawing.Color.Transparent
        Me.btnBuscar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBuscar.Image = My.Resources.Resources.Buscar2uscar
        Me.btnBuscar.Location = New System.Drawing.Point(816, 41)
        Me.btnBuscar.Name = "btnBuscar"
        Me.btnBuscar.Size = New System.Drawing.Size(80, 35)
        Me.btnBuscar.TabIndex = 0
        Me.btnBuscar.Text = "&Buscar"
        Me.btnBuscar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'RadPanelBarGroupElement3
        '
        Me.RadPanelBarGroupElement3.Caption = "Reporte de cobros realizados por fecha"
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
        Me.RadPanelBarGroupElement3.Text = "Reporte de cobros realizados por fecha"
        '
        'txtTotal
        '
        Me.txtTotal.BackColor = System.Drawing.Color.AliceBlue
        Me.txtTotal.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTotal.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTotal.Enabled = False
        Me.txtTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotal.Location = New System.Drawing.Point(1040, 57)
        Me.txtTotal.MaxLength = 20
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.ReadOnly = True
        Me.txtTotal.Size = New System.Drawing.Size(114, 22)
        Me.txtTotal.TabIndex = 10
        Me.txtTotal.TabStop = False
        Me.txtTotal.Tag = ""
        Me.txtTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label17.Location = New System.Drawing.Point(867, 57)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(167, 19)
        Me.Label17.TabIndex = 9
        Me.Label17.Text = "Total seleccionado:"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label4.Location = New System.Drawing.Point(444, 59)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(77, 13)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Forma pago:"
        '
        'cbFormaPago
        '
        Me.cbFormaPago.BackColor = System.Drawing.Color.AliceBlue
        Me.cbFormaPago.DropDownHeight = 200
        Me.cbFormaPago.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbFormaPago.DropDownWidth = 200
        Me.cbFormaPago.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbFormaPago.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbFormaPago.FormattingEnabled = True
        Me.cbFormaPago.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbFormaPago.IntegralHeight = False
        Me.cbFormaPago.Location = New System.Drawing.Point(527, 55)
        Me.cbFormaPago.Name = "cbFormaPago"
        Me.cbFormaPago.Size = New System.Drawing.Size(161, 22)
        Me.cbFormaPago.TabIndex = 6
        Me.cbFormaPago.Tag = "TipoDocumento"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label3.Location = New System.Drawing.Point(694, 58)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(77, 13)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Número doc:"
        '
        'txtNumDoc
        '
        Me.txtNumDoc.Location = New System.Drawing.Point(777, 56)
        Me.txtNumDoc.Name = "txtNumDoc"
        Me.txtNumDoc.Size = New System.Drawing.Size(82, 20)
        Me.txtNumDoc.TabIndex = 8
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.rbFechaCaptura)
        Me.GroupBox1.Controls.Add(Me.rbFechaDeposito)
        Me.GroupBox1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.GroupBox1.Location = New System.Drawing.Point(12, 40)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(200, 70)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Seleccione filtro "
        '
        'rbFechaCaptura
        '
        Me.rbFechaCaptura.AutoSize = True
        Me.rbFechaCaptura.Location = New System.Drawing.Point(23, 44)
        Me.rbFechaCaptura.Name = "rbFechaCaptura"
        Me.rbFechaCaptura.Size = New System.Drawing.Size(125, 17)
        Me.rbFechaCaptura.TabIndex = 1
        Me.rbFechaCaptura.Text = "Por fecha de captura"
        Me.rbFechaCaptura.UseVisualStyleBackColor = True
        '
        'rbFechaDeposito
        '
        Me.rbFechaDeposito.AutoSize = True
        Me.rbFechaDeposito.Checked = True
        Me.rbFechaDeposito.Location = New System.Drawing.Point(23, 20)
        Me.rbFechaDeposito.Name = "rbFechaDeposito"
        Me.rbFechaDeposito.Size = New System.Drawing.Size(131, 17)
        Me.rbFechaDeposito.TabIndex = 0
        Me.rbFechaDeposito.TabStop = True
        Me.rbFechaDeposito.Text = "Por fecha del depósito"
        Me.rbFechaDeposito.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label5.Location = New System.Drawing.Point(457, 88)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(64, 13)
        Me.Label5.TabIndex = 203
        Me.Label5.Text = "Vendedor:"
        '
        'cbComisionista
        '
        Me.cbComisionista.BackColor = System.Drawing.Color.AliceBlue
        Me.cbComisionista.DropDownHeight = 200
        Me.cbComisionista.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbComisionista.DropDownWidth = 200
        Me.cbComisionista.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbComisionista.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbComisionista.FormattingEnabled = True
        Me.cbComisionista.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbComisionista.IntegralHeight = False
        Me.cbComisionista.Location = New System.Drawing.Point(527, 84)
        Me.cbComisionista.Name = "cbComisionista"
        Me.cbComisionista.Size = New System.Drawing.Size(333, 22)
        Me.cbComisionista.TabIndex = 204
        Me.cbComisionista.Tag = "Usuario"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label6.Location = New System.Drawing.Point(876, 90)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(62, 13)
        Me.Label6.TabIndex = 205
        Me.Label6.Text = "Tipo dcto:"
        '
        'cbTipoDocumento
        '
        Me.cbTipoDocumento.BackColor = System.Drawing.Color.AliceBlue
        Me.cbTipoDocumento.DropDownHeight = 200
        Me.cbTipoDocumento.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbTipoDocumento.DropDownWidth = 200
        Me.cbTipoDocumento.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbTipoDocumento.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbTipoDocumento.FormattingEnabled = True
        Me.cbTipoDocumento.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbTipoDocumento.IntegralHeight = False
        Me.cbTipoDocumento.Location = New System.Drawing.Point(944, 86)
        Me.cbTipoDocumento.Name = "cbTipoDocumento"
        Me.cbTipoDocumento.Size = New System.Drawing.Size(161, 22)
        Me.cbTipoDocumento.TabIndex = 206
        Me.cbTipoDocumento.Tag = "TipoDocumento"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label7.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label7.Location = New System.Drawing.Point(367, 146)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(113, 13)
        Me.Label7.TabIndex = 209
        Me.Label7.Text = "Seleccione Cuenta:"
        '
        'cbCuentaBanco
        '
        Me.cbCuentaBanco.BackColor = System.Drawing.Color.AliceBlue
        Me.cbCuentaBanco.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbCuentaBanco.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbCuentaBanco.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbCuentaBanco.FormattingEnabled = True
        Me.cbCuentaBanco.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbCuentaBanco.Items.AddRange(New Object() {"Formato general", "Formato Morelia"})
        Me.cbCuentaBanco.Location = New System.Drawing.Point(484, 143)
        Me.cbCuentaBanco.Name = "cbCuentaBanco"
        Me.cbCuentaBanco.Size = New System.Drawing.Size(198, 22)
        Me.cbCuentaBanco.TabIndex = 210
        Me.cbCuentaBanco.Tag = "TipoDocumento"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label8.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label8.Location = New System.Drawing.Point(52, 145)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(107, 13)
        Me.Label8.TabIndex = 207
        Me.Label8.Text = "Seleccione Banco:"
        '
        'cbBanco
        '
        Me.cbBanco.BackColor = System.Drawing.Color.AliceBlue
        Me.cbBanco.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbBanco.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbBanco.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbBanco.FormattingEnabled = True
        Me.cbBanco.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbBanco.Items.AddRange(New Object() {"Formato general", "Formato Morelia"})
        Me.cbBanco.Location = New System.Drawing.Point(164, 142)
        Me.cbBanco.Name = "cbBanco"
        Me.cbBanco.Size = New System.Drawing.Size(197, 22)
        Me.cbBanco.TabIndex = 208
        Me.cbBanco.Tag = "TipoDocumento"
        '
        'cbCondicionesPago
        '
        Me.cbCondicionesPago.BackColor = System.Drawing.Color.AliceBlue
        Me.cbCondicionesPago.DropDownHeight = 200
        Me.cbCondicionesPago.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbCondicionesPago.DropDownWidth = 450
        Me.cbCondicionesPago.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbCondicionesPago.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbCondicionesPago.FormattingEnabled = True
        Me.cbCondicionesPago.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbCondicionesPago.IntegralHeight = False
        Me.cbCondicionesPago.Location = New System.Drawing.Point(826, 112)
        Me.cbCondicionesPago.Name = "cbCondicionesPago"
        Me.cbCondicionesPago.Size = New System.Drawing.Size(171, 22)
        Me.cbCondicionesPago.TabIndex = 212
        Me.cbCondicionesPago.Tag = "CondicionesPago"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Calibri", 10.2!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label33.Location = New System.Drawing.Point(693, 115)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(127, 17)
        Me.Label33.TabIndex = 211
        Me.Label33.Text = "Condiciones de pago:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label9.Location = New System.Drawing.Point(18, 115)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(47, 19)
        Me.Label9.TabIndex = 213
        Me.Label9.Text = "RFC:"
        '
        'dgClientes
        '
        Me.dgClientes.AllowUserToAddRows = False
        Me.dgClientes.AllowUserToDeleteRows = False
        Me.dgClientes.AllowUserToOrderColumns = True
        Me.dgClientes.AllowUserToResizeRows = False
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.Color.White
        Me.dgClientes.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle6
        Me.dgClientes.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgClientes.BackgroundColor = System.Drawing.Color.White
        Me.dgClientes.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgClientes.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.dgClientes.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgClientes.DefaultCellStyle = DataGridViewCellStyle8
        Me.dgClientes.GridColor = System.Drawing.SystemColors.HotTrack
        Me.dgClientes.Location = New System.Drawing.Point(197, 114)
        Me.dgClientes.MultiSelect = False
        Me.dgClientes.Name = "dgClientes"
        Me.dgClientes.ReadOnly = True
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgClientes.RowHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.dgClientes.RowHeadersVisible = False
        Me.dgClientes.RowTemplate.Height = 24
        Me.dgClientes.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgClientes.Size = New System.Drawing.Size(958, 335)
        Me.dgClientes.TabIndex = 215
        Me.dgClientes.Visible = False
        '
        'txtRFCCliente
        '
        Me.txtRFCCliente.AcceptsReturn = True
        Me.txtRFCCliente.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtRFCCliente.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRFCCliente.Location = New System.Drawing.Point(68, 114)
        Me.txtRFCCliente.MaxLength = 13
        Me.txtRFCCliente.Name = "txtRFCCliente"
        Me.txtRFCCliente.Size = New System.Drawing.Size(123, 22)
        Me.txtRFCCliente.TabIndex = 214
        Me.txtRFCCliente.Tag = "CodigoCliente"
        Me.txtRFCCliente.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblNombreCliente
        '
        Me.lblNombreCliente.Font = New System.Drawing.Font("Calibri", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNombreCliente.ForeColor = System.Drawing.Color.ForestGreen
        Me.lblNombreCliente.Location = New System.Drawing.Point(194, 115)
        Me.lblNombreCliente.Name = "lblNombreCliente"
        Me.lblNombreCliente.Size = New System.Drawing.Size(469, 21)
        Me.lblNombreCliente.TabIndex = 216
        Me.lblNombreCliente.Text = "Nombre o razón social del cliente"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label10.Location = New System.Drawing.Point(692, 147)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(62, 13)
        Me.Label10.TabIndex = 217
        Me.Label10.Text = "Cobrador:"
        '
        'cbCobrador
        '
        Me.cbCobrador.BackColor = System.Drawing.Color.AliceBlue
        Me.cbCobrador.DropDownHeight = 200
        Me.cbCobrador.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbCobrador.DropDownWidth = 200
        Me.cbCobrador.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbCobrador.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbCobrador.FormattingEnabled = True
        Me.cbCobrador.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbCobrador.IntegralHeight = False
        Me.cbCobrador.Location = New System.Drawing.Point(762, 143)
        Me.cbCobrador.Name = "cbCobrador"
        Me.cbCobrador.Size = New System.Drawing.Size(333, 22)
        Me.cbCobrador.TabIndex = 218
        Me.cbCobrador.Tag = "Usuario"
        '
        'frmReporteCobros
        '
        Me.AllowResize = False
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.BorderColor = System.Drawing.Color.AliceBlue
        Me.ClientSize = New System.Drawing.Size(1167, 543)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.dgClientes)
        Me.Controls.Add(Me.txtRFCCliente)
        Me.Controls.Add(Me.cbCondicionesPago)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.cbCuentaBanco)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.cbBanco)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.cbTipoDocumento)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.cbComisionista)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.dtpFechaFinal)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtNumDoc)
        Me.Controls.Add(Me.dtpFechaInicial)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtTotal)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.cbFormaPago)
        Me.Controls.Add(Me.RadPanelBar3)
        Me.Controls.Add(Me.dgCobros)
        Me.Controls.Add(Me.lblNombreCliente)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.cbCobrador)
        Me.Name = "frmReporteCobros"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmReporteCobros"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.dgCobros, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpFechaFinal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpFechaInicial, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadPanelBar3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadPanelBar3.ResumeLayout(False)
        Me.RadPanelBar3.PerformLayout()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnExport, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnImprimir, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnBuscar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.dgClientes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents dgCobros As System.Windows.Forms.DataGridView
    Friend WithEvents dtpFechaFinal As Telerik.WinControls.UI.RadDateTimePicker
    Friend WithEvents dtpFechaInicial As Telerik.WinControls.UI.RadDateTimePicker
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents RadPanelBar3 As Telerik.WinControls.UI.RadPanelBar
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnImprimir As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnBuscar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnExport As Telerik.WinControls.UI.RadButton
    Friend WithEvents RadPanelBarGroupElement3 As Telerik.WinControls.UI.RadPanelBarGroupElement
    Friend WithEvents txtTotal As System.Windows.Forms.TextBox
    Public WithEvents Label17 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents cbFormaPago As System.Windows.Forms.ComboBox
    Public WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtNumDoc As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents rbFechaCaptura As System.Windows.Forms.RadioButton
    Friend WithEvents rbFechaDeposito As System.Windows.Forms.RadioButton
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents cbComisionista As System.Windows.Forms.ComboBox
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents cbTipoDocumento As System.Windows.Forms.ComboBox
    Friend WithEvents clVer As System.Windows.Forms.DataGridViewButtonColumn
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents cbCuentaBanco As System.Windows.Forms.ComboBox
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents cbBanco As System.Windows.Forms.ComboBox
    Public WithEvents cbCondicionesPago As System.Windows.Forms.ComboBox
    Public WithEvents Label33 As System.Windows.Forms.Label
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents dgClientes As System.Windows.Forms.DataGridView
    Friend WithEvents txtRFCCliente As System.Windows.Forms.TextBox
    Public WithEvents lblNombreCliente As System.Windows.Forms.Label
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents cbCobrador As System.Windows.Forms.ComboBox
End Class
