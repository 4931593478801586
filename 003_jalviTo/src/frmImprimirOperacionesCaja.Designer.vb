<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImprimirOperacionesCaja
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
        Me.crPedidoCliente = New CrystalDecisions.Windows.Forms.CrystalReportViewer()
        Me.SuspendLayout()
        '
        'crPedidoCliente
        '
        Me.crPedidoCliente.ActiveViewIndex = -1
        Me.crPedidoCliente.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.crPedidoCliente.DisplayBackgroundEdge = False
        Me.crPedidoCliente.DisplayGroupTree = False
        Me.crPedidoCliente.Dock = System.Windows.Forms.DockStyle.Fill
        Me.crPedidoCliente.Location = New System.Drawing.Point(0, 0)
        Me.crPedidoCliente.Name = "crPedidoCliente"
        Me.crPedidoCliente.SelectionFormula = ""
        Me.crPedidoCliente.ShowCloseButton = False
        Me.crPedidoCliente.ShowGroupTreeButton = False
        Me.crPedidoCliente.ShowPageNavigateButtons = False
        Me.crPedidoCliente.Size = New System.Drawing.Size(795, 485)
        Me.crPedidoCliente.TabIndex = 0
        Me.crPedidoCliente.ViewTimeSelectionFormula = ""
        '
        'frmImprimirOperacionesCaja
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(795, 485)
        Me.Controls.Add(Me.crPedidoCliente)
        Me.Name = "frmImprimirOperacionesCaja"
        Me.Text = "frmImprimirOperacionesCaja"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents crPedidoCliente As CrystalDecisions.Windows.Forms.CrystalReportViewer
End Class
