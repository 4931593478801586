<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImprimirReporteComprasPeriodo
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
        Me.crComprasPeriodo = New CrystalDecisions.Windows.Forms.CrystalReportViewer()
        Me.SuspendLayout()
        '
        'crComprasPeriodo
        '
        Me.crComprasPeriodo.ActiveViewIndex = -1
        Me.crComprasPeriodo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.crComprasPeriodo.DisplayBackgroundEdge = False
        Me.crComprasPeriodo.DisplayGroupTree = False
        Me.crComprasPeriodo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.crComprasPeriodo.Location = New System.Drawing.Point(0, 0)
        Me.crComprasPeriodo.Name = "crComprasPeriodo"
        Me.crComprasPeriodo.SelectionFormula = ""
        Me.crComprasPeriodo.ShowCloseButton = False
        Me.crComprasPeriodo.ShowGroupTreeButton = False
        Me.crComprasPeriodo.Size = New System.Drawing.Size(800, 434)
        Me.crComprasPeriodo.TabIndex = 0
        Me.crComprasPeriodo.ViewTimeSelectionFormula = ""
        '
        'frmImprimirReporteComprasPeriodo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 434)
        Me.Controls.Add(Me.crComprasPeriodo)
        Me.Name = "frmImprimirReporteComprasPeriodo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmImprimirReporteComprasPeriodo"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents crComprasPeriodo As CrystalDecisions.Windows.Forms.CrystalReportViewer
End Class
