<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInicializarSistema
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInicializarSistema))
        Me.RadPanelBar1 = New Telerik.WinControls.UI.RadPanelBar()
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton()
        Me.btnEjecutar = New Telerik.WinControls.UI.RadButton()
        Me.RadPanelBarGroupElement1 = New Telerik.WinControls.UI.RadPanelBarGroupElement()
        Me.RadGroupBox1 = New Telerik.WinControls.UI.RadGroupBox()
        Me.ckTimbres = New Telerik.WinControls.UI.RadCheckBox()
        Me.ckClientesSinFiltrar = New Telerik.WinControls.UI.RadCheckBox()
        Me.ckUsuario = New Telerik.WinControls.UI.RadCheckBox()
        Me.ckCertificado = New Telerik.WinControls.UI.RadCheckBox()
        Me.ckExpedicion = New Telerik.WinControls.UI.RadCheckBox()
        Me.ckFolios = New Telerik.WinControls.UI.RadCheckBox()
        Me.ckTipoProducto = New Telerik.WinControls.UI.RadCheckBox()
        Me.ckProductos = New Telerik.WinControls.UI.RadCheckBox()
        Me.ckFacturas = New Telerik.WinControls.UI.RadCheckBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.RadPanelBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadPanelBar1.SuspendLayout()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnEjecutar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadGroupBox1.SuspendLayout()
        CType(Me.ckTimbres, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckClientesSinFiltrar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckUsuario, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckCertificado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckExpedicion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckFolios, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckTipoProducto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckProductos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckFacturas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RadPanelBar1
        '
        Me.RadPanelBar1.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.RadPanelBar1.Caption = "Default Caption"
        Me.RadPanelBar1.CaptionTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadPanelBar1.Controls.Add(Me.btnCerrar)
        Me.RadPanelBar1.Controls.Add(Me.btnEjecutar)
        Me.RadPanelBar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RadPanelBar1.ForeColor = System.Drawing.SystemColors.Highlight
        Me.RadPanelBar1.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadPanelBarGroupElement1})
        Me.RadPanelBar1.Location = New System.Drawing.Point(0, 369)
        Me.RadPanelBar1.Name = "RadPanelBar1"
        Me.RadPanelBar1.RootElement.ForeColor = System.Drawing.SystemColors.Highlight
        Me.RadPanelBar1.Size = New System.Drawing.Size(702, 90)
        Me.RadPanelBar1.TabIndex = 22
        Me.RadPanelBar1.Text = "Reporte mensual SAT"
        '
        'btnCerrar
        '
        Me.btnCerrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCerrar.BackColor = System.Drawing.Color.Transparent
        Me.btnCerrar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCerrar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCerrar.Image = My.Resources.Resources.Close1
        Me.btnCerrar.Location = New System.Drawing.Point(611, 41)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.RootElement.ForeColor = System.Drawing.SystemColors.Highlight
        Me.btnCerrar.Size = New System.Drawing.Size(75, 36)
        Me.btnCerrar.TabIndex = 1
        Me.btnCerrar.Text = "&Cerrar"
        Me.btnCerrar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnEjecutar
        '
        Me.btnEjecutar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEjecutar.BackColor = System.Drawing.Color.Transparent
        Me.btnEjecutar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnEjecutar.Image = My.Resources.Resources.Save
        Me.btnEjecutar.Location = New System.Drawing.Point(527, 41)
        Me.btnEjecutar.Name = "btnEjecutar"
        Me.btnEjecutar.RootElement.ForeColor = System.Drawing.SystemColors.Highlight
        Me.btnEjecutar.Size = New System.Drawing.Size(76, 36)
        Me.btnEjecutar.TabIndex = 0
        Me.btnEjecutar.Text = "E&jecutar"
        Me.btnEjecutar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'RadPanelBarGroupElement1
        '
        Me.RadPanelBarGroupElement1.Caption = "Inicializar e-Fact"
        Me.RadPanelBarGroupElement1.ContentPanel.BackColor = System.Drawing.SystemColors.Control
        Me.RadPanelBarGroupElement1.ContentPanel.CausesValidation = True
        Me.RadPanelBarGroupElement1.Expanded = True
        Me.RadPanelBarGroupElement1.GroupCollapseExplorerBarImage = CType(resources.GetObject("RadPanelBarGroupElement1.GroupCollapseExplorerBarImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement1.GroupCollapseVSImage = CType(resources.GetObject("RadPanelBarGroupElement1.GroupCollapseVSImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement1.GroupExpandExplorerBarImage = CType(resources.GetObject("RadPanelBarGroupElement1.GroupExpandExplorerBarImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement1.GroupExpandVSImage = CType(resources.GetObject("RadPanelBarGroupElement1.GroupExpandVSImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement1.Name = "RadPanelBarGroupElement1"
        Me.RadPanelBarGroupElement1.Selected = True
        Me.RadPanelBarGroupElement1.Text = "Inicializar e-Fact"
        '
        'RadGroupBox1
        '
        Me.RadGroupBox1.Controls.Add(Me.ckTimbres)
        Me.RadGroupBox1.Controls.Add(Me.ckClientesSinFiltrar)
        Me.RadGroupBox1.Controls.Add(Me.ckUsuario)
        Me.RadGroupBox1.Controls.Add(Me.ckCertificado)
        Me.RadGroupBox1.Controls.Add(Me.ckExpedicion)
        Me.RadGroupBox1.Controls.Add(Me.ckFolios)
        Me.RadGroupBox1.Controls.Add(Me.ckTipoProducto)
        Me.RadGroupBox1.Controls.Add(Me.ckProductos)
        Me.RadGroupBox1.Controls.Add(Me.ckFacturas)
        Me.RadGroupBox1.FooterImageIndex = -1
        Me.RadGroupBox1.FooterImageKey = ""
        Me.RadGroupBox1.GroupBoxStyle = Telerik.WinControls.UI.RadGroupBoxStyle.Office
        Me.RadGroupBox1.HeaderImageIndex = -1
        Me.RadGroupBox1.HeaderImageKey = ""
        Me.RadGroupBox1.HeaderMargin = New System.Windows.Forms.Padding(0)
        Me.RadGroupBox1.HeaderText = "Seleccione acciones a realizar"
        Me.RadGroupBox1.Location = New System.Drawing.Point(22, 12)
        Me.RadGroupBox1.Name = "RadGroupBox1"
        Me.RadGroupBox1.Size = New System.Drawing.Size(649, 351)
        Me.RadGroupBox1.TabIndex = 24
        Me.RadGroupBox1.Text = "Seleccione acciones a realizar"
        '
        'ckTimbres
        '
        Me.ckTimbres.ForeColor = System.Drawing.Color.FromArgb(CType(CType(5, Byte), Integer), CType(CType(5, Byte), Integer), CType(CType(5, Byte), Integer))
        Me.ckTimbres.Location = New System.Drawing.Point(19, 148)
        Me.ckTimbres.Name = "ckTimbres"
        Me.ckTimbres.RootElement.ForeColor = System.Drawing.Color.FromArgb(CType(CType(5, Byte), Integer), CType(CType(5, Byte), Integer), CType(CType(5, Byte), Integer))
        Me.ckTimbres.Size = New System.Drawing.Size(107, 17)
        Me.ckTimbres.TabIndex = 5
        Me.ckTimbres.Text = "Eliminar Timbres"
        Me.ToolTip1.SetToolTip(Me.ckTimbres, "Esta opción elimina las facturas y productos")
        '
        'ckClientesSinFiltrar
        '
        Me.ckClientesSinFiltrar.ForeColor = System.Drawing.Color.FromArgb(CType(CType(5, Byte), Integer), CType(CType(5, Byte), Integer), CType(CType(5, Byte), Integer))
        Me.ckClientesSinFiltrar.Location = New System.Drawing.Point(19, 102)
        Me.ckClientesSinFiltrar.Name = "ckClientesSinFiltrar"
        Me.ckClientesSinFiltrar.RootElement.ForeColor = System.Drawing.Color.FromArgb(CType(CType(5, Byte), Integer), CType(CType(5, Byte), Integer), CType(CType(5, Byte), Integer))
        Me.ckClientesSinFiltrar.Size = New System.Drawing.Size(273, 17)
        Me.ckClientesSinFiltrar.TabIndex = 8
        Me.ckClientesSinFiltrar.Text = "Eliminar Clientes (incluyendo global y extranjeros)"
        Me.ToolTip1.SetToolTip(Me.ckClientesSinFiltrar, "si selecciona esta opción see eliminarán todas las facturas  y productos ")
        '
        'ckUsuario
        '
        Me.ckUsuario.ForeColor = System.Drawing.Color.FromArgb(CType(CType(5, Byte), Integer), CType(CType(5, Byte), Integer), CType(CType(5, Byte), Integer))
        Me.ckUsuario.Location = New System.Drawing.Point(19, 217)
        Me.ckUsuario.Name = "ckUsuario"
        Me.ckUsuario.RootElement.ForeColor = System.Drawing.Color.FromArgb(CType(CType(5, Byte), Integer), CType(CType(5, Byte), Integer), CType(CType(5, Byte), Integer))
        Me.ckUsuario.Size = New System.Drawing.Size(109, 17)
        Me.ckUsuario.TabIndex = 7
        Me.ckUsuario.Text = "Eliminar usuarios"
        Me.ToolTip1.SetToolTip(Me.ckUsuario, "Solo quedará el usuario ""A"" con password ""A""")
        '
        'ckCertificado
        '
        Me.ckCertificado.ForeColor = System.Drawing.Color.FromArgb(CType(CType(5, Byte), Integer), CType(CType(5, Byte), Integer), CType(CType(5, Byte), Integer))
        Me.ckCertificado.Location = New System.Drawing.Point(19, 194)
        Me.ckCertificado.Name = "ckCertificado"
        Me.ckCertificado.RootElement.ForeColor = System.Drawing.Color.FromArgb(CType(CType(5, Byte), Integer), CType(CType(5, Byte), Integer), CType(CType(5, Byte), Integer))
        Me.ckCertificado.Size = New System.Drawing.Size(200, 17)
        Me.ckCertificado.TabIndex = 6
        Me.ckCertificado.Text = "Eliminar Certificado y Llave privada"
        Me.ToolTip1.SetToolTip(Me.ckCertificado, "Esta opción elimina facturas y productos")
        '
        'ckExpedicion
        '
        Me.ckExpedicion.ForeColor = System.Drawing.Color.FromArgb(CType(CType(5, Byte), Integer), CType(CType(5, Byte), Integer), CType(CType(5, Byte), Integer))
        Me.ckExpedicion.Location = New System.Drawing.Point(19, 171)
        Me.ckExpedicion.Name = "ckExpedicion"
        Me.ckExpedicion.RootElement.ForeColor = System.Drawing.Color.FromArgb(CType(CType(5, Byte), Integer), CType(CType(5, Byte), Integer), CType(CType(5, Byte), Integer))
        Me.ckExpedicion.Size = New System.Drawing.Size(164, 17)
        Me.ckExpedicion.TabIndex = 5
        Me.ckExpedicion.Text = "Eliminar lugar de expedición"
        '
        'ckFolios
        '
        Me.ckFolios.ForeColor = System.Drawing.Color.FromArgb(CType(CType(5, Byte), Integer), CType(CType(5, Byte), Integer), CType(CType(5, Byte), Integer))
        Me.ckFolios.Location = New System.Drawing.Point(19, 125)
        Me.ckFolios.Name = "ckFolios"
        Me.ckFolios.RootElement.ForeColor = System.Drawing.Color.FromArgb(CType(CType(5, Byte), Integer), CType(CType(5, Byte), Integer), CType(CType(5, Byte), Integer))
        Me.ckFolios.Size = New System.Drawing.Size(97, 17)
        Me.ckFolios.TabIndex = 4
        Me.ckFolios.Text = "Eliminar Folios"
        Me.ToolTip1.SetToolTip(Me.ckFolios, "Esta opción elimina las facturas y productos")
        '
        'ckTipoProducto
        '
        Me.ckTipoProducto.ForeColor = System.Drawing.Color.FromArgb(CType(CType(5, Byte), Integer), CType(CType(5, Byte), Integer), CType(CType(5, Byte), Integer))
        Me.ckTipoProducto.Location = New System.Drawing.Point(19, 79)
        Me.ckTipoProducto.Name = "ckTipoProducto"
        Me.ckTipoProducto.RootElement.ForeColor = System.Drawing.Color.FromArgb(CType(CType(5, Byte), Integer), CType(CType(5, Byte), Integer), CType(CType(5, Byte), Integer))
        Me.ckTipoProducto.Size = New System.Drawing.Size(159, 17)
        Me.ckTipoProducto.TabIndex = 3
        Me.ckTipoProducto.Text = "Eliminar tipos de productos"
        Me.ToolTip1.SetToolTip(Me.ckTipoProducto, "Si selecciona esta opción se eliminarán todos los productos")
        '
        'ckProductos
        '
        Me.ckProductos.ForeColor = System.Drawing.Color.FromArgb(CType(CType(5, Byte), Integer), CType(CType(5, Byte), Integer), CType(CType(5, Byte), Integer))
        Me.ckProductos.Location = New System.Drawing.Point(19, 56)
        Me.ckProductos.Name = "ckProductos"
        Me.ckProductos.RootElement.ForeColor = System.Drawing.Color.FromArgb(CType(CType(5, Byte), Integer), CType(CType(5, Byte), Integer), CType(CType(5, Byte), Integer))
        Me.ckProductos.Size = New System.Drawing.Size(117, 17)
        Me.ckProductos.TabIndex = 2
        Me.ckProductos.Text = "Eliminar Productos"
        Me.ToolTip1.SetToolTip(Me.ckProductos, "si selecciona esta opción see eliminarán todas las facturas ")
        '
        'ckFacturas
        '
        Me.ckFacturas.ForeColor = System.Drawing.Color.FromArgb(CType(CType(5, Byte), Integer), CType(CType(5, Byte), Integer), CType(CType(5, Byte), Integer))
        Me.ckFacturas.Location = New System.Drawing.Point(19, 33)
        Me.ckFacturas.Name = "ckFacturas"
        Me.ckFacturas.Size = New System.Drawing.Size(110, 17)
        Me.ckFacturas.TabIndex = 0
        Me.ckFacturas.Text = "Eliminar Facturas"
        '
        'frmInicializarSistema
        '
        Me.AllowResize = False
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.ClientSize = New System.Drawing.Size(702, 459)
        Me.Controls.Add(Me.RadGroupBox1)
        Me.Controls.Add(Me.RadPanelBar1)
        Me.Name = "frmInicializarSistema"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmInicializarSistema"
        CType(Me.RadPanelBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadPanelBar1.ResumeLayout(False)
        Me.RadPanelBar1.PerformLayout()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnEjecutar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadGroupBox1.ResumeLayout(False)
        Me.RadGroupBox1.PerformLayout()
        CType(Me.ckTimbres, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckClientesSinFiltrar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckUsuario, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckCertificado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckExpedicion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckFolios, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckTipoProducto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckProductos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckFacturas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents RadPanelBar1 As Telerik.WinControls.UI.RadPanelBar
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnEjecutar As Telerik.WinControls.UI.RadButton
    Friend WithEvents RadPanelBarGroupElement1 As Telerik.WinControls.UI.RadPanelBarGroupElement
    Friend WithEvents RadGroupBox1 As Telerik.WinControls.UI.RadGroupBox
    Friend WithEvents ckProductos As Telerik.WinControls.UI.RadCheckBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ckFacturas As Telerik.WinControls.UI.RadCheckBox
    Friend WithEvents ckTipoProducto As Telerik.WinControls.UI.RadCheckBox
    Friend WithEvents ckCertificado As Telerik.WinControls.UI.RadCheckBox
    Friend WithEvents ckExpedicion As Telerik.WinControls.UI.RadCheckBox
    Friend WithEvents ckFolios As Telerik.WinControls.UI.RadCheckBox
    Friend WithEvents ckUsuario As Telerik.WinControls.UI.RadCheckBox
    Friend WithEvents ckClientesSinFiltrar As Telerik.WinControls.UI.RadCheckBox
    Friend WithEvents ckTimbres As Telerik.WinControls.UI.RadCheckBox
End Class
