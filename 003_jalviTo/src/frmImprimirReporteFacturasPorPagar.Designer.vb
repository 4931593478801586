<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImprimirReporteFacturasPorPagar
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
        Me.crFacturasPorPagar = New CrystalDecisions.Windows.Forms.CrystalReportViewer
        Me.SuspendLayout()
        '
        'crFacturasPorPagar
        '
        Me.crFacturasPorPagar.ActiveViewIndex = -1
        Me.crFacturasPorPagar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.crFacturasPorPagar.Name = "crFacturasPorPagar"
        Me.crFacturasPorPagar.TabIndex = 0
        '
        'frmImprimirReporteFacturasPorPagar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(813, 491)
        Me.Controls.Add(Me.crFacturasPorPagar)
        Me.Name = "frmImprimirReporteFacturasPorPagar"
        Me.Text = "Facturas por pagar del proveedor"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents crFacturasPorPagar As CrystalDecisions.Windows.Forms.CrystalReportViewer
End Class
