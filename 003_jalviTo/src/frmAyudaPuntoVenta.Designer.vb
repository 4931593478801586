<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAyudaPuntoVenta
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtAyuda = New System.Windows.Forms.TextBox
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton
        Me.SuspendLayout()
        Me.txtAyuda.Multiline = True : Me.txtAyuda.ReadOnly = True : Me.txtAyuda.Name = "txtAyuda"
        Me.txtAyuda.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.txtAyuda.Location = New System.Drawing.Point(12, 12) : Me.txtAyuda.Size = New System.Drawing.Size(520, 260)
        Me.btnCerrar.Text = "C&errar" : Me.btnCerrar.Name = "btnCerrar" : Me.btnCerrar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCerrar.Location = New System.Drawing.Point(449, 280) : Me.btnCerrar.Size = New System.Drawing.Size(83, 35)
        Me.Controls.AddRange(New Control() {Me.txtAyuda, Me.btnCerrar})
        Me.CancelButton = Me.btnCerrar
        Me.ClientSize = New System.Drawing.Size(544, 326)
        Me.Name = "frmAyudaPuntoVenta"
        Me.Text = "Ayuda del punto de venta"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
    Friend WithEvents txtAyuda As System.Windows.Forms.TextBox
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
End Class
