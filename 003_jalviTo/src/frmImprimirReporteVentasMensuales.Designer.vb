<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImprimirReporteVentasMensuales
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
        Me.crVentasMensuales = New CrystalDecisions.Windows.Forms.CrystalReportViewer
        Me.SuspendLayout()
        '
        'crVentasMensuales
        '
        Me.crVentasMensuales.ActiveViewIndex = -1
        Me.crVentasMensuales.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.crVentasMensuales.DisplayBackgroundEdge = False
        Me.crVentasMensuales.DisplayGroupTree = False
        Me.crVentasMensuales.Dock = System.Windows.Forms.DockStyle.Fill
        Me.crVentasMensuales.Location = New System.Drawing.Point(0, 0)
        Me.crVentasMensuales.Name = "crVentasMensuales"
        Me.crVentasMensuales.SelectionFormula = ""
        Me.crVentasMensuales.ShowCloseButton = False
        Me.crVentasMensuales.ShowGroupTreeButton = False
        Me.crVentasMensuales.Size = New System.Drawing.Size(755, 464)
        Me.crVentasMensuales.TabIndex = 1
        Me.crVentasMensuales.ViewTimeSelectionFormula = ""
        '
        'frmImprimirReporteVentasMensuales
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(755, 464)
        Me.Controls.Add(Me.crVentasMensuales)
        Me.Name = "frmImprimirReporteVentasMensuales"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ventas mensuales"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents crVentasMensuales As CrystalDecisions.Windows.Forms.CrystalReportViewer
End Class
