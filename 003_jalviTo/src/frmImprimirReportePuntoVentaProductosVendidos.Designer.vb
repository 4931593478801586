<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImprimirReportePuntoVentaProductosVendidos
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
        Me.crCotizacionesPeriodo = New CrystalDecisions.Windows.Forms.CrystalReportViewer()
        Me.SuspendLayout()
        '
        'crCotizacionesPeriodo
        '
        Me.crCotizacionesPeriodo.ActiveViewIndex = -1
        Me.crCotizacionesPeriodo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.crCotizacionesPeriodo.DisplayBackgroundEdge = False
        Me.crCotizacionesPeriodo.DisplayGroupTree = False
        Me.crCotizacionesPeriodo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.crCotizacionesPeriodo.Location = New System.Drawing.Point(0, 0)
        Me.crCotizacionesPeriodo.Name = "crCotizacionesPeriodo"
        Me.crCotizacionesPeriodo.SelectionFormula = ""
        Me.crCotizacionesPeriodo.ShowCloseButton = False
        Me.crCotizacionesPeriodo.ShowGroupTreeButton = False
        Me.crCotizacionesPeriodo.Size = New System.Drawing.Size(792, 472)
        Me.crCotizacionesPeriodo.TabIndex = 1
        Me.crCotizacionesPeriodo.ViewTimeSelectionFormula = ""
        '
        'frmImprimirReporteCotizacionesPeriodo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(792, 472)
        Me.Controls.Add(Me.crCotizacionesPeriodo)
        Me.Name = "frmImprimirReporteCotizacionesPeriodo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmImprimirReportePuntoVentaProductosVendidos"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents crCotizacionesPeriodo As CrystalDecisions.Windows.Forms.CrystalReportViewer
End Class
