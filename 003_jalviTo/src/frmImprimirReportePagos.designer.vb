<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImprimirReportePagos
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
        Me.crPagos = New CrystalDecisions.Windows.Forms.CrystalReportViewer
        Me.SuspendLayout()
        '
        'crPagos
        '
        Me.crPagos.ActiveViewIndex = -1
        Me.crPagos.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.crPagos.DisplayBackgroundEdge = False
        Me.crPagos.DisplayGroupTree = False
        Me.crPagos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.crPagos.Location = New System.Drawing.Point(0, 0)
        Me.crPagos.Name = "crPagos"
        Me.crPagos.SelectionFormula = ""
        Me.crPagos.ShowCloseButton = False
        Me.crPagos.ShowGroupTreeButton = False
        Me.crPagos.Size = New System.Drawing.Size(832, 466)
        Me.crPagos.TabIndex = 1
        Me.crPagos.ViewTimeSelectionFormula = ""
        '
        'frmImprimirReportePagos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(832, 466)
        Me.Controls.Add(Me.crPagos)
        Me.Name = "frmImprimirReportePagos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmImprimirReportePagos"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents crPagos As CrystalDecisions.Windows.Forms.CrystalReportViewer
End Class
