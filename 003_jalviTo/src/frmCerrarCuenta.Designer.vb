<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCerrarCuenta
    Inherits Telerik.WinControls.UI.ShapedForm

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.dgCuenta = New System.Windows.Forms.DataGridView
        Me.lblTotal = New System.Windows.Forms.Label
        Me.btnImprimirCuenta = New Telerik.WinControls.UI.RadButton
        Me.btnCobrar = New Telerik.WinControls.UI.RadButton
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton
        CType(Me.dgCuenta, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Me.dgCuenta.Location = New System.Drawing.Point(12, 12) : Me.dgCuenta.Size = New System.Drawing.Size(560, 320)
        Me.dgCuenta.AllowUserToAddRows = False : Me.dgCuenta.ReadOnly = True : Me.dgCuenta.Name = "dgCuenta"
        Me.lblTotal.Location = New System.Drawing.Point(12, 340) : Me.lblTotal.Size = New System.Drawing.Size(300, 26) : Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Font = New System.Drawing.Font("Calibri", 13.0!, System.Drawing.FontStyle.Bold)
        Me.btnImprimirCuenta.Text = "&Imprimir cuenta" : Me.btnImprimirCuenta.Name = "btnImprimirCuenta"
        Me.btnImprimirCuenta.Location = New System.Drawing.Point(230, 372) : Me.btnImprimirCuenta.Size = New System.Drawing.Size(120, 38)
        Me.btnCobrar.Text = "Co&brar" : Me.btnCobrar.Name = "btnCobrar"
        Me.btnCobrar.Location = New System.Drawing.Point(356, 372) : Me.btnCobrar.Size = New System.Drawing.Size(104, 38)
        Me.btnCerrar.Text = "C&errar" : Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.Location = New System.Drawing.Point(466, 372) : Me.btnCerrar.Size = New System.Drawing.Size(104, 38)
        Me.Controls.AddRange(New Control() {Me.dgCuenta, Me.lblTotal, Me.btnImprimirCuenta, Me.btnCobrar, Me.btnCerrar})
        Me.ClientSize = New System.Drawing.Size(584, 422)
        Me.Name = "frmCerrarCuenta"
        Me.Text = "Cerrar cuenta"
        CType(Me.dgCuenta, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
    End Sub
    Friend WithEvents dgCuenta As System.Windows.Forms.DataGridView
    Friend WithEvents lblTotal As System.Windows.Forms.Label
    Friend WithEvents btnImprimirCuenta As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnCobrar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
End Class
