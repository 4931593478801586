<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAddendas33
    Inherits Telerik.WinControls.UI.ShapedForm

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

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btnCostco = New Telerik.WinControls.UI.RadButton()
        Me.btnFEMSA = New Telerik.WinControls.UI.RadButton()
        Me.btnGNPTalleres = New Telerik.WinControls.UI.RadButton()
        Me.btnIMSS = New Telerik.WinControls.UI.RadButton()
        Me.btnQualitaTalleres = New Telerik.WinControls.UI.RadButton()
        Me.btnTordatra = New Telerik.WinControls.UI.RadButton()
        Me.btnZF = New Telerik.WinControls.UI.RadButton()
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton()
        Me.SuspendLayout()
        '
        'btnCostco
        '
        Me.btnCostco.Location = New System.Drawing.Point(20, 12)
        Me.btnCostco.Name = "btnCostco"
        Me.btnCostco.Size = New System.Drawing.Size(220, 30)
        Me.btnCostco.TabIndex = 0
        Me.btnCostco.Text = "Costco"
        '
        'btnFEMSA
        '
        Me.btnFEMSA.Location = New System.Drawing.Point(20, 48)
        Me.btnFEMSA.Name = "btnFEMSA"
        Me.btnFEMSA.Size = New System.Drawing.Size(220, 30)
        Me.btnFEMSA.TabIndex = 1
        Me.btnFEMSA.Text = "FEMSA"
        '
        'btnGNPTalleres
        '
        Me.btnGNPTalleres.Location = New System.Drawing.Point(20, 84)
        Me.btnGNPTalleres.Name = "btnGNPTalleres"
        Me.btnGNPTalleres.Size = New System.Drawing.Size(220, 30)
        Me.btnGNPTalleres.TabIndex = 2
        Me.btnGNPTalleres.Text = "GNP Talleres"
        '
        'btnIMSS
        '
        Me.btnIMSS.Location = New System.Drawing.Point(20, 120)
        Me.btnIMSS.Name = "btnIMSS"
        Me.btnIMSS.Size = New System.Drawing.Size(220, 30)
        Me.btnIMSS.TabIndex = 3
        Me.btnIMSS.Text = "IMSS"
        '
        'btnQualitaTalleres
        '
        Me.btnQualitaTalleres.Location = New System.Drawing.Point(20, 156)
        Me.btnQualitaTalleres.Name = "btnQualitaTalleres"
        Me.btnQualitaTalleres.Size = New System.Drawing.Size(220, 30)
        Me.btnQualitaTalleres.TabIndex = 4
        Me.btnQualitaTalleres.Text = "Qualitas Talleres"
        '
        'btnTordatra
        '
        Me.btnTordatra.Location = New System.Drawing.Point(20, 192)
        Me.btnTordatra.Name = "btnTordatra"
        Me.btnTordatra.Size = New System.Drawing.Size(220, 30)
        Me.btnTordatra.TabIndex = 5
        Me.btnTordatra.Text = "Tordatra"
        '
        'btnZF
        '
        Me.btnZF.Location = New System.Drawing.Point(20, 228)
        Me.btnZF.Name = "btnZF"
        Me.btnZF.Size = New System.Drawing.Size(220, 30)
        Me.btnZF.TabIndex = 6
        Me.btnZF.Text = "ZF"
        '
        'btnCerrar
        '
        Me.btnCerrar.Location = New System.Drawing.Point(160, 285)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.Size = New System.Drawing.Size(80, 30)
        Me.btnCerrar.TabIndex = 7
        Me.btnCerrar.Text = "Cerrar"
        '
        'frmAddendas33
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(260, 330)
        Me.Controls.Add(Me.btnCostco)
        Me.Controls.Add(Me.btnFEMSA)
        Me.Controls.Add(Me.btnGNPTalleres)
        Me.Controls.Add(Me.btnIMSS)
        Me.Controls.Add(Me.btnQualitaTalleres)
        Me.Controls.Add(Me.btnTordatra)
        Me.Controls.Add(Me.btnZF)
        Me.Controls.Add(Me.btnCerrar)
        Me.CancelButton = Me.btnCerrar
        Me.Name = "frmAddendas33"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Addendas"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnCostco As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnFEMSA As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnGNPTalleres As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnIMSS As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnQualitaTalleres As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnTordatra As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnZF As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
End Class
