<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImprimirReporteInventariosInventarioKardex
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
        Me.crKardex = New CrystalDecisions.Windows.Forms.CrystalReportViewer()
        Me.SuspendLayout()
        '
        'crKardex
        '
        Me.crKardex.ActiveViewIndex = -1
        Me.crKardex.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.crKardex.DisplayBackgroundEdge = False
        Me.crKardex.DisplayGroupTree = False
        Me.crKardex.Dock = System.Windows.Forms.DockStyle.Fill
        Me.crKardex.Location = New System.Drawing.Point(0, 0)
        Me.crKardex.Name = "crKardex"
        Me.crKardex.SelectionFormula = ""
        Me.crKardex.ShowCloseButton = False
        Me.crKardex.ShowGroupTreeButton = False
        Me.crKardex.Size = New System.Drawing.Size(837, 475)
        Me.crKardex.TabIndex = 2
        Me.crKardex.ViewTimeSelectionFormula = ""
        '
        'frmImprimirReporteInventariosInventarioKardex
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(837, 475)
        Me.Controls.Add(Me.crKardex)
        Me.Name = "frmImprimirReporteInventariosInventarioKardex"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmImprimirReporteInventariosInventarioKardex"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents crKardex As CrystalDecisions.Windows.Forms.CrystalReportViewer
End Class
