<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImprimirCuentaTicket
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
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
        Me.crCotizacion.ShowPageNavigateButtons = False
        Me.crCotizacion.Size = New System.Drawing.Size(795, 485)
        Me.crCotizacion.TabIndex = 0
        Me.crCotizacion.ViewTimeSelectionFormula = ""
        '
        'frmImprimirCuentaTicket
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(795, 485)
        Me.Controls.Add(Me.crCotizacion)
        Me.Name = "frmImprimirCuentaTicket"
        Me.Text = "Imprimir cuenta"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents crCotizacion As CrystalDecisions.Windows.Forms.CrystalReportViewer
End Class
