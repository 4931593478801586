<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMasOpciones
    Inherits Telerik.WinControls.UI.ShapedForm

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btnReabrirMesa = New Telerik.WinControls.UI.RadButton
        Me.cbMesero = New System.Windows.Forms.ComboBox
        Me.btnPermisos = New Telerik.WinControls.UI.RadButton
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton
        Me.SuspendLayout()
        Me.btnReabrirMesa.Text = "Reabrir mesa" : Me.btnReabrirMesa.Name = "btnReabrirMesa"
        Me.btnReabrirMesa.Location = New System.Drawing.Point(12, 12) : Me.btnReabrirMesa.Size = New System.Drawing.Size(300, 40)
        Me.cbMesero.Location = New System.Drawing.Point(12, 64) : Me.cbMesero.Size = New System.Drawing.Size(180, 22)
        Me.cbMesero.DropDownStyle = ComboBoxStyle.DropDownList : Me.cbMesero.Name = "cbMesero"
        Me.btnPermisos.Text = "Permisos" : Me.btnPermisos.Name = "btnPermisos"
        Me.btnPermisos.Location = New System.Drawing.Point(200, 58) : Me.btnPermisos.Size = New System.Drawing.Size(112, 34)
        Me.btnCerrar.Text = "C&errar" : Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.Location = New System.Drawing.Point(208, 104) : Me.btnCerrar.Size = New System.Drawing.Size(104, 36)
        Me.Controls.AddRange(New Control() {Me.btnReabrirMesa, Me.cbMesero, Me.btnPermisos, Me.btnCerrar})
        Me.ClientSize = New System.Drawing.Size(324, 152)
        Me.Name = "frmMasOpciones"
        Me.Text = "Más opciones"
        Me.ResumeLayout(False)
    End Sub
    Friend WithEvents btnReabrirMesa As Telerik.WinControls.UI.RadButton
    Friend WithEvents cbMesero As System.Windows.Forms.ComboBox
    Friend WithEvents btnPermisos As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
End Class
