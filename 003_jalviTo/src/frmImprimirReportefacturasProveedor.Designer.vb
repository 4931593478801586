<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImprimirReportefacturasProveedor
    Inherits System.Windows.Forms.Form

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

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.crFacturasProveedor = New CrystalDecisions.Windows.Forms.CrystalReportViewer
        Me.SuspendLayout()
        '
        'crFacturasProveedor
        '
        Me.crFacturasProveedor.ActiveViewIndex = -1
        Me.crFacturasProveedor.Dock = System.Windows.Forms.DockStyle.Fill
        Me.crFacturasProveedor.Name = "crFacturasProveedor"
        Me.crFacturasProveedor.TabIndex = 0
        '
        'frmImprimirReportefacturasProveedor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(813, 491)
        Me.Controls.Add(Me.crFacturasProveedor)
        Me.Name = "frmImprimirReportefacturasProveedor"
        Me.Text = "Facturas recibidas del proveedor"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents crFacturasProveedor As CrystalDecisions.Windows.Forms.CrystalReportViewer
End Class
