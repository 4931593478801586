<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmVisualizarFactura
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
        Me.crFactura = New CrystalDecisions.Windows.Forms.CrystalReportViewer()
        Me.SuspendLayout()
        '
        'crFactura
        '
        Me.crFactura.ActiveViewIndex = -1
        Me.crFactura.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.crFactura.DisplayBackgroundEdge = False
        Me.crFactura.DisplayGroupTree = False
        Me.crFactura.Dock = System.Windows.Forms.DockStyle.Fill
        Me.crFactura.Location = New System.Drawing.Point(0, 0)
        Me.crFactura.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.crFactura.Name = "crFactura"
        Me.crFactura.SelectionFormula = ""
        Me.crFactura.ShowCloseButton = False
        Me.crFactura.ShowGroupTreeButton = False
        Me.crFactura.Size = New System.Drawing.Size(1113, 561)
        Me.crFactura.TabIndex = 0
        Me.crFactura.ViewTimeSelectionFormula = ""
        '
        'frmImprimirFactura
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1113, 561)
        Me.Controls.Add(Me.crFactura)
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Name = "frmImprimirFactura"
        Me.Text = "frmVisualizarFactura"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents crFactura As CrystalDecisions.Windows.Forms.CrystalReportViewer
End Class
