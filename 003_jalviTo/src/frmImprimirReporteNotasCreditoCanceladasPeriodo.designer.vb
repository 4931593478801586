<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImprimirReporteNotasCreditoCanceladasPeriodo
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
        Me.crCancelacionesPeriodo = New CrystalDecisions.Windows.Forms.CrystalReportViewer
        Me.SuspendLayout()
        '
        'crCancelacionesPeriodo
        '
        Me.crCancelacionesPeriodo.ActiveViewIndex = -1
        Me.crCancelacionesPeriodo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.crCancelacionesPeriodo.DisplayBackgroundEdge = False
        Me.crCancelacionesPeriodo.DisplayGroupTree = False
        Me.crCancelacionesPeriodo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.crCancelacionesPeriodo.Location = New System.Drawing.Point(0, 0)
        Me.crCancelacionesPeriodo.Name = "crCancelacionesPeriodo"
        Me.crCancelacionesPeriodo.SelectionFormula = ""
        Me.crCancelacionesPeriodo.ShowCloseButton = False
        Me.crCancelacionesPeriodo.ShowGroupTreeButton = False
        Me.crCancelacionesPeriodo.Size = New System.Drawing.Size(898, 484)
        Me.crCancelacionesPeriodo.TabIndex = 0
        Me.crCancelacionesPeriodo.ViewTimeSelectionFormula = ""
        '
        'frmImprimirReporteNotasCreditoCanceladasPeriodo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(898, 484)
        Me.Controls.Add(Me.crCancelacionesPeriodo)
        Me.Name = "frmImprimirReporteCanceladasPeriodo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmImprimirReporteNotasCreditoCanceladasPeriodo"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents crCancelacionesPeriodo As CrystalDecisions.Windows.Forms.CrystalReportViewer
End Class
