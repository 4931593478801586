<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAduanaDetalle33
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAduanaDetalle33))
        Me.RadPanelBar3 = New Telerik.WinControls.UI.RadPanelBar()
        Me.btnGuardar = New Telerik.WinControls.UI.RadButton()
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton()
        Me.RadPanelBarGroupElement3 = New Telerik.WinControls.UI.RadPanelBarGroupElement()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtPedimento = New Telerik.WinControls.UI.RadTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtTrafico = New Telerik.WinControls.UI.RadTextBox()
        Me.txtFechaPedimento = New System.Windows.Forms.MaskedTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtEmbarcadoPor = New Telerik.WinControls.UI.RadTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtBultos = New Telerik.WinControls.UI.RadTextBox()
        Me.txtPeso = New Telerik.WinControls.UI.RadTextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtMercancia = New Telerik.WinControls.UI.RadTextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtTipoOperacion = New Telerik.WinControls.UI.RadTextBox()
        Me.txtFactura = New Telerik.WinControls.UI.RadTextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtProveedor = New Telerik.WinControls.UI.RadTextBox()
        Me.RadPanel1 = New Telerik.WinControls.UI.RadPanel()
        Me.txtImporteCuatro = New Telerik.WinControls.UI.RadTextBox()
        Me.txtConceptoCuatro = New Telerik.WinControls.UI.RadTextBox()
        Me.txtImporteTres = New Telerik.WinControls.UI.RadTextBox()
        Me.txtConceptoTres = New Telerik.WinControls.UI.RadTextBox()
        Me.txtImporteDos = New Telerik.WinControls.UI.RadTextBox()
        Me.txtImporteUno = New Telerik.WinControls.UI.RadTextBox()
        Me.txtConceptoDos = New Telerik.WinControls.UI.RadTextBox()
        Me.txtConceptoUno = New Telerik.WinControls.UI.RadTextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtRemesa = New Telerik.WinControls.UI.RadTextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtidFacturaAduanaDetalle = New Telerik.WinControls.UI.RadTextBox()
        Me.txtImporteTotal = New Telerik.WinControls.UI.RadTextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        CType(Me.RadPanelBar3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadPanelBar3.SuspendLayout()
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPedimento, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTrafico, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEmbarcadoPor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBultos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPeso, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMercancia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTipoOperacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFactura, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProveedor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadPanel1.SuspendLayout()
        CType(Me.txtImporteCuatro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtConceptoCuatro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtImporteTres, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtConceptoTres, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtImporteDos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtImporteUno, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtConceptoDos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtConceptoUno, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRemesa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtidFacturaAduanaDetalle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtImporteTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RadPanelBar3
        '
        Me.RadPanelBar3.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.RadPanelBar3.Caption = "Default Caption"
        Me.RadPanelBar3.CaptionTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadPanelBar3.Controls.Add(Me.btnGuardar)
        Me.RadPanelBar3.Controls.Add(Me.btnCerrar)
        Me.RadPanelBar3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RadPanelBar3.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadPanelBarGroupElement3})
        Me.RadPanelBar3.Location = New System.Drawing.Point(0, 315)
        Me.RadPanelBar3.Name = "RadPanelBar3"
        Me.RadPanelBar3.Size = New System.Drawing.Size(942, 91)
        Me.RadPanelBar3.TabIndex = 29
        Me.RadPanelBar3.Text = "RadPanelBar3"
        '
        'btnGuardar
        '
        Me.btnGuardar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnGuardar.BackColor = System.Drawing.Color.Transparent
        Me.btnGuardar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnGuardar.Image = My.Resources.Resources.Save
        Me.btnGuardar.Location = New System.Drawing.Point(753, 42)
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.Size = New System.Drawing.Size(81, 35)
        Me.btnGuardar.TabIndex = 0
        Me.btnGuardar.Text = "&Guardar"
        Me.btnGuardar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnCerrar
        '
        Me.btnCerrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCerrar.BackColor = System.Drawing.Color.Transparent
        Me.btnCerrar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCerrar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCerrar.Image = My.Resources.Resources.Close1
        Me.btnCerrar.Location = New System.Drawing.Point(847, 42)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.Size = New System.Drawing.Size(81, 35)
        Me.btnCerrar.TabIndex = 1
        Me.btnCerrar.Text = "&Cerrar"
        Me.btnCerrar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'RadPanelBarGroupElement3
        '
        Me.RadPanelBarGroupElement3.Caption = "Información aduanera"
        Me.RadPanelBarGroupElement3.ContentPanel.BackColor = System.Drawing.SystemColors.Control
        Me.RadPanelBarGroupElement3.ContentPanel.CausesValidation = True
        Me.RadPanelBarGroupElement3.Expanded = True
        Me.RadPanelBarGroupElement3.GroupCollapseExplorerBarImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupCollapseExplorerBarImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.GroupCollapseVSImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupCollapseVSImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.GroupExpandExplorerBarImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupExpandExplorerBarImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.GroupExpandVSImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupExpandVSImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.Name = "RadPanelBarGroupElement3"
        Me.RadPanelBarGroupElement3.Text = "Información aduanera"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(35, 99)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(107, 13)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Fecha pedimento:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(71, 74)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(71, 13)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Pedimento:"
        '
        'txtPedimento
        '
        Me.txtPedimento.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtPedimento.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPedimento.Location = New System.Drawing.Point(148, 70)
        Me.txtPedimento.MaxLength = 20
        Me.txtPedimento.Name = "txtPedimento"
        Me.txtPedimento.Size = New System.Drawing.Size(127, 20)
        Me.txtPedimento.TabIndex = 3
        Me.txtPedimento.Tag = "Pedimento"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(93, 47)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(49, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Tráfico:"
        '
        'txtTrafico
        '
        Me.txtTrafico.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTrafico.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTrafico.Location = New System.Drawing.Point(148, 44)
        Me.txtTrafico.MaxLength = 20
        Me.txtTrafico.Name = "txtTrafico"
        Me.txtTrafico.Size = New System.Drawing.Size(127, 20)
        Me.txtTrafico.TabIndex = 1
        Me.txtTrafico.Tag = "Trafico"
        '
        'txtFechaPedimento
        '
        Me.txtFechaPedimento.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFechaPedimento.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.txtFechaPedimento.Location = New System.Drawing.Point(148, 96)
        Me.txtFechaPedimento.Mask = "00/00/0000"
        Me.txtFechaPedimento.Name = "txtFechaPedimento"
        Me.txtFechaPedimento.Size = New System.Drawing.Size(81, 20)
        Me.txtFechaPedimento.TabIndex = 5
        Me.txtFechaPedimento.Tag = "FechaPedimento"
        Me.txtFechaPedimento.ValidatingType = GetType(Date)
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(280, 47)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(95, 13)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Embarcado por:"
        '
        'txtEmbarcadoPor
        '
        Me.txtEmbarcadoPor.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtEmbarcadoPor.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEmbarcadoPor.Location = New System.Drawing.Point(380, 44)
        Me.txtEmbarcadoPor.MaxLength = 50
        Me.txtEmbarcadoPor.Name = "txtEmbarcadoPor"
        Me.txtEmbarcadoPor.Size = New System.Drawing.Size(206, 20)
        Me.txtEmbarcadoPor.TabIndex = 7
        Me.txtEmbarcadoPor.Tag = "EmbarcadoPor"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(330, 74)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(45, 13)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Bultos:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(469, 74)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(37, 13)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Peso:"
        '
        'txtBultos
        '
        Me.txtBultos.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtBultos.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBultos.Location = New System.Drawing.Point(380, 70)
        Me.txtBultos.MaxLength = 50
        Me.txtBultos.Name = "txtBultos"
        Me.txtBultos.Size = New System.Drawing.Size(74, 20)
        Me.txtBultos.TabIndex = 9
        Me.txtBultos.Tag = "Bultos"
        '
        'txtPeso
        '
        Me.txtPeso.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtPeso.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPeso.Location = New System.Drawing.Point(512, 70)
        Me.txtPeso.MaxLength = 50
        Me.txtPeso.Name = "txtPeso"
        Me.txtPeso.Size = New System.Drawing.Size(74, 20)
        Me.txtPeso.TabIndex = 11
        Me.txtPeso.Tag = "Peso"
        Me.txtPeso.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(307, 99)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(68, 13)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Mercancía:"
        '
        'txtMercancia
        '
        Me.txtMercancia.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtMercancia.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMercancia.Location = New System.Drawing.Point(380, 96)
        Me.txtMercancia.MaxLength = 150
        Me.txtMercancia.Name = "txtMercancia"
        Me.txtMercancia.Size = New System.Drawing.Size(206, 20)
        Me.txtMercancia.TabIndex = 13
        Me.txtMercancia.Tag = "Mercancia"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(591, 99)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(94, 13)
        Me.Label8.TabIndex = 18
        Me.Label8.Text = "Tipo Operación:"
        '
        'txtTipoOperacion
        '
        Me.txtTipoOperacion.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTipoOperacion.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTipoOperacion.Location = New System.Drawing.Point(690, 96)
        Me.txtTipoOperacion.MaxLength = 10
        Me.txtTipoOperacion.Name = "txtTipoOperacion"
        Me.txtTipoOperacion.Size = New System.Drawing.Size(74, 20)
        Me.txtTipoOperacion.TabIndex = 19
        Me.txtTipoOperacion.Tag = "TipoOperacion"
        '
        'txtFactura
        '
        Me.txtFactura.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtFactura.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFactura.Location = New System.Drawing.Point(690, 70)
        Me.txtFactura.MaxLength = 10
        Me.txtFactura.Name = "txtFactura"
        Me.txtFactura.Size = New System.Drawing.Size(74, 20)
        Me.txtFactura.TabIndex = 17
        Me.txtFactura.Tag = "Factura"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(632, 74)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(53, 13)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "Factura:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(616, 47)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(69, 13)
        Me.Label10.TabIndex = 14
        Me.Label10.Text = "Proveedor:"
        '
        'txtProveedor
        '
        Me.txtProveedor.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtProveedor.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtProveedor.Location = New System.Drawing.Point(690, 44)
        Me.txtProveedor.MaxLength = 150
        Me.txtProveedor.Name = "txtProveedor"
        Me.txtProveedor.Size = New System.Drawing.Size(206, 20)
        Me.txtProveedor.TabIndex = 15
        Me.txtProveedor.Tag = "Proveedor"
        '
        'RadPanel1
        '
        Me.RadPanel1.Controls.Add(Me.txtImporteCuatro)
        Me.RadPanel1.Controls.Add(Me.txtConceptoCuatro)
        Me.RadPanel1.Controls.Add(Me.txtImporteTres)
        Me.RadPanel1.Controls.Add(Me.txtConceptoTres)
        Me.RadPanel1.Controls.Add(Me.txtImporteDos)
        Me.RadPanel1.Controls.Add(Me.txtImporteUno)
        Me.RadPanel1.Controls.Add(Me.txtConceptoDos)
        Me.RadPanel1.Controls.Add(Me.txtConceptoUno)
        Me.RadPanel1.Controls.Add(Me.Label12)
        Me.RadPanel1.Controls.Add(Me.Label11)
        Me.RadPanel1.Location = New System.Drawing.Point(12, 132)
        Me.RadPanel1.Name = "RadPanel1"
        Me.RadPanel1.Size = New System.Drawing.Size(918, 148)
        Me.RadPanel1.TabIndex = 22
        '
        'txtImporteCuatro
        '
        Me.txtImporteCuatro.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtImporteCuatro.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtImporteCuatro.Location = New System.Drawing.Point(726, 106)
        Me.txtImporteCuatro.MaxLength = 50
        Me.txtImporteCuatro.Name = "txtImporteCuatro"
        Me.txtImporteCuatro.Size = New System.Drawing.Size(138, 20)
        Me.txtImporteCuatro.TabIndex = 9
        Me.txtImporteCuatro.Tag = "ImporteCuatro"
        Me.txtImporteCuatro.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtConceptoCuatro
        '
        Me.txtConceptoCuatro.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtConceptoCuatro.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtConceptoCuatro.Location = New System.Drawing.Point(26, 106)
        Me.txtConceptoCuatro.MaxLength = 50
        Me.txtConceptoCuatro.Name = "txtConceptoCuatro"
        Me.txtConceptoCuatro.Size = New System.Drawing.Size(685, 20)
        Me.txtConceptoCuatro.TabIndex = 8
        Me.txtConceptoCuatro.Tag = "ConceptoCuatro"
        '
        'txtImporteTres
        '
        Me.txtImporteTres.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtImporteTres.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtImporteTres.Location = New System.Drawing.Point(726, 80)
        Me.txtImporteTres.MaxLength = 50
        Me.txtImporteTres.Name = "txtImporteTres"
        Me.txtImporteTres.Size = New System.Drawing.Size(138, 20)
        Me.txtImporteTres.TabIndex = 7
        Me.txtImporteTres.Tag = "ImporteTres"
        Me.txtImporteTres.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtConceptoTres
        '
        Me.txtConceptoTres.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtConceptoTres.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtConceptoTres.Location = New System.Drawing.Point(26, 80)
        Me.txtConceptoTres.MaxLength = 50
        Me.txtConceptoTres.Name = "txtConceptoTres"
        Me.txtConceptoTres.Size = New System.Drawing.Size(685, 20)
        Me.txtConceptoTres.TabIndex = 6
        Me.txtConceptoTres.Tag = "ConceptoTres"
        '
        'txtImporteDos
        '
        Me.txtImporteDos.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtImporteDos.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtImporteDos.Location = New System.Drawing.Point(726, 54)
        Me.txtImporteDos.MaxLength = 50
        Me.txtImporteDos.Name = "txtImporteDos"
        Me.txtImporteDos.Size = New System.Drawing.Size(138, 20)
        Me.txtImporteDos.TabIndex = 5
        Me.txtImporteDos.Tag = "ImporteDos"
        Me.txtImporteDos.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtImporteUno
        '
        Me.txtImporteUno.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtImporteUno.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtImporteUno.Location = New System.Drawing.Point(726, 28)
        Me.txtImporteUno.MaxLength = 50
        Me.txtImporteUno.Name = "txtImporteUno"
        Me.txtImporteUno.Size = New System.Drawing.Size(138, 20)
        Me.txtImporteUno.TabIndex = 3
        Me.txtImporteUno.Tag = "ImporteUno"
        Me.txtImporteUno.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtConceptoDos
        '
        Me.txtConceptoDos.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtConceptoDos.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtConceptoDos.Location = New System.Drawing.Point(26, 54)
        Me.txtConceptoDos.MaxLength = 50
        Me.txtConceptoDos.Name = "txtConceptoDos"
        Me.txtConceptoDos.Size = New System.Drawing.Size(685, 20)
        Me.txtConceptoDos.TabIndex = 4
        Me.txtConceptoDos.Tag = "ConceptoDos"
        '
        'txtConceptoUno
        '
        Me.txtConceptoUno.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtConceptoUno.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtConceptoUno.Location = New System.Drawing.Point(26, 28)
        Me.txtConceptoUno.MaxLength = 50
        Me.txtConceptoUno.Name = "txtConceptoUno"
        Me.txtConceptoUno.Size = New System.Drawing.Size(685, 20)
        Me.txtConceptoUno.TabIndex = 1
        Me.txtConceptoUno.Tag = "ConceptoUno"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(806, 12)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(58, 13)
        Me.Label12.TabIndex = 2
        Me.Label12.Text = "IMPORTE"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(23, 12)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(71, 13)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "CONCEPTOS"
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(280, 9)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(195, 13)
        Me.Label13.TabIndex = 23
        Me.Label13.Text = "Gastos efectuados por su cuenta:"
        Me.Label13.Visible = False
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(501, 9)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(185, 13)
        Me.Label14.TabIndex = 24
        Me.Label14.Text = "Gastos por despacho aduanero:"
        Me.Label14.Visible = False
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(726, 9)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(97, 13)
        Me.Label15.TabIndex = 25
        Me.Label15.Text = "Total de gastos:"
        Me.Label15.Visible = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(677, 290)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(58, 13)
        Me.Label16.TabIndex = 26
        Me.Label16.Text = " REMESA:"
        '
        'txtRemesa
        '
        Me.txtRemesa.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtRemesa.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRemesa.Location = New System.Drawing.Point(740, 286)
        Me.txtRemesa.MaxLength = 50
        Me.txtRemesa.Name = "txtRemesa"
        Me.txtRemesa.Size = New System.Drawing.Size(138, 20)
        Me.txtRemesa.TabIndex = 27
        Me.txtRemesa.Tag = "Remesa"
        Me.txtRemesa.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(193, 9)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(47, 13)
        Me.Label17.TabIndex = 28
        Me.Label17.Text = "SALDO:"
        Me.Label17.Visible = False
        '
        'txtidFacturaAduanaDetalle
        '
        Me.txtidFacturaAduanaDetalle.Location = New System.Drawing.Point(12, 2)
        Me.txtidFacturaAduanaDetalle.Name = "txtidFacturaAduanaDetalle"
        Me.txtidFacturaAduanaDetalle.ReadOnly = True
        Me.txtidFacturaAduanaDetalle.Size = New System.Drawing.Size(55, 20)
        Me.txtidFacturaAduanaDetalle.TabIndex = 30
        Me.txtidFacturaAduanaDetalle.TabStop = False
        Me.txtidFacturaAduanaDetalle.Tag = "idFacturaAduanaDetalle"
        Me.txtidFacturaAduanaDetalle.Visible = False
        '
        'txtImporteTotal
        '
        Me.txtImporteTotal.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtImporteTotal.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtImporteTotal.Location = New System.Drawing.Point(792, 96)
        Me.txtImporteTotal.MaxLength = 50
        Me.txtImporteTotal.Name = "txtImporteTotal"
        Me.txtImporteTotal.Size = New System.Drawing.Size(138, 20)
        Me.txtImporteTotal.TabIndex = 21
        Me.txtImporteTotal.Tag = "ImporteTotal"
        Me.txtImporteTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(789, 80)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(89, 13)
        Me.Label18.TabIndex = 20
        Me.Label18.Text = "Importe Total:"
        '
        'frmAduanaDetalle
        '
        '
        'AllowResize
        '
        Me.AllowResize = False
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.ClientSize = New System.Drawing.Size(942, 406)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.txtImporteTotal)
        Me.Controls.Add(Me.txtidFacturaAduanaDetalle)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.txtRemesa)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.RadPanel1)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txtTipoOperacion)
        Me.Controls.Add(Me.txtFactura)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.txtProveedor)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txtMercancia)
        Me.Controls.Add(Me.txtPeso)
        Me.Controls.Add(Me.txtBultos)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtEmbarcadoPor)
        Me.Controls.Add(Me.txtFechaPedimento)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtPedimento)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtTrafico)
        Me.Controls.Add(Me.RadPanelBar3)
        Me.Name = "frmAduanaDetalle"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmAduanaDetalle33"
        CType(Me.RadPanelBar3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadPanelBar3.ResumeLayout(False)
        Me.RadPanelBar3.PerformLayout()
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPedimento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTrafico, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEmbarcadoPor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBultos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPeso, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMercancia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTipoOperacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFactura, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProveedor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadPanel1.ResumeLayout(False)
        Me.RadPanel1.PerformLayout()
        CType(Me.txtImporteCuatro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtConceptoCuatro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtImporteTres, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtConceptoTres, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtImporteDos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtImporteUno, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtConceptoDos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtConceptoUno, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRemesa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtidFacturaAduanaDetalle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtImporteTotal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RadPanelBar3 As Telerik.WinControls.UI.RadPanelBar
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
    Friend WithEvents RadPanelBarGroupElement3 As Telerik.WinControls.UI.RadPanelBarGroupElement
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents txtPedimento As Telerik.WinControls.UI.RadTextBox
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents txtTrafico As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents btnGuardar As Telerik.WinControls.UI.RadButton
    Public WithEvents txtFechaPedimento As System.Windows.Forms.MaskedTextBox
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents txtEmbarcadoPor As Telerik.WinControls.UI.RadTextBox
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents txtBultos As Telerik.WinControls.UI.RadTextBox
    Public WithEvents txtPeso As Telerik.WinControls.UI.RadTextBox
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents txtMercancia As Telerik.WinControls.UI.RadTextBox
    Public WithEvents txtProveedor As Telerik.WinControls.UI.RadTextBox
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents txtTipoOperacion As Telerik.WinControls.UI.RadTextBox
    Public WithEvents txtFactura As Telerik.WinControls.UI.RadTextBox
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents RadPanel1 As Telerik.WinControls.UI.RadPanel
    Public WithEvents txtConceptoUno As Telerik.WinControls.UI.RadTextBox
    Public WithEvents txtImporteUno As Telerik.WinControls.UI.RadTextBox
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents txtImporteDos As Telerik.WinControls.UI.RadTextBox
    Public WithEvents txtImporteCuatro As Telerik.WinControls.UI.RadTextBox
    Public WithEvents txtConceptoCuatro As Telerik.WinControls.UI.RadTextBox
    Public WithEvents txtImporteTres As Telerik.WinControls.UI.RadTextBox
    Public WithEvents txtConceptoTres As Telerik.WinControls.UI.RadTextBox
    Public WithEvents txtConceptoDos As Telerik.WinControls.UI.RadTextBox
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents Label15 As System.Windows.Forms.Label
    Public WithEvents Label16 As System.Windows.Forms.Label
    Public WithEvents txtRemesa As Telerik.WinControls.UI.RadTextBox
    Public WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtidFacturaAduanaDetalle As Telerik.WinControls.UI.RadTextBox
    Public WithEvents txtImporteTotal As Telerik.WinControls.UI.RadTextBox
    Public WithEvents Label18 As System.Windows.Forms.Label
End Class
