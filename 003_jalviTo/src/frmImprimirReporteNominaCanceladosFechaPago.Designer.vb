<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImprimirReporteNominaCanceladosFechaPago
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
        Me.crRecibosFechaPago = New CrystalDecisions.Windows.Forms.CrystalReportViewer()
        Me.SuspendLayout()
        '
        'crRecibosFechaPago
        '
        Me.crRecibosFechaPago.ActiveViewIndex = -1
        Me.crRecibosFechaPago.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.crRecibosFechaPago.DisplayBackgroundEdge = False
        Me.crRecibosFechaPago.DisplayGroupTree = False
        Me.crRecibosFechaPago.Dock = System.Windows.Forms.DockStyle.Fill
        Me.crRecibosFechaPago.Location = New System.Drawing.Point(0, 0)
        Me.crRecibosFechaPago.Name = "crRecibosFechaPago"
        Me.crRecibosFechaPago.SelectionFormula = ""
        Me.crRecibosFechaPago.ShowCloseButton = False
        Me.crRecibosFechaPago.ShowGroupTreeButton = False
        Me.crRecibosFechaPago.Size = New System.Drawing.Size(813, 491)
        Me.crRecibosFechaPago.TabIndex = 0
        Me.crRecibosFechaPago.ViewTimeSelectionFormula = ""
        '
        'frmImprimirReporteNominaCanceladosFechaPago
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(813, 491)
        Me.Controls.Add(Me.crRecibosFechaPago)
        Me.Name = "frmImprimirReporteNominaFechaPago"
        Me.Text = "Recibos por fecha de pago"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents crRecibosFechaPago As CrystalDecisions.Windows.Forms.CrystalReportViewer
End Class
