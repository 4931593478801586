<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmContenedorPuntoVenta
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.tabVentas = New System.Windows.Forms.TabControl
        Me.panelBotones = New System.Windows.Forms.Panel
        Me.btnNombres = New Telerik.WinControls.UI.RadButton
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton
        Me.SuspendLayout()
        Me.tabVentas.Dock = DockStyle.Fill
        Me.tabVentas.Name = "tabVentas"
        Me.panelBotones.Dock = DockStyle.Top
        Me.panelBotones.Height = 36
        Me.btnNombres.Text = "Nombres de pestañas" : Me.btnNombres.Name = "btnNombres"
        Me.btnNombres.Location = New System.Drawing.Point(4, 3) : Me.btnNombres.Size = New System.Drawing.Size(150, 30)
        Me.btnCerrar.Text = "C&errar caja" : Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.Location = New System.Drawing.Point(160, 3) : Me.btnCerrar.Size = New System.Drawing.Size(110, 30)
        Me.panelBotones.Controls.AddRange(New Control() {Me.btnNombres, Me.btnCerrar})
        Me.Controls.Add(Me.tabVentas)
        Me.Controls.Add(Me.panelBotones)
        Me.ClientSize = New System.Drawing.Size(1210, 780)
        Me.WindowState = FormWindowState.Maximized
        Me.Name = "frmContenedorPuntoVenta"
        Me.Text = "Punto de venta"
        Me.ResumeLayout(False)
    End Sub
    Friend WithEvents tabVentas As System.Windows.Forms.TabControl
    Friend WithEvents panelBotones As System.Windows.Forms.Panel
    Friend WithEvents btnNombres As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
End Class
