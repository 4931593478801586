<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImprimirRentaAnual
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
        Me.crPoliza = New CrystalDecisions.Windows.Forms.CrystalReportViewer()
        Me.SuspendLayout()
        '
        'crPoliza
        '
        Me.crPoliza.ActiveViewIndex = -1
        Me.crPoliza.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.crPoliza.DisplayBackgroundEdge = False
        Me.crPoliza.DisplayGroupTree = False
        Me.crPoliza.Dock = System.Windows.Forms.DockStyle.Fill
        Me.crPoliza.Location = New System.Drawing.Point(0, 0)
        Me.crPoliza.Name = "crPoliza"
        Me.crPoliza.SelectionFormula = ""
        Me.crPoliza.ShowCloseButton = False
        Me.crPoliza.ShowGroupTreeButton = False
        Me.crPoliza.Size = New System.Drawing.Size(826, 460)
        Me.crPoliza.TabIndex = 0
        Me.crPoliza.ViewTimeSelectionFormula = ""
        '
        'frmImprimirPolizaServicio
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(826, 460)
        Me.Controls.Add(Me.crPoliza)
        Me.Name = "frmImprimirPolizaServicio"
        Me.Text = "Imprimir póliza de servicio"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents crPoliza As CrystalDecisions.Windows.Forms.CrystalReportViewer
End Class
