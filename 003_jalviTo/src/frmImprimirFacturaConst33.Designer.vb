<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImprimirFacturaConst33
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
        Me.crFacturaConst = New CrystalDecisions.Windows.Forms.CrystalReportViewer
        Me.btnImprimir = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.cbFormato = New System.Windows.Forms.ComboBox
        Me.SuspendLayout()
        '
        'crFacturaConst
        '
        Me.crFacturaConst.ActiveViewIndex = -1
        Me.crFacturaConst.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.crFacturaConst.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.crFacturaConst.DisplayBackgroundEdge = False
        Me.crFacturaConst.DisplayGroupTree = False
        Me.crFacturaConst.Location = New System.Drawing.Point(0, 0)
        Me.crFacturaConst.Name = "crFacturaConst"
        Me.crFacturaConst.SelectionFormula = ""
        Me.crFacturaConst.ShowCloseButton = False
        Me.crFacturaConst.ShowGroupTreeButton = False
        Me.crFacturaConst.ShowPageNavigateButtons = False
        Me.crFacturaConst.Size = New System.Drawing.Size(828, 455)
        Me.crFacturaConst.TabIndex = 1
        Me.crFacturaConst.ViewTimeSelectionFormula = ""
        '
        'btnImprimir
        '
        Me.btnImprimir.Location = New System.Drawing.Point(535, 11)
        Me.btnImprimir.Name = "btnImprimir"
        Me.btnImprimir.Size = New System.Drawing.Size(75, 23)
        Me.btnImprimir.TabIndex = 2
        Me.btnImprimir.Text = "Imprimir"
        Me.btnImprimir.UseVisualStyleBackColor = True
        Me.btnImprimir.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(154, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(119, 13)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Seleccione formato:"
        Me.Label4.Visible = False
        '
        'cbFormato
        '
        Me.cbFormato.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbFormato.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbFormato.FormattingEnabled = True
        Me.cbFormato.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbFormato.Items.AddRange(New Object() {"Formato general", "Formato Morelia"})
        Me.cbFormato.Location = New System.Drawing.Point(279, 13)
        Me.cbFormato.Name = "cbFormato"
        Me.cbFormato.Size = New System.Drawing.Size(250, 22)
        Me.cbFormato.TabIndex = 4
        Me.cbFormato.Tag = "TipoDocumento"
        Me.cbFormato.Visible = False
        '
        'frmImprimirFacturaConst
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(828, 455)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.cbFormato)
        Me.Controls.Add(Me.btnImprimir)
        Me.Controls.Add(Me.crFacturaConst)
        Me.Name = "frmImprimirFacturaConst"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmImprimirFacturaConst33"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents crFacturaConst As CrystalDecisions.Windows.Forms.CrystalReportViewer
    Friend WithEvents btnImprimir As System.Windows.Forms.Button
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents cbFormato As System.Windows.Forms.ComboBox
End Class
