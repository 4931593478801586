<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmComplementoCoordinados33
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
        Me.lblClaveVehicular = New System.Windows.Forms.Label()
        Me.txtClaveVehicular = New System.Windows.Forms.TextBox()
        Me.lblPlaca = New System.Windows.Forms.Label()
        Me.txtPlaca = New System.Windows.Forms.TextBox()
        Me.lblRFCPF = New System.Windows.Forms.Label()
        Me.txtRFCPF = New System.Windows.Forms.TextBox()
        Me.btnGuardar = New Telerik.WinControls.UI.RadButton()
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton()
        Me.SuspendLayout()
        '
        'lblClaveVehicular
        '
        Me.lblClaveVehicular.Location = New System.Drawing.Point(12, 15)
        Me.lblClaveVehicular.Name = "lblClaveVehicular"
        Me.lblClaveVehicular.Size = New System.Drawing.Size(120, 13)
        Me.lblClaveVehicular.TabIndex = 0
        Me.lblClaveVehicular.Text = "ClaveVehicular:"
        Me.lblClaveVehicular.AutoSize = True
        '
        'txtClaveVehicular
        '
        Me.txtClaveVehicular.Location = New System.Drawing.Point(150, 12)
        Me.txtClaveVehicular.Name = "txtClaveVehicular"
        Me.txtClaveVehicular.Size = New System.Drawing.Size(250, 20)
        Me.txtClaveVehicular.TabIndex = 1
        Me.txtClaveVehicular.Text = ""
        '
        'lblPlaca
        '
        Me.lblPlaca.Location = New System.Drawing.Point(12, 41)
        Me.lblPlaca.Name = "lblPlaca"
        Me.lblPlaca.Size = New System.Drawing.Size(120, 13)
        Me.lblPlaca.TabIndex = 2
        Me.lblPlaca.Text = "Placa:"
        Me.lblPlaca.AutoSize = True
        '
        'txtPlaca
        '
        Me.txtPlaca.Location = New System.Drawing.Point(150, 38)
        Me.txtPlaca.Name = "txtPlaca"
        Me.txtPlaca.Size = New System.Drawing.Size(250, 20)
        Me.txtPlaca.TabIndex = 3
        Me.txtPlaca.Text = ""
        '
        'lblRFCPF
        '
        Me.lblRFCPF.Location = New System.Drawing.Point(12, 67)
        Me.lblRFCPF.Name = "lblRFCPF"
        Me.lblRFCPF.Size = New System.Drawing.Size(120, 13)
        Me.lblRFCPF.TabIndex = 4
        Me.lblRFCPF.Text = "RFCPF:"
        Me.lblRFCPF.AutoSize = True
        '
        'txtRFCPF
        '
        Me.txtRFCPF.Location = New System.Drawing.Point(150, 64)
        Me.txtRFCPF.Name = "txtRFCPF"
        Me.txtRFCPF.Size = New System.Drawing.Size(250, 20)
        Me.txtRFCPF.TabIndex = 5
        Me.txtRFCPF.Text = ""
        '
        'btnGuardar
        '
        Me.btnGuardar.Location = New System.Drawing.Point(230, 100)
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.Size = New System.Drawing.Size(80, 30)
        Me.btnGuardar.TabIndex = 6
        Me.btnGuardar.Text = "Guardar"
        '
        'btnCerrar
        '
        Me.btnCerrar.Location = New System.Drawing.Point(320, 100)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.Size = New System.Drawing.Size(80, 30)
        Me.btnCerrar.TabIndex = 7
        Me.btnCerrar.Text = "Cerrar"
        '
        'frmComplementoCoordinados33
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(415, 140)
        Me.Controls.Add(Me.lblClaveVehicular)
        Me.Controls.Add(Me.txtClaveVehicular)
        Me.Controls.Add(Me.lblPlaca)
        Me.Controls.Add(Me.txtPlaca)
        Me.Controls.Add(Me.lblRFCPF)
        Me.Controls.Add(Me.txtRFCPF)
        Me.Controls.Add(Me.btnGuardar)
        Me.Controls.Add(Me.btnCerrar)
        Me.AcceptButton = Me.btnGuardar
        Me.CancelButton = Me.btnCerrar
        Me.Name = "frmComplementoCoordinados33"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Complemento PFIC (coordinados)"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblClaveVehicular As System.Windows.Forms.Label
    Friend WithEvents txtClaveVehicular As System.Windows.Forms.TextBox
    Friend WithEvents lblPlaca As System.Windows.Forms.Label
    Friend WithEvents txtPlaca As System.Windows.Forms.TextBox
    Friend WithEvents lblRFCPF As System.Windows.Forms.Label
    Friend WithEvents txtRFCPF As System.Windows.Forms.TextBox
    Friend WithEvents btnGuardar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
End Class
