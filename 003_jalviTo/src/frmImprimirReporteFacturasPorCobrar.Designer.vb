<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImprimirReporteFacturasPorCobrar
    Inherits System.Windows.Forms.Form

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
        Me.crFacturasPorCobrar = New CrystalDecisions.Windows.Forms.CrystalReportViewer
        Me.SuspendLayout()
        '
        'crFacturasPorCobrar
        '
        Me.crFacturasPorCobrar.ActiveViewIndex = -1
        Me.crFacturasPorCobrar.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.crFacturasPorCobrar.DisplayBackgroundEdge = False
        Me.crFacturasPorCobrar.DisplayGroupTree = False
        Me.crFacturasPorCobrar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.crFacturasPorCobrar.Location = New System.Drawing.Point(0, 0)
        Me.crFacturasPorCobrar.Name = "crFacturasPorCobrar"
        Me.crFacturasPorCobrar.SelectionFormula = ""
        Me.crFacturasPorCobrar.ShowCloseButton = False
        Me.crFacturasPorCobrar.ShowGroupTreeButton = False
        Me.crFacturasPorCobrar.Size = New System.Drawing.Size(703, 441)
        Me.crFacturasPorCobrar.TabIndex = 1
        Me.crFacturasPorCobrar.ViewTimeSelectionFormula = ""
        '
        'frmImprimirReporteFacturasPorCobrar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(703, 441)
        Me.Controls.Add(Me.crFacturasPorCobrar)
        Me.Name = "frmImprimirReporteFacturasPorCobrar"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmImprimirReporteFacturasPorCobrar"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents crFacturasPorCobrar As CrystalDecisions.Windows.Forms.CrystalReportViewer
End Class
