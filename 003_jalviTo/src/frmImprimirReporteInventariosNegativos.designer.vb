<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImprimirReporteInventariosNegativos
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
        Me.crNegativos = New CrystalDecisions.Windows.Forms.CrystalReportViewer()
        Me.SuspendLayout()
        '
        'crNegativos
        '
        Me.crNegativos.ActiveViewIndex = -1
        Me.crNegativos.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.crNegativos.DisplayBackgroundEdge = False
        Me.crNegativos.DisplayGroupTree = False
        Me.crNegativos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.crNegativos.Location = New System.Drawing.Point(0, 0)
        Me.crNegativos.Name = "crNegativos"
        Me.crNegativos.SelectionFormula = ""
        Me.crNegativos.ShowCloseButton = False
        Me.crNegativos.ShowGroupTreeButton = False
        Me.crNegativos.Size = New System.Drawing.Size(756, 439)
        Me.crNegativos.TabIndex = 2
        Me.crNegativos.ViewTimeSelectionFormula = ""
        '
        'frmImprimirReporteInventariosNegativos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(756, 439)
        Me.Controls.Add(Me.crNegativos)
        Me.Name = "frmImprimirReporteInventariosNegativos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmImprimirReporteInventariosNegativos"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents crNegativos As CrystalDecisions.Windows.Forms.CrystalReportViewer
End Class
