<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImprimirCotizacion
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
        Me.crCotizacion = New CrystalDecisions.Windows.Forms.CrystalReportViewer()
        Me.SuspendLayout()
        '
        'crCotizacion
        '
        Me.crCotizacion.ActiveViewIndex = -1
        Me.crCotizacion.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.crCotizacion.DisplayBackgroundEdge = False
        Me.crCotizacion.DisplayGroupTree = False
        Me.crCotizacion.Dock = System.Windows.Forms.DockStyle.Fill
        Me.crCotizacion.Location = New System.Drawing.Point(0, 0)
        Me.crCotizacion.Name = "crCotizacion"
        Me.crCotizacion.SelectionFormula = ""
        Me.crCotizacion.ShowCloseButton = False
        Me.crCotizacion.ShowGroupTreeButton = False
        Me.crCotizacion.Size = New System.Drawing.Size(795, 485)
        Me.crCotizacion.TabIndex = 0
        Me.crCotizacion.ViewTimeSelectionFormula = ""
        '
        'frmImprimirCotizacion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(795, 485)
        Me.Controls.Add(Me.crCotizacion)
        Me.Name = "frmImprimirCotizacion"
        Me.Text = "frmImprimirCotizacion"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents crCotizacion As CrystalDecisions.Windows.Forms.CrystalReportViewer
End Class
