<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImprimirCodigoBarrasTallasColores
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
        Me.crCodigoBarras = New CrystalDecisions.Windows.Forms.CrystalReportViewer
        Me.SuspendLayout()
        '
        'crCodigoBarras
        '
        Me.crCodigoBarras.ActiveViewIndex = -1
        Me.crCodigoBarras.Dock = System.Windows.Forms.DockStyle.Fill
        Me.crCodigoBarras.Name = "crCodigoBarras"
        Me.crCodigoBarras.TabIndex = 0
        '
        'frmImprimirCodigoBarrasTallasColores
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(813, 491)
        Me.Controls.Add(Me.crCodigoBarras)
        Me.Name = "frmImprimirCodigoBarrasTallasColores"
        Me.Text = "Códigos de barras de tallas y colores"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents crCodigoBarras As CrystalDecisions.Windows.Forms.CrystalReportViewer
End Class
