<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImprimirReporteCostoDeLoVendido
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
        Me.crVentasPeriodo = New CrystalDecisions.Windows.Forms.CrystalReportViewer()
        Me.SuspendLayout()
        '
        'crVentasPeriodo
        '
        Me.crVentasPeriodo.ActiveViewIndex = -1
        Me.crVentasPeriodo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.crVentasPeriodo.DisplayBackgroundEdge = False
        Me.crVentasPeriodo.DisplayGroupTree = False
        Me.crVentasPeriodo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.crVentasPeriodo.Location = New System.Drawing.Point(0, 0)
        Me.crVentasPeriodo.Name = "crVentasPeriodo"
        Me.crVentasPeriodo.SelectionFormula = ""
        Me.crVentasPeriodo.ShowCloseButton = False
        Me.crVentasPeriodo.ShowGroupTreeButton = False
        Me.crVentasPeriodo.Size = New System.Drawing.Size(813, 491)
        Me.crVentasPeriodo.TabIndex = 0
        Me.crVentasPeriodo.ViewTimeSelectionFormula = ""
        '
        'frmImprimirReporteCostoDeLoVendido
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(813, 491)
        Me.Controls.Add(Me.crVentasPeriodo)
        Me.Name = "frmImprimirReporteMovimientosCliente"
        Me.Text = "frmImprimirReporteCostoDeLoVendido"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents crVentasPeriodo As CrystalDecisions.Windows.Forms.CrystalReportViewer
End Class
