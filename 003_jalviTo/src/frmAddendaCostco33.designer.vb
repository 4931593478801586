<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAddendaCostco33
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAddendaCostco33))
        Me.RadPanelBar1 = New Telerik.WinControls.UI.RadPanelBar()
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton()
        Me.btnGuardar = New Telerik.WinControls.UI.RadButton()
        Me.RadPanelBarGroupElement3 = New Telerik.WinControls.UI.RadPanelBarGroupElement()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtRutaXML = New Telerik.WinControls.UI.RadTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtnoProveedor = New Telerik.WinControls.UI.RadTextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtCorreo = New Telerik.WinControls.UI.RadTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cbTipoProveedor = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtSufijoProveedor = New Telerik.WinControls.UI.RadTextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtNoOrdenCompra = New Telerik.WinControls.UI.RadTextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtTerminoPago = New Telerik.WinControls.UI.RadTextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtidFactura = New Telerik.WinControls.UI.RadTextBox()
        Me.cbMoneda = New System.Windows.Forms.ComboBox()
        CType(Me.RadPanelBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadPanelBar1.SuspendLayout()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRutaXML, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtnoProveedor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCorreo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSufijoProveedor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNoOrdenCompra, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTerminoPago, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtidFactura, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.RadPanelBar1.TabIndex = 19
        Me.RadPanelBar1.Text = "Mantenimiento a Bancos"
        '
        'btnCerrar
        '
        Me.btnCerrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCerrar.BackColor = System.Drawing.Color.Transparent
        Me.btnCerrar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCerrar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCerrar.Image = Global.jalviTo.My.Resources.Resources.Close1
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
        Me.btnGuardar.Image = Global.jalviTo.My.Resources.Resources.Save
        Me.btnGuardar.Location = New System.Drawing.Point(756, 39)
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.Size = New System.Drawing.Size(81, 32)
        Me.btnGuardar.TabIndex = 0
        Me.btnGuardar.Text = "&Guardar"
        Me.btnGuardar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'RadPanelBarGroupElement3
        '
        Me.RadPanelBarGroupElement3.Caption = "Addenda COSTCO"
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
        Me.RadPanelBarGroupElement3.Text = "Addenda COSTCO"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(228, 35)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(250, 19)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "AGREGAR ADDENDA COSTCO"
        '
        'txtRutaXML
        '
        Me.txtRutaXML.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtRutaXML.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRutaXML.Location = New System.Drawing.Point(181, 67)
        Me.txtRutaXML.MaxLength = 50
        Me.txtRutaXML.Name = "txtRutaXML"
        Me.txtRutaXML.Size = New System.Drawing.Size(612, 20)
        Me.txtRutaXML.TabIndex = 2
        Me.txtRutaXML.Tag = ""
        Me.txtRutaXML.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(90, 124)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(86, 13)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Proveedor No:"
        '
        'txtnoProveedor
        '
        Me.txtnoProveedor.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtnoProveedor.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtnoProveedor.Location = New System.Drawing.Point(181, 121)
        Me.txtnoProveedor.MaxLength = 5
        Me.txtnoProveedor.Name = "txtnoProveedor"
        Me.txtnoProveedor.Size = New System.Drawing.Size(77, 20)
        Me.txtnoProveedor.TabIndex = 6
        Me.txtnoProveedor.Tag = ""
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(128, 289)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(48, 13)
        Me.Label4.TabIndex = 17
        Me.Label4.Text = "Correo:"
        '
        'txtCorreo
        '
        Me.txtCorreo.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCorreo.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCorreo.Location = New System.Drawing.Point(181, 285)
        Me.txtCorreo.MaxLength = 100
        Me.txtCorreo.Name = "txtCorreo"
        Me.txtCorreo.Size = New System.Drawing.Size(283, 20)
        Me.txtCorreo.TabIndex = 18
        Me.txtCorreo.Tag = ""
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(75, 71)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(101, 13)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Seleccionar XML:"
        Me.Label3.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(63, 96)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(113, 13)
        Me.Label6.TabIndex = 3
        Me.Label6.Text = "Tipo de proveedor:"
        '
        'cbTipoProveedor
        '
        Me.cbTipoProveedor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbTipoProveedor.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbTipoProveedor.FormattingEnabled = True
        Me.cbTipoProveedor.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbTipoProveedor.Items.AddRange(New Object() {"M - Merchandise", "E - Expenses"})
        Me.cbTipoProveedor.Location = New System.Drawing.Point(181, 93)
        Me.cbTipoProveedor.Name = "cbTipoProveedor"
        Me.cbTipoProveedor.Size = New System.Drawing.Size(283, 22)
        Me.cbTipoProveedor.TabIndex = 4
        Me.cbTipoProveedor.Tag = "Concepto"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(72, 150)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(104, 13)
        Me.Label11.TabIndex = 7
        Me.Label11.Text = "Sufijo proveedor:"
        '
        'txtSufijoProveedor
        '
        Me.txtSufijoProveedor.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtSufijoProveedor.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSufijoProveedor.Location = New System.Drawing.Point(181, 147)
        Me.txtSufijoProveedor.MaxLength = 2
        Me.txtSufijoProveedor.Name = "txtSufijoProveedor"
        Me.txtSufijoProveedor.Size = New System.Drawing.Size(77, 20)
        Me.txtSufijoProveedor.TabIndex = 8
        Me.txtSufijoProveedor.Tag = ""
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(49, 178)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(127, 13)
        Me.Label13.TabIndex = 9
        Me.Label13.Text = "No. Orden de compra:"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(121, 206)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(55, 13)
        Me.Label14.TabIndex = 11
        Me.Label14.Text = "Moneda:"
        '
        'txtNoOrdenCompra
        '
        Me.txtNoOrdenCompra.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNoOrdenCompra.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNoOrdenCompra.Location = New System.Drawing.Point(182, 173)
        Me.txtNoOrdenCompra.MaxLength = 10
        Me.txtNoOrdenCompra.Name = "txtNoOrdenCompra"
        Me.txtNoOrdenCompra.Size = New System.Drawing.Size(91, 20)
        Me.txtNoOrdenCompra.TabIndex = 10
        Me.txtNoOrdenCompra.Tag = ""
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(88, 234)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(88, 13)
        Me.Label15.TabIndex = 13
        Me.Label15.Text = "Termino pago:"
        '
        'txtTerminoPago
        '
        Me.txtTerminoPago.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTerminoPago.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTerminoPago.Location = New System.Drawing.Point(181, 231)
        Me.txtTerminoPago.MaxLength = 200
        Me.txtTerminoPago.Name = "txtTerminoPago"
        Me.txtTerminoPago.Size = New System.Drawing.Size(612, 20)
        Me.txtTerminoPago.TabIndex = 14
        Me.txtTerminoPago.Tag = ""
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(110, 262)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(66, 13)
        Me.Label16.TabIndex = 15
        Me.Label16.Text = "Id factura:"
        '
        'txtidFactura
        '
        Me.txtidFactura.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtidFactura.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtidFactura.Location = New System.Drawing.Point(181, 259)
        Me.txtidFactura.MaxLength = 10
        Me.txtidFactura.Name = "txtidFactura"
        Me.txtidFactura.Size = New System.Drawing.Size(92, 20)
        Me.txtidFactura.TabIndex = 16
        Me.txtidFactura.Tag = ""
        '
        'cbMoneda
        '
        Me.cbMoneda.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbMoneda.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbMoneda.FormattingEnabled = True
        Me.cbMoneda.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbMoneda.Items.AddRange(New Object() {"MXP", "USD"})
        Me.cbMoneda.Location = New System.Drawing.Point(181, 203)
        Me.cbMoneda.Name = "cbMoneda"
        Me.cbMoneda.Size = New System.Drawing.Size(91, 22)
        Me.cbMoneda.TabIndex = 12
        Me.cbMoneda.Tag = "Concepto"
        '
        'frmAddendaCostco33
        '
        Me.AllowResize = False
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCerrar
        Me.ClientSize = New System.Drawing.Size(938, 551)
        Me.Controls.Add(Me.cbMoneda)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.txtidFactura)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.txtTerminoPago)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.txtNoOrdenCompra)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.txtSufijoProveedor)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.cbTipoProveedor)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtCorreo)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtnoProveedor)
        Me.Controls.Add(Me.txtRutaXML)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.RadPanelBar1)
        Me.Name = "frmAddendaCostco33"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmAddendaCostco33"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.RadPanelBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadPanelBar1.ResumeLayout(False)
        Me.RadPanelBar1.PerformLayout()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRutaXML, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtnoProveedor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCorreo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSufijoProveedor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNoOrdenCompra, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTerminoPago, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtidFactura, System.ComponentModel.ISupportInitialize).EndInit()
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
    Public WithEvents txtCorreo As Telerik.WinControls.UI.RadTextBox
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents cbTipoProveedor As System.Windows.Forms.ComboBox
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents txtSufijoProveedor As Telerik.WinControls.UI.RadTextBox
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents txtNoOrdenCompra As Telerik.WinControls.UI.RadTextBox
    Public WithEvents Label15 As System.Windows.Forms.Label
    Public WithEvents txtTerminoPago As Telerik.WinControls.UI.RadTextBox
    Public WithEvents Label16 As System.Windows.Forms.Label
    Public WithEvents txtidFactura As Telerik.WinControls.UI.RadTextBox
    Public WithEvents cbMoneda As System.Windows.Forms.ComboBox
End Class
