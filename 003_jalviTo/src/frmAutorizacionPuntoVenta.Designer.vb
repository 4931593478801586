<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAutorizacionPuntoVenta
    Inherits Telerik.WinControls.UI.ShapedForm

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.UsernameLabel = New System.Windows.Forms.Label
        Me.UsernameTextBox = New System.Windows.Forms.TextBox
        Me.PasswordLabel = New System.Windows.Forms.Label
        Me.PasswordTextBox = New System.Windows.Forms.TextBox
        Me.btnAceptar = New Telerik.WinControls.UI.RadButton
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton
        Me.SuspendLayout()
        Me.UsernameLabel.Text = "Usuario" : Me.UsernameLabel.AutoSize = True : Me.UsernameLabel.Location = New System.Drawing.Point(12, 15)
        Me.UsernameTextBox.Location = New System.Drawing.Point(100, 12) : Me.UsernameTextBox.Size = New System.Drawing.Size(200, 22) : Me.UsernameTextBox.Name = "UsernameTextBox"
        Me.PasswordLabel.Text = "Contraseña" : Me.PasswordLabel.AutoSize = True : Me.PasswordLabel.Location = New System.Drawing.Point(12, 47)
        Me.PasswordTextBox.Location = New System.Drawing.Point(100, 44) : Me.PasswordTextBox.Size = New System.Drawing.Size(200, 22) : Me.PasswordTextBox.Name = "PasswordTextBox"
        Me.PasswordTextBox.PasswordChar = "*"c
        Me.btnAceptar.Text = "&Aceptar" : Me.btnAceptar.Name = "btnAceptar" : Me.btnAceptar.Location = New System.Drawing.Point(130, 80) : Me.btnAceptar.Size = New System.Drawing.Size(83, 35)
        Me.btnCerrar.Text = "C&errar" : Me.btnCerrar.Name = "btnCerrar" : Me.btnCerrar.Location = New System.Drawing.Point(217, 80) : Me.btnCerrar.Size = New System.Drawing.Size(83, 35)
        Me.Controls.AddRange(New Control() {Me.UsernameLabel, Me.UsernameTextBox, Me.PasswordLabel, Me.PasswordTextBox, Me.btnAceptar, Me.btnCerrar})
        Me.AcceptButton = Me.btnAceptar
        Me.ClientSize = New System.Drawing.Size(314, 126)
        Me.Name = "frmAutorizacionPuntoVenta"
        Me.Text = "Autorización"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
    Friend WithEvents UsernameLabel As System.Windows.Forms.Label
    Friend WithEvents UsernameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PasswordLabel As System.Windows.Forms.Label
    Friend WithEvents PasswordTextBox As System.Windows.Forms.TextBox
    Friend WithEvents btnAceptar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
End Class
