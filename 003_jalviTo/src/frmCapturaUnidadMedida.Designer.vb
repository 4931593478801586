<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCapturaUnidadMedida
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCapturaUnidadMedida))
        Me.txtidProducto = New System.Windows.Forms.TextBox()
        Me.btnBuscarClaveProdServ = New Telerik.WinControls.UI.RadButton()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.RadPanelBar1 = New Telerik.WinControls.UI.RadPanelBar()
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton()
        Me.btnGuardar = New Telerik.WinControls.UI.RadButton()
        Me.RadPanelBarGroupElement1 = New Telerik.WinControls.UI.RadPanelBarGroupElement()
        Me.txtClaveUnidadMedida = New Telerik.WinControls.UI.RadTextBox()
        Me.lblDescripcion = New System.Windows.Forms.Label()
        CType(Me.btnBuscarClaveProdServ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadPanelBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadPanelBar1.SuspendLayout()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtClaveUnidadMedida, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtidProducto
        '
        Me.txtidProducto.Location = New System.Drawing.Point(25, 12)
        Me.txtidProducto.Name = "txtidProducto"
        Me.txtidProducto.Size = New System.Drawing.Size(100, 20)
        Me.txtidProducto.TabIndex = 1
        Me.txtidProducto.Visible = False
        '
        'btnBuscarClaveProdServ
        '
        Me.btnBuscarClaveProdServ.BackColor = System.Drawing.Color.Transparent
        Me.btnBuscarClaveProdServ.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBuscarClaveProdServ.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnBuscarClaveProdServ.Image = My.Resources.Resources.Binoculars
        Me.btnBuscarClaveProdServ.Location = New System.Drawing.Point(313, 120)
        Me.btnBuscarClaveProdServ.Name = "btnBuscarClaveProdServ"
        Me.btnBuscarClaveProdServ.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnBuscarClaveProdServ.Size = New System.Drawing.Size(35, 35)
        Me.btnBuscarClaveProdServ.TabIndex = 25
        Me.btnBuscarClaveProdServ.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label4.Location = New System.Drawing.Point(21, 33)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(284, 23)
        Me.Label4.TabIndex = 24
        Me.Label4.Text = "Unidad de medida productos"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(19, 131)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(184, 13)
        Me.Label3.TabIndex = 23
        Me.Label3.Text = "Teclee clave Unidad de medida:"
        '
        'RadPanelBar1
        '
        Me.RadPanelBar1.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.RadPanelBar1.Caption = "Default Caption"
        Me.RadPanelBar1.CaptionTextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadPanelBar1.Controls.Add(Me.btnCerrar)
        Me.RadPanelBar1.Controls.Add(Me.btnGuardar)
        Me.RadPanelBar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RadPanelBar1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadPanelBar1.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadPanelBarGroupElement1})
        Me.RadPanelBar1.Location = New System.Drawing.Point(0, 164)
        Me.RadPanelBar1.Name = "RadPanelBar1"
        Me.RadPanelBar1.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadPanelBar1.Size = New System.Drawing.Size(480, 87)
        Me.RadPanelBar1.TabIndex = 26
        Me.RadPanelBar1.Text = "Mantenimiento a usuarios"
        '
        'btnCerrar
        '
        Me.btnCerrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCerrar.BackColor = System.Drawing.Color.Transparent
        Me.btnCerrar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCerrar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCerrar.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnCerrar.Image = My.Resources.Resources.Close1
        Me.btnCerrar.Location = New System.Drawing.Point(386, 37)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnCerrar.Size = New System.Drawing.Size(84, 36)
        Me.btnCerrar.TabIndex = 1
        Me.btnCerrar.Text = "&Cerrar"
        Me.btnCerrar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnGuardar
        '
        Me.btnGuardar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnGuardar.BackColor = System.Drawing.Color.Transparent
        Me.btnGuardar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnGuardar.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnGuardar.Image = My.Resources.Resources.Save
        Me.btnGuardar.Location = New System.Drawing.Point(290, 37)
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnGuardar.Size = New System.Drawing.Size(84, 36)
        Me.btnGuardar.TabIndex = 0
        Me.btnGuardar.Text = "&Guardar"
        Me.btnGuardar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'RadPanelBarGroupElement1
        '
        Me.RadPanelBarGroupElement1.Caption = "Unidad de medida productos"
        Me.RadPanelBarGroupElement1.ContentPanel.BackColor = System.Drawing.SystemColors.Control
        Me.RadPanelBarGroupElement1.ContentPanel.CausesValidation = True
        Me.RadPanelBarGroupElement1.Expanded = True
        Me.RadPanelBarGroupElement1.GroupCollapseExplorerBarImage = CType(resources.GetObject("RadPanelBarGroupElement1.GroupCollapseExplorerBarImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement1.GroupCollapseVSImage = CType(resources.GetObject("RadPanelBarGroupElement1.GroupCollapseVSImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement1.GroupExpandExplorerBarImage = CType(resources.GetObject("RadPanelBarGroupElement1.GroupExpandExplorerBarImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement1.GroupExpandVSImage = CType(resources.GetObject("RadPanelBarGroupElement1.GroupExpandVSImage"), System.Drawing.Image)
        Me.RadPanelBarGroupElement1.Name = "RadPanelBarGroupElement1"
        Me.RadPanelBarGroupElement1.Text = "Unidad de medida productos"
        '
        'txtClaveUnidadMedida
        '
        Me.txtClaveUnidadMedida.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtClaveUnidadMedida.Location = New System.Drawing.Point(207, 129)
        Me.txtClaveUnidadMedida.MaxLength = 8
        Me.txtClaveUnidadMedida.Name = "txtClaveUnidadMedida"
        Me.txtClaveUnidadMedida.Size = New System.Drawing.Size(98, 20)
        Me.txtClaveUnidadMedida.TabIndex = 4
        Me.txtClaveUnidadMedida.Tag = "ClaveUnidadMedida"
        '
        'lblDescripcion
        '
        Me.lblDescripcion.AutoSize = True
        Me.lblDescripcion.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescripcion.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblDescripcion.Location = New System.Drawing.Point(25, 59)
        Me.lblDescripcion.Name = "lblDescripcion"
        Me.lblDescripcion.Size = New System.Drawing.Size(58, 16)
        Me.lblDescripcion.TabIndex = 27
        Me.lblDescripcion.Text = "Producto"
        '
        'frmCapturaUnidadMedida
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.ClientSize = New System.Drawing.Size(480, 251)
        Me.Controls.Add(Me.lblDescripcion)
        Me.Controls.Add(Me.txtClaveUnidadMedida)
        Me.Controls.Add(Me.RadPanelBar1)
        Me.Controls.Add(Me.btnBuscarClaveProdServ)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtidProducto)
        Me.Name = "frmCapturaUnidadMedida"
        Me.Text = "frmCapturaUnidadMedida"
        CType(Me.btnBuscarClaveProdServ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadPanelBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadPanelBar1.ResumeLayout(False)
        Me.RadPanelBar1.PerformLayout()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtClaveUnidadMedida, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtidProducto As TextBox
    Friend WithEvents btnBuscarClaveProdServ As Telerik.WinControls.UI.RadButton
    Public WithEvents Label4 As Label
    Public WithEvents Label3 As Label
    Friend WithEvents RadPanelBar1 As Telerik.WinControls.UI.RadPanelBar
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnGuardar As Telerik.WinControls.UI.RadButton
    Friend WithEvents RadPanelBarGroupElement1 As Telerik.WinControls.UI.RadPanelBarGroupElement
    Public WithEvents txtClaveUnidadMedida As Telerik.WinControls.UI.RadTextBox
    Public WithEvents lblDescripcion As Label
End Class
