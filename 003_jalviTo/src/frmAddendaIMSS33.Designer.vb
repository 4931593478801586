<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAddendaIMSS33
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAddendaIMSS33))
        Me.RadPanelBar1 = New Telerik.WinControls.UI.RadPanelBar()
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton()
        Me.btnGuardar = New Telerik.WinControls.UI.RadButton()
        Me.RadPanelBarGroupElement3 = New Telerik.WinControls.UI.RadPanelBarGroupElement()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtRutaXML = New Telerik.WinControls.UI.RadTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtnoProveedor = New Telerik.WinControls.UI.RadTextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtUnidadNegocio = New Telerik.WinControls.UI.RadTextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtTipoCambio = New Telerik.WinControls.UI.RadTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cbConceptoDocumento = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cbTipoDocumento = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.cbTipoMoneda = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.cbTransaccion = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.cbConceptoPago = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtReferenciaFactura = New Telerik.WinControls.UI.RadTextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtNumeroContrato = New Telerik.WinControls.UI.RadTextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtNumeroPedido = New Telerik.WinControls.UI.RadTextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtNumeroFianza = New Telerik.WinControls.UI.RadTextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtAfianzadora = New Telerik.WinControls.UI.RadTextBox()
        CType(Me.RadPanelBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadPanelBar1.SuspendLayout()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRutaXML, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtnoProveedor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUnidadNegocio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTipoCambio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtReferenciaFactura, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNumeroContrato, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNumeroPedido, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNumeroFianza, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAfianzadora, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.RadPanelBar1.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadPanelBarGroupElement3})
        Me.RadPanelBar1.Location = New System.Drawing.Point(0, 469)
        Me.RadPanelBar1.Name = "RadPanelBar1"
        Me.RadPanelBar1.Size = New System.Drawing.Size(938, 82)
        Me.RadPanelBar1.TabIndex = 13
        Me.RadPanelBar1.Text = "Mantenimiento a Bancos"
        '
        'btnCerrar
        '
        Me.btnCerrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCerrar.BackColor = System.Drawing.Color.Transparent
        Me.btnCerrar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCerrar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCerrar.Image = My.Resources.Resources.Close1
        Me.btnCerrar.Location = New System.Drawing.Point(843, 39)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.Size = New System.Drawing.Size(80, 32)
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
        Me.btnGuardar.Location = New System.Drawing.Point(756, 39)
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.Size = New System.Drawing.Size(81, 32)
        Me.btnGuardar.TabIndex = 0
        Me.btnGuardar.Text = "&Guardar"
        Me.btnGuardar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'RadPanelBarGroupElement3
        '
        Me.RadPanelBarGroupElement3.Caption = "Addenda IMSS"
        Me.RadPanelBarGroupElement3.ContentPanel.BackColor = System.Drawing.SystemColors.Control
        Me.RadPanelBarGroupElement3.ContentPanel.CausesValidation = True
        Me.RadPanelBarGroupElement3.Expanded = True
        Me.RadPanelBarGroupElement3.GroupCollapseExplorerBarImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupCollapseExplorerBarImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.GroupCollapseVSImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupCollapseVSImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.GroupExpandExplorerBarImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupExpandExplorerBarImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.GroupExpandVSImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupExpandVSImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.Name = "RadPanelBarGroupElement3"
        Me.RadPanelBarGroupElement3.Text = "Addenda IMSS"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(228, 35)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(224, 19)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "AGREGAR ADDENDA IMSS"
        '
        'txtRutaXML
        '
        Me.txtRutaXML.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtRutaXML.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRutaXML.Location = New System.Drawing.Point(181, 67)
        Me.txtRutaXML.MaxLength = 50
        Me.txtRutaXML.Name = "txtRutaXML"
        Me.txtRutaXML.Size = New System.Drawing.Size(612, 20)
        Me.txtRutaXML.TabIndex = 4
        Me.txtRutaXML.Tag = ""
        Me.txtRutaXML.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(88, 124)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(86, 13)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Proveedor No:"
        '
        'txtnoProveedor
        '
        Me.txtnoProveedor.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtnoProveedor.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtnoProveedor.Location = New System.Drawing.Point(181, 121)
        Me.txtnoProveedor.MaxLength = 10
        Me.txtnoProveedor.Name = "txtnoProveedor"
        Me.txtnoProveedor.Size = New System.Drawing.Size(119, 20)
        Me.txtnoProveedor.TabIndex = 8
        Me.txtnoProveedor.Tag = ""
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(44, 151)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(130, 13)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Unidad de Negocio No:"
        '
        'txtUnidadNegocio
        '
        Me.txtUnidadNegocio.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtUnidadNegocio.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUnidadNegocio.Location = New System.Drawing.Point(181, 147)
        Me.txtUnidadNegocio.MaxLength = 5
        Me.txtUnidadNegocio.Name = "txtUnidadNegocio"
        Me.txtUnidadNegocio.Size = New System.Drawing.Size(90, 20)
        Me.txtUnidadNegocio.TabIndex = 10
        Me.txtUnidadNegocio.Tag = ""
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(79, 288)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(95, 13)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "Tipo de cambio:"
        '
        'txtTipoCambio
        '
        Me.txtTipoCambio.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTipoCambio.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTipoCambio.Location = New System.Drawing.Point(181, 285)
        Me.txtTipoCambio.Name = "txtTipoCambio"
        Me.txtTipoCambio.Size = New System.Drawing.Size(90, 20)
        Me.txtTipoCambio.TabIndex = 12
        Me.txtTipoCambio.Tag = ""
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(73, 71)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(101, 13)
        Me.Label3.TabIndex = 47
        Me.Label3.Text = "Seleccionar XML:"
        Me.Label3.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(44, 176)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(130, 13)
        Me.Label6.TabIndex = 48
        Me.Label6.Text = "Concepto documento:"
        '
        'cbConceptoDocumento
        '
        Me.cbConceptoDocumento.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbConceptoDocumento.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbConceptoDocumento.FormattingEnabled = True
        Me.cbConceptoDocumento.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbConceptoDocumento.Items.AddRange(New Object() {"ORIGINAL", "REEMPLAZA"})
        Me.cbConceptoDocumento.Location = New System.Drawing.Point(181, 173)
        Me.cbConceptoDocumento.Name = "cbConceptoDocumento"
        Me.cbConceptoDocumento.Size = New System.Drawing.Size(164, 22)
        Me.cbConceptoDocumento.TabIndex = 49
        Me.cbConceptoDocumento.Tag = "Concepto"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(56, 204)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(118, 13)
        Me.Label1.TabIndex = 50
        Me.Label1.Text = "Tipo de documento:"
        '
        'cbTipoDocumento
        '
        Me.cbTipoDocumento.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbTipoDocumento.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbTipoDocumento.FormattingEnabled = True
        Me.cbTipoDocumento.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbTipoDocumento.Items.AddRange(New Object() {"FACTURA", "NOTA_CARGO", "NOTA_CREDITO"})
        Me.cbTipoDocumento.Location = New System.Drawing.Point(181, 201)
        Me.cbTipoDocumento.Name = "cbTipoDocumento"
        Me.cbTipoDocumento.Size = New System.Drawing.Size(164, 22)
        Me.cbTipoDocumento.TabIndex = 51
        Me.cbTipoDocumento.Tag = "TipoDocumento"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(74, 232)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(100, 13)
        Me.Label7.TabIndex = 52
        Me.Label7.Text = "Tipo de moneda:"
        '
        'cbTipoMoneda
        '
        Me.cbTipoMoneda.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbTipoMoneda.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbTipoMoneda.FormattingEnabled = True
        Me.cbTipoMoneda.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbTipoMoneda.Items.AddRange(New Object() {"MXN", "USD", "EUR"})
        Me.cbTipoMoneda.Location = New System.Drawing.Point(181, 229)
        Me.cbTipoMoneda.Name = "cbTipoMoneda"
        Me.cbTipoMoneda.Size = New System.Drawing.Size(102, 22)
        Me.cbTipoMoneda.TabIndex = 53
        Me.cbTipoMoneda.Tag = "TipoMoneda"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(96, 260)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(78, 13)
        Me.Label8.TabIndex = 54
        Me.Label8.Text = "Transacción:"
        '
        'cbTransaccion
        '
        Me.cbTransaccion.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbTransaccion.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbTransaccion.FormattingEnabled = True
        Me.cbTransaccion.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbTransaccion.Items.AddRange(New Object() {"FACTURACION", "PRECIO", "PAGO"})
        Me.cbTransaccion.Location = New System.Drawing.Point(181, 257)
        Me.cbTransaccion.Name = "cbTransaccion"
        Me.cbTransaccion.Size = New System.Drawing.Size(164, 22)
        Me.cbTransaccion.TabIndex = 55
        Me.cbTransaccion.Tag = "Transaccion"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(63, 314)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(111, 13)
        Me.Label10.TabIndex = 56
        Me.Label10.Text = "Concepto de pago:"
        '
        'cbConceptoPago
        '
        Me.cbConceptoPago.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbConceptoPago.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbConceptoPago.FormattingEnabled = True
        Me.cbConceptoPago.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbConceptoPago.Items.AddRange(New Object() {"TN – Tiendas", "SA – Almacén (SAI)", "CU – Contrato Único (SAI)", "BI – Bienes de Inversión", "OB – Obras", "GD – Guarderías", "CS – Comunicación Social", "OT – Otros", "SI – Servicios Integrales", "SG – Servicios Generales", "CV – Conservación", "DT – DIDT (Dirección de Innovación y Desarrollo Tecnológico)", "PS – Prestaciones Sociales"})
        Me.cbConceptoPago.Location = New System.Drawing.Point(181, 311)
        Me.cbConceptoPago.Name = "cbConceptoPago"
        Me.cbConceptoPago.Size = New System.Drawing.Size(164, 22)
        Me.cbConceptoPago.TabIndex = 57
        Me.cbConceptoPago.Tag = "ConceptoPago"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(361, 176)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(82, 13)
        Me.Label11.TabIndex = 58
        Me.Label11.Text = "Folio Factura:"
        '
        'txtReferenciaFactura
        '
        Me.txtReferenciaFactura.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtReferenciaFactura.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtReferenciaFactura.Location = New System.Drawing.Point(449, 173)
        Me.txtReferenciaFactura.MaxLength = 36
        Me.txtReferenciaFactura.Name = "txtReferenciaFactura"
        Me.txtReferenciaFactura.Size = New System.Drawing.Size(220, 20)
        Me.txtReferenciaFactura.TabIndex = 59
        Me.txtReferenciaFactura.Tag = ""
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(675, 176)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(208, 13)
        Me.Label12.TabIndex = 60
        Me.Label12.Text = "(Aplica solo si el concepto es REEMPLAZA)"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(383, 204)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(60, 13)
        Me.Label13.TabIndex = 61
        Me.Label13.Text = "Contrato:"
        '
        'txtNumeroContrato
        '
        Me.txtNumeroContrato.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNumeroContrato.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNumeroContrato.Location = New System.Drawing.Point(449, 201)
        Me.txtNumeroContrato.MaxLength = 25
        Me.txtNumeroContrato.Name = "txtNumeroContrato"
        Me.txtNumeroContrato.Size = New System.Drawing.Size(177, 20)
        Me.txtNumeroContrato.TabIndex = 62
        Me.txtNumeroContrato.Tag = ""
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(394, 232)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(48, 13)
        Me.Label14.TabIndex = 63
        Me.Label14.Text = "Pedido:"
        '
        'txtNumeroPedido
        '
        Me.txtNumeroPedido.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNumeroPedido.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNumeroPedido.Location = New System.Drawing.Point(449, 229)
        Me.txtNumeroPedido.MaxLength = 10
        Me.txtNumeroPedido.Name = "txtNumeroPedido"
        Me.txtNumeroPedido.Size = New System.Drawing.Size(91, 20)
        Me.txtNumeroPedido.TabIndex = 64
        Me.txtNumeroPedido.Tag = ""
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(394, 260)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(46, 13)
        Me.Label15.TabIndex = 65
        Me.Label15.Text = "Fianza:"
        '
        'txtNumeroFianza
        '
        Me.txtNumeroFianza.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNumeroFianza.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNumeroFianza.Location = New System.Drawing.Point(449, 257)
        Me.txtNumeroFianza.MaxLength = 25
        Me.txtNumeroFianza.Name = "txtNumeroFianza"
        Me.txtNumeroFianza.Size = New System.Drawing.Size(177, 20)
        Me.txtNumeroFianza.TabIndex = 66
        Me.txtNumeroFianza.Tag = ""
        Me.txtNumeroFianza.Text = "N/A"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(364, 288)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(78, 13)
        Me.Label16.TabIndex = 67
        Me.Label16.Text = "Afianzadora:"
        '
        'txtAfianzadora
        '
        Me.txtAfianzadora.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtAfianzadora.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAfianzadora.Location = New System.Drawing.Point(449, 285)
        Me.txtAfianzadora.MaxLength = 40
        Me.txtAfianzadora.Name = "txtAfianzadora"
        Me.txtAfianzadora.Size = New System.Drawing.Size(283, 20)
        Me.txtAfianzadora.TabIndex = 68
        Me.txtAfianzadora.Tag = ""
        Me.txtAfianzadora.Text = "N/A"
        '
        'frmAddendaIMSS33
        '
        Me.AllowResize = False
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCerrar
        Me.ClientSize = New System.Drawing.Size(938, 551)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.txtAfianzadora)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.txtNumeroFianza)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.txtNumeroPedido)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.txtNumeroContrato)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.txtReferenciaFactura)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.cbConceptoPago)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.cbTransaccion)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.cbTipoMoneda)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cbTipoDocumento)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.cbConceptoDocumento)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtTipoCambio)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtUnidadNegocio)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtnoProveedor)
        Me.Controls.Add(Me.txtRutaXML)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.RadPanelBar1)
        Me.Name = "frmAddendaIMSS33"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmAddendaIMSS33"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.RadPanelBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadPanelBar1.ResumeLayout(False)
        Me.RadPanelBar1.PerformLayout()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRutaXML, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtnoProveedor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUnidadNegocio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTipoCambio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtReferenciaFactura, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNumeroContrato, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNumeroPedido, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNumeroFianza, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAfianzadora, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RadPanelBar1 As Telerik.WinControls.UI.RadPanelBar
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
    Friend WithEvents RadPanelBarGroupElement3 As Telerik.WinControls.UI.RadPanelBarGroupElement
    Friend WithEvents btnGuardar As Telerik.WinControls.UI.RadButton
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents txtRutaXML As Telerik.WinControls.UI.RadTextBox
    Public WithEvents txtnoProveedor As Telerik.WinControls.UI.RadTextBox
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents txtUnidadNegocio As Telerik.WinControls.UI.RadTextBox
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents txtTipoCambio As Telerik.WinControls.UI.RadTextBox
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents cbConceptoDocumento As System.Windows.Forms.ComboBox
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents cbTipoDocumento As System.Windows.Forms.ComboBox
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents cbTipoMoneda As System.Windows.Forms.ComboBox
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents cbTransaccion As System.Windows.Forms.ComboBox
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents cbConceptoPago As System.Windows.Forms.ComboBox
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents txtReferenciaFactura As Telerik.WinControls.UI.RadTextBox
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents txtNumeroContrato As Telerik.WinControls.UI.RadTextBox
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents txtNumeroPedido As Telerik.WinControls.UI.RadTextBox
    Public WithEvents Label15 As System.Windows.Forms.Label
    Public WithEvents txtNumeroFianza As Telerik.WinControls.UI.RadTextBox
    Public WithEvents Label16 As System.Windows.Forms.Label
    Public WithEvents txtAfianzadora As Telerik.WinControls.UI.RadTextBox
End Class
