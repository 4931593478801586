<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImprimirReporteCobros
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
        Me.crCobros = New CrystalDecisions.Windows.Forms.CrystalReportViewer
        Me.SuspendLayout()
        '
        'crCobros
        '
        Me.crCobros.ActiveViewIndex = -1
        Me.crCobros.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.crCobros.DisplayBackgroundEdge = False
        Me.crCobros.DisplayGroupTree = False
        Me.crCobros.Dock = System.Windows.Forms.DockStyle.Fill
        Me.crCobros.Location = New System.Drawing.Point(0, 0)
        Me.crCobros.Name = "crCobros"
        Me.crCobros.SelectionFormula = ""
        Me.crCobros.ShowCloseButton = False
        Me.crCobros.ShowGroupTreeButton = False
        Me.crCobros.Size = New System.Drawing.Size(832, 466)
        Me.crCobros.TabIndex = 1
        Me.crCobros.ViewTimeSelectionFormula = ""
        '
        'frmImprimirReporteCobros
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(832, 466)
        Me.Controls.Add(Me.crCobros)
        Me.Name = "frmImprimirReporteCobros"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmImprimirReporteCobros"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents crCobros As CrystalDecisions.Windows.Forms.CrystalReportViewer
End Class
