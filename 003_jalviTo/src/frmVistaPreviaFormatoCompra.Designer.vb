<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmVistaPreviaFormatoCompra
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
        Me.crVistaPrevia = New CrystalDecisions.Windows.Forms.CrystalReportViewer()
        Me.SuspendLayout()
        '
        'crVistaPrevia
        '
        Me.crVistaPrevia.ActiveViewIndex = -1
        Me.crVistaPrevia.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.crVistaPrevia.DisplayBackgroundEdge = False
        Me.crVistaPrevia.DisplayGroupTree = False
        Me.crVistaPrevia.Dock = System.Windows.Forms.DockStyle.Fill
        Me.crVistaPrevia.Location = New System.Drawing.Point(0, 0)
        Me.crVistaPrevia.Name = "crVistaPrevia"
        Me.crVistaPrevia.SelectionFormula = ""
        Me.crVistaPrevia.ShowCloseButton = False
        Me.crVistaPrevia.ShowGroupTreeButton = False
        Me.crVistaPrevia.ShowPageNavigateButtons = False
        Me.crVistaPrevia.Size = New System.Drawing.Size(795, 485)
        Me.crVistaPrevia.TabIndex = 0
        Me.crVistaPrevia.ViewTimeSelectionFormula = ""
        '
        'frmVistaPreviaFormatoCompra
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(795, 485)
        Me.Controls.Add(Me.crVistaPrevia)
        Me.Name = "frmVistaPreviaFormatoCompra"
        Me.Text = "Vista previa del formato de compra"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents crVistaPrevia As CrystalDecisions.Windows.Forms.CrystalReportViewer
End Class
