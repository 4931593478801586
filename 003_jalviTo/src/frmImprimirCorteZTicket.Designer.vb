<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImprimirCorteZTicket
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
        Me.crCorteZTicket = New CrystalDecisions.Windows.Forms.CrystalReportViewer()
        Me.SuspendLayout()
        '
        'crCorteZTicket
        '
        Me.crCorteZTicket.ActiveViewIndex = -1
        Me.crCorteZTicket.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.crCorteZTicket.DisplayBackgroundEdge = False
        Me.crCorteZTicket.DisplayGroupTree = False
        Me.crCorteZTicket.Dock = System.Windows.Forms.DockStyle.Fill
        Me.crCorteZTicket.Location = New System.Drawing.Point(0, 0)
        Me.crCorteZTicket.Name = "crCorteZTicket"
        Me.crCorteZTicket.SelectionFormula = ""
        Me.crCorteZTicket.ShowCloseButton = False
        Me.crCorteZTicket.ShowGroupTreeButton = False
        Me.crCorteZTicket.Size = New System.Drawing.Size(703, 441)
        Me.crCorteZTicket.TabIndex = 1
        Me.crCorteZTicket.ViewTimeSelectionFormula = ""
        '
        'frmImprimirCorteZTicket
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(703, 441)
        Me.Controls.Add(Me.crCorteZTicket)
        Me.Name = "frmImprimirCorteZTicket"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmImprimirCorteZTicket"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents crCorteZTicket As CrystalDecisions.Windows.Forms.CrystalReportViewer
End Class
