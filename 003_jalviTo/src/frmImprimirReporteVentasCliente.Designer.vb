<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImprimirReporteVentasCliente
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
        Me.crCotizacionesPeriodo = New CrystalDecisions.Windows.Forms.CrystalReportViewer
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
        Me.Text = "frmImprimirReporteVentasCliente"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents crCotizacionesPeriodo As CrystalDecisions.Windows.Forms.CrystalReportViewer
End Class
