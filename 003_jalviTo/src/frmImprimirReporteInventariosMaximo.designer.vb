<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImprimirReporteInventariosMaximo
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
        Me.crMaximo = New CrystalDecisions.Windows.Forms.CrystalReportViewer()
        Me.SuspendLayout()
        '
        'crMaximo
        '
        Me.crMaximo.ActiveViewIndex = -1
        Me.crMaximo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.crMaximo.DisplayBackgroundEdge = False
        Me.crMaximo.DisplayGroupTree = False
        Me.crMaximo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.crMaximo.Location = New System.Drawing.Point(0, 0)
        Me.crMaximo.Name = "crMaximo"
        Me.crMaximo.SelectionFormula = ""
        Me.crMaximo.ShowCloseButton = False
        Me.crMaximo.ShowGroupTreeButton = False
        Me.crMaximo.Size = New System.Drawing.Size(785, 442)
        Me.crMaximo.TabIndex = 1
        Me.crMaximo.ViewTimeSelectionFormula = ""
        '
        'frmImprimirReporteInventariosMaximo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(785, 442)
        Me.Controls.Add(Me.crMaximo)
        Me.Name = "frmImprimirReporteInventariosMaximo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmImprimirReporteInventariosMaximo"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents crMaximo As CrystalDecisions.Windows.Forms.CrystalReportViewer
End Class
