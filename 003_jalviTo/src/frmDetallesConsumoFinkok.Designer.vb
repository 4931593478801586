<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDetallesConsumoFinkok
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDetallesConsumoFinkok))
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.RadPanelBar3 = New Telerik.WinControls.UI.RadPanelBar()
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton()
        Me.RadPanelBarGroupElement3 = New Telerik.WinControls.UI.RadPanelBarGroupElement()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.dgDetallesCompras = New System.Windows.Forms.DataGridView()
        Me.dgConsumoPAC = New System.Windows.Forms.DataGridView()
        Me.RadLabel3 = New Telerik.WinControls.UI.RadLabel()
        Me.RadLabel1 = New Telerik.WinControls.UI.RadLabel()
        Me.dgIncidencias = New System.Windows.Forms.DataGridView()
        Me.RadLabel2 = New Telerik.WinControls.UI.RadLabel()
        Me.txtTotalCompras = New System.Windows.Forms.TextBox()
        Me.txtTotalConsumo = New System.Windows.Forms.TextBox()
        Me.txtDiferenciaConsumo = New System.Windows.Forms.TextBox()
        Me.RadLabel4 = New Telerik.WinControls.UI.RadLabel()
        Me.RadLabel5 = New Telerik.WinControls.UI.RadLabel()
        Me.btnInactivar = New Telerik.WinControls.UI.RadButton()
        Me.RadLabel6 = New Telerik.WinControls.UI.RadLabel()
        CType(Me.RadPanelBar3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadPanelBar3.SuspendLayout()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgDetallesCompras, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgConsumoPAC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgIncidencias, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnInactivar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RadPanelBar3
        '
        Me.RadPanelBar3.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.RadPanelBar3.Caption = "Default Caption"
        Me.RadPanelBar3.CaptionTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadPanelBar3.Controls.Add(Me.btnCerrar)
        Me.RadPanelBar3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RadPanelBar3.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadPanelBarGroupElement3})
        Me.RadPanelBar3.Location = New System.Drawing.Point(0, 634)
        Me.RadPanelBar3.Name = "RadPanelBar3"
        Me.RadPanelBar3.Size = New System.Drawing.Size(996, 84)
        Me.RadPanelBar3.TabIndex = 204
        Me.RadPanelBar3.Text = "RadPanelBar3"
        '
        'btnCerrar
        '
        Me.btnCerrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCerrar.BackColor = System.Drawing.Color.Transparent
        Me.btnCerrar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCerrar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCerrar.Image = My.Resources.Resources.cerrar
        Me.btnCerrar.Location = New System.Drawing.Point(897, 39)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.Size = New System.Drawing.Size(76, 34)
        Me.btnCerrar.TabIndex = 5
        Me.btnCerrar.Text = "&Cerrar"
        Me.btnCerrar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'RadPanelBarGroupElement3
        '
        Me.RadPanelBarGroupElement3.Caption = "Detalles consumo de FINKOK"
        Me.RadPanelBarGroupElement3.ContentPanel.BackColor = System.Drawing.SystemColors.Control
        Me.RadPanelBarGroupElement3.ContentPanel.CausesValidation = True
        Me.RadPanelBarGroupElement3.Expanded = True
        Me.RadPanelBarGroupElement3.GroupCollapseExplorerBarImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupCollapseExplorerBarImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.GroupCollapseVSImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupCollapseVSImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.GroupExpandExplorerBarImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupExpandExplorerBarImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.GroupExpandVSImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupExpandVSImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.Name = "RadPanelBarGroupElement3"
        Me.RadPanelBarGroupElement3.Selected = True
        Me.RadPanelBarGroupElement3.Text = "Detalles consumo de FINKOK"
        '
        'dgDetallesCompras
        '
        Me.dgDetallesCompras.AllowUserToAddRows = False
        Me.dgDetallesCompras.AllowUserToDeleteRows = False
        Me.dgDetallesCompras.AllowUserToOrderColumns = True
        Me.dgDetallesCompras.AllowUserToResizeRows = False
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.Color.White
        Me.dgDetallesCompras.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle11
        Me.dgDetallesCompras.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgDetallesCompras.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgDetallesCompras.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle12
        Me.dgDetallesCompras.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgDetallesCompras.DefaultCellStyle = DataGridViewCellStyle13
        Me.dgDetallesCompras.Location = New System.Drawing.Point(12, 45)
        Me.dgDetallesCompras.MultiSelect = False
        Me.dgDetallesCompras.Name = "dgDetallesCompras"
        Me.dgDetallesCompras.ReadOnly = True
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgDetallesCompras.RowHeadersDefaultCellStyle = DataGridViewCellStyle14
        Me.dgDetallesCompras.RowHeadersVisible = False
        Me.dgDetallesCompras.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgDetallesCompras.Size = New System.Drawing.Size(476, 429)
        Me.dgDetallesCompras.TabIndex = 208
        '
        'dgConsumoPAC
        '
        Me.dgConsumoPAC.AllowUserToAddRows = False
        Me.dgConsumoPAC.AllowUserToDeleteRows = False
        Me.dgConsumoPAC.AllowUserToOrderColumns = True
        Me.dgConsumoPAC.AllowUserToResizeRows = False
        DataGridViewCellStyle15.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle15.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.Color.White
        Me.dgConsumoPAC.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle15
        Me.dgConsumoPAC.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgConsumoPAC.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle16.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle16.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle16.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgConsumoPAC.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle16
        Me.dgConsumoPAC.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle17.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgConsumoPAC.DefaultCellStyle = DataGridViewCellStyle17
        Me.dgConsumoPAC.Location = New System.Drawing.Point(503, 45)
        Me.dgConsumoPAC.MultiSelect = False
        Me.dgConsumoPAC.Name = "dgConsumoPAC"
        Me.dgConsumoPAC.ReadOnly = True
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle18.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgConsumoPAC.RowHeadersDefaultCellStyle = DataGridViewCellStyle18
        Me.dgConsumoPAC.RowHeadersVisible = False
        Me.dgConsumoPAC.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgConsumoPAC.Size = New System.Drawing.Size(476, 429)
        Me.dgConsumoPAC.TabIndex = 209
        '
        'RadLabel3
        '
        Me.RadLabel3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RadLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel3.Location = New System.Drawing.Point(18, 22)
        Me.RadLabel3.Margin = New System.Windows.Forms.Padding(4)
        Me.RadLabel3.Name = "RadLabel3"
        Me.RadLabel3.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel3.Size = New System.Drawing.Size(139, 16)
        Me.RadLabel3.TabIndex = 210
        Me.RadLabel3.Text = "Acumulado de compras"
        '
        'RadLabel1
        '
        Me.RadLabel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RadLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel1.Location = New System.Drawing.Point(510, 22)
        Me.RadLabel1.Margin = New System.Windows.Forms.Padding(4)
        Me.RadLabel1.Name = "RadLabel1"
        Me.RadLabel1.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel1.Size = New System.Drawing.Size(132, 16)
        Me.RadLabel1.TabIndex = 7
        Me.RadLabel1.Text = "Consumo PAC REAL!!"
        '
        'dgIncidencias
        '
        Me.dgIncidencias.AllowUserToAddRows = False
        Me.dgIncidencias.AllowUserToDeleteRows = False
        Me.dgIncidencias.AllowUserToOrderColumns = True
        Me.dgIncidencias.AllowUserToResizeRows = False
        DataGridViewCellStyle19.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle19.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle19.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle19.SelectionForeColor = System.Drawing.Color.White
        Me.dgIncidencias.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle19
        Me.dgIncidencias.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgIncidencias.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle20.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle20.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle20.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle20.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle20.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgIncidencias.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle20
        Me.dgIncidencias.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle21.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle21.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle21.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle21.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle21.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgIncidencias.DefaultCellStyle = DataGridViewCellStyle21
        Me.dgIncidencias.Location = New System.Drawing.Point(91, 479)
        Me.dgIncidencias.MultiSelect = False
        Me.dgIncidencias.Name = "dgIncidencias"
        Me.dgIncidencias.ReadOnly = True
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle22.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle22.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle22.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle22.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle22.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgIncidencias.RowHeadersDefaultCellStyle = DataGridViewCellStyle22
        Me.dgIncidencias.RowHeadersVisible = False
        Me.dgIncidencias.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgIncidencias.Size = New System.Drawing.Size(732, 146)
        Me.dgIncidencias.TabIndex = 211
        '
        'RadLabel2
        '
        Me.RadLabel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RadLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel2.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel2.Location = New System.Drawing.Point(17, 480)
        Me.RadLabel2.Margin = New System.Windows.Forms.Padding(4)
        Me.RadLabel2.Name = "RadLabel2"
        Me.RadLabel2.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel2.Size = New System.Drawing.Size(69, 16)
        Me.RadLabel2.TabIndex = 212
        Me.RadLabel2.Text = "Incidencias"
        '
        'txtTotalCompras
        '
        Me.txtTotalCompras.BackColor = System.Drawing.Color.AliceBlue
        Me.txtTotalCompras.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTotalCompras.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTotalCompras.Enabled = False
        Me.txtTotalCompras.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalCompras.Location = New System.Drawing.Point(164, 19)
        Me.txtTotalCompras.MaxLength = 20
        Me.txtTotalCompras.Name = "txtTotalCompras"
        Me.txtTotalCompras.ReadOnly = True
        Me.txtTotalCompras.Size = New System.Drawing.Size(62, 22)
        Me.txtTotalCompras.TabIndex = 213
        Me.txtTotalCompras.TabStop = False
        Me.txtTotalCompras.Tag = ""
        '
        'txtTotalConsumo
        '
        Me.txtTotalConsumo.BackColor = System.Drawing.Color.AliceBlue
        Me.txtTotalConsumo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTotalConsumo.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTotalConsumo.Enabled = False
        Me.txtTotalConsumo.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalConsumo.Location = New System.Drawing.Point(653, 18)
        Me.txtTotalConsumo.MaxLength = 20
        Me.txtTotalConsumo.Name = "txtTotalConsumo"
        Me.txtTotalConsumo.ReadOnly = True
        Me.txtTotalConsumo.Size = New System.Drawing.Size(62, 22)
        Me.txtTotalConsumo.TabIndex = 214
        Me.txtTotalConsumo.TabStop = False
        Me.txtTotalConsumo.Tag = ""
        '
        'txtDiferenciaConsumo
        '
        Me.txtDiferenciaConsumo.BackColor = System.Drawing.Color.AliceBlue
        Me.txtDiferenciaConsumo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDiferenciaConsumo.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDiferenciaConsumo.Enabled = False
        Me.txtDiferenciaConsumo.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDiferenciaConsumo.Location = New System.Drawing.Point(889, 18)
        Me.txtDiferenciaConsumo.MaxLength = 20
        Me.txtDiferenciaConsumo.Name = "txtDiferenciaConsumo"
        Me.txtDiferenciaConsumo.ReadOnly = True
        Me.txtDiferenciaConsumo.Size = New System.Drawing.Size(62, 22)
        Me.txtDiferenciaConsumo.TabIndex = 216
        Me.txtDiferenciaConsumo.TabStop = False
        Me.txtDiferenciaConsumo.Tag = ""
        '
        'RadLabel4
        '
        Me.RadLabel4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RadLabel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel4.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel4.Location = New System.Drawing.Point(815, 22)
        Me.RadLabel4.Margin = New System.Windows.Forms.Padding(4)
        Me.RadLabel4.Name = "RadLabel4"
        Me.RadLabel4.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel4.Size = New System.Drawing.Size(63, 16)
        Me.RadLabel4.TabIndex = 215
        Me.RadLabel4.Text = "Diferencia"
        '
        'RadLabel5
        '
        Me.RadLabel5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RadLabel5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel5.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel5.Location = New System.Drawing.Point(824, 4)
        Me.RadLabel5.Margin = New System.Windows.Forms.Padding(4)
        Me.RadLabel5.Name = "RadLabel5"
        Me.RadLabel5.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel5.Size = New System.Drawing.Size(159, 16)
        Me.RadLabel5.TabIndex = 216
        Me.RadLabel5.Text = "F5- Agregar observaciones"
        '
        'btnInactivar
        '
        Me.btnInactivar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnInactivar.BackColor = System.Drawing.Color.Transparent
        Me.btnInactivar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnInactivar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnInactivar.Image = My.Resources.Resources.Close1
        Me.btnInactivar.Location = New System.Drawing.Point(843, 491)
        Me.btnInactivar.Name = "btnInactivar"
        Me.btnInactivar.Size = New System.Drawing.Size(136, 34)
        Me.btnInactivar.TabIndex = 6
        Me.btnInactivar.Text = "INACTIVAR"
        Me.btnInactivar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'RadLabel6
        '
        Me.RadLabel6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RadLabel6.AutoSize = False
        Me.RadLabel6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel6.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel6.Location = New System.Drawing.Point(830, 532)
        Me.RadLabel6.Margin = New System.Windows.Forms.Padding(4)
        Me.RadLabel6.Name = "RadLabel6"
        Me.RadLabel6.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel6.RootElement.StretchHorizontally = True
        Me.RadLabel6.RootElement.StretchVertically = True
        Me.RadLabel6.Size = New System.Drawing.Size(158, 88)
        Me.RadLabel6.TabIndex = 217
        Me.RadLabel6.Text = "Esta acción inactiva el cliente en la base de datos y en FINKOK. Para deshacer la" &
    " operación debe realizarse manualmente. "
        '
        'frmDetallesConsumoFinkok
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.ClientSize = New System.Drawing.Size(996, 718)
        Me.Controls.Add(Me.RadLabel6)
        Me.Controls.Add(Me.btnInactivar)
        Me.Controls.Add(Me.RadLabel5)
        Me.Controls.Add(Me.txtDiferenciaConsumo)
        Me.Controls.Add(Me.RadLabel4)
        Me.Controls.Add(Me.txtTotalConsumo)
        Me.Controls.Add(Me.txtTotalCompras)
        Me.Controls.Add(Me.RadLabel2)
        Me.Controls.Add(Me.dgIncidencias)
        Me.Controls.Add(Me.RadLabel1)
        Me.Controls.Add(Me.RadLabel3)
        Me.Controls.Add(Me.dgConsumoPAC)
        Me.Controls.Add(Me.dgDetallesCompras)
        Me.Controls.Add(Me.RadPanelBar3)
        Me.KeyPreview = True
        Me.MaximumSize = New System.Drawing.Size(996, 718)
        Me.MinimumSize = New System.Drawing.Size(996, 718)
        Me.Name = "frmDetallesConsumoFinkok"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmDetallesConsumoFinkok"
        CType(Me.RadPanelBar3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadPanelBar3.ResumeLayout(False)
        Me.RadPanelBar3.PerformLayout()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgDetallesCompras, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgConsumoPAC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgIncidencias, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnInactivar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RadPanelBar3 As Telerik.WinControls.UI.RadPanelBar
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
    Friend WithEvents RadPanelBarGroupElement3 As Telerik.WinControls.UI.RadPanelBarGroupElement
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Public WithEvents dgDetallesCompras As System.Windows.Forms.DataGridView
    Public WithEvents dgConsumoPAC As System.Windows.Forms.DataGridView
    Friend WithEvents RadLabel3 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel1 As Telerik.WinControls.UI.RadLabel
    Public WithEvents dgIncidencias As System.Windows.Forms.DataGridView
    Friend WithEvents RadLabel2 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txtTotalCompras As System.Windows.Forms.TextBox
    Friend WithEvents txtTotalConsumo As System.Windows.Forms.TextBox
    Friend WithEvents txtDiferenciaConsumo As System.Windows.Forms.TextBox
    Friend WithEvents RadLabel4 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel5 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents btnInactivar As Telerik.WinControls.UI.RadButton
    Friend WithEvents RadLabel6 As Telerik.WinControls.UI.RadLabel
End Class
