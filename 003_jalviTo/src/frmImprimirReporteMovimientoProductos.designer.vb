<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImprimirReporteMovimientoProductos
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
        Me.crMovimientoProductos = New CrystalDecisions.Windows.Forms.CrystalReportViewer
        Me.SuspendLayout()
        '
        'crMovimientoProductos
        '
        Me.crMovimientoProductos.ActiveViewIndex = -1
        Me.crMovimientoProductos.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.crMovimientoProductos.DisplayBackgroundEdge = False
        Me.crMovimientoProductos.DisplayGroupTree = False
        Me.crMovimientoProductos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.crMovimientoProductos.Location = New System.Drawing.Point(0, 0)
        Me.crMovimientoProductos.Name = "crMovimientoProductos"
        Me.crMovimientoProductos.SelectionFormula = ""
        Me.crMovimientoProductos.ShowCloseButton = False
        Me.crMovimientoProductos.ShowGroupTreeButton = False
        Me.crMovimientoProductos.Size = New System.Drawing.Size(755, 464)
        Me.crMovimientoProductos.TabIndex = 1
        Me.crMovimientoProductos.ViewTimeSelectionFormula = ""
        '
        'frmImprimirReporteMovimientoProductos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(755, 464)
        Me.Controls.Add(Me.crMovimientoProductos)
        Me.Name = "frmImprimirReporteMovimientoProductos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmImprimirReporteMovimientoProductos"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents crMovimientoProductos As CrystalDecisions.Windows.Forms.CrystalReportViewer
End Class
