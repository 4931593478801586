<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEditarArticuloPuntoVenta
    Inherits Telerik.WinControls.UI.ShapedForm

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblProducto = New System.Windows.Forms.Label
        Me.lblCantidad = New System.Windows.Forms.Label
        Me.txtCantidad = New System.Windows.Forms.TextBox
        Me.lblPrecio = New System.Windows.Forms.Label
        Me.txtPrecio = New System.Windows.Forms.TextBox
        Me.btnAceptar = New Telerik.WinControls.UI.RadButton
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton
        Me.SuspendLayout()
        Me.lblProducto.Location = New System.Drawing.Point(12, 10) : Me.lblProducto.Size = New System.Drawing.Size(320, 20) : Me.lblProducto.Name = "lblProducto"
        Me.lblCantidad.Text = "Cantidad" : Me.lblCantidad.AutoSize = True : Me.lblCantidad.Location = New System.Drawing.Point(12, 43)
        Me.txtCantidad.Location = New System.Drawing.Point(120, 40) : Me.txtCantidad.Size = New System.Drawing.Size(120, 22) : Me.txtCantidad.Name = "txtCantidad"
        Me.lblPrecio.Text = "Precio" : Me.lblPrecio.AutoSize = True : Me.lblPrecio.Location = New System.Drawing.Point(12, 75)
        Me.txtPrecio.Location = New System.Drawing.Point(120, 72) : Me.txtPrecio.Size = New System.Drawing.Size(120, 22) : Me.txtPrecio.Name = "txtPrecio"
        Me.btnAceptar.Text = "&Aceptar" : Me.btnAceptar.Name = "btnAceptar" : Me.btnAceptar.Location = New System.Drawing.Point(162, 106) : Me.btnAceptar.Size = New System.Drawing.Size(83, 35)
        Me.btnCerrar.Text = "C&errar" : Me.btnCerrar.Name = "btnCerrar" : Me.btnCerrar.Location = New System.Drawing.Point(249, 106) : Me.btnCerrar.Size = New System.Drawing.Size(83, 35)
        Me.Controls.AddRange(New Control() {Me.lblProducto, Me.lblCantidad, Me.txtCantidad, Me.lblPrecio, Me.txtPrecio, Me.btnAceptar, Me.btnCerrar})
        Me.AcceptButton = Me.btnAceptar
        Me.ClientSize = New System.Drawing.Size(344, 152)
        Me.Name = "frmEditarArticuloPuntoVenta"
        Me.Text = "Editar artículo"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
    Friend WithEvents lblProducto As System.Windows.Forms.Label
    Friend WithEvents lblCantidad As System.Windows.Forms.Label
    Friend WithEvents txtCantidad As System.Windows.Forms.TextBox
    Friend WithEvents lblPrecio As System.Windows.Forms.Label
    Friend WithEvents txtPrecio As System.Windows.Forms.TextBox
    Friend WithEvents btnAceptar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
End Class
