<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImprimirPedidoCliente
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.crPedidoCliente = New CrystalDecisions.Windows.Forms.CrystalReportViewer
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
        'frmImprimirPedidoCliente
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(795, 485)
        Me.Controls.Add(Me.crPedidoCliente)
        Me.Name = "frmImprimirPedidoCliente"
        Me.Text = "Imprimir pedidos de clientes"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents crPedidoCliente As CrystalDecisions.Windows.Forms.CrystalReportViewer
End Class
