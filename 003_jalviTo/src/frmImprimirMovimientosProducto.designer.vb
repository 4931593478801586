<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImprimirMovimientosProducto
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
        Me.crMovimientosProducto = New CrystalDecisions.Windows.Forms.CrystalReportViewer
        Me.SuspendLayout()
        '
        'crMovimientosProducto
        '
        Me.crMovimientosProducto.ActiveViewIndex = -1
        Me.crMovimientosProducto.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.crMovimientosProducto.DisplayBackgroundEdge = False
        Me.crMovimientosProducto.DisplayGroupTree = False
        Me.crMovimientosProducto.Dock = System.Windows.Forms.DockStyle.Fill
        Me.crMovimientosProducto.Location = New System.Drawing.Point(0, 0)
        Me.crMovimientosProducto.Name = "crMovimientosProducto"
        Me.crMovimientosProducto.SelectionFormula = ""
        Me.crMovimientosProducto.ShowCloseButton = False
        Me.crMovimientosProducto.ShowGroupTreeButton = False
        Me.crMovimientosProducto.Size = New System.Drawing.Size(823, 432)
        Me.crMovimientosProducto.TabIndex = 1
        Me.crMovimientosProducto.ViewTimeSelectionFormula = ""
        '
        'frmImprimirMovimientosProducto
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(823, 432)
        Me.Controls.Add(Me.crMovimientosProducto)
        Me.Name = "frmImprimirMovimientosProducto"
        Me.Text = "frmImprimirMovimientosProducto"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents crMovimientosProducto As CrystalDecisions.Windows.Forms.CrystalReportViewer
End Class
