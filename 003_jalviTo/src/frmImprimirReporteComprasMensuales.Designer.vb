<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImprimirReporteComprasMensuales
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
        Me.crComprasMensuales = New CrystalDecisions.Windows.Forms.CrystalReportViewer()
        Me.SuspendLayout()
        '
        'crComprasMensuales
        '
        Me.crComprasMensuales.ActiveViewIndex = -1
        Me.crComprasMensuales.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.crComprasMensuales.DisplayBackgroundEdge = False
        Me.crComprasMensuales.DisplayGroupTree = False
        Me.crComprasMensuales.Dock = System.Windows.Forms.DockStyle.Fill
        Me.crComprasMensuales.Location = New System.Drawing.Point(0, 0)
        Me.crComprasMensuales.Name = "crComprasMensuales"
        Me.crComprasMensuales.SelectionFormula = ""
        Me.crComprasMensuales.ShowCloseButton = False
        Me.crComprasMensuales.ShowGroupTreeButton = False
        Me.crComprasMensuales.Size = New System.Drawing.Size(755, 464)
        Me.crComprasMensuales.TabIndex = 1
        Me.crComprasMensuales.ViewTimeSelectionFormula = ""
        '
        'frmImprimirReporteComprasMensuales
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(755, 464)
        Me.Controls.Add(Me.crComprasMensuales)
        Me.Name = "frmImprimirReporteComprasMensuales"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Compras mensuales"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents crComprasMensuales As CrystalDecisions.Windows.Forms.CrystalReportViewer
End Class
