<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImprimirOrdenCompra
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
        Me.crOrdenCompra = New CrystalDecisions.Windows.Forms.CrystalReportViewer
        Me.SuspendLayout()
        '
        'crOrdenCompra
        '
        Me.crOrdenCompra.ActiveViewIndex = -1
        Me.crOrdenCompra.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.crOrdenCompra.DisplayBackgroundEdge = False
        Me.crOrdenCompra.DisplayGroupTree = False
        Me.crOrdenCompra.Dock = System.Windows.Forms.DockStyle.Fill
        Me.crOrdenCompra.Location = New System.Drawing.Point(0, 0)
        Me.crOrdenCompra.Name = "crOrdenCompra"
        Me.crOrdenCompra.SelectionFormula = ""
        Me.crOrdenCompra.ShowCloseButton = False
        Me.crOrdenCompra.ShowGroupTreeButton = False
        Me.crOrdenCompra.ShowPageNavigateButtons = False
        Me.crOrdenCompra.Size = New System.Drawing.Size(789, 477)
        Me.crOrdenCompra.TabIndex = 1
        Me.crOrdenCompra.ViewTimeSelectionFormula = ""
        '
        'frmImprimirOrdenCompra
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(789, 477)
        Me.Controls.Add(Me.crOrdenCompra)
        Me.Name = "frmImprimirOrdenCompra"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmImprimirOrdenCompra"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents crOrdenCompra As CrystalDecisions.Windows.Forms.CrystalReportViewer
End Class
