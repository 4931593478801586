<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBuscarMotivoDescuento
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
        Me.lblMotivo = New System.Windows.Forms.Label()
        Me.cbMotivoDescuento = New System.Windows.Forms.ComboBox()
        Me.btnAceptar = New Telerik.WinControls.UI.RadButton()
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton()
        Me.SuspendLayout()
        '
        'lblMotivo
        '
        Me.lblMotivo.Location = New System.Drawing.Point(12, 15)
        Me.lblMotivo.Name = "lblMotivo"
        Me.lblMotivo.Size = New System.Drawing.Size(50, 13)
        Me.lblMotivo.TabIndex = 0
        Me.lblMotivo.Text = "Motivo:"
        Me.lblMotivo.AutoSize = True
        '
        'cbMotivoDescuento
        '
        Me.cbMotivoDescuento.Location = New System.Drawing.Point(70, 12)
        Me.cbMotivoDescuento.Name = "cbMotivoDescuento"
        Me.cbMotivoDescuento.Size = New System.Drawing.Size(270, 21)
        Me.cbMotivoDescuento.TabIndex = 1
        Me.cbMotivoDescuento.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'btnAceptar
        '
        Me.btnAceptar.Location = New System.Drawing.Point(170, 55)
        Me.btnAceptar.Name = "btnAceptar"
        Me.btnAceptar.Size = New System.Drawing.Size(80, 30)
        Me.btnAceptar.TabIndex = 2
        Me.btnAceptar.Text = "Aceptar"
        '
        'btnCerrar
        '
        Me.btnCerrar.Location = New System.Drawing.Point(260, 55)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.Size = New System.Drawing.Size(80, 30)
        Me.btnCerrar.TabIndex = 3
        Me.btnCerrar.Text = "Cerrar"
        '
        'frmBuscarMotivoDescuento
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(360, 100)
        Me.Controls.Add(Me.lblMotivo)
        Me.Controls.Add(Me.cbMotivoDescuento)
        Me.Controls.Add(Me.btnAceptar)
        Me.Controls.Add(Me.btnCerrar)
        Me.AcceptButton = Me.btnAceptar
        Me.CancelButton = Me.btnCerrar
        Me.Name = "frmBuscarMotivoDescuento"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Motivo de descuento"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblMotivo As System.Windows.Forms.Label
    Friend WithEvents cbMotivoDescuento As System.Windows.Forms.ComboBox
    Friend WithEvents btnAceptar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
End Class
