<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmImprimirReciboNomina33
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

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Puede modificarse utilizando el Diseñador de Windows Forms. 
    'No lo modifique con el editor de código.
    Friend WithEvents crReciboNomina As CrystalDecisions.Windows.Forms.CrystalReportViewer
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.crReciboNomina = New CrystalDecisions.Windows.Forms.CrystalReportViewer
        Me.SuspendLayout()
        '
        'crReciboNomina
        '
        Me.crReciboNomina.ActiveViewIndex = -1
        Me.crReciboNomina.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.crReciboNomina.DisplayBackgroundEdge = False
        Me.crReciboNomina.DisplayGroupTree = False
        Me.crReciboNomina.Dock = System.Windows.Forms.DockStyle.Fill
        Me.crReciboNomina.Location = New System.Drawing.Point(0, 0)
        Me.crReciboNomina.Name = "crReciboNomina"
        Me.crReciboNomina.SelectionFormula = ""
        Me.crReciboNomina.ShowCloseButton = False
        Me.crReciboNomina.ShowGroupTreeButton = False
        Me.crReciboNomina.Size = New System.Drawing.Size(826, 460)
        Me.crReciboNomina.TabIndex = 0
        Me.crReciboNomina.ViewTimeSelectionFormula = ""
        '
        'frmImprimirReciboNomina
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(826, 460)
        Me.Controls.Add(Me.crReciboNomina)
        Me.Name = "frmImprimirReciboNomina"
        Me.Text = "Imprimir Recibo de Nómina"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub

End Class
