<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImprimirReporteMovimientosProveedor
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
        Me.crMovimientosProveedor = New CrystalDecisions.Windows.Forms.CrystalReportViewer
        Me.SuspendLayout()
        '
        'crMovimientosProveedor
        '
        Me.crMovimientosProveedor.ActiveViewIndex = -1
        Me.crMovimientosProveedor.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.crMovimientosProveedor.DisplayBackgroundEdge = False
        Me.crMovimientosProveedor.DisplayGroupTree = False
        Me.crMovimientosProveedor.Dock = System.Windows.Forms.DockStyle.Fill
        Me.crMovimientosProveedor.Location = New System.Drawing.Point(0, 0)
        Me.crMovimientosProveedor.Name = "crMovimientosProveedor"
        Me.crMovimientosProveedor.SelectionFormula = ""
        Me.crMovimientosProveedor.ShowCloseButton = False
        Me.crMovimientosProveedor.ShowGroupTreeButton = False
        Me.crMovimientosProveedor.Size = New System.Drawing.Size(813, 491)
        Me.crMovimientosProveedor.TabIndex = 0
        Me.crMovimientosProveedor.ViewTimeSelectionFormula = ""
        '
        'frmImprimirReporteMovimientosProveedor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(813, 491)
        Me.Controls.Add(Me.crMovimientosProveedor)
        Me.Name = "frmImprimirReporteMovimientosProveedor"
        Me.Text = "frmImprimirReporteMovimientosProveedor"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents crMovimientosProveedor As CrystalDecisions.Windows.Forms.CrystalReportViewer
End Class
