<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImprimirCompra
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
        Me.crCompra = New CrystalDecisions.Windows.Forms.CrystalReportViewer()
        Me.SuspendLayout()
        '
        'crCompra
        '
        Me.crCompra.ActiveViewIndex = -1
        Me.crCompra.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.crCompra.DisplayBackgroundEdge = False
        Me.crCompra.DisplayGroupTree = False
        Me.crCompra.Dock = System.Windows.Forms.DockStyle.Fill
        Me.crCompra.Location = New System.Drawing.Point(0, 0)
        Me.crCompra.Name = "crCompra"
        Me.crCompra.SelectionFormula = ""
        Me.crCompra.ShowCloseButton = False
        Me.crCompra.ShowGroupTreeButton = False
        Me.crCompra.ShowPageNavigateButtons = False
        Me.crCompra.Size = New System.Drawing.Size(795, 485)
        Me.crCompra.TabIndex = 0
        Me.crCompra.ViewTimeSelectionFormula = ""
        '
        'frmImprimirCompra
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(795, 485)
        Me.Controls.Add(Me.crCompra)
        Me.Name = "frmImprimirCompra"
        Me.Text = "Imprimir Compra"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents crCompra As CrystalDecisions.Windows.Forms.CrystalReportViewer
End Class
