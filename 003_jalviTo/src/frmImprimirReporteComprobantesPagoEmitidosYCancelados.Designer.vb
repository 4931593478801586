<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImprimirReporteComprobantesPagoEmitidosYCancelados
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
        Me.crComprobantesPago = New CrystalDecisions.Windows.Forms.CrystalReportViewer()
        Me.SuspendLayout()
        '
        'crComprobantesPago
        '
        Me.crComprobantesPago.ActiveViewIndex = -1
        Me.crComprobantesPago.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.crComprobantesPago.DisplayBackgroundEdge = False
        Me.crComprobantesPago.DisplayGroupTree = False
        Me.crComprobantesPago.Dock = System.Windows.Forms.DockStyle.Fill
        Me.crComprobantesPago.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.crComprobantesPago.Location = New System.Drawing.Point(0, 0)
        Me.crComprobantesPago.Name = "crComprobantesPago"
        Me.crComprobantesPago.SelectionFormula = ""
        Me.crComprobantesPago.ShowCloseButton = False
        Me.crComprobantesPago.ShowGroupTreeButton = False
        Me.crComprobantesPago.Size = New System.Drawing.Size(813, 491)
        Me.crComprobantesPago.TabIndex = 0
        Me.crComprobantesPago.ViewTimeSelectionFormula = ""
        '
        'frmImprimirReporteComprobantesPagoEmitidosYCancelados
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(813, 491)
        Me.Controls.Add(Me.crComprobantesPago)
        Me.Name = "frmImprimirReporteComprobantesPagoEmitidosYCancelados"
        Me.Text = "Comprobantes de pago"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents crComprobantesPago As CrystalDecisions.Windows.Forms.CrystalReportViewer
End Class
