<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRecargasRegistro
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRecargasRegistro))
        Me.RadPanelBar1 = New Telerik.WinControls.UI.RadPanelBar()
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton()
        Me.btnRegistrarCuenta = New Telerik.WinControls.UI.RadButton()
        Me.RadPanelBarGroupElement1 = New Telerik.WinControls.UI.RadPanelBarGroupElement()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.txtApellidos = New Telerik.WinControls.UI.RadTextBox()
        Me.txtNombre = New Telerik.WinControls.UI.RadTextBox()
        Me.txtTelefono = New Telerik.WinControls.UI.RadTextBox()
        Me.txtNombreComercial = New Telerik.WinControls.UI.RadTextBox()
        Me.txteMail = New Telerik.WinControls.UI.RadTextBox()
        Me.RadLabel10 = New Telerik.WinControls.UI.RadLabel()
        Me.RadLabel11 = New Telerik.WinControls.UI.RadLabel()
        Me.RadLabel12 = New Telerik.WinControls.UI.RadLabel()
        Me.RadLabel13 = New Telerik.WinControls.UI.RadLabel()
        Me.RadLabel16 = New Telerik.WinControls.UI.RadLabel()
        Me.RadLabel1 = New Telerik.WinControls.UI.RadLabel()
        CType(Me.RadPanelBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadPanelBar1.SuspendLayout()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnRegistrarCuenta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtApellidos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNombre, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTelefono, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNombreComercial, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txteMail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RadPanelBar1
        '
        Me.RadPanelBar1.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.RadPanelBar1.Caption = "Default Caption"
        Me.RadPanelBar1.CaptionTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadPanelBar1.Controls.Add(Me.btnCerrar)
        Me.RadPanelBar1.Controls.Add(Me.btnRegistrarCuenta)
        Me.RadPanelBar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RadPanelBar1.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadPanelBarGroupElement1})
        Me.RadPanelBar1.Location = New System.Drawing.Point(0, 173)
        Me.RadPanelBar1.Name = "RadPanelBar1"
        Me.RadPanelBar1.Size = New System.Drawing.Size(524, 86)
        Me.RadPanelBar1.TabIndex = 10
        Me.RadPanelBar1.Text = "RadPanelBar1"
        '
        'btnCerrar
        '
        Me.btnCerrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCerrar.BackColor = System.Drawing.Color.Transparent
        Me.btnCerrar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCerrar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCerrar.Image = Global.jalviTo.My.Resources.Resources.Close1
        Me.btnCerrar.Location = New System.Drawing.Point(433, 40)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.Size = New System.Drawing.Size(79, 35)
        Me.btnCerrar.TabIndex = 1
        Me.btnCerrar.Text = "&Cerrar"
        Me.btnCerrar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnRegistrarCuenta
        '
        Me.btnRegistrarCuenta.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRegistrarCuenta.BackColor = System.Drawing.Color.Transparent
        Me.btnRegistrarCuenta.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnRegistrarCuenta.Image = Global.jalviTo.My.Resources.Resources._New
        Me.btnRegistrarCuenta.Location = New System.Drawing.Point(338, 40)
        Me.btnRegistrarCuenta.Name = "btnRegistrarCuenta"
        Me.btnRegistrarCuenta.Size = New System.Drawing.Size(79, 35)
        Me.btnRegistrarCuenta.TabIndex = 0
        Me.btnRegistrarCuenta.Text = "Registro"
        Me.btnRegistrarCuenta.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'RadPanelBarGroupElement1
        '
        Me.RadPanelBarGroupElement1.Caption = "Registro de cuenta Pago de Servicios y Tiempo Aire"
        Me.RadPanelBarGroupElement1.ContentPanel.BackColor = System.Drawing.SystemColors.Control
        Me.RadPanelBarGroupElement1.ContentPanel.CausesValidation = True
        Me.RadPanelBarGroupElement1.Expanded = True
        Me.RadPanelBarGroupElement1.GroupCollapseExplorerBarImage = CType(resources.GetObject("RadPanelBarGroupElement1.GroupCollapseExplorerBarImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement1.GroupCollapseVSImage = CType(resources.GetObject("RadPanelBarGroupElement1.GroupCollapseVSImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement1.GroupExpandExplorerBarImage = CType(resources.GetObject("RadPanelBarGroupElement1.GroupExpandExplorerBarImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement1.GroupExpandVSImage = CType(resources.GetObject("RadPanelBarGroupElement1.GroupExpandVSImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement1.Name = "RadPanelBarGroupElement1"
        Me.RadPanelBarGroupElement1.Selected = True
        Me.RadPanelBarGroupElement1.Text = "Registro de cuenta Pago de Servicios y Tiempo Aire"
        '
        'txtApellidos
        '
        Me.txtApellidos.Location = New System.Drawing.Point(134, 53)
        Me.txtApellidos.MaxLength = 100
        Me.txtApellidos.Name = "txtApellidos"
        Me.txtApellidos.Size = New System.Drawing.Size(334, 20)
        Me.txtApellidos.TabIndex = 3
        Me.txtApellidos.Tag = ""
        Me.ToolTip1.SetToolTip(Me.txtApellidos, " ")
        '
        'txtNombre
        '
        Me.txtNombre.Location = New System.Drawing.Point(134, 29)
        Me.txtNombre.MaxLength = 100
        Me.txtNombre.Name = "txtNombre"
        Me.txtNombre.Size = New System.Drawing.Size(334, 20)
        Me.txtNombre.TabIndex = 1
        Me.txtNombre.Tag = "Nombre"
        Me.ToolTip1.SetToolTip(Me.txtNombre, " ")
        '
        'txtTelefono
        '
        Me.txtTelefono.Location = New System.Drawing.Point(134, 101)
        Me.txtTelefono.MaxLength = 10
        Me.txtTelefono.Name = "txtTelefono"
        Me.txtTelefono.Size = New System.Drawing.Size(158, 20)
        Me.txtTelefono.TabIndex = 7
        Me.txtTelefono.Tag = ""
        Me.ToolTip1.SetToolTip(Me.txtTelefono, " ")
        '
        'txtNombreComercial
        '
        Me.txtNombreComercial.Location = New System.Drawing.Point(134, 125)
        Me.txtNombreComercial.MaxLength = 150
        Me.txtNombreComercial.Name = "txtNombreComercial"
        Me.txtNombreComercial.Size = New System.Drawing.Size(314, 20)
        Me.txtNombreComercial.TabIndex = 9
        Me.txtNombreComercial.Tag = ""
        Me.ToolTip1.SetToolTip(Me.txtNombreComercial, " ")
        '
        'txteMail
        '
        Me.txteMail.Location = New System.Drawing.Point(134, 77)
        Me.txteMail.MaxLength = 100
        Me.txteMail.Name = "txteMail"
        Me.txteMail.Size = New System.Drawing.Size(334, 20)
        Me.txteMail.TabIndex = 5
        Me.txteMail.Tag = "eMail"
        Me.ToolTip1.SetToolTip(Me.txteMail, " ")
        '
        'RadLabel10
        '
        Me.RadLabel10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel10.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel10.Location = New System.Drawing.Point(78, 32)
        Me.RadLabel10.Name = "RadLabel10"
        Me.RadLabel10.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel10.Size = New System.Drawing.Size(49, 14)
        Me.RadLabel10.TabIndex = 0
        Me.RadLabel10.Text = "Nombre:"
        '
        'RadLabel11
        '
        Me.RadLabel11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel11.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel11.Location = New System.Drawing.Point(71, 56)
        Me.RadLabel11.Name = "RadLabel11"
        Me.RadLabel11.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel11.Size = New System.Drawing.Size(56, 14)
        Me.RadLabel11.TabIndex = 2
        Me.RadLabel11.Text = "Apellidos:"
        '
        'RadLabel12
        '
        Me.RadLabel12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel12.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel12.Location = New System.Drawing.Point(73, 104)
        Me.RadLabel12.Name = "RadLabel12"
        Me.RadLabel12.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel12.Size = New System.Drawing.Size(54, 14)
        Me.RadLabel12.TabIndex = 6
        Me.RadLabel12.Text = "Teléfono:"
        '
        'RadLabel13
        '
        Me.RadLabel13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel13.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel13.Location = New System.Drawing.Point(24, 128)
        Me.RadLabel13.Name = "RadLabel13"
        Me.RadLabel13.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel13.Size = New System.Drawing.Size(103, 14)
        Me.RadLabel13.TabIndex = 8
        Me.RadLabel13.Text = "Nombre comercial:"
        '
        'RadLabel16
        '
        Me.RadLabel16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel16.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel16.Location = New System.Drawing.Point(91, 80)
        Me.RadLabel16.Name = "RadLabel16"
        Me.RadLabel16.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel16.Size = New System.Drawing.Size(36, 14)
        Me.RadLabel16.TabIndex = 4
        Me.RadLabel16.Text = "eMail:"
        '
        'RadLabel1
        '
        Me.RadLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel1.Location = New System.Drawing.Point(451, 128)
        Me.RadLabel1.Name = "RadLabel1"
        Me.RadLabel1.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel1.Size = New System.Drawing.Size(54, 14)
        Me.RadLabel1.TabIndex = 9
        Me.RadLabel1.Text = "(opcional)"
        '
        'frmRecargasRegistro
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.ClientSize = New System.Drawing.Size(524, 259)
        Me.Controls.Add(Me.RadLabel1)
        Me.Controls.Add(Me.txteMail)
        Me.Controls.Add(Me.RadLabel16)
        Me.Controls.Add(Me.txtNombreComercial)
        Me.Controls.Add(Me.RadLabel13)
        Me.Controls.Add(Me.txtApellidos)
        Me.Controls.Add(Me.txtNombre)
        Me.Controls.Add(Me.RadLabel10)
        Me.Controls.Add(Me.RadLabel11)
        Me.Controls.Add(Me.txtTelefono)
        Me.Controls.Add(Me.RadLabel12)
        Me.Controls.Add(Me.RadPanelBar1)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "frmRecargasRegistro"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmRecargasRegistro"
        CType(Me.RadPanelBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadPanelBar1.ResumeLayout(False)
        Me.RadPanelBar1.PerformLayout()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnRegistrarCuenta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtApellidos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNombre, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTelefono, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNombreComercial, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txteMail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RadPanelBar1 As Telerik.WinControls.UI.RadPanelBar
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
    Friend WithEvents RadPanelBarGroupElement1 As Telerik.WinControls.UI.RadPanelBarGroupElement
    Friend WithEvents btnRegistrarCuenta As Telerik.WinControls.UI.RadButton
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents txtApellidos As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtNombre As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel10 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel11 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txtTelefono As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel12 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txtNombreComercial As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel13 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txteMail As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel16 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel1 As Telerik.WinControls.UI.RadLabel
End Class
