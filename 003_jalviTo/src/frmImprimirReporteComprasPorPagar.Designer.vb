<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImprimirReporteComprasPorPagar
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
        Me.crComprasPorPagar = New CrystalDecisions.Windows.Forms.CrystalReportViewer()
        Me.SuspendLayout()
        '
        'crComprasPorPagar
        '
        Me.crComprasPorPagar.ActiveViewIndex = -1
        Me.crComprasPorPagar.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.crComprasPorPagar.DisplayBackgroundEdge = False
        Me.crComprasPorPagar.DisplayGroupTree = False
        Me.crComprasPorPagar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.crComprasPorPagar.Location = New System.Drawing.Point(0, 0)
        Me.crComprasPorPagar.Name = "crComprasPorPagar"
        Me.crComprasPorPagar.SelectionFormula = ""
        Me.crComprasPorPagar.ShowCloseButton = False
        Me.crComprasPorPagar.ShowGroupTreeButton = False
        Me.crComprasPorPagar.Size = New System.Drawing.Size(788, 457)
        Me.crComprasPorPagar.TabIndex = 2
        Me.crComprasPorPagar.ViewTimeSelectionFormula = ""
        '
        'frmImprimirReporteComprasPorPagar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(788, 457)
        Me.Controls.Add(Me.crComprasPorPagar)
        Me.Name = "frmImprimirReporteComprasPorPagar"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmImprimirReporteComprasPorPagar"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents crComprasPorPagar As CrystalDecisions.Windows.Forms.CrystalReportViewer
End Class
