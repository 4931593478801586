<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmVerificadorPrecios
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblCodigo = New System.Windows.Forms.Label
        Me.txtIdentificador = New System.Windows.Forms.TextBox
        Me.lblProducto = New System.Windows.Forms.Label
        Me.lblPrecio = New System.Windows.Forms.Label
        Me.lblExistencia = New System.Windows.Forms.Label
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton
        Me.SuspendLayout()
        Me.lblCodigo.Text = "Código o código de barras [Enter]" : Me.lblCodigo.AutoSize = True : Me.lblCodigo.Location = New System.Drawing.Point(12, 12)
        Me.txtIdentificador.Location = New System.Drawing.Point(12, 32) : Me.txtIdentificador.Size = New System.Drawing.Size(460, 26) : Me.txtIdentificador.Name = "txtIdentificador"
        Me.txtIdentificador.Font = New System.Drawing.Font("Calibri", 14.0!)
        Me.lblProducto.Location = New System.Drawing.Point(12, 72) : Me.lblProducto.Size = New System.Drawing.Size(460, 30) : Me.lblProducto.Name = "lblProducto"
        Me.lblProducto.Font = New System.Drawing.Font("Calibri", 14.0!, System.Drawing.FontStyle.Bold)
        Me.lblPrecio.Location = New System.Drawing.Point(12, 106) : Me.lblPrecio.Size = New System.Drawing.Size(460, 44) : Me.lblPrecio.Name = "lblPrecio"
        Me.lblPrecio.Font = New System.Drawing.Font("Calibri", 26.0!, System.Drawing.FontStyle.Bold)
        Me.lblExistencia.Location = New System.Drawing.Point(12, 154) : Me.lblExistencia.Size = New System.Drawing.Size(460, 22) : Me.lblExistencia.Name = "lblExistencia"
        Me.btnCerrar.Text = "C&errar" : Me.btnCerrar.Name = "btnCerrar" : Me.btnCerrar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCerrar.Location = New System.Drawing.Point(389, 184) : Me.btnCerrar.Size = New System.Drawing.Size(83, 35)
        Me.Controls.AddRange(New Control() {Me.lblCodigo, Me.txtIdentificador, Me.lblProducto, Me.lblPrecio, Me.lblExistencia, Me.btnCerrar})
        Me.CancelButton = Me.btnCerrar
        Me.ClientSize = New System.Drawing.Size(484, 230)
        Me.Name = "frmVerificadorPrecios"
        Me.Text = "Verificador de precios"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
    Friend WithEvents lblCodigo As System.Windows.Forms.Label
    Friend WithEvents txtIdentificador As System.Windows.Forms.TextBox
    Friend WithEvents lblProducto As System.Windows.Forms.Label
    Friend WithEvents lblPrecio As System.Windows.Forms.Label
    Friend WithEvents lblExistencia As System.Windows.Forms.Label
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
End Class
