<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCambiarVendedor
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
        Me.lblVendedor = New System.Windows.Forms.Label()
        Me.cbComisionista = New System.Windows.Forms.ComboBox()
        Me.btnGuardar = New Telerik.WinControls.UI.RadButton()
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton()
        Me.SuspendLayout()
        '
        'lblVendedor
        '
        Me.lblVendedor.Location = New System.Drawing.Point(12, 15)
        Me.lblVendedor.Name = "lblVendedor"
        Me.lblVendedor.Size = New System.Drawing.Size(60, 13)
        Me.lblVendedor.TabIndex = 0
        Me.lblVendedor.Text = "Vendedor:"
        Me.lblVendedor.AutoSize = True
        '
        'cbComisionista
        '
        Me.cbComisionista.Location = New System.Drawing.Point(80, 12)
        Me.cbComisionista.Name = "cbComisionista"
        Me.cbComisionista.Size = New System.Drawing.Size(260, 21)
        Me.cbComisionista.TabIndex = 1
        Me.cbComisionista.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'btnGuardar
        '
        Me.btnGuardar.Location = New System.Drawing.Point(170, 55)
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.Size = New System.Drawing.Size(80, 30)
        Me.btnGuardar.TabIndex = 2
        Me.btnGuardar.Text = "Guardar"
        '
        'btnCerrar
        '
        Me.btnCerrar.Location = New System.Drawing.Point(260, 55)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.Size = New System.Drawing.Size(80, 30)
        Me.btnCerrar.TabIndex = 3
        Me.btnCerrar.Text = "Cerrar"
        '
        'frmCambiarVendedor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(360, 100)
        Me.Controls.Add(Me.lblVendedor)
        Me.Controls.Add(Me.cbComisionista)
        Me.Controls.Add(Me.btnGuardar)
        Me.Controls.Add(Me.btnCerrar)
        Me.AcceptButton = Me.btnGuardar
        Me.CancelButton = Me.btnCerrar
        Me.Name = "frmCambiarVendedor"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cambiar vendedor"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblVendedor As System.Windows.Forms.Label
    Friend WithEvents cbComisionista As System.Windows.Forms.ComboBox
    Friend WithEvents btnGuardar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
End Class
