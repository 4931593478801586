<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImprimirViaticoObra
    Inherits Telerik.WinControls.UI.ShapedForm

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
        Me.crViaticos = New CrystalDecisions.Windows.Forms.CrystalReportViewer()
        Me.SuspendLayout()
        '
        'crViaticos
        '
        Me.crViaticos.ActiveViewIndex = -1
        Me.crViaticos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.crViaticos.Name = "crViaticos"
        Me.crViaticos.TabIndex = 0
        '
        'frmImprimirViaticoObra
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(830, 480)
        Me.Controls.Add(Me.crViaticos)
        Me.Name = "frmImprimirViaticoObra"
        Me.Text = "Viáticos de la obra"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents crViaticos As CrystalDecisions.Windows.Forms.CrystalReportViewer
End Class
