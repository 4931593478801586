<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImprimirReporteSolicitudCanceladasEmitidas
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
        Me.crCancelacionesPeriodo = New CrystalDecisions.Windows.Forms.CrystalReportViewer()
        Me.SuspendLayout()
        '
        'crCancelacionesPeriodo
        '
        Me.crCancelacionesPeriodo.ActiveViewIndex = -1
        Me.crCancelacionesPeriodo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.crCancelacionesPeriodo.DisplayBackgroundEdge = False
        Me.crCancelacionesPeriodo.DisplayGroupTree = False
        Me.crCancelacionesPeriodo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.crCancelacionesPeriodo.Location = New System.Drawing.Point(0, 0)
        Me.crCancelacionesPeriodo.Name = "crCancelacionesPeriodo"
        Me.crCancelacionesPeriodo.SelectionFormula = ""
        Me.crCancelacionesPeriodo.ShowCloseButton = False
        Me.crCancelacionesPeriodo.ShowGroupTreeButton = False
        Me.crCancelacionesPeriodo.Size = New System.Drawing.Size(898, 484)
        Me.crCancelacionesPeriodo.TabIndex = 0
        Me.crCancelacionesPeriodo.ViewTimeSelectionFormula = ""
        '
        'frmImprimirReporteSolicitudCanceladasEmitidas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(898, 484)
        Me.Controls.Add(Me.crCancelacionesPeriodo)
        Me.Name = "frmImprimirReporteSolicitudCanceladasEmitidas"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Solicitud Cancelaciones Emitidas"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents crCancelacionesPeriodo As CrystalDecisions.Windows.Forms.CrystalReportViewer
End Class
