<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImprimirReportePedidosPeriodo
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
        Me.crPedidosPeriodo = New CrystalDecisions.Windows.Forms.CrystalReportViewer()
        Me.SuspendLayout()
        '
        'crPedidosPeriodo
        '
        Me.crPedidosPeriodo.ActiveViewIndex = -1
        Me.crPedidosPeriodo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.crPedidosPeriodo.DisplayBackgroundEdge = False
        Me.crPedidosPeriodo.DisplayGroupTree = False
        Me.crPedidosPeriodo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.crPedidosPeriodo.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.crPedidosPeriodo.Location = New System.Drawing.Point(0, 0)
        Me.crPedidosPeriodo.Name = "crPedidosPeriodo"
        Me.crPedidosPeriodo.SelectionFormula = ""
        Me.crPedidosPeriodo.ShowCloseButton = False
        Me.crPedidosPeriodo.ShowGroupTreeButton = False
        Me.crPedidosPeriodo.Size = New System.Drawing.Size(813, 491)
        Me.crPedidosPeriodo.TabIndex = 0
        Me.crPedidosPeriodo.ViewTimeSelectionFormula = ""
        '
        'frmImprimirReportePedidosPeriodo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(813, 491)
        Me.Controls.Add(Me.crPedidosPeriodo)
        Me.Name = "frmImprimirReportePedidosPeriodo"
        Me.Text = "Reporte pedidos"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents crPedidosPeriodo As CrystalDecisions.Windows.Forms.CrystalReportViewer
End Class
