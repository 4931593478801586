<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImprimirReporteInventariosInventarioGeneral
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
        Me.crInventarios = New CrystalDecisions.Windows.Forms.CrystalReportViewer()
        Me.SuspendLayout()
        '
        'crInventarios
        '
        Me.crInventarios.ActiveViewIndex = -1
        Me.crInventarios.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.crInventarios.DisplayBackgroundEdge = False
        Me.crInventarios.DisplayGroupTree = False
        Me.crInventarios.Dock = System.Windows.Forms.DockStyle.Fill
        Me.crInventarios.Location = New System.Drawing.Point(0, 0)
        Me.crInventarios.Name = "crInventarios"
        Me.crInventarios.SelectionFormula = ""
        Me.crInventarios.ShowCloseButton = False
        Me.crInventarios.ShowGroupTreeButton = False
        Me.crInventarios.Size = New System.Drawing.Size(803, 452)
        Me.crInventarios.TabIndex = 3
        Me.crInventarios.ViewTimeSelectionFormula = ""
        '
        'frmImprimirReporteInventariosInventarioGeneral
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(803, 452)
        Me.Controls.Add(Me.crInventarios)
        Me.Name = "frmImprimirReporteInventariosInventarioGeneral"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmImprimirReporteInventariosInventarioGeneral"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents crInventarios As CrystalDecisions.Windows.Forms.CrystalReportViewer
End Class
