<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Billetes
    Inherits System.Windows.Forms.Form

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Billetes))
        Me.RadPanelBar1 = New Telerik.WinControls.UI.RadPanelBar()
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton()
        Me.btnGuardar = New Telerik.WinControls.UI.RadButton()
        Me.btnLimpiar = New Telerik.WinControls.UI.RadButton()
        Me.RadPanelBarGroupElement3 = New Telerik.WinControls.UI.RadPanelBarGroupElement()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txttotalc20 = New System.Windows.Forms.TextBox()
        Me.txttotalc50 = New System.Windows.Forms.TextBox()
        Me.txttotal1 = New System.Windows.Forms.TextBox()
        Me.txttotal2 = New System.Windows.Forms.TextBox()
        Me.txttotal5 = New System.Windows.Forms.TextBox()
        Me.txttotal10 = New System.Windows.Forms.TextBox()
        Me.txtTotal = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txttotal20 = New System.Windows.Forms.TextBox()
        Me.txttotal50 = New System.Windows.Forms.TextBox()
        Me.txttotal100 = New System.Windows.Forms.TextBox()
        Me.txttotal200 = New System.Windows.Forms.TextBox()
        Me.txttotal500 = New System.Windows.Forms.TextBox()
        Me.txttotal1000 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtc20 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtc50 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txt1 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txt2 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txt5 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txt10 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txt20 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txt50 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txt100 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txt200 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txt500 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txt1000 = New System.Windows.Forms.TextBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.btnImprimir = New Telerik.WinControls.UI.RadButton()
        Me.crFactura = New CrystalDecisions.Windows.Forms.CrystalReportViewer()
        CType(Me.RadPanelBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadPanelBar1.SuspendLayout()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnLimpiar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnImprimir, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RadPanelBar1
        '
        Me.RadPanelBar1.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.RadPanelBar1.Caption = "Default Caption"
        Me.RadPanelBar1.CaptionTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadPanelBar1.Controls.Add(Me.btnImprimir)
        Me.RadPanelBar1.Controls.Add(Me.btnCerrar)
        Me.RadPanelBar1.Controls.Add(Me.btnGuardar)
        Me.RadPanelBar1.Controls.Add(Me.btnLimpiar)
        Me.RadPanelBar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RadPanelBar1.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadPanelBarGroupElement3})
        Me.RadPanelBar1.Location = New System.Drawing.Point(0, 366)
        Me.RadPanelBar1.Name = "RadPanelBar1"
        Me.RadPanelBar1.Size = New System.Drawing.Size(545, 87)
        Me.RadPanelBar1.TabIndex = 15
        Me.RadPanelBar1.Text = "Mantenimiento a Bancos"
        '
        'btnCerrar
        '
        Me.btnCerrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCerrar.BackColor = System.Drawing.Color.Transparent
        Me.btnCerrar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCerrar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCerrar.Image = My.Resources.Resources.Close1
        Me.btnCerrar.Location = New System.Drawing.Point(458, 40)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.Size = New System.Drawing.Size(75, 35)
        Me.btnCerrar.TabIndex = 17
        Me.btnCerrar.Text = "&Cerrar"
        Me.btnCerrar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnGuardar
        '
        Me.btnGuardar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnGuardar.BackColor = System.Drawing.Color.Transparent
        Me.btnGuardar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnGuardar.Image = My.Resources.Resources.Pagadas_32
        Me.btnGuardar.Location = New System.Drawing.Point(378, 40)
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.Size = New System.Drawing.Size(76, 35)
        Me.btnGuardar.TabIndex = 15
        Me.btnGuardar.Text = "&Aceptar"
        Me.btnGuardar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnLimpiar
        '
        Me.btnLimpiar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnLimpiar.BackColor = System.Drawing.Color.Transparent
        Me.btnLimpiar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnLimpiar.Image = My.Resources.Resources.Limpiar
        Me.btnLimpiar.Location = New System.Drawing.Point(295, 40)
        Me.btnLimpiar.Name = "btnLimpiar"
        Me.btnLimpiar.Size = New System.Drawing.Size(77, 35)
        Me.btnLimpiar.TabIndex = 14
        Me.btnLimpiar.Text = "&Limpiar"
        Me.btnLimpiar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'RadPanelBarGroupElement3
        '
        Me.RadPanelBarGroupElement3.Caption = "Contador de Efectivo"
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
        Me.RadPanelBarGroupElement3.Selected = True
        Me.RadPanelBarGroupElement3.Text = "Contador de Efectivo"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.crFactura)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.txttotalc20)
        Me.GroupBox1.Controls.Add(Me.txttotalc50)
        Me.GroupBox1.Controls.Add(Me.txttotal1)
        Me.GroupBox1.Controls.Add(Me.txttotal2)
        Me.GroupBox1.Controls.Add(Me.txttotal5)
        Me.GroupBox1.Controls.Add(Me.txttotal10)
        Me.GroupBox1.Controls.Add(Me.txtTotal)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.txttotal20)
        Me.GroupBox1.Controls.Add(Me.txttotal50)
        Me.GroupBox1.Controls.Add(Me.txttotal100)
        Me.GroupBox1.Controls.Add(Me.txttotal200)
        Me.GroupBox1.Controls.Add(Me.txttotal500)
        Me.GroupBox1.Controls.Add(Me.txttotal1000)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.txtc20)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.txtc50)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.txt1)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.txt2)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.txt5)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.txt10)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.txt20)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.txt50)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.txt100)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.txt200)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.txt500)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.txt1000)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(114, Byte), Integer))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 7)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(525, 297)
        Me.GroupBox1.TabIndex = 17
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Contador de Efectivo"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(114, Byte), Integer))
        Me.Label19.Location = New System.Drawing.Point(441, 20)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(48, 16)
        Me.Label19.TabIndex = 48
        Me.Label19.Text = "Total:"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(114, Byte), Integer))
        Me.Label18.Location = New System.Drawing.Point(181, 21)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(48, 16)
        Me.Label18.TabIndex = 47
        Me.Label18.Text = "Total:"
        '
        'txttotalc20
        '
        Me.txttotalc20.Enabled = False
        Me.txttotalc20.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txttotalc20.Location = New System.Drawing.Point(432, 210)
        Me.txttotalc20.Multiline = True
        Me.txttotalc20.Name = "txttotalc20"
        Me.txttotalc20.Size = New System.Drawing.Size(88, 25)
        Me.txttotalc20.TabIndex = 46
        Me.txttotalc20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txttotalc50
        '
        Me.txttotalc50.Enabled = False
        Me.txttotalc50.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txttotalc50.Location = New System.Drawing.Point(432, 179)
        Me.txttotalc50.Multiline = True
        Me.txttotalc50.Name = "txttotalc50"
        Me.txttotalc50.Size = New System.Drawing.Size(88, 25)
        Me.txttotalc50.TabIndex = 45
        Me.txttotalc50.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txttotal1
        '
        Me.txttotal1.Enabled = False
        Me.txttotal1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txttotal1.Location = New System.Drawing.Point(432, 146)
        Me.txttotal1.Multiline = True
        Me.txttotal1.Name = "txttotal1"
        Me.txttotal1.Size = New System.Drawing.Size(88, 25)
        Me.txttotal1.TabIndex = 44
        Me.txttotal1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txttotal2
        '
        Me.txttotal2.Enabled = False
        Me.txttotal2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txttotal2.Location = New System.Drawing.Point(432, 116)
        Me.txttotal2.Multiline = True
        Me.txttotal2.Name = "txttotal2"
        Me.txttotal2.Size = New System.Drawing.Size(88, 25)
        Me.txttotal2.TabIndex = 43
        Me.txttotal2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txttotal5
        '
        Me.txttotal5.Enabled = False
        Me.txttotal5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txttotal5.Location = New System.Drawing.Point(432, 83)
        Me.txttotal5.Multiline = True
        Me.txttotal5.Name = "txttotal5"
        Me.txttotal5.Size = New System.Drawing.Size(88, 25)
        Me.txttotal5.TabIndex = 42
        Me.txttotal5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txttotal10
        '
        Me.txttotal10.Enabled = False
        Me.txttotal10.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txttotal10.Location = New System.Drawing.Point(432, 47)
        Me.txttotal10.Multiline = True
        Me.txttotal10.Name = "txttotal10"
        Me.txttotal10.Size = New System.Drawing.Size(88, 25)
        Me.txttotal10.TabIndex = 41
        Me.txttotal10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTotal
        '
        Me.txtTotal.Enabled = False
        Me.txtTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotal.ForeColor = System.Drawing.Color.Red
        Me.txtTotal.Location = New System.Drawing.Point(366, 253)
        Me.txtTotal.Multiline = True
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.Size = New System.Drawing.Size(153, 33)
        Me.txtTotal.TabIndex = 40
        Me.txtTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(288, 257)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(62, 24)
        Me.Label17.TabIndex = 39
        Me.Label17.Text = "Total:"
        '
        'txttotal20
        '
        Me.txttotal20.Enabled = False
        Me.txttotal20.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txttotal20.Location = New System.Drawing.Point(164, 210)
        Me.txttotal20.Multiline = True
        Me.txttotal20.Name = "txttotal20"
        Me.txttotal20.Size = New System.Drawing.Size(114, 25)
        Me.txttotal20.TabIndex = 38
        Me.txttotal20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txttotal50
        '
        Me.txttotal50.Enabled = False
        Me.txttotal50.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txttotal50.Location = New System.Drawing.Point(164, 179)
        Me.txttotal50.Multiline = True
        Me.txttotal50.Name = "txttotal50"
        Me.txttotal50.Size = New System.Drawing.Size(114, 25)
        Me.txttotal50.TabIndex = 37
        Me.txttotal50.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txttotal100
        '
        Me.txttotal100.Enabled = False
        Me.txttotal100.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txttotal100.Location = New System.Drawing.Point(164, 146)
        Me.txttotal100.Multiline = True
        Me.txttotal100.Name = "txttotal100"
        Me.txttotal100.Size = New System.Drawing.Size(114, 25)
        Me.txttotal100.TabIndex = 36
        Me.txttotal100.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txttotal200
        '
        Me.txttotal200.Enabled = False
        Me.txttotal200.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txttotal200.Location = New System.Drawing.Point(164, 116)
        Me.txttotal200.Multiline = True
        Me.txttotal200.Name = "txttotal200"
        Me.txttotal200.Size = New System.Drawing.Size(114, 25)
        Me.txttotal200.TabIndex = 35
        Me.txttotal200.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txttotal500
        '
        Me.txttotal500.Enabled = False
        Me.txttotal500.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txttotal500.Location = New System.Drawing.Point(164, 83)
        Me.txttotal500.Multiline = True
        Me.txttotal500.Name = "txttotal500"
        Me.txttotal500.Size = New System.Drawing.Size(113, 25)
        Me.txttotal500.TabIndex = 34
        Me.txttotal500.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txttotal1000
        '
        Me.txttotal1000.Enabled = False
        Me.txttotal1000.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txttotal1000.Location = New System.Drawing.Point(164, 47)
        Me.txttotal1000.Multiline = True
        Me.txttotal1000.Name = "txttotal1000"
        Me.txttotal1000.Size = New System.Drawing.Size(113, 25)
        Me.txttotal1000.TabIndex = 33
        Me.txttotal1000.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(114, Byte), Integer))
        Me.Label16.Location = New System.Drawing.Point(287, 21)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(72, 16)
        Me.Label16.TabIndex = 32
        Me.Label16.Text = "Monedas"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(114, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(9, 24)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(60, 16)
        Me.Label15.TabIndex = 31
        Me.Label15.Text = "Billetes"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(114, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(359, 21)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(70, 16)
        Me.Label8.TabIndex = 30
        Me.Label8.Text = "Cantidad"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(300, 210)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(65, 25)
        Me.Label9.TabIndex = 29
        Me.Label9.Text = "$ .20"
        '
        'txtc20
        '
        Me.txtc20.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtc20.Location = New System.Drawing.Point(366, 210)
        Me.txtc20.Multiline = True
        Me.txtc20.Name = "txtc20"
        Me.txtc20.Size = New System.Drawing.Size(60, 25)
        Me.txtc20.TabIndex = 12
        Me.txtc20.Text = "0"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(300, 179)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(65, 25)
        Me.Label10.TabIndex = 27
        Me.Label10.Text = "$ .50"
        '
        'txtc50
        '
        Me.txtc50.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtc50.Location = New System.Drawing.Point(366, 179)
        Me.txtc50.Multiline = True
        Me.txtc50.Name = "txtc50"
        Me.txtc50.Size = New System.Drawing.Size(60, 25)
        Me.txtc50.TabIndex = 11
        Me.txtc50.Text = "0"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(300, 146)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(45, 25)
        Me.Label11.TabIndex = 25
        Me.Label11.Text = "$ 1"
        '
        'txt1
        '
        Me.txt1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt1.Location = New System.Drawing.Point(366, 146)
        Me.txt1.Multiline = True
        Me.txt1.Name = "txt1"
        Me.txt1.Size = New System.Drawing.Size(60, 25)
        Me.txt1.TabIndex = 10
        Me.txt1.Text = "0"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(300, 116)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(45, 25)
        Me.Label12.TabIndex = 23
        Me.Label12.Text = "$ 2"
        '
        'txt2
        '
        Me.txt2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt2.Location = New System.Drawing.Point(366, 116)
        Me.txt2.Multiline = True
        Me.txt2.Name = "txt2"
        Me.txt2.Size = New System.Drawing.Size(60, 25)
        Me.txt2.TabIndex = 9
        Me.txt2.Text = "0"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(300, 83)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(45, 25)
        Me.Label13.TabIndex = 21
        Me.Label13.Text = "$ 5"
        '
        'txt5
        '
        Me.txt5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt5.Location = New System.Drawing.Point(366, 83)
        Me.txt5.Multiline = True
        Me.txt5.Name = "txt5"
        Me.txt5.Size = New System.Drawing.Size(60, 25)
        Me.txt5.TabIndex = 8
        Me.txt5.Text = "0"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(299, 47)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(58, 25)
        Me.Label14.TabIndex = 19
        Me.Label14.Text = "$ 10"
        '
        'txt10
        '
        Me.txt10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt10.Location = New System.Drawing.Point(366, 47)
        Me.txt10.Multiline = True
        Me.txt10.Name = "txt10"
        Me.txt10.Size = New System.Drawing.Size(60, 25)
        Me.txt10.TabIndex = 7
        Me.txt10.Text = "0"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(114, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(86, 24)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(70, 16)
        Me.Label7.TabIndex = 17
        Me.Label7.Text = "Cantidad"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(8, 210)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(58, 25)
        Me.Label6.TabIndex = 16
        Me.Label6.Text = "$ 20"
        '
        'txt20
        '
        Me.txt20.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt20.Location = New System.Drawing.Point(100, 210)
        Me.txt20.Multiline = True
        Me.txt20.Name = "txt20"
        Me.txt20.Size = New System.Drawing.Size(58, 25)
        Me.txt20.TabIndex = 6
        Me.txt20.Text = "0"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(8, 179)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(58, 25)
        Me.Label5.TabIndex = 14
        Me.Label5.Text = "$ 50"
        '
        'txt50
        '
        Me.txt50.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt50.Location = New System.Drawing.Point(100, 179)
        Me.txt50.Multiline = True
        Me.txt50.Name = "txt50"
        Me.txt50.Size = New System.Drawing.Size(58, 25)
        Me.txt50.TabIndex = 5
        Me.txt50.Text = "0"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(8, 146)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(71, 25)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "$ 100"
        '
        'txt100
        '
        Me.txt100.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt100.Location = New System.Drawing.Point(100, 146)
        Me.txt100.Multiline = True
        Me.txt100.Name = "txt100"
        Me.txt100.Size = New System.Drawing.Size(58, 25)
        Me.txt100.TabIndex = 4
        Me.txt100.Text = "0"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(8, 116)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(71, 25)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "$ 200"
        '
        'txt200
        '
        Me.txt200.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt200.Location = New System.Drawing.Point(100, 116)
        Me.txt200.Multiline = True
        Me.txt200.Name = "txt200"
        Me.txt200.Size = New System.Drawing.Size(58, 25)
        Me.txt200.TabIndex = 3
        Me.txt200.Text = "0"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(8, 83)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(71, 25)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "$ 500"
        '
        'txt500
        '
        Me.txt500.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt500.Location = New System.Drawing.Point(100, 83)
        Me.txt500.Multiline = True
        Me.txt500.Name = "txt500"
        Me.txt500.Size = New System.Drawing.Size(58, 25)
        Me.txt500.TabIndex = 2
        Me.txt500.Text = "0"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(7, 47)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(91, 25)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "$ 1,000"
        '
        'txt1000
        '
        Me.txt1000.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt1000.Location = New System.Drawing.Point(100, 47)
        Me.txt1000.Multiline = True
        Me.txt1000.Name = "txt1000"
        Me.txt1000.Size = New System.Drawing.Size(58, 25)
        Me.txt1000.TabIndex = 1
        Me.txt1000.Text = "0"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.Billetes20162
        Me.PictureBox1.Location = New System.Drawing.Point(18, 309)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(507, 51)
        Me.PictureBox1.TabIndex = 18
        Me.PictureBox1.TabStop = False
        '
        'btnImprimir
        '
        Me.btnImprimir.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnImprimir.BackColor = System.Drawing.Color.Transparent
        Me.btnImprimir.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnImprimir.Image = My.Resources.Resources.print_32
        Me.btnImprimir.Location = New System.Drawing.Point(12, 40)
        Me.btnImprimir.Name = "btnImprimir"
        Me.btnImprimir.Size = New System.Drawing.Size(76, 35)
        Me.btnImprimir.TabIndex = 16
        Me.btnImprimir.Text = "&Imprimir"
        Me.btnImprimir.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'crFactura
        '
        Me.crFactura.ActiveViewIndex = -1
        Me.crFactura.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.crFactura.DisplayGroupTree = False
        Me.crFactura.Location = New System.Drawing.Point(7, 238)
        Me.crFactura.Name = "crFactura"
        Me.crFactura.SelectionFormula = ""
        Me.crFactura.ShowGroupTreeButton = False
        Me.crFactura.Size = New System.Drawing.Size(271, 51)
        Me.crFactura.TabIndex = 49
        Me.crFactura.ViewTimeSelectionFormula = ""
        Me.crFactura.Visible = False
        '
        'Billetes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.ClientSize = New System.Drawing.Size(545, 453)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.RadPanelBar1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Billetes"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Billetes"
        CType(Me.RadPanelBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadPanelBar1.ResumeLayout(False)
        Me.RadPanelBar1.PerformLayout()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnLimpiar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnImprimir, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents RadPanelBar1 As Telerik.WinControls.UI.RadPanelBar
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnGuardar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnLimpiar As Telerik.WinControls.UI.RadButton
    Friend WithEvents RadPanelBarGroupElement3 As Telerik.WinControls.UI.RadPanelBarGroupElement
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txt1000 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txt20 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txt50 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txt100 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txt200 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txt500 As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtc20 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtc50 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txt1 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txt2 As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txt5 As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txt10 As System.Windows.Forms.TextBox
    Friend WithEvents txttotal20 As System.Windows.Forms.TextBox
    Friend WithEvents txttotal50 As System.Windows.Forms.TextBox
    Friend WithEvents txttotal100 As System.Windows.Forms.TextBox
    Friend WithEvents txttotal200 As System.Windows.Forms.TextBox
    Friend WithEvents txttotal500 As System.Windows.Forms.TextBox
    Friend WithEvents txttotal1000 As System.Windows.Forms.TextBox
    Friend WithEvents txtTotal As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txttotalc20 As System.Windows.Forms.TextBox
    Friend WithEvents txttotalc50 As System.Windows.Forms.TextBox
    Friend WithEvents txttotal1 As System.Windows.Forms.TextBox
    Friend WithEvents txttotal2 As System.Windows.Forms.TextBox
    Friend WithEvents txttotal5 As System.Windows.Forms.TextBox
    Friend WithEvents txttotal10 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents btnImprimir As Telerik.WinControls.UI.RadButton
    Friend WithEvents crFactura As CrystalDecisions.Windows.Forms.CrystalReportViewer

End Class
