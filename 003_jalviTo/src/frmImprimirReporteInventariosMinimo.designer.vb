<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImprimirReporteInventariosMinimo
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
        Me.crMinimo = New CrystalDecisions.Windows.Forms.CrystalReportViewer()
        Me.SuspendLayout()
        '
        'crMinimo
        '
        Me.crMinimo.ActiveViewIndex = -1
        Me.crMinimo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.crMinimo.DisplayBackgroundEdge = False
        Me.crMinimo.DisplayGroupTree = False
        Me.crMinimo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.crMinimo.Location = New System.Drawing.Point(0, 0)
        Me.crMinimo.Name = "crMinimo"
        Me.crMinimo.SelectionFormula = ""
        Me.crMinimo.ShowCloseButton = False
        Me.crMinimo.ShowGroupTreeButton = False
        Me.crMinimo.Size = New System.Drawing.Size(776, 458)
        Me.crMinimo.TabIndex = 1
        Me.crMinimo.ViewTimeSelectionFormula = ""
        '
        'frmImprimirReporteInventariosMinimo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(776, 458)
        Me.Controls.Add(Me.crMinimo)
        Me.Name = "frmImprimirReporteInventariosMinimo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmImprimirReporteInventariosMinimo"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents crMinimo As CrystalDecisions.Windows.Forms.CrystalReportViewer
End Class
