<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmImprimirRetenciones
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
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

    Friend WithEvents crRetencion As CrystalDecisions.Windows.Forms.CrystalReportViewer
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.crRetencion = New CrystalDecisions.Windows.Forms.CrystalReportViewer
        Me.SuspendLayout()
        '
        'crRetencion
        '
        Me.crRetencion.ActiveViewIndex = -1
        Me.crRetencion.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.crRetencion.DisplayGroupTree = False
        Me.crRetencion.Dock = System.Windows.Forms.DockStyle.Fill
        Me.crRetencion.Location = New System.Drawing.Point(0, 0)
        Me.crRetencion.Name = "crRetencion"
        Me.crRetencion.SelectionFormula = ""
        Me.crRetencion.Size = New System.Drawing.Size(826, 460)
        Me.crRetencion.TabIndex = 0
        '
        'frmImprimirRetenciones
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(826, 460)
        Me.Controls.Add(Me.crRetencion)
        Me.Name = "frmImprimirRetenciones"
        Me.Text = "Imprimir Retención"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub

End Class
