<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmReporteCierreDia
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.dtpFecha = New System.Windows.Forms.DateTimePicker
        Me.cbUsuario = New System.Windows.Forms.ComboBox
        Me.crCierreDia = New CrystalDecisions.Windows.Forms.CrystalReportViewer
        Me.btnBuscar = New Telerik.WinControls.UI.RadButton
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton
        Me.SuspendLayout()
        Me.Controls.Add(New System.Windows.Forms.Label With {.Text = "Fecha", .Location = New System.Drawing.Point(12, 8), .AutoSize = True})
        Me.Controls.Add(New System.Windows.Forms.Label With {.Text = "Usuario", .Location = New System.Drawing.Point(140, 8), .AutoSize = True})
        Me.dtpFecha.Location = New System.Drawing.Point(12, 26) : Me.dtpFecha.Size = New System.Drawing.Size(120, 22)
        Me.dtpFecha.Format = DateTimePickerFormat.Short : Me.dtpFecha.Name = "dtpFecha"
        Me.cbUsuario.Location = New System.Drawing.Point(140, 26) : Me.cbUsuario.Size = New System.Drawing.Size(220, 22)
        Me.cbUsuario.DropDownStyle = ComboBoxStyle.DropDownList : Me.cbUsuario.Name = "cbUsuario"
        Me.btnBuscar.Text = "&Buscar" : Me.btnBuscar.Name = "btnBuscar"
        Me.btnBuscar.Location = New System.Drawing.Point(370, 18) : Me.btnBuscar.Size = New System.Drawing.Size(83, 32)
        Me.btnCerrar.Text = "C&errar" : Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.Location = New System.Drawing.Point(457, 18) : Me.btnCerrar.Size = New System.Drawing.Size(83, 32)
        Me.crCierreDia.Location = New System.Drawing.Point(12, 60) : Me.crCierreDia.Size = New System.Drawing.Size(860, 400)
        Me.crCierreDia.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        Me.crCierreDia.Name = "crCierreDia"
        Me.Controls.AddRange(New Control() {Me.dtpFecha, Me.cbUsuario, Me.btnBuscar, Me.btnCerrar, Me.crCierreDia})
        Me.ClientSize = New System.Drawing.Size(884, 472)
        Me.Name = "frmReporteCierreDia"
        Me.Text = "Cierre del día"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
    Friend WithEvents dtpFecha As System.Windows.Forms.DateTimePicker
    Friend WithEvents cbUsuario As System.Windows.Forms.ComboBox
    Friend WithEvents crCierreDia As CrystalDecisions.Windows.Forms.CrystalReportViewer
    Friend WithEvents btnBuscar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
End Class
