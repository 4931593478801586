<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImprimirFacturaMasiva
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
        Me.crFactura = New CrystalDecisions.Windows.Forms.CrystalReportViewer
        Me.SuspendLayout()
        '
        'crFactura
        '
        Me.crFactura.ActiveViewIndex = -1
        Me.crFactura.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.crFactura.DisplayBackgroundEdge = False
        Me.crFactura.DisplayGroupTree = False
        Me.crFactura.Dock = System.Windows.Forms.DockStyle.Fill
        Me.crFactura.Location = New System.Drawing.Point(0, 0)
        Me.crFactura.Name = "crFactura"
        Me.crFactura.SelectionFormula = ""
        Me.crFactura.ShowCloseButton = False
        Me.crFactura.ShowGroupTreeButton = False
        Me.crFactura.Size = New System.Drawing.Size(835, 456)
        Me.crFactura.TabIndex = 0
        Me.crFactura.ViewTimeSelectionFormula = ""
        '
        'frmImprimirFactura33
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(835, 456)
        Me.Controls.Add(Me.crFactura)
        Me.Name = "frmImprimirFactura33"
        Me.Text = "frmImprimirFacturaMasiva"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents crFactura As CrystalDecisions.Windows.Forms.CrystalReportViewer
End Class
