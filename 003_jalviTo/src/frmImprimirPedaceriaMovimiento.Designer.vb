<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImprimirPedaceriaMovimiento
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
        Me.crPedaceriaMovimiento = New CrystalDecisions.Windows.Forms.CrystalReportViewer()
        Me.SuspendLayout()
        '
        'crPedaceriaMovimiento
        '
        Me.crPedaceriaMovimiento.ActiveViewIndex = -1
        Me.crPedaceriaMovimiento.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.crPedaceriaMovimiento.DisplayBackgroundEdge = False
        Me.crPedaceriaMovimiento.DisplayGroupTree = False
        Me.crPedaceriaMovimiento.Dock = System.Windows.Forms.DockStyle.Fill
        Me.crPedaceriaMovimiento.Location = New System.Drawing.Point(0, 0)
        Me.crPedaceriaMovimiento.Name = "crPedaceriaMovimiento"
        Me.crPedaceriaMovimiento.SelectionFormula = ""
        Me.crPedaceriaMovimiento.ShowCloseButton = False
        Me.crPedaceriaMovimiento.ShowGroupTreeButton = False
        Me.crPedaceriaMovimiento.ShowPageNavigateButtons = False
        Me.crPedaceriaMovimiento.Size = New System.Drawing.Size(795, 485)
        Me.crPedaceriaMovimiento.TabIndex = 0
        Me.crPedaceriaMovimiento.ViewTimeSelectionFormula = ""
        '
        'frmImprimirPedaceriaMovimiento
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(795, 485)
        Me.Controls.Add(Me.crPedaceriaMovimiento)
        Me.Name = "frmImprimirPedaceriaMovimiento"
        Me.Text = "frmImprimirPedaceriaMovimiento"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents crPedaceriaMovimiento As CrystalDecisions.Windows.Forms.CrystalReportViewer
End Class
