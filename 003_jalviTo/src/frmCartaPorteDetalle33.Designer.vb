<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCartaPorteDetalle33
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
        Me.lblRemitente = New System.Windows.Forms.Label()
        Me.txtRemitente = New System.Windows.Forms.TextBox()
        Me.lblDomicilioRemitente = New System.Windows.Forms.Label()
        Me.txtDomicilioRemitente = New System.Windows.Forms.TextBox()
        Me.lblRFCremitente = New System.Windows.Forms.Label()
        Me.txtRFCremitente = New System.Windows.Forms.TextBox()
        Me.lblDestinatario = New System.Windows.Forms.Label()
        Me.txtDestinatario = New System.Windows.Forms.TextBox()
        Me.lblDomicilioDestinatario = New System.Windows.Forms.Label()
        Me.txtDomicilioDestinatario = New System.Windows.Forms.TextBox()
        Me.lblRFCDestinatario = New System.Windows.Forms.Label()
        Me.txtRFCDestinatario = New System.Windows.Forms.TextBox()
        Me.lblConductor = New System.Windows.Forms.Label()
        Me.txtConductor = New System.Windows.Forms.TextBox()
        Me.lblPlacas = New System.Windows.Forms.Label()
        Me.txtPlacas = New System.Windows.Forms.TextBox()
        Me.btnGuardar = New Telerik.WinControls.UI.RadButton()
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton()
        Me.SuspendLayout()
        '
        'lblRemitente
        '
        Me.lblRemitente.Location = New System.Drawing.Point(12, 15)
        Me.lblRemitente.Name = "lblRemitente"
        Me.lblRemitente.Size = New System.Drawing.Size(120, 13)
        Me.lblRemitente.TabIndex = 0
        Me.lblRemitente.Text = "Remitente:"
        Me.lblRemitente.AutoSize = True
        '
        'txtRemitente
        '
        Me.txtRemitente.Location = New System.Drawing.Point(150, 12)
        Me.txtRemitente.Name = "txtRemitente"
        Me.txtRemitente.Size = New System.Drawing.Size(300, 20)
        Me.txtRemitente.TabIndex = 1
        Me.txtRemitente.Text = ""
        '
        'lblDomicilioRemitente
        '
        Me.lblDomicilioRemitente.Location = New System.Drawing.Point(12, 41)
        Me.lblDomicilioRemitente.Name = "lblDomicilioRemitente"
        Me.lblDomicilioRemitente.Size = New System.Drawing.Size(120, 13)
        Me.lblDomicilioRemitente.TabIndex = 2
        Me.lblDomicilioRemitente.Text = "DomicilioRemitente:"
        Me.lblDomicilioRemitente.AutoSize = True
        '
        'txtDomicilioRemitente
        '
        Me.txtDomicilioRemitente.Location = New System.Drawing.Point(150, 38)
        Me.txtDomicilioRemitente.Name = "txtDomicilioRemitente"
        Me.txtDomicilioRemitente.Size = New System.Drawing.Size(300, 20)
        Me.txtDomicilioRemitente.TabIndex = 3
        Me.txtDomicilioRemitente.Text = ""
        '
        'lblRFCremitente
        '
        Me.lblRFCremitente.Location = New System.Drawing.Point(12, 67)
        Me.lblRFCremitente.Name = "lblRFCremitente"
        Me.lblRFCremitente.Size = New System.Drawing.Size(120, 13)
        Me.lblRFCremitente.TabIndex = 4
        Me.lblRFCremitente.Text = "RFCremitente:"
        Me.lblRFCremitente.AutoSize = True
        '
        'txtRFCremitente
        '
        Me.txtRFCremitente.Location = New System.Drawing.Point(150, 64)
        Me.txtRFCremitente.Name = "txtRFCremitente"
        Me.txtRFCremitente.Size = New System.Drawing.Size(300, 20)
        Me.txtRFCremitente.TabIndex = 5
        Me.txtRFCremitente.Text = ""
        '
        'lblDestinatario
        '
        Me.lblDestinatario.Location = New System.Drawing.Point(12, 93)
        Me.lblDestinatario.Name = "lblDestinatario"
        Me.lblDestinatario.Size = New System.Drawing.Size(120, 13)
        Me.lblDestinatario.TabIndex = 6
        Me.lblDestinatario.Text = "Destinatario:"
        Me.lblDestinatario.AutoSize = True
        '
        'txtDestinatario
        '
        Me.txtDestinatario.Location = New System.Drawing.Point(150, 90)
        Me.txtDestinatario.Name = "txtDestinatario"
        Me.txtDestinatario.Size = New System.Drawing.Size(300, 20)
        Me.txtDestinatario.TabIndex = 7
        Me.txtDestinatario.Text = ""
        '
        'lblDomicilioDestinatario
        '
        Me.lblDomicilioDestinatario.Location = New System.Drawing.Point(12, 119)
        Me.lblDomicilioDestinatario.Name = "lblDomicilioDestinatario"
        Me.lblDomicilioDestinatario.Size = New System.Drawing.Size(120, 13)
        Me.lblDomicilioDestinatario.TabIndex = 8
        Me.lblDomicilioDestinatario.Text = "DomicilioDestinatario:"
        Me.lblDomicilioDestinatario.AutoSize = True
        '
        'txtDomicilioDestinatario
        '
        Me.txtDomicilioDestinatario.Location = New System.Drawing.Point(150, 116)
        Me.txtDomicilioDestinatario.Name = "txtDomicilioDestinatario"
        Me.txtDomicilioDestinatario.Size = New System.Drawing.Size(300, 20)
        Me.txtDomicilioDestinatario.TabIndex = 9
        Me.txtDomicilioDestinatario.Text = ""
        '
        'lblRFCDestinatario
        '
        Me.lblRFCDestinatario.Location = New System.Drawing.Point(12, 145)
        Me.lblRFCDestinatario.Name = "lblRFCDestinatario"
        Me.lblRFCDestinatario.Size = New System.Drawing.Size(120, 13)
        Me.lblRFCDestinatario.TabIndex = 10
        Me.lblRFCDestinatario.Text = "RFCDestinatario:"
        Me.lblRFCDestinatario.AutoSize = True
        '
        'txtRFCDestinatario
        '
        Me.txtRFCDestinatario.Location = New System.Drawing.Point(150, 142)
        Me.txtRFCDestinatario.Name = "txtRFCDestinatario"
        Me.txtRFCDestinatario.Size = New System.Drawing.Size(300, 20)
        Me.txtRFCDestinatario.TabIndex = 11
        Me.txtRFCDestinatario.Text = ""
        '
        'lblConductor
        '
        Me.lblConductor.Location = New System.Drawing.Point(12, 171)
        Me.lblConductor.Name = "lblConductor"
        Me.lblConductor.Size = New System.Drawing.Size(120, 13)
        Me.lblConductor.TabIndex = 12
        Me.lblConductor.Text = "Conductor:"
        Me.lblConductor.AutoSize = True
        '
        'txtConductor
        '
        Me.txtConductor.Location = New System.Drawing.Point(150, 168)
        Me.txtConductor.Name = "txtConductor"
        Me.txtConductor.Size = New System.Drawing.Size(300, 20)
        Me.txtConductor.TabIndex = 13
        Me.txtConductor.Text = ""
        '
        'lblPlacas
        '
        Me.lblPlacas.Location = New System.Drawing.Point(12, 197)
        Me.lblPlacas.Name = "lblPlacas"
        Me.lblPlacas.Size = New System.Drawing.Size(120, 13)
        Me.lblPlacas.TabIndex = 14
        Me.lblPlacas.Text = "Placas:"
        Me.lblPlacas.AutoSize = True
        '
        'txtPlacas
        '
        Me.txtPlacas.Location = New System.Drawing.Point(150, 194)
        Me.txtPlacas.Name = "txtPlacas"
        Me.txtPlacas.Size = New System.Drawing.Size(300, 20)
        Me.txtPlacas.TabIndex = 15
        Me.txtPlacas.Text = ""
        '
        'btnGuardar
        '
        Me.btnGuardar.Location = New System.Drawing.Point(280, 230)
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.Size = New System.Drawing.Size(80, 30)
        Me.btnGuardar.TabIndex = 16
        Me.btnGuardar.Text = "Guardar"
        '
        'btnCerrar
        '
        Me.btnCerrar.Location = New System.Drawing.Point(370, 230)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.Size = New System.Drawing.Size(80, 30)
        Me.btnCerrar.TabIndex = 17
        Me.btnCerrar.Text = "Cerrar"
        '
        'frmCartaPorteDetalle33
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(465, 270)
        Me.Controls.Add(Me.lblRemitente)
        Me.Controls.Add(Me.txtRemitente)
        Me.Controls.Add(Me.lblDomicilioRemitente)
        Me.Controls.Add(Me.txtDomicilioRemitente)
        Me.Controls.Add(Me.lblRFCremitente)
        Me.Controls.Add(Me.txtRFCremitente)
        Me.Controls.Add(Me.lblDestinatario)
        Me.Controls.Add(Me.txtDestinatario)
        Me.Controls.Add(Me.lblDomicilioDestinatario)
        Me.Controls.Add(Me.txtDomicilioDestinatario)
        Me.Controls.Add(Me.lblRFCDestinatario)
        Me.Controls.Add(Me.txtRFCDestinatario)
        Me.Controls.Add(Me.lblConductor)
        Me.Controls.Add(Me.txtConductor)
        Me.Controls.Add(Me.lblPlacas)
        Me.Controls.Add(Me.txtPlacas)
        Me.Controls.Add(Me.btnGuardar)
        Me.Controls.Add(Me.btnCerrar)
        Me.AcceptButton = Me.btnGuardar
        Me.CancelButton = Me.btnCerrar
        Me.Name = "frmCartaPorteDetalle33"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Carta porte"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblRemitente As System.Windows.Forms.Label
    Friend WithEvents txtRemitente As System.Windows.Forms.TextBox
    Friend WithEvents lblDomicilioRemitente As System.Windows.Forms.Label
    Friend WithEvents txtDomicilioRemitente As System.Windows.Forms.TextBox
    Friend WithEvents lblRFCremitente As System.Windows.Forms.Label
    Friend WithEvents txtRFCremitente As System.Windows.Forms.TextBox
    Friend WithEvents lblDestinatario As System.Windows.Forms.Label
    Friend WithEvents txtDestinatario As System.Windows.Forms.TextBox
    Friend WithEvents lblDomicilioDestinatario As System.Windows.Forms.Label
    Friend WithEvents txtDomicilioDestinatario As System.Windows.Forms.TextBox
    Friend WithEvents lblRFCDestinatario As System.Windows.Forms.Label
    Friend WithEvents txtRFCDestinatario As System.Windows.Forms.TextBox
    Friend WithEvents lblConductor As System.Windows.Forms.Label
    Friend WithEvents txtConductor As System.Windows.Forms.TextBox
    Friend WithEvents lblPlacas As System.Windows.Forms.Label
    Friend WithEvents txtPlacas As System.Windows.Forms.TextBox
    Friend WithEvents btnGuardar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
End Class
