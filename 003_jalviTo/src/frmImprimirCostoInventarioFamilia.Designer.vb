<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImprimirCostoInventarioFamilia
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
        Me.crListaPrecios = New CrystalDecisions.Windows.Forms.CrystalReportViewer
        Me.SuspendLayout()
        '
        'crListaPrecios
        '
        Me.crListaPrecios.ActiveViewIndex = -1
        Me.crListaPrecios.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.crListaPrecios.DisplayBackgroundEdge = False
        Me.crListaPrecios.DisplayGroupTree = False
        Me.crListaPrecios.Dock = System.Windows.Forms.DockStyle.Fill
        Me.crListaPrecios.Location = New System.Drawing.Point(0, 0)
        Me.crListaPrecios.Name = "crListaPrecios"
        Me.crListaPrecios.SelectionFormula = ""
        Me.crListaPrecios.ShowCloseButton = False
        Me.crListaPrecios.ShowGroupTreeButton = False
        Me.crListaPrecios.Size = New System.Drawing.Size(776, 458)
        Me.crListaPrecios.TabIndex = 1
        Me.crListaPrecios.ViewTimeSelectionFormula = ""
        '
        'frmImprimirListadePrecios
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(776, 458)
        Me.Controls.Add(Me.crListaPrecios)
        Me.Name = "frmImprimirListadePrecios"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmImprimirCostoInventarioFamilia"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents crListaPrecios As CrystalDecisions.Windows.Forms.CrystalReportViewer
End Class
