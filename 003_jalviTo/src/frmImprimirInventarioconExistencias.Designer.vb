<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImprimirInventarioconExistencias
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
        Me.crInventarioConExistencias = New CrystalDecisions.Windows.Forms.CrystalReportViewer
        Me.SuspendLayout()
        '
        'crInventarioConExistencias
        '
        Me.crInventarioConExistencias.ActiveViewIndex = -1
        Me.crInventarioConExistencias.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.crInventarioConExistencias.DisplayGroupTree = False
        Me.crInventarioConExistencias.Dock = System.Windows.Forms.DockStyle.Fill
        Me.crInventarioConExistencias.Location = New System.Drawing.Point(0, 0)
        Me.crInventarioConExistencias.Name = "crInventarioConExistencias"
        Me.crInventarioConExistencias.SelectionFormula = ""
        Me.crInventarioConExistencias.Size = New System.Drawing.Size(631, 541)
        Me.crInventarioConExistencias.TabIndex = 0
        Me.crInventarioConExistencias.ViewTimeSelectionFormula = ""
        '
        'frmImprimirInventarioconExistencias
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(631, 541)
        Me.Controls.Add(Me.crInventarioConExistencias)
        Me.Name = "frmImprimirInventarioconExistencias"
        Me.Text = "frmImprimirInventarioconExistencias"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents crInventarioConExistencias As CrystalDecisions.Windows.Forms.CrystalReportViewer
End Class
