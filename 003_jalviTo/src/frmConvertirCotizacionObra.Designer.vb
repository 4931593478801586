<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConvertirCotizacionObra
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
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmConvertirCotizacionObra))
        Me.dgNotas = New System.Windows.Forms.DataGridView()
        Me.clFacturar = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.clidCotizacion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clidCliente = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clFolio = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clFecha = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clRFC = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clCliente = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clSubTotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clIVA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clTotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dtpFechaFinal = New Telerik.WinControls.UI.RadDateTimePicker()
        Me.dtpFechaInicial = New Telerik.WinControls.UI.RadDateTimePicker()
        Me.RadPanel2 = New Telerik.WinControls.UI.RadPanel()
        Me.txtTotalIVA = New System.Windows.Forms.TextBox()
        Me.lblCantidadLetras = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtTotal = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtSubTotal = New System.Windows.Forms.TextBox()
        Me.RadPanelBar3 = New Telerik.WinControls.UI.RadPanelBar()
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton()
        Me.btnAceptar = New Telerik.WinControls.UI.RadButton()
        Me.btnBuscar = New Telerik.WinControls.UI.RadButton()
        Me.RadPanelBarGroupElement3 = New Telerik.WinControls.UI.RadPanelBarGroupElement()
        Me.txtFolio = New System.Windows.Forms.TextBox()
        Me.txtRFCCliente = New Telerik.WinControls.UI.RadTextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        CType(Me.dgNotas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpFechaFinal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpFechaInicial, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadPanel2.SuspendLayout()
        CType(Me.RadPanelBar3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadPanelBar3.SuspendLayout()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnAceptar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnBuscar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRFCCliente, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgNotas
        '
        Me.dgNotas.AllowUserToAddRows = False
        Me.dgNotas.AllowUserToDeleteRows = False
        Me.dgNotas.AllowUserToResizeColumns = False
        Me.dgNotas.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.MenuHighlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.White
        Me.dgNotas.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgNotas.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgNotas.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgNotas.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.dgNotas.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgNotas.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.clFacturar, Me.clidCotizacion, Me.clidCliente, Me.clFolio, Me.clFecha, Me.clRFC, Me.clCliente, Me.clSubTotal, Me.clIVA, Me.clTotal})
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgNotas.DefaultCellStyle = DataGridViewCellStyle4
        Me.dgNotas.Location = New System.Drawing.Point(12, 66)
        Me.dgNotas.MultiSelect = False
        Me.dgNotas.Name = "dgNotas"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgNotas.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.dgNotas.RowHeadersVisible = False
        Me.dgNotas.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dgNotas.Size = New System.Drawing.Size(1056, 325)
        Me.dgNotas.TabIndex = 204
        '
        'clFacturar
        '
        Me.clFacturar.Frozen = True
        Me.clFacturar.HeaderText = "Cargar"
        Me.clFacturar.Name = "clFacturar"
        Me.clFacturar.Width = 70
        '
        'clidCotizacion
        '
        Me.clidCotizacion.HeaderText = "idCotizacion"
        Me.clidCotizacion.Name = "clidCotizacion"
        Me.clidCotizacion.ReadOnly = True
        Me.clidCotizacion.Visible = False
        '
        'clidCliente
        '
        Me.clidCliente.HeaderText = "Cliente"
        Me.clidCliente.Name = "clidCliente"
        Me.clidCliente.ReadOnly = True
        Me.clidCliente.Visible = False
        '
        'clFolio
        '
        Me.clFolio.HeaderText = "Folio"
        Me.clFolio.Name = "clFolio"
        Me.clFolio.ReadOnly = True
        Me.clFolio.Width = 50
        '
        'clFecha
        '
        Me.clFecha.HeaderText = "Fecha"
        Me.clFecha.Name = "clFecha"
        Me.clFecha.ReadOnly = True
        '
        'clRFC
        '
        Me.clRFC.HeaderText = "RFC"
        Me.clRFC.Name = "clRFC"
        Me.clRFC.ReadOnly = True
        Me.clRFC.Width = 110
        '
        'clCliente
        '
        Me.clCliente.HeaderText = "Cliente"
        Me.clCliente.Name = "clCliente"
        Me.clCliente.ReadOnly = True
        Me.clCliente.Width = 220
        '
        'clSubTotal
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "c"
        Me.clSubTotal.DefaultCellStyle = DataGridViewCellStyle5
        Me.clSubTotal.HeaderText = "SubTotal"
        Me.clSubTotal.Name = "clSubTotal"
        Me.clSubTotal.ReadOnly = True
        Me.clSubTotal.Width = 80
        '
        'clIVA
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "c"
        Me.clIVA.DefaultCellStyle = DataGridViewCellStyle6
        Me.clIVA.HeaderText = "IVA"
        Me.clIVA.Name = "clIVA"
        Me.clIVA.ReadOnly = True
        Me.clIVA.Width = 80
        '
        'clTotal
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "c"
        DataGridViewCellStyle7.NullValue = Nothing
        Me.clTotal.DefaultCellStyle = DataGridViewCellStyle7
        Me.clTotal.HeaderText = "Total"
        Me.clTotal.Name = "clTotal"
        Me.clTotal.ReadOnly = True
        Me.clTotal.Width = 80
        '
        'dtpFechaFinal
        '
        Me.dtpFechaFinal.AutoSize = True
        Me.dtpFechaFinal.Checked = True
        Me.dtpFechaFinal.Culture = New System.Globalization.CultureInfo("es-MX")
        Me.dtpFechaFinal.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpFechaFinal.Location = New System.Drawing.Point(287, 38)
        Me.dtpFechaFinal.MaxDate = New Date(9998, 12, 31, 0, 0, 0, 0)
        Me.dtpFechaFinal.MinDate = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.dtpFechaFinal.Name = "dtpFechaFinal"
        Me.dtpFechaFinal.NullDate = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.dtpFechaFinal.Size = New System.Drawing.Size(95, 22)
        Me.dtpFechaFinal.TabIndex = 208
        Me.dtpFechaFinal.Text = "Fecha final"
        Me.dtpFechaFinal.Value = New Date(2010, 6, 25, 19, 22, 10, 904)
        '
        'dtpFechaInicial
        '
        Me.dtpFechaInicial.AutoSize = True
        Me.dtpFechaInicial.Checked = True
        Me.dtpFechaInicial.Culture = New System.Globalization.CultureInfo("es-MX")
        Me.dtpFechaInicial.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpFechaInicial.Location = New System.Drawing.Point(111, 38)
        Me.dtpFechaInicial.MaxDate = New Date(9998, 12, 31, 0, 0, 0, 0)
        Me.dtpFechaInicial.MinDate = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.dtpFechaInicial.Name = "dtpFechaInicial"
        Me.dtpFechaInicial.NullDate = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.dtpFechaInicial.Size = New System.Drawing.Size(95, 22)
        Me.dtpFechaInicial.TabIndex = 207
        Me.dtpFechaInicial.Text = "Fecha inicial"
        Me.dtpFechaInicial.Value = New Date(2010, 6, 25, 19, 22, 10, 904)
        '
        'RadPanel2
        '
        Me.RadPanel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RadPanel2.Controls.Add(Me.txtTotalIVA)
        Me.RadPanel2.Controls.Add(Me.lblCantidadLetras)
        Me.RadPanel2.Controls.Add(Me.Label13)
        Me.RadPanel2.Controls.Add(Me.txtTotal)
        Me.RadPanel2.Controls.Add(Me.Label16)
        Me.RadPanel2.Controls.Add(Me.Label17)
        Me.RadPanel2.Controls.Add(Me.txtSubTotal)
        Me.RadPanel2.Location = New System.Drawing.Point(12, 397)
        Me.RadPanel2.Name = "RadPanel2"
        Me.RadPanel2.Size = New System.Drawing.Size(1056, 55)
        Me.RadPanel2.TabIndex = 212
        '
        'txtTotalIVA
        '
        Me.txtTotalIVA.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTotalIVA.BackColor = System.Drawing.Color.AliceBlue
        Me.txtTotalIVA.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTotalIVA.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTotalIVA.Enabled = False
        Me.txtTotalIVA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalIVA.Location = New System.Drawing.Point(969, 21)
        Me.txtTotalIVA.MaxLength = 20
        Me.txtTotalIVA.Name = "txtTotalIVA"
        Me.txtTotalIVA.ReadOnly = True
        Me.txtTotalIVA.Size = New System.Drawing.Size(82, 13)
        Me.txtTotalIVA.TabIndex = 208
        Me.txtTotalIVA.TabStop = False
        Me.txtTotalIVA.Tag = ""
        Me.txtTotalIVA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblCantidadLetras
        '
        Me.lblCantidadLetras.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblCantidadLetras.AutoSize = True
        Me.lblCantidadLetras.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCantidadLetras.Location = New System.Drawing.Point(3, 21)
        Me.lblCantidadLetras.Name = "lblCantidadLetras"
        Me.lblCantidadLetras.Size = New System.Drawing.Size(93, 13)
        Me.lblCantidadLetras.TabIndex = 210
        Me.lblCantidadLetras.Text = "CantidadLetras"
        Me.lblCantidadLetras.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(900, 5)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(63, 13)
        Me.Label13.TabIndex = 204
        Me.Label13.Text = "Sub Total:"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtTotal
        '
        Me.txtTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTotal.BackColor = System.Drawing.Color.AliceBlue
        Me.txtTotal.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTotal.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTotal.Enabled = False
        Me.txtTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotal.Location = New System.Drawing.Point(969, 37)
        Me.txtTotal.MaxLength = 20
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.ReadOnly = True
        Me.txtTotal.Size = New System.Drawing.Size(82, 13)
        Me.txtTotal.TabIndex = 209
        Me.txtTotal.TabStop = False
        Me.txtTotal.Tag = ""
        Me.txtTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label16
        '
        Me.Label16.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(933, 21)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(30, 13)
        Me.Label16.TabIndex = 205
        Me.Label16.Text = "IVA:"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label17
        '
        Me.Label17.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(924, 37)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(39, 13)
        Me.Label17.TabIndex = 206
        Me.Label17.Text = "Total:"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtSubTotal
        '
        Me.txtSubTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSubTotal.BackColor = System.Drawing.Color.AliceBlue
        Me.txtSubTotal.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSubTotal.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtSubTotal.Enabled = False
        Me.txtSubTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSubTotal.Location = New System.Drawing.Point(969, 5)
        Me.txtSubTotal.MaxLength = 20
        Me.txtSubTotal.Name = "txtSubTotal"
        Me.txtSubTotal.ReadOnly = True
        Me.txtSubTotal.Size = New System.Drawing.Size(82, 13)
        Me.txtSubTotal.TabIndex = 207
        Me.txtSubTotal.TabStop = False
        Me.txtSubTotal.Tag = ""
        Me.txtSubTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RadPanelBar3
        '
        Me.RadPanelBar3.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.RadPanelBar3.Caption = "Default Caption"
        Me.RadPanelBar3.CaptionTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadPanelBar3.Controls.Add(Me.btnCerrar)
        Me.RadPanelBar3.Controls.Add(Me.btnAceptar)
        Me.RadPanelBar3.Controls.Add(Me.btnBuscar)
        Me.RadPanelBar3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RadPanelBar3.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadPanelBarGroupElement3})
        Me.RadPanelBar3.Location = New System.Drawing.Point(0, 457)
        Me.RadPanelBar3.Name = "RadPanelBar3"
        Me.RadPanelBar3.Size = New System.Drawing.Size(1080, 84)
        Me.RadPanelBar3.TabIndex = 213
        Me.RadPanelBar3.Text = "RadPanelBar3"
        '
        'btnCerrar
        '
        Me.btnCerrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCerrar.BackColor = System.Drawing.Color.Transparent
        Me.btnCerrar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCerrar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCerrar.Image = My.Resources.Resources.Close1
        Me.btnCerrar.Location = New System.Drawing.Point(988, 37)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.Size = New System.Drawing.Size(80, 35)
        Me.btnCerrar.TabIndex = 211
        Me.btnCerrar.Text = "&Cancelar"
        Me.btnCerrar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnAceptar
        '
        Me.btnAceptar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAceptar.BackColor = System.Drawing.Color.Transparent
        Me.btnAceptar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAceptar.Image = My.Resources.Resources.Ok
        Me.btnAceptar.Location = New System.Drawing.Point(902, 37)
        Me.btnAceptar.Name = "btnAceptar"
        Me.btnAceptar.Size = New System.Drawing.Size(80, 35)
        Me.btnAceptar.TabIndex = 210
        Me.btnAceptar.Text = "Car&gar"
        Me.btnAceptar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnBuscar
        '
        Me.btnBuscar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBuscar.BackColor = System.Drawing.Color.Transparent
        Me.btnBuscar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBuscar.Image = My.Resources.Resources.Buscar2uscar
        Me.btnBuscar.Location = New System.Drawing.Point(816, 37)
        Me.btnBuscar.Name = "btnBuscar"
        Me.btnBuscar.Size = New System.Drawing.Size(80, 35)
        Me.btnBuscar.TabIndex = 212
        Me.btnBuscar.Text = "&Buscar"
        Me.btnBuscar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'RadPanelBarGroupElement3
        '
        Me.RadPanelBarGroupElement3.Caption = "Seleccionar presupuesto a cargar"
        Me.RadPanelBarGroupElement3.ContentPanel.BackColor = System.Drawing.SystemColors.Control
        Me.RadPanelBarGroupElement3.ContentPanel.CausesValidation = True
        Me.RadPanelBarGroupElement3.Expanded = True
        Me.RadPanelBarGroupElement3.GroupCollapseExplorerBarImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupCollapseExplorerBarImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.GroupCollapseVSImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupCollapseVSImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.GroupExpandExplorerBarImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupExpandExplorerBarImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.GroupExpandVSImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupExpandVSImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.Name = "RadPanelBarGroupElement3"
        Me.RadPanelBarGroupElement3.Text = "Seleccionar presupuesto"
        '
        'txtFolio
        '
        Me.txtFolio.AcceptsReturn = True
        Me.txtFolio.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtFolio.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFolio.Location = New System.Drawing.Point(422, 38)
        Me.txtFolio.MaxLength = 20
        Me.txtFolio.Name = "txtFolio"
        Me.txtFolio.Size = New System.Drawing.Size(71, 22)
        Me.txtFolio.TabIndex = 215
        Me.txtFolio.Tag = "Folio"
        Me.txtFolio.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRFCCliente
        '
        Me.txtRFCCliente.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtRFCCliente.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRFCCliente.ForeColor = System.Drawing.Color.Black
        Me.txtRFCCliente.Location = New System.Drawing.Point(608, 38)
        Me.txtRFCCliente.MaxLength = 20
        Me.txtRFCCliente.Name = "txtRFCCliente"
        Me.txtRFCCliente.RootElement.ForeColor = System.Drawing.Color.Black
        Me.txtRFCCliente.Size = New System.Drawing.Size(135, 20)
        Me.txtRFCCliente.TabIndex = 216
        Me.txtRFCCliente.Tag = "RFCCliente"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label10.Location = New System.Drawing.Point(510, 42)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(93, 13)
        Me.Label10.TabIndex = 218
        Me.Label10.Text = "RFC del Cliente:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label1.Location = New System.Drawing.Point(32, 43)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(78, 13)
        Me.Label1.TabIndex = 220
        Me.Label1.Text = "Fecha inicial:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label2.Location = New System.Drawing.Point(211, 43)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 13)
        Me.Label2.TabIndex = 221
        Me.Label2.Text = "Fecha final:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label3.Location = New System.Drawing.Point(384, 43)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(36, 13)
        Me.Label3.TabIndex = 222
        Me.Label3.Text = "Folio:"
        '
        'frmConvertirCotizacionObra
        '
        Me.AcceptButton = Me.btnBuscar
        Me.AllowResize = False
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.CancelButton = Me.btnCerrar
        Me.ClientSize = New System.Drawing.Size(1080, 541)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtRFCCliente)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.txtFolio)
        Me.Controls.Add(Me.RadPanelBar3)
        Me.Controls.Add(Me.RadPanel2)
        Me.Controls.Add(Me.dtpFechaFinal)
        Me.Controls.Add(Me.dtpFechaInicial)
        Me.Controls.Add(Me.dgNotas)
        Me.Name = "frmConvertirCotizacionObra"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Convertir varias notas de venta en factura"
        CType(Me.dgNotas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpFechaFinal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpFechaInicial, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadPanel2.ResumeLayout(False)
        Me.RadPanel2.PerformLayout()
        CType(Me.RadPanelBar3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadPanelBar3.ResumeLayout(False)
        Me.RadPanelBar3.PerformLayout()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnAceptar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnBuscar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRFCCliente, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dgNotas As System.Windows.Forms.DataGridView
    Friend WithEvents dtpFechaFinal As Telerik.WinControls.UI.RadDateTimePicker
    Friend WithEvents dtpFechaInicial As Telerik.WinControls.UI.RadDateTimePicker
    Friend WithEvents RadPanel2 As Telerik.WinControls.UI.RadPanel
    Friend WithEvents txtTotalIVA As System.Windows.Forms.TextBox
    Public WithEvents lblCantidadLetras As System.Windows.Forms.Label
    Public WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtTotal As System.Windows.Forms.TextBox
    Public WithEvents Label16 As System.Windows.Forms.Label
    Public WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtSubTotal As System.Windows.Forms.TextBox
    Friend WithEvents RadPanelBar3 As Telerik.WinControls.UI.RadPanelBar
    Friend WithEvents btnBuscar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnAceptar As Telerik.WinControls.UI.RadButton
    Friend WithEvents RadPanelBarGroupElement3 As Telerik.WinControls.UI.RadPanelBarGroupElement
    Friend WithEvents txtFolio As System.Windows.Forms.TextBox
    Public WithEvents txtRFCCliente As Telerik.WinControls.UI.RadTextBox
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents clFacturar As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents clidCotizacion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clidCliente As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clFolio As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clFecha As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clRFC As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clCliente As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clSubTotal As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clIVA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clTotal As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
