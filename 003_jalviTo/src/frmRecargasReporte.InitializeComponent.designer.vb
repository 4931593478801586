Partial Class frmRecargasReporte
    Inherits Telerik.WinControls.UI.ShapedForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRecargasReporte))
		Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
		Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
		Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
		Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
		Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
		Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
		Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
		Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
		Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
		Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
		Me.RadPanelBar1 = New Telerik.WinControls.UI.RadPanelBar()
		Me.btnCerrar = New Telerik.WinControls.UI.RadButton()
		Me.btnExport = New Telerik.WinControls.UI.RadButton()
		Me.btnBuscar = New Telerik.WinControls.UI.RadButton()
		Me.RadPanelBarGroupElement1 = New Telerik.WinControls.UI.RadPanelBarGroupElement()
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
		Me.dgRecargaReporte = New System.Windows.Forms.DataGridView()
		Me.cbBolsa = New System.Windows.Forms.ComboBox()
		Me.RadLabel12 = New Telerik.WinControls.UI.RadLabel()
		Me.TabPage1 = New System.Windows.Forms.TabPage()
		Me.RadLabel24 = New Telerik.WinControls.UI.RadLabel()
		Me.RadTextBox1 = New Telerik.WinControls.UI.RadTextBox()
		Me.RadTextBox2 = New Telerik.WinControls.UI.RadTextBox()
		Me.CheckBox1 = New System.Windows.Forms.CheckBox()
		Me.ComboBox1 = New System.Windows.Forms.ComboBox()
		Me.ComboBox2 = New System.Windows.Forms.ComboBox()
		Me.RadTextBox3 = New Telerik.WinControls.UI.RadTextBox()
		Me.RadTextBox4 = New Telerik.WinControls.UI.RadTextBox()
		Me.RadTextBox5 = New Telerik.WinControls.UI.RadTextBox()
		Me.RadLabel25 = New Telerik.WinControls.UI.RadLabel()
		Me.RadLabel26 = New Telerik.WinControls.UI.RadLabel()
		Me.RadTextBox6 = New Telerik.WinControls.UI.RadTextBox()
		Me.RadLabel27 = New Telerik.WinControls.UI.RadLabel()
		Me.RadTextBox7 = New Telerik.WinControls.UI.RadTextBox()
		Me.RadLabel28 = New Telerik.WinControls.UI.RadLabel()
		Me.RadTextBox8 = New Telerik.WinControls.UI.RadTextBox()
		Me.RadLabel29 = New Telerik.WinControls.UI.RadLabel()
		Me.RadTextBox9 = New Telerik.WinControls.UI.RadTextBox()
		Me.RadTextBox10 = New Telerik.WinControls.UI.RadTextBox()
		Me.RadLabel31 = New Telerik.WinControls.UI.RadLabel()
		Me.RadLabel32 = New Telerik.WinControls.UI.RadLabel()
		Me.RadTextBox11 = New Telerik.WinControls.UI.RadTextBox()
		Me.RadTextBox12 = New Telerik.WinControls.UI.RadTextBox()
		Me.RadLabel33 = New Telerik.WinControls.UI.RadLabel()
		Me.RadTextBox13 = New Telerik.WinControls.UI.RadTextBox()
		Me.RadLabel34 = New Telerik.WinControls.UI.RadLabel()
		Me.RadTextBox14 = New Telerik.WinControls.UI.RadTextBox()
		Me.RadLabel35 = New Telerik.WinControls.UI.RadLabel()
		Me.RadTextBox15 = New Telerik.WinControls.UI.RadTextBox()
		Me.RadTextBox16 = New Telerik.WinControls.UI.RadTextBox()
		Me.RadTextBox17 = New Telerik.WinControls.UI.RadTextBox()
		Me.RadLabel36 = New Telerik.WinControls.UI.RadLabel()
		Me.RadTextBox18 = New Telerik.WinControls.UI.RadTextBox()
		Me.RadLabel37 = New Telerik.WinControls.UI.RadLabel()
		Me.ComboBox3 = New System.Windows.Forms.ComboBox()
		Me.RadLabel38 = New Telerik.WinControls.UI.RadLabel()
		Me.RadTextBox19 = New Telerik.WinControls.UI.RadTextBox()
		Me.RadLabel39 = New Telerik.WinControls.UI.RadLabel()
		Me.RadTextBox20 = New Telerik.WinControls.UI.RadTextBox()
		Me.RadLabel40 = New Telerik.WinControls.UI.RadLabel()
		Me.RadLabel41 = New Telerik.WinControls.UI.RadLabel()
		Me.RadTextBox21 = New Telerik.WinControls.UI.RadTextBox()
		Me.RadLabel42 = New Telerik.WinControls.UI.RadLabel()
		Me.RadTextBox22 = New Telerik.WinControls.UI.RadTextBox()
		Me.RadTextBox23 = New Telerik.WinControls.UI.RadTextBox()
		Me.TabPage2 = New System.Windows.Forms.TabPage()
		Me.RadTextBox24 = New Telerik.WinControls.UI.RadTextBox()
		Me.CheckBox2 = New System.Windows.Forms.CheckBox()
		Me.RadLabel43 = New Telerik.WinControls.UI.RadLabel()
		Me.MaskedTextBox1 = New System.Windows.Forms.MaskedTextBox()
		Me.RadLabel44 = New Telerik.WinControls.UI.RadLabel()
		Me.RadTextBox25 = New Telerik.WinControls.UI.RadTextBox()
		Me.RadTextBox26 = New Telerik.WinControls.UI.RadTextBox()
		Me.CheckBox3 = New System.Windows.Forms.CheckBox()
		Me.RadLabel45 = New Telerik.WinControls.UI.RadLabel()
		Me.ComboBox4 = New System.Windows.Forms.ComboBox()
		Me.RadLabel46 = New Telerik.WinControls.UI.RadLabel()
		Me.RadLabel47 = New Telerik.WinControls.UI.RadLabel()
		Me.ComboBox5 = New System.Windows.Forms.ComboBox()
		Me.ComboBox6 = New System.Windows.Forms.ComboBox()
		Me.ComboBox7 = New System.Windows.Forms.ComboBox()
		Me.Label1 = New System.Windows.Forms.Label()
		Me.RadButton1 = New Telerik.WinControls.UI.RadButton()
		Me.RadLabel48 = New Telerik.WinControls.UI.RadLabel()
		Me.ComboBox8 = New System.Windows.Forms.ComboBox()
		Me.RadLabel49 = New Telerik.WinControls.UI.RadLabel()
		Me.RadTextBox27 = New Telerik.WinControls.UI.RadTextBox()
		Me.RadTextBox28 = New Telerik.WinControls.UI.RadTextBox()
		Me.RadLabel50 = New Telerik.WinControls.UI.RadLabel()
		Me.TextBox1 = New System.Windows.Forms.TextBox()
		Me.Label3 = New System.Windows.Forms.Label()
		Me.RadTextBox29 = New Telerik.WinControls.UI.RadTextBox()
		Me.RadTextBox30 = New Telerik.WinControls.UI.RadTextBox()
		Me.RadButton2 = New Telerik.WinControls.UI.RadButton()
		Me.RadTextBox31 = New Telerik.WinControls.UI.RadTextBox()
		Me.RadLabel51 = New Telerik.WinControls.UI.RadLabel()
		Me.ComboBox9 = New System.Windows.Forms.ComboBox()
		Me.RadTextBox32 = New Telerik.WinControls.UI.RadTextBox()
		Me.ComboBox10 = New System.Windows.Forms.ComboBox()
		Me.CheckBox4 = New System.Windows.Forms.CheckBox()
		Me.ComboBox11 = New System.Windows.Forms.ComboBox()
		Me.Label4 = New System.Windows.Forms.Label()
		Me.TextBox2 = New System.Windows.Forms.TextBox()
		Me.RadLabel52 = New Telerik.WinControls.UI.RadLabel()
		Me.TextBox3 = New System.Windows.Forms.TextBox()
		Me.ComboBox12 = New System.Windows.Forms.ComboBox()
		Me.RadTextBox33 = New Telerik.WinControls.UI.RadTextBox()
		Me.RadLabel53 = New Telerik.WinControls.UI.RadLabel()
		Me.Label5 = New System.Windows.Forms.Label()
		Me.TextBox4 = New System.Windows.Forms.TextBox()
		Me.CheckBox5 = New System.Windows.Forms.CheckBox()
		Me.Label8 = New System.Windows.Forms.Label()
		Me.CheckBox6 = New System.Windows.Forms.CheckBox()
		Me.Label9 = New System.Windows.Forms.Label()
		Me.RadTextBox34 = New Telerik.WinControls.UI.RadTextBox()
		Me.RadLabel54 = New Telerik.WinControls.UI.RadLabel()
		Me.TabPage3 = New System.Windows.Forms.TabPage()
		Me.Label10 = New System.Windows.Forms.Label()
		Me.TabPage4 = New System.Windows.Forms.TabPage()
		Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
		Me.Label11 = New System.Windows.Forms.Label()
		Me.RadButton3 = New Telerik.WinControls.UI.RadButton()
		Me.RadButton4 = New Telerik.WinControls.UI.RadButton()
		Me.dtpFecha = New Telerik.WinControls.UI.RadDateTimePicker()
		Me.Label2 = New System.Windows.Forms.Label()
		Me.clTransID = New System.Windows.Forms.DataGridViewTextBoxColumn()
		Me.clFecha = New System.Windows.Forms.DataGridViewTextBoxColumn()
		Me.clCarrier = New System.Windows.Forms.DataGridViewTextBoxColumn()
		Me.clTelefono = New System.Windows.Forms.DataGridViewTextBoxColumn()
		Me.clFolio = New System.Windows.Forms.DataGridViewTextBoxColumn()
		Me.clEstatus = New System.Windows.Forms.DataGridViewTextBoxColumn()
		Me.clMonto = New System.Windows.Forms.DataGridViewTextBoxColumn()
		Me.clCargo = New System.Windows.Forms.DataGridViewTextBoxColumn()
		Me.clAbono = New System.Windows.Forms.DataGridViewTextBoxColumn()
		Me.clBolsa = New System.Windows.Forms.DataGridViewTextBoxColumn()
		Me.clComision = New System.Windows.Forms.DataGridViewTextBoxColumn()
		Me.clSaldoFinal = New System.Windows.Forms.DataGridViewTextBoxColumn()
		CType(Me.RadPanelBar1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.RadPanelBar1.SuspendLayout()
		CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.btnExport, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.btnBuscar, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.dgRecargaReporte, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RadLabel12, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.TabPage1.SuspendLayout()
		CType(Me.RadLabel24, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RadTextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RadTextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RadTextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RadTextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RadTextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RadLabel25, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RadLabel26, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RadTextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RadLabel27, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RadTextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RadLabel28, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RadTextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RadLabel29, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RadTextBox9, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RadTextBox10, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RadLabel31, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RadLabel32, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RadTextBox11, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RadTextBox12, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RadLabel33, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RadTextBox13, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RadLabel34, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RadTextBox14, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RadLabel35, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RadTextBox15, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RadTextBox16, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RadTextBox17, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RadLabel36, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RadTextBox18, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RadLabel37, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RadLabel38, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RadTextBox19, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RadLabel39, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RadTextBox20, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RadLabel40, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RadLabel41, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RadTextBox21, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RadLabel42, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RadTextBox22, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RadTextBox23, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.TabPage2.SuspendLayout()
		CType(Me.RadTextBox24, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RadLabel43, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RadLabel44, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RadTextBox25, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RadTextBox26, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RadLabel45, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RadLabel46, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RadLabel47, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RadButton1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RadLabel48, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RadLabel49, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RadTextBox27, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RadTextBox28, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RadLabel50, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RadTextBox29, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RadTextBox30, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RadButton2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RadTextBox31, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RadLabel51, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RadTextBox32, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RadLabel52, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RadTextBox33, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RadLabel53, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RadTextBox34, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RadLabel54, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.TabPage3.SuspendLayout()
		Me.TabPage4.SuspendLayout()
		CType(Me.RadButton3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RadButton4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.dtpFecha, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'RadPanelBar1
		Me.RadPanelBar1.BackColor = System.Drawing.SystemColors.MenuHighlight
		Me.RadPanelBar1.Caption = "Default Caption"
		Me.RadPanelBar1.CaptionTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadPanelBar1.Controls.Add(Me.btnCerrar)
		Me.RadPanelBar1.Controls.Add(Me.btnExport)
		Me.RadPanelBar1.Controls.Add(Me.btnBuscar)
		Me.RadPanelBar1.Dock = System.Windows.Forms.DockStyle.Bottom
		Me.RadPanelBar1.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadPanelBarGroupElement1})
		Me.RadPanelBar1.Location = New System.Drawing.Point(0, 647)
		Me.RadPanelBar1.Name = "RadPanelBar1"
		Me.RadPanelBar1.Size = New System.Drawing.Size(886, 86)
		Me.RadPanelBar1.TabIndex = 17
		Me.RadPanelBar1.Text = "RadPanelBar1"
		'btnCerrar
		Me.btnCerrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.btnCerrar.BackColor = System.Drawing.Color.Transparent
		Me.btnCerrar.Cursor = System.Windows.Forms.Cursors.Hand
		Me.btnCerrar.DialogResult = System.Windows.Forms.DialogResult.Cancel
		Me.btnCerrar.ForeColor = System.Drawing.Color.MidnightBlue
		Me.btnCerrar.Image = My.Resources.Resources.Close1
		Me.btnCerrar.Location = New System.Drawing.Point(797, 35)
		Me.btnCerrar.Name = "btnCerrar"
		Me.btnCerrar.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
		Me.btnCerrar.Size = New System.Drawing.Size(79, 39)
		Me.btnCerrar.TabIndex = 11
		Me.btnCerrar.Text = "&Cerrar"
		Me.btnCerrar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
		Me.ToolTip1.SetToolTip(Me.btnCerrar, "Clic para cerrar pantalla de productos.")
		'btnExport
		Me.btnExport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.btnExport.BackColor = System.Drawing.Color.Transparent
		Me.btnExport.Cursor = System.Windows.Forms.Cursors.Hand
		Me.btnExport.Image = My.Resources.Resources.export_excel_icon
		Me.btnExport.Location = New System.Drawing.Point(707, 35)
		Me.btnExport.Name = "btnExport"
		Me.btnExport.Size = New System.Drawing.Size(79, 39)
		Me.btnExport.TabIndex = 12
		Me.btnExport.Text = "E&xportar"
		Me.btnExport.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
		'btnBuscar
		Me.btnBuscar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.btnBuscar.BackColor = System.Drawing.Color.Transparent
		Me.btnBuscar.Cursor = System.Windows.Forms.Cursors.Hand
		Me.btnBuscar.ForeColor = System.Drawing.Color.MidnightBlue
		Me.btnBuscar.Image = My.Resources.Resources.Buscar
		Me.btnBuscar.Location = New System.Drawing.Point(617, 35)
		Me.btnBuscar.Name = "btnBuscar"
		Me.btnBuscar.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
		Me.btnBuscar.Size = New System.Drawing.Size(79, 39)
		Me.btnBuscar.TabIndex = 6
		Me.btnBuscar.Text = "&Buscar"
		Me.btnBuscar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
		Me.ToolTip1.SetToolTip(Me.btnBuscar, "De clic sobre el este botón para realizar la busqueda de algun producto, recuerde " & _
				"que puede realizar busquedas por la descripción e identificador.")
		'RadPanelBarGroupElement1
		Me.RadPanelBarGroupElement1.Caption = "Reporte Pago de Servicios y Tiempo Aire"
		Me.RadPanelBarGroupElement1.ContentPanel.BackColor = System.Drawing.SystemColors.Control
		Me.RadPanelBarGroupElement1.ContentPanel.CausesValidation = True
		Me.RadPanelBarGroupElement1.Expanded = True
		Me.RadPanelBarGroupElement1.GroupCollapseExplorerBarImage = CType(resources.GetObject("RadPanelBarGroupElement1.GroupCollapseExplorerBarImage"), System.Drawing.Image)
		Me.RadPanelBarGroupElement1.GroupCollapseVSImage = CType(resources.GetObject("RadPanelBarGroupElement1.GroupCollapseVSImage"), System.Drawing.Image)
		Me.RadPanelBarGroupElement1.GroupExpandExplorerBarImage = CType(resources.GetObject("RadPanelBarGroupElement1.GroupExpandExplorerBarImage"), System.Drawing.Image)
		Me.RadPanelBarGroupElement1.GroupExpandVSImage = CType(resources.GetObject("RadPanelBarGroupElement1.GroupExpandVSImage"), System.Drawing.Image)
		Me.RadPanelBarGroupElement1.Name = "RadPanelBarGroupElement1"
		Me.RadPanelBarGroupElement1.Selected = True
		Me.RadPanelBarGroupElement1.Text = "Reporte Pago de Servicios y Tiempo Aire"
		'dgRecargaReporte
		Me.dgRecargaReporte.AllowUserToAddRows = False
		Me.dgRecargaReporte.AllowUserToDeleteRows = False
		Me.dgRecargaReporte.AllowUserToOrderColumns = True
		Me.dgRecargaReporte.AllowUserToResizeRows = False
		DataGridViewCellStyle1.BackColor = System.Drawing.Color.AliceBlue
		DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
		DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
		DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.White
		Me.dgRecargaReporte.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
		Me.dgRecargaReporte.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
					Or System.Windows.Forms.AnchorStyles.Left) _
					Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.dgRecargaReporte.BackgroundColor = System.Drawing.Color.White
		DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
		DataGridViewCellStyle2.BackColor = System.Drawing.Color.AliceBlue
		DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
		DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
		DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.White
		DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
		Me.dgRecargaReporte.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
		Me.dgRecargaReporte.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
		Me.dgRecargaReporte.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.clTransID, Me.clFecha, Me.clCarrier, Me.clTelefono, Me.clFolio, Me.clEstatus, Me.clMonto, Me.clCargo, Me.clAbono, Me.clBolsa, Me.clComision, Me.clSaldoFinal})
		DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
		DataGridViewCellStyle15.BackColor = System.Drawing.SystemColors.Window
		DataGridViewCellStyle15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		DataGridViewCellStyle15.ForeColor = System.Drawing.Color.MidnightBlue
		DataGridViewCellStyle15.SelectionBackColor = System.Drawing.SystemColors.Highlight
		DataGridViewCellStyle15.SelectionForeColor = System.Drawing.SystemColors.HighlightText
		DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
		Me.dgRecargaReporte.DefaultCellStyle = DataGridViewCellStyle15
		Me.dgRecargaReporte.Location = New System.Drawing.Point(12, 80)
		Me.dgRecargaReporte.MultiSelect = False
		Me.dgRecargaReporte.Name = "dgRecargaReporte"
		Me.dgRecargaReporte.ReadOnly = True
		DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
		DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
		DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
		DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
		DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
		DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
		Me.dgRecargaReporte.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
		Me.dgRecargaReporte.RowHeadersVisible = False
		Me.dgRecargaReporte.RowTemplate.Height = 24
		Me.dgRecargaReporte.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
		Me.dgRecargaReporte.Size = New System.Drawing.Size(862, 561)
		Me.dgRecargaReporte.TabIndex = 18
		'cbBolsa
		Me.cbBolsa.BackColor = System.Drawing.Color.AliceBlue
		Me.cbBolsa.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cbBolsa.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.cbBolsa.Font = New System.Drawing.Font("Calibri", 9.0!)
		Me.cbBolsa.FormattingEnabled = True
		Me.cbBolsa.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.cbBolsa.IntegralHeight = False
		Me.cbBolsa.Location = New System.Drawing.Point(64, 42)
		Me.cbBolsa.Name = "cbBolsa"
		Me.cbBolsa.Size = New System.Drawing.Size(238, 22)
		Me.cbBolsa.TabIndex = 115
		Me.cbBolsa.Tag = "Bolsa"
		'RadLabel12
		Me.RadLabel12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadLabel12.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel12.Location = New System.Drawing.Point(17, 44)
		Me.RadLabel12.Margin = New System.Windows.Forms.Padding(4)
		Me.RadLabel12.Name = "RadLabel12"
		Me.RadLabel12.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel12.Size = New System.Drawing.Size(40, 16)
		Me.RadLabel12.TabIndex = 20
		Me.RadLabel12.Text = "Bolsa:"
		'TabPage1
		Me.TabPage1.BackColor = System.Drawing.Color.AliceBlue
		Me.TabPage1.Controls.Add(Me.RadLabel24)
		Me.TabPage1.Controls.Add(Me.RadTextBox1)
		Me.TabPage1.Controls.Add(Me.RadTextBox2)
		Me.TabPage1.Controls.Add(Me.CheckBox1)
		Me.TabPage1.Controls.Add(Me.ComboBox1)
		Me.TabPage1.Controls.Add(Me.ComboBox2)
		Me.TabPage1.Controls.Add(Me.RadTextBox3)
		Me.TabPage1.Controls.Add(Me.RadTextBox4)
		Me.TabPage1.Controls.Add(Me.RadTextBox5)
		Me.TabPage1.Controls.Add(Me.RadLabel25)
		Me.TabPage1.Controls.Add(Me.RadLabel26)
		Me.TabPage1.Controls.Add(Me.RadTextBox6)
		Me.TabPage1.Controls.Add(Me.RadLabel27)
		Me.TabPage1.Controls.Add(Me.RadTextBox7)
		Me.TabPage1.Controls.Add(Me.RadLabel28)
		Me.TabPage1.Controls.Add(Me.RadTextBox8)
		Me.TabPage1.Controls.Add(Me.RadLabel29)
		Me.TabPage1.Controls.Add(Me.RadTextBox9)
		Me.TabPage1.Controls.Add(Me.RadTextBox10)
		Me.TabPage1.Controls.Add(Me.RadLabel31)
		Me.TabPage1.Controls.Add(Me.RadLabel32)
		Me.TabPage1.Controls.Add(Me.RadTextBox11)
		Me.TabPage1.Controls.Add(Me.RadTextBox12)
		Me.TabPage1.Controls.Add(Me.RadLabel33)
		Me.TabPage1.Controls.Add(Me.RadTextBox13)
		Me.TabPage1.Controls.Add(Me.RadLabel34)
		Me.TabPage1.Controls.Add(Me.RadTextBox14)
		Me.TabPage1.Controls.Add(Me.RadLabel35)
		Me.TabPage1.Controls.Add(Me.RadTextBox15)
		Me.TabPage1.Controls.Add(Me.RadTextBox16)
		Me.TabPage1.Controls.Add(Me.RadTextBox17)
		Me.TabPage1.Controls.Add(Me.RadLabel36)
		Me.TabPage1.Controls.Add(Me.RadTextBox18)
		Me.TabPage1.Controls.Add(Me.RadLabel37)
		Me.TabPage1.Controls.Add(Me.ComboBox3)
		Me.TabPage1.Controls.Add(Me.RadLabel38)
		Me.TabPage1.Controls.Add(Me.RadTextBox19)
		Me.TabPage1.Controls.Add(Me.RadLabel39)
		Me.TabPage1.Controls.Add(Me.RadTextBox20)
		Me.TabPage1.Controls.Add(Me.RadLabel40)
		Me.TabPage1.Controls.Add(Me.RadLabel41)
		Me.TabPage1.Controls.Add(Me.RadTextBox21)
		Me.TabPage1.Controls.Add(Me.RadLabel42)
		Me.TabPage1.Controls.Add(Me.RadTextBox22)
		Me.TabPage1.Controls.Add(Me.RadTextBox23)
		Me.TabPage1.ImageIndex = 0
		Me.TabPage1.Location = New System.Drawing.Point(4, 24)
		Me.TabPage1.Name = "TabPage1"
		Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
		Me.TabPage1.Size = New System.Drawing.Size(1163, 169)
		Me.TabPage1.TabIndex = 0
		Me.TabPage1.Text = "Información"
		'RadLabel24
		Me.RadLabel24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
					Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.RadLabel24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadLabel24.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel24.Location = New System.Drawing.Point(6, 143)
		Me.RadLabel24.Margin = New System.Windows.Forms.Padding(4)
		Me.RadLabel24.Name = "RadLabel24"
		Me.RadLabel24.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel24.Size = New System.Drawing.Size(87, 16)
		Me.RadLabel24.TabIndex = 118
		Me.RadLabel24.Text = "Obervaciones:"
		'RadTextBox1
		Me.RadTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadTextBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.RadTextBox1.Location = New System.Drawing.Point(113, 141)
		Me.RadTextBox1.Margin = New System.Windows.Forms.Padding(4)
		Me.RadTextBox1.MaxLength = 200
		Me.RadTextBox1.Name = "RadTextBox1"
		Me.RadTextBox1.RootElement.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.RadTextBox1.Size = New System.Drawing.Size(724, 21)
		Me.RadTextBox1.TabIndex = 119
		Me.RadTextBox1.Tag = "ObservacionesCliente"
		'RadTextBox2
		Me.RadTextBox2.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadTextBox2.Location = New System.Drawing.Point(1135, 30)
		Me.RadTextBox2.Margin = New System.Windows.Forms.Padding(4)
		Me.RadTextBox2.MaxLength = 5
		Me.RadTextBox2.Name = "RadTextBox2"
		Me.RadTextBox2.ReadOnly = True
		Me.RadTextBox2.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadTextBox2.Size = New System.Drawing.Size(10, 20)
		Me.RadTextBox2.TabIndex = 2
		Me.RadTextBox2.TabStop = False
		Me.RadTextBox2.Tag = "idPoliza"
		Me.RadTextBox2.Visible = False
		'CheckBox1
		Me.CheckBox1.AutoSize = True
		Me.CheckBox1.Location = New System.Drawing.Point(947, 9)
		Me.CheckBox1.Name = "CheckBox1"
		Me.CheckBox1.Size = New System.Drawing.Size(114, 17)
		Me.CheckBox1.TabIndex = 117
		Me.CheckBox1.Text = "Público en general"
		Me.CheckBox1.UseVisualStyleBackColor = True
		'ComboBox1
		Me.ComboBox1.BackColor = System.Drawing.Color.AliceBlue
		Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ComboBox1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.ComboBox1.Font = New System.Drawing.Font("Calibri", 9.0!)
		Me.ComboBox1.FormattingEnabled = True
		Me.ComboBox1.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.ComboBox1.IntegralHeight = False
		Me.ComboBox1.Location = New System.Drawing.Point(478, 88)
		Me.ComboBox1.Name = "ComboBox1"
		Me.ComboBox1.Size = New System.Drawing.Size(212, 22)
		Me.ComboBox1.TabIndex = 116
		Me.ComboBox1.Tag = "PAC"
		'ComboBox2
		Me.ComboBox2.BackColor = System.Drawing.Color.AliceBlue
		Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ComboBox2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.ComboBox2.Font = New System.Drawing.Font("Calibri", 9.0!)
		Me.ComboBox2.FormattingEnabled = True
		Me.ComboBox2.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.ComboBox2.IntegralHeight = False
		Me.ComboBox2.Location = New System.Drawing.Point(334, 88)
		Me.ComboBox2.Name = "ComboBox2"
		Me.ComboBox2.Size = New System.Drawing.Size(82, 22)
		Me.ComboBox2.TabIndex = 115
		Me.ComboBox2.Tag = "PAC"
		'RadTextBox3
		Me.RadTextBox3.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadTextBox3.Location = New System.Drawing.Point(1068, 62)
		Me.RadTextBox3.Margin = New System.Windows.Forms.Padding(4)
		Me.RadTextBox3.MaxLength = 5
		Me.RadTextBox3.Name = "RadTextBox3"
		Me.RadTextBox3.ReadOnly = True
		Me.RadTextBox3.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadTextBox3.Size = New System.Drawing.Size(35, 20)
		Me.RadTextBox3.TabIndex = 3
		Me.RadTextBox3.TabStop = False
		Me.RadTextBox3.Tag = "ClavePais"
		Me.RadTextBox3.Visible = False
		'RadTextBox4
		Me.RadTextBox4.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadTextBox4.Location = New System.Drawing.Point(1068, 36)
		Me.RadTextBox4.Margin = New System.Windows.Forms.Padding(4)
		Me.RadTextBox4.MaxLength = 5
		Me.RadTextBox4.Name = "RadTextBox4"
		Me.RadTextBox4.ReadOnly = True
		Me.RadTextBox4.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadTextBox4.Size = New System.Drawing.Size(35, 20)
		Me.RadTextBox4.TabIndex = 3
		Me.RadTextBox4.TabStop = False
		Me.RadTextBox4.Tag = "ClaveEstado"
		Me.RadTextBox4.Visible = False
		'RadTextBox5
		Me.RadTextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadTextBox5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.RadTextBox5.Location = New System.Drawing.Point(377, 116)
		Me.RadTextBox5.Margin = New System.Windows.Forms.Padding(4)
		Me.RadTextBox5.MaxLength = 100
		Me.RadTextBox5.Name = "RadTextBox5"
		Me.RadTextBox5.RootElement.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.RadTextBox5.Size = New System.Drawing.Size(237, 21)
		Me.RadTextBox5.TabIndex = 33
		Me.RadTextBox5.Tag = "Telefonos"
		'RadLabel25
		Me.RadLabel25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadLabel25.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel25.Location = New System.Drawing.Point(618, 118)
		Me.RadLabel25.Margin = New System.Windows.Forms.Padding(4)
		Me.RadLabel25.Name = "RadLabel25"
		Me.RadLabel25.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel25.Size = New System.Drawing.Size(32, 16)
		Me.RadLabel25.TabIndex = 28
		Me.RadLabel25.Text = "web:"
		'RadLabel26
		Me.RadLabel26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadLabel26.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel26.Location = New System.Drawing.Point(315, 118)
		Me.RadLabel26.Margin = New System.Windows.Forms.Padding(4)
		Me.RadLabel26.Name = "RadLabel26"
		Me.RadLabel26.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel26.Size = New System.Drawing.Size(58, 16)
		Me.RadLabel26.TabIndex = 32
		Me.RadLabel26.Text = "Teléfono:"
		'RadTextBox6
		Me.RadTextBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadTextBox6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.RadTextBox6.Location = New System.Drawing.Point(653, 116)
		Me.RadTextBox6.Margin = New System.Windows.Forms.Padding(4)
		Me.RadTextBox6.MaxLength = 100
		Me.RadTextBox6.Name = "RadTextBox6"
		Me.RadTextBox6.RootElement.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.RadTextBox6.Size = New System.Drawing.Size(184, 21)
		Me.RadTextBox6.TabIndex = 29
		Me.RadTextBox6.Tag = "PaginaWeb"
		'RadLabel27
		Me.RadLabel27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadLabel27.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel27.Location = New System.Drawing.Point(30, 116)
		Me.RadLabel27.Margin = New System.Windows.Forms.Padding(4)
		Me.RadLabel27.Name = "RadLabel27"
		Me.RadLabel27.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel27.Size = New System.Drawing.Size(39, 16)
		Me.RadLabel27.TabIndex = 26
		Me.RadLabel27.Text = "email:"
		'RadTextBox7
		Me.RadTextBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadTextBox7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.RadTextBox7.Location = New System.Drawing.Point(73, 114)
		Me.RadTextBox7.Margin = New System.Windows.Forms.Padding(4)
		Me.RadTextBox7.MaxLength = 1000
		Me.RadTextBox7.Name = "RadTextBox7"
		Me.RadTextBox7.RootElement.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.RadTextBox7.Size = New System.Drawing.Size(238, 21)
		Me.RadTextBox7.TabIndex = 27
		Me.RadTextBox7.Tag = "eMail"
		'RadLabel28
		Me.RadLabel28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadLabel28.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel28.Location = New System.Drawing.Point(842, 116)
		Me.RadLabel28.Margin = New System.Windows.Forms.Padding(4)
		Me.RadLabel28.Name = "RadLabel28"
		Me.RadLabel28.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel28.Size = New System.Drawing.Size(60, 16)
		Me.RadLabel28.TabIndex = 30
		Me.RadLabel28.Text = "Contacto:"
		'RadTextBox8
		Me.RadTextBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadTextBox8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.RadTextBox8.Location = New System.Drawing.Point(908, 116)
		Me.RadTextBox8.Margin = New System.Windows.Forms.Padding(4)
		Me.RadTextBox8.MaxLength = 100
		Me.RadTextBox8.Name = "RadTextBox8"
		Me.RadTextBox8.RootElement.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.RadTextBox8.Size = New System.Drawing.Size(248, 21)
		Me.RadTextBox8.TabIndex = 31
		Me.RadTextBox8.Tag = "Contacto"
		'RadLabel29
		Me.RadLabel29.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
					Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.RadLabel29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadLabel29.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel29.Location = New System.Drawing.Point(14, 9)
		Me.RadLabel29.Margin = New System.Windows.Forms.Padding(4)
		Me.RadLabel29.Name = "RadLabel29"
		Me.RadLabel29.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel29.Size = New System.Drawing.Size(54, 16)
		Me.RadLabel29.TabIndex = 0
		Me.RadLabel29.Text = "Nombre:"
		'RadTextBox9
		Me.RadTextBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadTextBox9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.RadTextBox9.Location = New System.Drawing.Point(73, 7)
		Me.RadTextBox9.Margin = New System.Windows.Forms.Padding(4)
		Me.RadTextBox9.MaxLength = 300
		Me.RadTextBox9.Name = "RadTextBox9"
		Me.RadTextBox9.RootElement.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.RadTextBox9.Size = New System.Drawing.Size(603, 21)
		Me.RadTextBox9.TabIndex = 1
		Me.RadTextBox9.Tag = "Nombre"
		'RadTextBox10
		Me.RadTextBox10.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
		Me.RadTextBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadTextBox10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.RadTextBox10.Location = New System.Drawing.Point(762, 7)
		Me.RadTextBox10.Margin = New System.Windows.Forms.Padding(4)
		Me.RadTextBox10.MaxLength = 13
		Me.RadTextBox10.Name = "RadTextBox10"
		Me.RadTextBox10.RootElement.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.RadTextBox10.Size = New System.Drawing.Size(153, 21)
		Me.RadTextBox10.TabIndex = 3
		Me.RadTextBox10.Tag = "RFC"
		'RadLabel31
		Me.RadLabel31.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
					Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.RadLabel31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadLabel31.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel31.Location = New System.Drawing.Point(723, 9)
		Me.RadLabel31.Margin = New System.Windows.Forms.Padding(4)
		Me.RadLabel31.Name = "RadLabel31"
		Me.RadLabel31.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel31.Size = New System.Drawing.Size(34, 16)
		Me.RadLabel31.TabIndex = 2
		Me.RadLabel31.Text = "RFC:"
		'RadLabel32
		Me.RadLabel32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadLabel32.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel32.Location = New System.Drawing.Point(30, 36)
		Me.RadLabel32.Margin = New System.Windows.Forms.Padding(4)
		Me.RadLabel32.Name = "RadLabel32"
		Me.RadLabel32.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel32.Size = New System.Drawing.Size(38, 16)
		Me.RadLabel32.TabIndex = 4
		Me.RadLabel32.Text = "Calle:"
		'RadTextBox11
		Me.RadTextBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadTextBox11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.RadTextBox11.Location = New System.Drawing.Point(73, 34)
		Me.RadTextBox11.Margin = New System.Windows.Forms.Padding(4)
		Me.RadTextBox11.MaxLength = 100
		Me.RadTextBox11.Name = "RadTextBox11"
		Me.RadTextBox11.RootElement.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.RadTextBox11.Size = New System.Drawing.Size(603, 21)
		Me.RadTextBox11.TabIndex = 5
		Me.RadTextBox11.Tag = "Calle"
		'RadTextBox12
		Me.RadTextBox12.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadTextBox12.Location = New System.Drawing.Point(1131, 4)
		Me.RadTextBox12.Margin = New System.Windows.Forms.Padding(4)
		Me.RadTextBox12.MaxLength = 5
		Me.RadTextBox12.Name = "RadTextBox12"
		Me.RadTextBox12.ReadOnly = True
		Me.RadTextBox12.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadTextBox12.Size = New System.Drawing.Size(11, 20)
		Me.RadTextBox12.TabIndex = 2
		Me.RadTextBox12.TabStop = False
		Me.RadTextBox12.Tag = "idUsuario"
		Me.RadTextBox12.Visible = False
		'RadLabel33
		Me.RadLabel33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadLabel33.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel33.Location = New System.Drawing.Point(696, 35)
		Me.RadLabel33.Margin = New System.Windows.Forms.Padding(4)
		Me.RadLabel33.Name = "RadLabel33"
		Me.RadLabel33.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel33.Size = New System.Drawing.Size(61, 16)
		Me.RadLabel33.TabIndex = 6
		Me.RadLabel33.Text = "Núm. Ext:"
		'RadTextBox13
		Me.RadTextBox13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadTextBox13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.RadTextBox13.Location = New System.Drawing.Point(762, 34)
		Me.RadTextBox13.Margin = New System.Windows.Forms.Padding(4)
		Me.RadTextBox13.MaxLength = 50
		Me.RadTextBox13.Name = "RadTextBox13"
		Me.RadTextBox13.RootElement.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.RadTextBox13.Size = New System.Drawing.Size(87, 21)
		Me.RadTextBox13.TabIndex = 7
		Me.RadTextBox13.Tag = "NumeroExterior"
		'RadLabel34
		Me.RadLabel34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadLabel34.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel34.Location = New System.Drawing.Point(886, 36)
		Me.RadLabel34.Margin = New System.Windows.Forms.Padding(4)
		Me.RadLabel34.Name = "RadLabel34"
		Me.RadLabel34.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel34.Size = New System.Drawing.Size(56, 16)
		Me.RadLabel34.TabIndex = 8
		Me.RadLabel34.Text = "Núm. Int:"
		'RadTextBox14
		Me.RadTextBox14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadTextBox14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.RadTextBox14.Location = New System.Drawing.Point(947, 34)
		Me.RadTextBox14.Margin = New System.Windows.Forms.Padding(4)
		Me.RadTextBox14.MaxLength = 50
		Me.RadTextBox14.Name = "RadTextBox14"
		Me.RadTextBox14.RootElement.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.RadTextBox14.Size = New System.Drawing.Size(113, 21)
		Me.RadTextBox14.TabIndex = 9
		Me.RadTextBox14.Tag = "NumeroInterior"
		'RadLabel35
		Me.RadLabel35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadLabel35.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel35.Location = New System.Drawing.Point(697, 91)
		Me.RadLabel35.Margin = New System.Windows.Forms.Padding(4)
		Me.RadLabel35.Name = "RadLabel35"
		Me.RadLabel35.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel35.Size = New System.Drawing.Size(60, 16)
		Me.RadLabel35.TabIndex = 22
		Me.RadLabel35.Text = "C. Postal:"
		'RadTextBox15
		Me.RadTextBox15.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadTextBox15.Location = New System.Drawing.Point(1113, 4)
		Me.RadTextBox15.Margin = New System.Windows.Forms.Padding(4)
		Me.RadTextBox15.MaxLength = 5
		Me.RadTextBox15.Name = "RadTextBox15"
		Me.RadTextBox15.ReadOnly = True
		Me.RadTextBox15.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadTextBox15.Size = New System.Drawing.Size(10, 20)
		Me.RadTextBox15.TabIndex = 1
		Me.RadTextBox15.TabStop = False
		Me.RadTextBox15.Tag = "idCliente"
		Me.RadTextBox15.Visible = False
		'RadTextBox16
		Me.RadTextBox16.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadTextBox16.Location = New System.Drawing.Point(1147, 4)
		Me.RadTextBox16.Margin = New System.Windows.Forms.Padding(4)
		Me.RadTextBox16.MaxLength = 5
		Me.RadTextBox16.Name = "RadTextBox16"
		Me.RadTextBox16.ReadOnly = True
		Me.RadTextBox16.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadTextBox16.Size = New System.Drawing.Size(9, 20)
		Me.RadTextBox16.TabIndex = 0
		Me.RadTextBox16.TabStop = False
		Me.RadTextBox16.Tag = "idEmpresa"
		Me.RadTextBox16.Visible = False
		'RadTextBox17
		Me.RadTextBox17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadTextBox17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.RadTextBox17.Location = New System.Drawing.Point(762, 89)
		Me.RadTextBox17.Margin = New System.Windows.Forms.Padding(4)
		Me.RadTextBox17.MaxLength = 6
		Me.RadTextBox17.Name = "RadTextBox17"
		Me.RadTextBox17.RootElement.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.RadTextBox17.Size = New System.Drawing.Size(75, 21)
		Me.RadTextBox17.TabIndex = 23
		Me.RadTextBox17.Tag = "CodigoPostal"
		'RadLabel36
		Me.RadLabel36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadLabel36.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel36.Location = New System.Drawing.Point(16, 63)
		Me.RadLabel36.Margin = New System.Windows.Forms.Padding(4)
		Me.RadLabel36.Name = "RadLabel36"
		Me.RadLabel36.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel36.Size = New System.Drawing.Size(52, 16)
		Me.RadLabel36.TabIndex = 10
		Me.RadLabel36.Text = "Colonia:"
		'RadTextBox18
		Me.RadTextBox18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadTextBox18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.RadTextBox18.Location = New System.Drawing.Point(73, 61)
		Me.RadTextBox18.Margin = New System.Windows.Forms.Padding(4)
		Me.RadTextBox18.MaxLength = 100
		Me.RadTextBox18.Name = "RadTextBox18"
		Me.RadTextBox18.RootElement.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.RadTextBox18.Size = New System.Drawing.Size(343, 21)
		Me.RadTextBox18.TabIndex = 11
		Me.RadTextBox18.Tag = "Colonia"
		'RadLabel37
		Me.RadLabel37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadLabel37.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel37.Location = New System.Drawing.Point(438, 61)
		Me.RadLabel37.Margin = New System.Windows.Forms.Padding(4)
		Me.RadLabel37.Name = "RadLabel37"
		Me.RadLabel37.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel37.Size = New System.Drawing.Size(63, 16)
		Me.RadLabel37.TabIndex = 12
		Me.RadLabel37.Text = "Localidad:"
		'ComboBox3
		Me.ComboBox3.BackColor = System.Drawing.Color.AliceBlue
		Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ComboBox3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.ComboBox3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ComboBox3.FormattingEnabled = True
		Me.ComboBox3.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.ComboBox3.Location = New System.Drawing.Point(947, 90)
		Me.ComboBox3.Margin = New System.Windows.Forms.Padding(4)
		Me.ComboBox3.Name = "ComboBox3"
		Me.ComboBox3.Size = New System.Drawing.Size(184, 22)
		Me.ComboBox3.TabIndex = 25
		Me.ComboBox3.Tag = ""
		'RadLabel38
		Me.RadLabel38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadLabel38.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel38.Location = New System.Drawing.Point(947, 71)
		Me.RadLabel38.Margin = New System.Windows.Forms.Padding(4)
		Me.RadLabel38.Name = "RadLabel38"
		Me.RadLabel38.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel38.Size = New System.Drawing.Size(51, 16)
		Me.RadLabel38.TabIndex = 24
		Me.RadLabel38.Text = "Estatus:"
		'RadTextBox19
		Me.RadTextBox19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadTextBox19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.RadTextBox19.Location = New System.Drawing.Point(509, 61)
		Me.RadTextBox19.Margin = New System.Windows.Forms.Padding(4)
		Me.RadTextBox19.MaxLength = 100
		Me.RadTextBox19.Name = "RadTextBox19"
		Me.RadTextBox19.RootElement.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.RadTextBox19.Size = New System.Drawing.Size(167, 21)
		Me.RadTextBox19.TabIndex = 13
		Me.RadTextBox19.Tag = "Localidad"
		'RadLabel39
		Me.RadLabel39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadLabel39.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel39.Location = New System.Drawing.Point(5, 90)
		Me.RadLabel39.Margin = New System.Windows.Forms.Padding(4)
		Me.RadLabel39.Name = "RadLabel39"
		Me.RadLabel39.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel39.Size = New System.Drawing.Size(63, 16)
		Me.RadLabel39.TabIndex = 16
		Me.RadLabel39.Text = "Municipio:"
		'RadTextBox20
		Me.RadTextBox20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadTextBox20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.RadTextBox20.Location = New System.Drawing.Point(73, 88)
		Me.RadTextBox20.Margin = New System.Windows.Forms.Padding(4)
		Me.RadTextBox20.MaxLength = 100
		Me.RadTextBox20.Name = "RadTextBox20"
		Me.RadTextBox20.RootElement.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.RadTextBox20.Size = New System.Drawing.Size(193, 21)
		Me.RadTextBox20.TabIndex = 17
		Me.RadTextBox20.Tag = "Municipio"
		'RadLabel40
		Me.RadLabel40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadLabel40.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel40.Location = New System.Drawing.Point(423, 92)
		Me.RadLabel40.Margin = New System.Windows.Forms.Padding(4)
		Me.RadLabel40.Name = "RadLabel40"
		Me.RadLabel40.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel40.Size = New System.Drawing.Size(48, 16)
		Me.RadLabel40.TabIndex = 18
		Me.RadLabel40.Text = "Estado:"
		'RadLabel41
		Me.RadLabel41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadLabel41.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel41.Location = New System.Drawing.Point(687, 62)
		Me.RadLabel41.Margin = New System.Windows.Forms.Padding(4)
		Me.RadLabel41.Name = "RadLabel41"
		Me.RadLabel41.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel41.Size = New System.Drawing.Size(70, 16)
		Me.RadLabel41.TabIndex = 14
		Me.RadLabel41.Text = "Referencia:"
		'RadTextBox21
		Me.RadTextBox21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadTextBox21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.RadTextBox21.Location = New System.Drawing.Point(1111, 63)
		Me.RadTextBox21.Margin = New System.Windows.Forms.Padding(4)
		Me.RadTextBox21.MaxLength = 100
		Me.RadTextBox21.Name = "RadTextBox21"
		Me.RadTextBox21.RootElement.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.RadTextBox21.Size = New System.Drawing.Size(31, 21)
		Me.RadTextBox21.TabIndex = 19
		Me.RadTextBox21.Tag = "Estado"
		Me.RadTextBox21.Visible = False
		'RadLabel42
		Me.RadLabel42.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadLabel42.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel42.Location = New System.Drawing.Point(294, 90)
		Me.RadLabel42.Margin = New System.Windows.Forms.Padding(4)
		Me.RadLabel42.Name = "RadLabel42"
		Me.RadLabel42.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel42.Size = New System.Drawing.Size(33, 16)
		Me.RadLabel42.TabIndex = 20
		Me.RadLabel42.Text = "País:"
		'RadTextBox22
		Me.RadTextBox22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadTextBox22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.RadTextBox22.Location = New System.Drawing.Point(1027, 63)
		Me.RadTextBox22.Margin = New System.Windows.Forms.Padding(4)
		Me.RadTextBox22.MaxLength = 100
		Me.RadTextBox22.Name = "RadTextBox22"
		Me.RadTextBox22.RootElement.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.RadTextBox22.Size = New System.Drawing.Size(32, 21)
		Me.RadTextBox22.TabIndex = 21
		Me.RadTextBox22.Tag = "Pais"
		Me.RadTextBox22.Visible = False
		'RadTextBox23
		Me.RadTextBox23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadTextBox23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.RadTextBox23.Location = New System.Drawing.Point(762, 61)
		Me.RadTextBox23.Margin = New System.Windows.Forms.Padding(4)
		Me.RadTextBox23.MaxLength = 100
		Me.RadTextBox23.Name = "RadTextBox23"
		Me.RadTextBox23.RootElement.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.RadTextBox23.Size = New System.Drawing.Size(169, 21)
		Me.RadTextBox23.TabIndex = 15
		Me.RadTextBox23.Tag = "Referencia"
		'TabPage2
		Me.TabPage2.BackColor = System.Drawing.Color.AliceBlue
		Me.TabPage2.Controls.Add(Me.RadTextBox24)
		Me.TabPage2.Controls.Add(Me.CheckBox2)
		Me.TabPage2.Controls.Add(Me.RadLabel43)
		Me.TabPage2.Controls.Add(Me.MaskedTextBox1)
		Me.TabPage2.Controls.Add(Me.RadLabel44)
		Me.TabPage2.Controls.Add(Me.RadTextBox25)
		Me.TabPage2.Controls.Add(Me.RadTextBox26)
		Me.TabPage2.Controls.Add(Me.CheckBox3)
		Me.TabPage2.Controls.Add(Me.RadLabel45)
		Me.TabPage2.Controls.Add(Me.ComboBox4)
		Me.TabPage2.Controls.Add(Me.RadLabel46)
		Me.TabPage2.Controls.Add(Me.RadLabel47)
		Me.TabPage2.Controls.Add(Me.ComboBox5)
		Me.TabPage2.Controls.Add(Me.ComboBox6)
		Me.TabPage2.Controls.Add(Me.ComboBox7)
		Me.TabPage2.Controls.Add(Me.Label1)
		Me.TabPage2.Controls.Add(Me.RadButton1)
		Me.TabPage2.Controls.Add(Me.RadLabel48)
		Me.TabPage2.Controls.Add(Me.ComboBox8)
		Me.TabPage2.Controls.Add(Me.RadLabel49)
		Me.TabPage2.Controls.Add(Me.RadTextBox27)
		Me.TabPage2.Controls.Add(Me.RadTextBox28)
		Me.TabPage2.Controls.Add(Me.RadLabel50)
		Me.TabPage2.Controls.Add(Me.TextBox1)
		Me.TabPage2.Controls.Add(Me.Label3)
		Me.TabPage2.Controls.Add(Me.RadTextBox29)
		Me.TabPage2.Controls.Add(Me.RadTextBox30)
		Me.TabPage2.Controls.Add(Me.RadButton2)
		Me.TabPage2.Controls.Add(Me.RadTextBox31)
		Me.TabPage2.Controls.Add(Me.RadLabel51)
		Me.TabPage2.Controls.Add(Me.ComboBox9)
		Me.TabPage2.Controls.Add(Me.RadTextBox32)
		Me.TabPage2.Controls.Add(Me.ComboBox10)
		Me.TabPage2.Controls.Add(Me.CheckBox4)
		Me.TabPage2.Controls.Add(Me.ComboBox11)
		Me.TabPage2.Controls.Add(Me.Label4)
		Me.TabPage2.Controls.Add(Me.TextBox2)
		Me.TabPage2.Controls.Add(Me.RadLabel52)
		Me.TabPage2.Controls.Add(Me.TextBox3)
		Me.TabPage2.Controls.Add(Me.ComboBox12)
		Me.TabPage2.Controls.Add(Me.RadTextBox33)
		Me.TabPage2.Controls.Add(Me.RadLabel53)
		Me.TabPage2.Controls.Add(Me.Label5)
		Me.TabPage2.Controls.Add(Me.TextBox4)
		Me.TabPage2.Controls.Add(Me.CheckBox5)
		Me.TabPage2.Controls.Add(Me.Label8)
		Me.TabPage2.Controls.Add(Me.CheckBox6)
		Me.TabPage2.Controls.Add(Me.Label9)
		Me.TabPage2.Controls.Add(Me.RadTextBox34)
		Me.TabPage2.Controls.Add(Me.RadLabel54)
		Me.TabPage2.ImageIndex = 1
		Me.TabPage2.Location = New System.Drawing.Point(4, 24)
		Me.TabPage2.Name = "TabPage2"
		Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
		Me.TabPage2.Size = New System.Drawing.Size(1163, 169)
		Me.TabPage2.TabIndex = 1
		Me.TabPage2.Text = "Otros datos"
		'RadTextBox24
		Me.RadTextBox24.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
		Me.RadTextBox24.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadTextBox24.Location = New System.Drawing.Point(942, 85)
		Me.RadTextBox24.Margin = New System.Windows.Forms.Padding(4)
		Me.RadTextBox24.MaxLength = 20
		Me.RadTextBox24.Name = "RadTextBox24"
		Me.RadTextBox24.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadTextBox24.Size = New System.Drawing.Size(33, 20)
		Me.RadTextBox24.TabIndex = 11
		Me.RadTextBox24.TabStop = False
		Me.RadTextBox24.Tag = "SyberiaCloud"
		Me.RadTextBox24.Visible = False
		'CheckBox2
		Me.CheckBox2.AutoSize = True
		Me.CheckBox2.Location = New System.Drawing.Point(1054, 107)
		Me.CheckBox2.Name = "CheckBox2"
		Me.CheckBox2.Size = New System.Drawing.Size(89, 17)
		Me.CheckBox2.TabIndex = 93
		Me.CheckBox2.Tag = ""
		Me.CheckBox2.Text = "Syberia Cloud"
		Me.CheckBox2.UseVisualStyleBackColor = True
		'RadLabel43
		Me.RadLabel43.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadLabel43.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel43.Location = New System.Drawing.Point(1012, 144)
		Me.RadLabel43.Margin = New System.Windows.Forms.Padding(4)
		Me.RadLabel43.Name = "RadLabel43"
		Me.RadLabel43.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel43.Size = New System.Drawing.Size(46, 16)
		Me.RadLabel43.TabIndex = 92
		Me.RadLabel43.Text = "F. Nac:"
		'MaskedTextBox1
		Me.MaskedTextBox1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.MaskedTextBox1.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
		Me.MaskedTextBox1.Location = New System.Drawing.Point(1063, 142)
		Me.MaskedTextBox1.Mask = "00/00/0000"
		Me.MaskedTextBox1.Name = "MaskedTextBox1"
		Me.MaskedTextBox1.Size = New System.Drawing.Size(65, 20)
		Me.MaskedTextBox1.TabIndex = 91
		Me.MaskedTextBox1.Tag = "FechaNacimiento"
		Me.MaskedTextBox1.ValidatingType = GetType(Date)
		'RadLabel44
		Me.RadLabel44.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadLabel44.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel44.Location = New System.Drawing.Point(752, 144)
		Me.RadLabel44.Margin = New System.Windows.Forms.Padding(4)
		Me.RadLabel44.Name = "RadLabel44"
		Me.RadLabel44.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel44.Size = New System.Drawing.Size(44, 16)
		Me.RadLabel44.TabIndex = 89
		Me.RadLabel44.Text = "CURP:"
		'RadTextBox25
		Me.RadTextBox25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadTextBox25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.RadTextBox25.Location = New System.Drawing.Point(800, 141)
		Me.RadTextBox25.Margin = New System.Windows.Forms.Padding(4)
		Me.RadTextBox25.MaxLength = 18
		Me.RadTextBox25.Name = "RadTextBox25"
		Me.RadTextBox25.RootElement.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.RadTextBox25.Size = New System.Drawing.Size(204, 21)
		Me.RadTextBox25.TabIndex = 90
		Me.RadTextBox25.Tag = "CURP"
		'RadTextBox26
		Me.RadTextBox26.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
		Me.RadTextBox26.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadTextBox26.Location = New System.Drawing.Point(901, 85)
		Me.RadTextBox26.Margin = New System.Windows.Forms.Padding(4)
		Me.RadTextBox26.MaxLength = 20
		Me.RadTextBox26.Name = "RadTextBox26"
		Me.RadTextBox26.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadTextBox26.Size = New System.Drawing.Size(33, 20)
		Me.RadTextBox26.TabIndex = 10
		Me.RadTextBox26.TabStop = False
		Me.RadTextBox26.Tag = "SistemaPtoVenta"
		Me.RadTextBox26.Visible = False
		'CheckBox3
		Me.CheckBox3.AutoSize = True
		Me.CheckBox3.Location = New System.Drawing.Point(1054, 82)
		Me.CheckBox3.Name = "CheckBox3"
		Me.CheckBox3.Size = New System.Drawing.Size(96, 17)
		Me.CheckBox3.TabIndex = 88
		Me.CheckBox3.Tag = ""
		Me.CheckBox3.Text = "Sist, Pto Venta"
		Me.CheckBox3.UseVisualStyleBackColor = True
		'RadLabel45
		Me.RadLabel45.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
					Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.RadLabel45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadLabel45.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel45.Location = New System.Drawing.Point(31, 137)
		Me.RadLabel45.Margin = New System.Windows.Forms.Padding(4)
		Me.RadLabel45.Name = "RadLabel45"
		Me.RadLabel45.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel45.Size = New System.Drawing.Size(84, 16)
		Me.RadLabel45.TabIndex = 38
		Me.RadLabel45.Text = "Uso del CFDi:"
		'ComboBox4
		Me.ComboBox4.BackColor = System.Drawing.Color.AliceBlue
		Me.ComboBox4.DropDownHeight = 200
		Me.ComboBox4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ComboBox4.DropDownWidth = 450
		Me.ComboBox4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.ComboBox4.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ComboBox4.FormattingEnabled = True
		Me.ComboBox4.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.ComboBox4.IntegralHeight = False
		Me.ComboBox4.Location = New System.Drawing.Point(124, 136)
		Me.ComboBox4.Name = "ComboBox4"
		Me.ComboBox4.Size = New System.Drawing.Size(226, 22)
		Me.ComboBox4.TabIndex = 87
		Me.ComboBox4.Tag = "UsoCFDi"
		'RadLabel46
		Me.RadLabel46.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
					Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.RadLabel46.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadLabel46.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel46.Location = New System.Drawing.Point(696, 113)
		Me.RadLabel46.Margin = New System.Windows.Forms.Padding(4)
		Me.RadLabel46.Name = "RadLabel46"
		Me.RadLabel46.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel46.Size = New System.Drawing.Size(128, 16)
		Me.RadLabel46.TabIndex = 86
		Me.RadLabel46.Text = "Condiciones de pago:"
		'RadLabel47
		Me.RadLabel47.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
					Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.RadLabel47.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadLabel47.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel47.Location = New System.Drawing.Point(361, 110)
		Me.RadLabel47.Margin = New System.Windows.Forms.Padding(4)
		Me.RadLabel47.Name = "RadLabel47"
		Me.RadLabel47.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel47.Size = New System.Drawing.Size(100, 16)
		Me.RadLabel47.TabIndex = 84
		Me.RadLabel47.Text = "Método de pago:"
		'ComboBox5
		Me.ComboBox5.BackColor = System.Drawing.Color.AliceBlue
		Me.ComboBox5.DropDownHeight = 200
		Me.ComboBox5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ComboBox5.DropDownWidth = 450
		Me.ComboBox5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.ComboBox5.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ComboBox5.FormattingEnabled = True
		Me.ComboBox5.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.ComboBox5.IntegralHeight = False
		Me.ComboBox5.Location = New System.Drawing.Point(832, 112)
		Me.ComboBox5.Name = "ComboBox5"
		Me.ComboBox5.Size = New System.Drawing.Size(217, 22)
		Me.ComboBox5.TabIndex = 85
		Me.ComboBox5.Tag = "Seleccione Forma Pago"
		'ComboBox6
		Me.ComboBox6.BackColor = System.Drawing.Color.AliceBlue
		Me.ComboBox6.DropDownHeight = 200
		Me.ComboBox6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ComboBox6.DropDownWidth = 450
		Me.ComboBox6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.ComboBox6.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ComboBox6.FormattingEnabled = True
		Me.ComboBox6.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.ComboBox6.IntegralHeight = False
		Me.ComboBox6.Location = New System.Drawing.Point(466, 109)
		Me.ComboBox6.Name = "ComboBox6"
		Me.ComboBox6.Size = New System.Drawing.Size(224, 22)
		Me.ComboBox6.TabIndex = 83
		Me.ComboBox6.Tag = "Seleccione Forma Pago"
		'ComboBox7
		Me.ComboBox7.BackColor = System.Drawing.Color.AliceBlue
		Me.ComboBox7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ComboBox7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.ComboBox7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ComboBox7.FormattingEnabled = True
		Me.ComboBox7.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.ComboBox7.Location = New System.Drawing.Point(478, 137)
		Me.ComboBox7.Name = "ComboBox7"
		Me.ComboBox7.Size = New System.Drawing.Size(229, 22)
		Me.ComboBox7.TabIndex = 81
		Me.ComboBox7.Tag = "Canal"
		'Label1
		Me.Label1.AutoSize = True
		Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label1.Location = New System.Drawing.Point(365, 141)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(107, 13)
		Me.Label1.TabIndex = 80
		Me.Label1.Text = "Canal publicitario:"
		'RadButton1
		Me.RadButton1.BackColor = System.Drawing.Color.Transparent
		Me.RadButton1.Cursor = System.Windows.Forms.Cursors.Hand
		Me.RadButton1.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadButton1.Image = My.Resources.Resources.Add
		Me.RadButton1.ImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
		Me.RadButton1.Location = New System.Drawing.Point(717, 135)
		Me.RadButton1.Name = "RadButton1"
		Me.RadButton1.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadButton1.Size = New System.Drawing.Size(30, 30)
		Me.RadButton1.TabIndex = 82
		Me.RadButton1.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
		'RadLabel48
		Me.RadLabel48.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
					Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.RadLabel48.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadLabel48.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel48.Location = New System.Drawing.Point(22, 110)
		Me.RadLabel48.Margin = New System.Windows.Forms.Padding(4)
		Me.RadLabel48.Name = "RadLabel48"
		Me.RadLabel48.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel48.Size = New System.Drawing.Size(94, 16)
		Me.RadLabel48.TabIndex = 37
		Me.RadLabel48.Text = "Forma de pago:"
		'ComboBox8
		Me.ComboBox8.BackColor = System.Drawing.Color.AliceBlue
		Me.ComboBox8.DropDownHeight = 200
		Me.ComboBox8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ComboBox8.DropDownWidth = 450
		Me.ComboBox8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.ComboBox8.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ComboBox8.FormattingEnabled = True
		Me.ComboBox8.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.ComboBox8.IntegralHeight = False
		Me.ComboBox8.Location = New System.Drawing.Point(124, 109)
		Me.ComboBox8.Name = "ComboBox8"
		Me.ComboBox8.Size = New System.Drawing.Size(224, 22)
		Me.ComboBox8.TabIndex = 36
		Me.ComboBox8.Tag = "Seleccione Forma Pago"
		'RadLabel49
		Me.RadLabel49.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
					Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.RadLabel49.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadLabel49.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel49.Location = New System.Drawing.Point(9, 85)
		Me.RadLabel49.Margin = New System.Windows.Forms.Padding(4)
		Me.RadLabel49.Name = "RadLabel49"
		Me.RadLabel49.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel49.Size = New System.Drawing.Size(109, 16)
		Me.RadLabel49.TabIndex = 33
		Me.RadLabel49.Text = "Dirección entrega:"
		'RadTextBox27
		Me.RadTextBox27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadTextBox27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.RadTextBox27.Location = New System.Drawing.Point(124, 83)
		Me.RadTextBox27.Margin = New System.Windows.Forms.Padding(4)
		Me.RadTextBox27.MaxLength = 500
		Me.RadTextBox27.Name = "RadTextBox27"
		Me.RadTextBox27.RootElement.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.RadTextBox27.Size = New System.Drawing.Size(603, 21)
		Me.RadTextBox27.TabIndex = 34
		Me.RadTextBox27.Tag = "DireccionEntrega"
		'RadTextBox28
		Me.RadTextBox28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadTextBox28.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.RadTextBox28.Location = New System.Drawing.Point(100, 57)
		Me.RadTextBox28.Margin = New System.Windows.Forms.Padding(4)
		Me.RadTextBox28.MaxLength = 40
		Me.RadTextBox28.Name = "RadTextBox28"
		Me.RadTextBox28.RootElement.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.RadTextBox28.Size = New System.Drawing.Size(184, 21)
		Me.RadTextBox28.TabIndex = 32
		Me.RadTextBox28.Tag = "NumRegIdTrib"
		Me.RadTextBox28.Visible = False
		'RadLabel50
		Me.RadLabel50.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadLabel50.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel50.Location = New System.Drawing.Point(6, 59)
		Me.RadLabel50.Margin = New System.Windows.Forms.Padding(4)
		Me.RadLabel50.Name = "RadLabel50"
		Me.RadLabel50.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel50.Size = New System.Drawing.Size(92, 16)
		Me.RadLabel50.TabIndex = 31
		Me.RadLabel50.Text = "NumRegIdTrib:"
		Me.RadLabel50.Visible = False
		'TextBox1
		Me.TextBox1.Location = New System.Drawing.Point(727, 57)
		Me.TextBox1.Name = "TextBox1"
		Me.TextBox1.Size = New System.Drawing.Size(76, 20)
		Me.TextBox1.TabIndex = 30
		Me.TextBox1.Tag = "PorcentajeDescuento"
		Me.TextBox1.Text = "0.00"
		Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'Label3
		Me.Label3.AutoSize = True
		Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label3.Location = New System.Drawing.Point(724, 41)
		Me.Label3.Name = "Label3"
		Me.Label3.Size = New System.Drawing.Size(86, 13)
		Me.Label3.TabIndex = 29
		Me.Label3.Text = "% Descuento:"
		'RadTextBox29
		Me.RadTextBox29.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
		Me.RadTextBox29.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadTextBox29.Location = New System.Drawing.Point(864, 84)
		Me.RadTextBox29.Margin = New System.Windows.Forms.Padding(4)
		Me.RadTextBox29.MaxLength = 20
		Me.RadTextBox29.Name = "RadTextBox29"
		Me.RadTextBox29.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadTextBox29.Size = New System.Drawing.Size(33, 20)
		Me.RadTextBox29.TabIndex = 9
		Me.RadTextBox29.TabStop = False
		Me.RadTextBox29.Tag = "SistemaGestion"
		Me.RadTextBox29.Visible = False
		'RadTextBox30
		Me.RadTextBox30.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
		Me.RadTextBox30.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadTextBox30.Location = New System.Drawing.Point(823, 84)
		Me.RadTextBox30.Margin = New System.Windows.Forms.Padding(4)
		Me.RadTextBox30.MaxLength = 20
		Me.RadTextBox30.Name = "RadTextBox30"
		Me.RadTextBox30.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadTextBox30.Size = New System.Drawing.Size(33, 20)
		Me.RadTextBox30.TabIndex = 8
		Me.RadTextBox30.TabStop = False
		Me.RadTextBox30.Tag = "SistemaWeb"
		Me.RadTextBox30.Visible = False
		'RadButton2
		Me.RadButton2.BackColor = System.Drawing.Color.Transparent
		Me.RadButton2.Cursor = System.Windows.Forms.Cursors.Hand
		Me.RadButton2.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadButton2.Image = My.Resources.Resources.money_wallet_icon
		Me.RadButton2.ImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
		Me.RadButton2.Location = New System.Drawing.Point(339, 27)
		Me.RadButton2.Name = "RadButton2"
		Me.RadButton2.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadButton2.Size = New System.Drawing.Size(32, 31)
		Me.RadButton2.TabIndex = 23
		Me.RadButton2.TabStop = False
		Me.RadButton2.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
		'RadTextBox31
		Me.RadTextBox31.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
		Me.RadTextBox31.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadTextBox31.Location = New System.Drawing.Point(782, 84)
		Me.RadTextBox31.Margin = New System.Windows.Forms.Padding(4)
		Me.RadTextBox31.MaxLength = 20
		Me.RadTextBox31.Name = "RadTextBox31"
		Me.RadTextBox31.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadTextBox31.Size = New System.Drawing.Size(33, 20)
		Me.RadTextBox31.TabIndex = 7
		Me.RadTextBox31.TabStop = False
		Me.RadTextBox31.Tag = "SistemaEscritorio"
		Me.RadTextBox31.Visible = False
		'RadLabel51
		Me.RadLabel51.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadLabel51.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel51.Location = New System.Drawing.Point(4, 36)
		Me.RadLabel51.Margin = New System.Windows.Forms.Padding(4)
		Me.RadLabel51.Name = "RadLabel51"
		Me.RadLabel51.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel51.Size = New System.Drawing.Size(91, 16)
		Me.RadLabel51.TabIndex = 21
		Me.RadLabel51.Text = "Giro comercial:"
		'ComboBox9
		Me.ComboBox9.BackColor = System.Drawing.Color.AliceBlue
		Me.ComboBox9.DropDownHeight = 200
		Me.ComboBox9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ComboBox9.DropDownWidth = 450
		Me.ComboBox9.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.ComboBox9.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ComboBox9.FormattingEnabled = True
		Me.ComboBox9.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.ComboBox9.IntegralHeight = False
		Me.ComboBox9.Location = New System.Drawing.Point(100, 33)
		Me.ComboBox9.Margin = New System.Windows.Forms.Padding(4)
		Me.ComboBox9.Name = "ComboBox9"
		Me.ComboBox9.Size = New System.Drawing.Size(236, 22)
		Me.ComboBox9.TabIndex = 22
		Me.ComboBox9.Tag = "GiroComercial"
		'RadTextBox32
		Me.RadTextBox32.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
		Me.RadTextBox32.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadTextBox32.Location = New System.Drawing.Point(731, 84)
		Me.RadTextBox32.Margin = New System.Windows.Forms.Padding(4)
		Me.RadTextBox32.MaxLength = 20
		Me.RadTextBox32.Name = "RadTextBox32"
		Me.RadTextBox32.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadTextBox32.Size = New System.Drawing.Size(43, 20)
		Me.RadTextBox32.TabIndex = 6
		Me.RadTextBox32.TabStop = False
		Me.RadTextBox32.Tag = "CuentaContable"
		Me.RadTextBox32.Visible = False
		'ComboBox10
		Me.ComboBox10.BackColor = System.Drawing.Color.AliceBlue
		Me.ComboBox10.DropDownHeight = 200
		Me.ComboBox10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ComboBox10.DropDownWidth = 450
		Me.ComboBox10.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.ComboBox10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ComboBox10.FormattingEnabled = True
		Me.ComboBox10.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.ComboBox10.IntegralHeight = False
		Me.ComboBox10.Location = New System.Drawing.Point(381, 45)
		Me.ComboBox10.Margin = New System.Windows.Forms.Padding(4)
		Me.ComboBox10.Name = "ComboBox10"
		Me.ComboBox10.Size = New System.Drawing.Size(336, 22)
		Me.ComboBox10.TabIndex = 18
		Me.ComboBox10.Tag = "Comisionista"
		'CheckBox4
		Me.CheckBox4.AutoSize = True
		Me.CheckBox4.Location = New System.Drawing.Point(1054, 57)
		Me.CheckBox4.Name = "CheckBox4"
		Me.CheckBox4.Size = New System.Drawing.Size(85, 17)
		Me.CheckBox4.TabIndex = 26
		Me.CheckBox4.Tag = ""
		Me.CheckBox4.Text = "Sist, Gestión"
		Me.CheckBox4.UseVisualStyleBackColor = True
		'ComboBox11
		Me.ComboBox11.BackColor = System.Drawing.Color.AliceBlue
		Me.ComboBox11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ComboBox11.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.ComboBox11.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ComboBox11.FormattingEnabled = True
		Me.ComboBox11.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.ComboBox11.Location = New System.Drawing.Point(898, 22)
		Me.ComboBox11.Margin = New System.Windows.Forms.Padding(4)
		Me.ComboBox11.Name = "ComboBox11"
		Me.ComboBox11.Size = New System.Drawing.Size(106, 22)
		Me.ComboBox11.TabIndex = 20
		Me.ComboBox11.Tag = "esCFD"
		'Label4
		Me.Label4.AutoSize = True
		Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label4.ForeColor = System.Drawing.Color.MidnightBlue
		Me.Label4.Location = New System.Drawing.Point(898, 5)
		Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label4.Name = "Label4"
		Me.Label4.Size = New System.Drawing.Size(106, 15)
		Me.Label4.TabIndex = 19
		Me.Label4.Text = "Lista de precio:"
		'TextBox2
		Me.TextBox2.BackColor = System.Drawing.Color.AliceBlue
		Me.TextBox2.Enabled = False
		Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBox2.ForeColor = System.Drawing.Color.Red
		Me.TextBox2.Location = New System.Drawing.Point(888, 55)
		Me.TextBox2.Name = "TextBox2"
		Me.TextBox2.ReadOnly = True
		Me.TextBox2.Size = New System.Drawing.Size(116, 22)
		Me.TextBox2.TabIndex = 28
		Me.TextBox2.TabStop = False
		Me.TextBox2.Tag = "Saldo"
		Me.TextBox2.Text = "0"
		Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'RadLabel52
		Me.RadLabel52.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadLabel52.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel52.Location = New System.Drawing.Point(1047, 143)
		Me.RadLabel52.Margin = New System.Windows.Forms.Padding(4)
		Me.RadLabel52.Name = "RadLabel52"
		Me.RadLabel52.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel52.Size = New System.Drawing.Size(83, 16)
		Me.RadLabel52.TabIndex = 8
		Me.RadLabel52.Text = "Cuenta Pago:"
		Me.RadLabel52.Visible = False
		'TextBox3
		Me.TextBox3.Location = New System.Drawing.Point(825, 22)
		Me.TextBox3.Name = "TextBox3"
		Me.TextBox3.Size = New System.Drawing.Size(48, 20)
		Me.TextBox3.TabIndex = 16
		Me.TextBox3.Tag = "DiasCredito"
		Me.TextBox3.Text = "0"
		Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'ComboBox12
		Me.ComboBox12.BackColor = System.Drawing.Color.AliceBlue
		Me.ComboBox12.DisplayMember = "Nombre"
		Me.ComboBox12.DropDownHeight = 200
		Me.ComboBox12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ComboBox12.DropDownWidth = 450
		Me.ComboBox12.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.ComboBox12.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ComboBox12.FormattingEnabled = True
		Me.ComboBox12.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.ComboBox12.IntegralHeight = False
		Me.ComboBox12.Location = New System.Drawing.Point(381, 21)
		Me.ComboBox12.Margin = New System.Windows.Forms.Padding(4)
		Me.ComboBox12.Name = "ComboBox12"
		Me.ComboBox12.Size = New System.Drawing.Size(336, 22)
		Me.ComboBox12.TabIndex = 17
		Me.ComboBox12.Tag = "Comisionista"
		'RadTextBox33
		Me.RadTextBox33.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
		Me.RadTextBox33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadTextBox33.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.RadTextBox33.Location = New System.Drawing.Point(1133, 141)
		Me.RadTextBox33.Margin = New System.Windows.Forms.Padding(4)
		Me.RadTextBox33.MaxLength = 60
		Me.RadTextBox33.Name = "RadTextBox33"
		Me.RadTextBox33.RootElement.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.RadTextBox33.Size = New System.Drawing.Size(26, 21)
		Me.RadTextBox33.TabIndex = 9
		Me.RadTextBox33.Tag = "NumCtaPago"
		Me.RadTextBox33.Visible = False
		'RadLabel53
		Me.RadLabel53.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadLabel53.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel53.Location = New System.Drawing.Point(381, 4)
		Me.RadLabel53.Margin = New System.Windows.Forms.Padding(4)
		Me.RadLabel53.Name = "RadLabel53"
		Me.RadLabel53.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel53.Size = New System.Drawing.Size(64, 16)
		Me.RadLabel53.TabIndex = 10
		Me.RadLabel53.Text = "Vendedor:"
		'Label5
		Me.Label5.AutoSize = True
		Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label5.Location = New System.Drawing.Point(808, 7)
		Me.Label5.Name = "Label5"
		Me.Label5.Size = New System.Drawing.Size(77, 13)
		Me.Label5.TabIndex = 15
		Me.Label5.Text = "Días crédito:"
		'TextBox4
		Me.TextBox4.Location = New System.Drawing.Point(727, 23)
		Me.TextBox4.Name = "TextBox4"
		Me.TextBox4.Size = New System.Drawing.Size(76, 20)
		Me.TextBox4.TabIndex = 14
		Me.TextBox4.Tag = "LimiteCredito"
		Me.TextBox4.Text = "0.00"
		Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'CheckBox5
		Me.CheckBox5.AutoSize = True
		Me.CheckBox5.Location = New System.Drawing.Point(1054, 32)
		Me.CheckBox5.Name = "CheckBox5"
		Me.CheckBox5.Size = New System.Drawing.Size(72, 17)
		Me.CheckBox5.TabIndex = 25
		Me.CheckBox5.Tag = ""
		Me.CheckBox5.Text = "Sist, Web"
		Me.CheckBox5.UseVisualStyleBackColor = True
		'Label8
		Me.Label8.AutoSize = True
		Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label8.Location = New System.Drawing.Point(724, 7)
		Me.Label8.Name = "Label8"
		Me.Label8.Size = New System.Drawing.Size(85, 13)
		Me.Label8.TabIndex = 13
		Me.Label8.Text = "Límte crédito:"
		'CheckBox6
		Me.CheckBox6.AutoSize = True
		Me.CheckBox6.Location = New System.Drawing.Point(1054, 6)
		Me.CheckBox6.Name = "CheckBox6"
		Me.CheckBox6.Size = New System.Drawing.Size(92, 17)
		Me.CheckBox6.TabIndex = 24
		Me.CheckBox6.Tag = ""
		Me.CheckBox6.Text = "Sist. Escritorio"
		Me.CheckBox6.UseVisualStyleBackColor = True
		'Label9
		Me.Label9.AutoSize = True
		Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label9.Location = New System.Drawing.Point(841, 60)
		Me.Label9.Name = "Label9"
		Me.Label9.Size = New System.Drawing.Size(41, 13)
		Me.Label9.TabIndex = 27
		Me.Label9.Text = "Saldo:"
		'RadTextBox34
		Me.RadTextBox34.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
		Me.RadTextBox34.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadTextBox34.Location = New System.Drawing.Point(60, 7)
		Me.RadTextBox34.Margin = New System.Windows.Forms.Padding(4)
		Me.RadTextBox34.MaxLength = 13
		Me.RadTextBox34.Name = "RadTextBox34"
		Me.RadTextBox34.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadTextBox34.Size = New System.Drawing.Size(238, 20)
		Me.RadTextBox34.TabIndex = 12
		Me.RadTextBox34.TabStop = False
		Me.RadTextBox34.Tag = "CodigoCliente"
		'RadLabel54
		Me.RadLabel54.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
					Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.RadLabel54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadLabel54.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel54.Location = New System.Drawing.Point(11, 10)
		Me.RadLabel54.Margin = New System.Windows.Forms.Padding(4)
		Me.RadLabel54.Name = "RadLabel54"
		Me.RadLabel54.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadLabel54.Size = New System.Drawing.Size(45, 14)
		Me.RadLabel54.TabIndex = 11
		Me.RadLabel54.Text = "Código:"
		'TabPage3
		Me.TabPage3.BackColor = System.Drawing.Color.AliceBlue
		Me.TabPage3.Controls.Add(Me.Label10)
		Me.TabPage3.ImageIndex = 2
		Me.TabPage3.Location = New System.Drawing.Point(4, 24)
		Me.TabPage3.Name = "TabPage3"
		Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
		Me.TabPage3.Size = New System.Drawing.Size(1163, 169)
		Me.TabPage3.TabIndex = 2
		Me.TabPage3.Text = "Ubicación"
		'Label10
		Me.Label10.AutoSize = True
		Me.Label10.Location = New System.Drawing.Point(25, 18)
		Me.Label10.Name = "Label10"
		Me.Label10.Size = New System.Drawing.Size(52, 13)
		Me.Label10.TabIndex = 2
		Me.Label10.Text = "Direccion"
		Me.Label10.Visible = False
		'TabPage4
		Me.TabPage4.BackColor = System.Drawing.Color.AliceBlue
		Me.TabPage4.Controls.Add(Me.LinkLabel2)
		Me.TabPage4.Controls.Add(Me.Label11)
		Me.TabPage4.Controls.Add(Me.RadButton3)
		Me.TabPage4.Controls.Add(Me.RadButton4)
		Me.TabPage4.Location = New System.Drawing.Point(4, 24)
		Me.TabPage4.Name = "TabPage4"
		Me.TabPage4.Size = New System.Drawing.Size(1163, 169)
		Me.TabPage4.TabIndex = 3
		Me.TabPage4.Text = "Importar"
		'LinkLabel2
		Me.LinkLabel2.AutoSize = True
		Me.LinkLabel2.Location = New System.Drawing.Point(478, 72)
		Me.LinkLabel2.Name = "LinkLabel2"
		Me.LinkLabel2.Size = New System.Drawing.Size(197, 13)
		Me.LinkLabel2.TabIndex = 8
		Me.LinkLabel2.TabStop = True
		Me.LinkLabel2.Text = "Descargar plantilla para importar clientes"
		'Label11
		Me.Label11.AutoSize = True
		Me.Label11.Location = New System.Drawing.Point(3, 115)
		Me.Label11.Name = "Label11"
		Me.Label11.Size = New System.Drawing.Size(71, 13)
		Me.Label11.TabIndex = 7
		Me.Label11.Text = "Archivo excel"
		'RadButton3
		Me.RadButton3.BackColor = System.Drawing.Color.Transparent
		Me.RadButton3.Cursor = System.Windows.Forms.Cursors.Hand
		Me.RadButton3.Enabled = False
		Me.RadButton3.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadButton3.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadButton3.Image = My.Resources.Resources.Save
		Me.RadButton3.Location = New System.Drawing.Point(240, 63)
		Me.RadButton3.Name = "RadButton3"
		Me.RadButton3.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadButton3.Size = New System.Drawing.Size(185, 35)
		Me.RadButton3.TabIndex = 6
		Me.RadButton3.Text = "&Guardar"
		'RadButton4
		Me.RadButton4.BackColor = System.Drawing.Color.Transparent
		Me.RadButton4.Cursor = System.Windows.Forms.Cursors.Hand
		Me.RadButton4.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadButton4.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadButton4.Image = My.Resources.Resources.export_excel_icon
		Me.RadButton4.Location = New System.Drawing.Point(3, 63)
		Me.RadButton4.Name = "RadButton4"
		Me.RadButton4.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
		Me.RadButton4.Size = New System.Drawing.Size(214, 35)
		Me.RadButton4.TabIndex = 5
		Me.RadButton4.Text = "Seleccionar archivo Excel"
		'dtpFecha
		Me.dtpFecha.AutoSize = True
		Me.dtpFecha.Checked = True
		Me.dtpFecha.Culture = New System.Globalization.CultureInfo("es-MX")
		Me.dtpFecha.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
		Me.dtpFecha.Location = New System.Drawing.Point(402, 42)
		Me.dtpFecha.MaxDate = New Date(9998, 12, 31, 0, 0, 0, 0)
		Me.dtpFecha.MinDate = New Date(1900, 1, 1, 0, 0, 0, 0)
		Me.dtpFecha.Name = "dtpFecha"
		Me.dtpFecha.NullDate = New Date(1900, 1, 1, 0, 0, 0, 0)
		Me.dtpFecha.Size = New System.Drawing.Size(95, 22)
		Me.dtpFecha.TabIndex = 195
		Me.dtpFecha.Text = "Fecha inicial"
		Me.dtpFecha.Value = New Date(2010, 6, 25, 19, 22, 10, 904)
		'Label2
		Me.Label2.AutoSize = True
		Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label2.Location = New System.Drawing.Point(353, 46)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(43, 13)
		Me.Label2.TabIndex = 194
		Me.Label2.Text = "Fecha:"
		'clTransID
		Me.clTransID.HeaderText = "TransID"
		Me.clTransID.Name = "clTransID"
		Me.clTransID.ReadOnly = True
		'clFecha
		DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
		DataGridViewCellStyle4.Format = "d"
		Me.clFecha.DefaultCellStyle = DataGridViewCellStyle4
		Me.clFecha.HeaderText = "Fecha"
		Me.clFecha.Name = "clFecha"
		Me.clFecha.ReadOnly = True
		Me.clFecha.Width = 80
		'clCarrier
		Me.clCarrier.HeaderText = "Carrier"
		Me.clCarrier.Name = "clCarrier"
		Me.clCarrier.ReadOnly = True
		'clTelefono
		Me.clTelefono.HeaderText = "Telefono"
		Me.clTelefono.Name = "clTelefono"
		Me.clTelefono.ReadOnly = True
		'clFolio
		Me.clFolio.HeaderText = "Folio"
		Me.clFolio.Name = "clFolio"
		Me.clFolio.ReadOnly = True
		'clEstatus
		Me.clEstatus.HeaderText = "Estatus"
		Me.clEstatus.Name = "clEstatus"
		Me.clEstatus.ReadOnly = True
		'clMonto
		DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
		DataGridViewCellStyle5.Format = "C2"
		DataGridViewCellStyle5.NullValue = Nothing
		Me.clMonto.DefaultCellStyle = DataGridViewCellStyle5
		Me.clMonto.HeaderText = "Monto"
		Me.clMonto.Name = "clMonto"
		Me.clMonto.ReadOnly = True
		Me.clMonto.Width = 80
		'clCargo
		DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
		DataGridViewCellStyle6.Format = "C2"
		Me.clCargo.DefaultCellStyle = DataGridViewCellStyle6
		Me.clCargo.HeaderText = "Cargo"
		Me.clCargo.Name = "clCargo"
		Me.clCargo.ReadOnly = True
		Me.clCargo.Width = 60
		'clAbono
		DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
		DataGridViewCellStyle7.Format = "C2"
		Me.clAbono.DefaultCellStyle = DataGridViewCellStyle7
		Me.clAbono.HeaderText = "Abono"
		Me.clAbono.Name = "clAbono"
		Me.clAbono.ReadOnly = True
		Me.clAbono.Width = 60
		'clBolsa
		Me.clBolsa.HeaderText = "Bolsa"
		Me.clBolsa.Name = "clBolsa"
		Me.clBolsa.ReadOnly = True
		'clComision
		DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
		DataGridViewCellStyle8.Format = "C2"
		Me.clComision.DefaultCellStyle = DataGridViewCellStyle8
		Me.clComision.HeaderText = "Comision"
		Me.clComision.Name = "clComision"
		Me.clComision.ReadOnly = True
		Me.clComision.Width = 80
		'clSaldoFinal
		DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
		DataGridViewCellStyle9.Format = "C2"
		Me.clSaldoFinal.DefaultCellStyle = DataGridViewCellStyle9
		Me.clSaldoFinal.HeaderText = "Saldo"
		Me.clSaldoFinal.Name = "clSaldoFinal"
		Me.clSaldoFinal.ReadOnly = True
		Me.clSaldoFinal.Width = 80
		'frmRecargasReporte
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.AliceBlue
		Me.ClientSize = New System.Drawing.Size(886, 733)
		Me.Controls.Add(Me.dtpFecha)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me.dgRecargaReporte)
		Me.Controls.Add(Me.RadPanelBar1)
		Me.Controls.Add(Me.RadLabel12)
		Me.Controls.Add(Me.cbBolsa)
		Me.Margin = New System.Windows.Forms.Padding(4)
		Me.Name = "frmRecargasReporte"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "frmRecargasReporte"
		CType(Me.RadPanelBar1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.RadPanelBar1.ResumeLayout(False)
		Me.RadPanelBar1.PerformLayout()
		CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.btnExport, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.btnBuscar, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.dgRecargaReporte, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RadLabel12, System.ComponentModel.ISupportInitialize).EndInit()
		Me.TabPage1.ResumeLayout(False)
		Me.TabPage1.PerformLayout()
		CType(Me.RadLabel24, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RadTextBox1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RadTextBox2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RadTextBox3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RadTextBox4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RadTextBox5, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RadLabel25, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RadLabel26, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RadTextBox6, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RadLabel27, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RadTextBox7, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RadLabel28, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RadTextBox8, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RadLabel29, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RadTextBox9, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RadTextBox10, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RadLabel31, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RadLabel32, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RadTextBox11, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RadTextBox12, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RadLabel33, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RadTextBox13, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RadLabel34, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RadTextBox14, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RadLabel35, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RadTextBox15, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RadTextBox16, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RadTextBox17, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RadLabel36, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RadTextBox18, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RadLabel37, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RadLabel38, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RadTextBox19, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RadLabel39, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RadTextBox20, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RadLabel40, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RadLabel41, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RadTextBox21, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RadLabel42, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RadTextBox22, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RadTextBox23, System.ComponentModel.ISupportInitialize).EndInit()
		Me.TabPage2.ResumeLayout(False)
		Me.TabPage2.PerformLayout()
		CType(Me.RadTextBox24, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RadLabel43, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RadLabel44, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RadTextBox25, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RadTextBox26, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RadLabel45, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RadLabel46, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RadLabel47, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RadButton1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RadLabel48, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RadLabel49, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RadTextBox27, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RadTextBox28, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RadLabel50, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RadTextBox29, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RadTextBox30, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RadButton2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RadTextBox31, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RadLabel51, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RadTextBox32, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RadLabel52, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RadTextBox33, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RadLabel53, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RadTextBox34, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RadLabel54, System.ComponentModel.ISupportInitialize).EndInit()
		Me.TabPage3.ResumeLayout(False)
		Me.TabPage3.PerformLayout()
		Me.TabPage4.ResumeLayout(False)
		Me.TabPage4.PerformLayout()
		CType(Me.RadButton3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RadButton4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.dtpFecha, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub

End Class
