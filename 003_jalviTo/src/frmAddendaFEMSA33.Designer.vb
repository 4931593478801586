<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAddendaFEMSA33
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAddendaFEMSA33))
        Me.RadPanelBar1 = New Telerik.WinControls.UI.RadPanelBar()
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton()
        Me.btnGuardar = New Telerik.WinControls.UI.RadButton()
        Me.RadPanelBarGroupElement3 = New Telerik.WinControls.UI.RadPanelBarGroupElement()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtRutaXML = New Telerik.WinControls.UI.RadTextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cbClaseDocumento = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.cbTipoMoneda = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtSociedad = New Telerik.WinControls.UI.RadTextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtNumeroPedido = New Telerik.WinControls.UI.RadTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtProveedor = New Telerik.WinControls.UI.RadTextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtEntrada = New Telerik.WinControls.UI.RadTextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtRemision = New Telerik.WinControls.UI.RadTextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtCentroCosto = New Telerik.WinControls.UI.RadTextBox()
        Me.txtFechaInicio = New System.Windows.Forms.MaskedTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtFechaFin = New System.Windows.Forms.MaskedTextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txteMail = New Telerik.WinControls.UI.RadTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        CType(Me.RadPanelBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadPanelBar1.SuspendLayout()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRutaXML, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSociedad, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNumeroPedido, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProveedor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEntrada, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRemision, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCentroCosto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txteMail, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.btnCerrar.Location = New System.Drawing.Point(843, 37)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.Size = New System.Drawing.Size(80, 35)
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
        Me.btnGuardar.Location = New System.Drawing.Point(756, 37)
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.Size = New System.Drawing.Size(81, 35)
        Me.btnGuardar.TabIndex = 0
        Me.btnGuardar.Text = "&Guardar"
        Me.btnGuardar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'RadPanelBarGroupElement3
        '
        Me.RadPanelBarGroupElement3.Caption = "Addenda FEMSA (Coca Cola)"
        Me.RadPanelBarGroupElement3.ContentPanel.BackColor = System.Drawing.SystemColors.Control
        Me.RadPanelBarGroupElement3.ContentPanel.CausesValidation = True
        Me.RadPanelBarGroupElement3.Expanded = True
        Me.RadPanelBarGroupElement3.GroupCollapseExplorerBarImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupCollapseExplorerBarImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.GroupCollapseVSImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupCollapseVSImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.GroupExpandExplorerBarImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupExpandExplorerBarImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.GroupExpandVSImage = CType(resources.GetObject("RadPanelBarGroupElement3.GroupExpandVSImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement3.Name = "RadPanelBarGroupElement3"
        Me.RadPanelBarGroupElement3.Selected = True
        Me.RadPanelBarGroupElement3.Text = "Addenda FEMSA (Coca Cola)"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(228, 35)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(332, 19)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "AGREGAR Addenda FEMSA (Coca Cola)."
        '
        'txtRutaXML
        '
        Me.txtRutaXML.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtRutaXML.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRutaXML.Location = New System.Drawing.Point(181, 67)
        Me.txtRutaXML.MaxLength = 50
        Me.txtRutaXML.Name = "txtRutaXML"
        Me.txtRutaXML.Size = New System.Drawing.Size(355, 20)
        Me.txtRutaXML.TabIndex = 4
        Me.txtRutaXML.Tag = ""
        Me.txtRutaXML.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(24, 122)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(107, 13)
        Me.Label6.TabIndex = 48
        Me.Label6.Text = "Clase documento:"
        '
        'cbClaseDocumento
        '
        Me.cbClaseDocumento.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbClaseDocumento.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbClaseDocumento.FormattingEnabled = True
        Me.cbClaseDocumento.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbClaseDocumento.Items.AddRange(New Object() {"1 - FACTURA", "2 - CONSIGNACION", "3 - RETENCIONES", "8 - NOTA DE CARGO", "9 - NOTA DE CREDITO"})
        Me.cbClaseDocumento.Location = New System.Drawing.Point(137, 119)
        Me.cbClaseDocumento.Name = "cbClaseDocumento"
        Me.cbClaseDocumento.Size = New System.Drawing.Size(164, 22)
        Me.cbClaseDocumento.TabIndex = 49
        Me.cbClaseDocumento.Tag = ""
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(31, 237)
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
        Me.cbTipoMoneda.Location = New System.Drawing.Point(137, 234)
        Me.cbTipoMoneda.Name = "cbTipoMoneda"
        Me.cbTipoMoneda.Size = New System.Drawing.Size(102, 22)
        Me.cbTipoMoneda.TabIndex = 53
        Me.cbTipoMoneda.Tag = "TipoMoneda"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(70, 153)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(61, 13)
        Me.Label11.TabIndex = 58
        Me.Label11.Text = "Sociedad:"
        '
        'txtSociedad
        '
        Me.txtSociedad.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtSociedad.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSociedad.Location = New System.Drawing.Point(137, 150)
        Me.txtSociedad.MaxLength = 4
        Me.txtSociedad.Name = "txtSociedad"
        Me.txtSociedad.Size = New System.Drawing.Size(65, 20)
        Me.txtSociedad.TabIndex = 59
        Me.txtSociedad.Tag = ""
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(83, 209)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(48, 13)
        Me.Label14.TabIndex = 63
        Me.Label14.Text = "Pedido:"
        '
        'txtNumeroPedido
        '
        Me.txtNumeroPedido.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNumeroPedido.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNumeroPedido.Location = New System.Drawing.Point(137, 206)
        Me.txtNumeroPedido.MaxLength = 20
        Me.txtNumeroPedido.Name = "txtNumeroPedido"
        Me.txtNumeroPedido.Size = New System.Drawing.Size(126, 20)
        Me.txtNumeroPedido.TabIndex = 64
        Me.txtNumeroPedido.Tag = ""
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(62, 181)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(69, 13)
        Me.Label2.TabIndex = 69
        Me.Label2.Text = "Proveedor:"
        '
        'txtProveedor
        '
        Me.txtProveedor.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtProveedor.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtProveedor.Location = New System.Drawing.Point(137, 178)
        Me.txtProveedor.MaxLength = 15
        Me.txtProveedor.Name = "txtProveedor"
        Me.txtProveedor.Size = New System.Drawing.Size(126, 20)
        Me.txtProveedor.TabIndex = 70
        Me.txtProveedor.Tag = ""
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(77, 265)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(54, 13)
        Me.Label4.TabIndex = 71
        Me.Label4.Text = "Entrada:"
        '
        'txtEntrada
        '
        Me.txtEntrada.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtEntrada.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEntrada.Location = New System.Drawing.Point(137, 262)
        Me.txtEntrada.MaxLength = 20
        Me.txtEntrada.Name = "txtEntrada"
        Me.txtEntrada.Size = New System.Drawing.Size(126, 20)
        Me.txtEntrada.TabIndex = 72
        Me.txtEntrada.Tag = ""
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(69, 291)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(62, 13)
        Me.Label17.TabIndex = 73
        Me.Label17.Text = "Remisión:"
        '
        'txtRemision
        '
        Me.txtRemision.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtRemision.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRemision.Location = New System.Drawing.Point(137, 288)
        Me.txtRemision.MaxLength = 20
        Me.txtRemision.Name = "txtRemision"
        Me.txtRemision.Size = New System.Drawing.Size(126, 20)
        Me.txtRemision.TabIndex = 74
        Me.txtRemision.Tag = ""
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(32, 317)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(99, 13)
        Me.Label18.TabIndex = 75
        Me.Label18.Text = "Centro de costo:"
        '
        'txtCentroCosto
        '
        Me.txtCentroCosto.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCentroCosto.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCentroCosto.Location = New System.Drawing.Point(137, 314)
        Me.txtCentroCosto.MaxLength = 20
        Me.txtCentroCosto.Name = "txtCentroCosto"
        Me.txtCentroCosto.Size = New System.Drawing.Size(126, 20)
        Me.txtCentroCosto.TabIndex = 76
        Me.txtCentroCosto.Tag = ""
        '
        'txtFechaInicio
        '
        Me.txtFechaInicio.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFechaInicio.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.txtFechaInicio.Location = New System.Drawing.Point(137, 340)
        Me.txtFechaInicio.Mask = "00.00.0000"
        Me.txtFechaInicio.Name = "txtFechaInicio"
        Me.txtFechaInicio.Size = New System.Drawing.Size(83, 20)
        Me.txtFechaInicio.TabIndex = 77
        Me.txtFechaInicio.Tag = ""
        Me.txtFechaInicio.ValidatingType = GetType(Date)
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(27, 343)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 13)
        Me.Label1.TabIndex = 78
        Me.Label1.Text = "Inicio de período:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(242, 343)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(116, 13)
        Me.Label5.TabIndex = 79
        Me.Label5.Text = "Formato DD.MM.AAAA"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(242, 369)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(116, 13)
        Me.Label8.TabIndex = 82
        Me.Label8.Text = "Formato DD.MM.AAAA"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(42, 369)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(89, 13)
        Me.Label10.TabIndex = 81
        Me.Label10.Text = "Fin de período:"
        '
        'txtFechaFin
        '
        Me.txtFechaFin.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFechaFin.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.txtFechaFin.Location = New System.Drawing.Point(137, 366)
        Me.txtFechaFin.Mask = "00.00.0000"
        Me.txtFechaFin.Name = "txtFechaFin"
        Me.txtFechaFin.Size = New System.Drawing.Size(83, 20)
        Me.txtFechaFin.TabIndex = 80
        Me.txtFechaFin.Tag = ""
        Me.txtFechaFin.ValidatingType = GetType(Date)
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(90, 394)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(41, 13)
        Me.Label12.TabIndex = 83
        Me.Label12.Text = "email:"
        '
        'txteMail
        '
        Me.txteMail.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txteMail.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txteMail.Location = New System.Drawing.Point(137, 392)
        Me.txteMail.MaxLength = 300
        Me.txteMail.Name = "txteMail"
        Me.txteMail.Size = New System.Drawing.Size(434, 20)
        Me.txteMail.TabIndex = 84
        Me.txteMail.Tag = ""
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
        'frmAddendaFEMSA33
        '
        Me.AllowResize = False
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCerrar
        Me.ClientSize = New System.Drawing.Size(938, 551)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.txteMail)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.txtFechaFin)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtFechaInicio)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.txtCentroCosto)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.txtRemision)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtEntrada)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtProveedor)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.txtNumeroPedido)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.txtSociedad)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.cbTipoMoneda)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.cbClaseDocumento)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtRutaXML)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.RadPanelBar1)
        Me.Name = "frmAddendaFEMSA33"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmAddendaFEMSA33"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.RadPanelBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadPanelBar1.ResumeLayout(False)
        Me.RadPanelBar1.PerformLayout()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRutaXML, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSociedad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNumeroPedido, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProveedor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEntrada, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRemision, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCentroCosto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txteMail, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RadPanelBar1 As Telerik.WinControls.UI.RadPanelBar
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
    Friend WithEvents RadPanelBarGroupElement3 As Telerik.WinControls.UI.RadPanelBarGroupElement
    Friend WithEvents btnGuardar As Telerik.WinControls.UI.RadButton
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents txtRutaXML As Telerik.WinControls.UI.RadTextBox
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents cbClaseDocumento As System.Windows.Forms.ComboBox
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents cbTipoMoneda As System.Windows.Forms.ComboBox
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents txtSociedad As Telerik.WinControls.UI.RadTextBox
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents txtNumeroPedido As Telerik.WinControls.UI.RadTextBox
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents txtProveedor As Telerik.WinControls.UI.RadTextBox
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents txtEntrada As Telerik.WinControls.UI.RadTextBox
    Public WithEvents Label17 As System.Windows.Forms.Label
    Public WithEvents txtRemision As Telerik.WinControls.UI.RadTextBox
    Public WithEvents Label18 As System.Windows.Forms.Label
    Public WithEvents txtCentroCosto As Telerik.WinControls.UI.RadTextBox
    Public WithEvents txtFechaInicio As System.Windows.Forms.MaskedTextBox
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents txtFechaFin As System.Windows.Forms.MaskedTextBox
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents txteMail As Telerik.WinControls.UI.RadTextBox
    Public WithEvents Label3 As System.Windows.Forms.Label
End Class
