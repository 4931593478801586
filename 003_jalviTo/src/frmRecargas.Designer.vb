<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRecargas
    Inherits Telerik.WinControls.UI.ShapedForm

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblCuenta = New System.Windows.Forms.Label
        Me.btnRegistrar = New Telerik.WinControls.UI.RadButton
        Me.cbBolsa = New System.Windows.Forms.ComboBox
        Me.txtImporte = New System.Windows.Forms.TextBox
        Me.txtReferencia = New System.Windows.Forms.TextBox
        Me.btnAbonar = New Telerik.WinControls.UI.RadButton
        Me.btnReporte = New Telerik.WinControls.UI.RadButton
        Me.btnProductos = New Telerik.WinControls.UI.RadButton
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton
        Me.SuspendLayout()
        Me.lblCuenta.Location = New System.Drawing.Point(12, 12) : Me.lblCuenta.Size = New System.Drawing.Size(460, 36) : Me.lblCuenta.Name = "lblCuenta"
        Me.btnRegistrar.Text = "Registrar cuenta" : Me.btnRegistrar.Name = "btnRegistrar"
        Me.btnRegistrar.Location = New System.Drawing.Point(12, 52) : Me.btnRegistrar.Size = New System.Drawing.Size(150, 35)
        Dim vY As Integer = 100
        For Each vPar As Object() In New Object()() {New Object() {"Bolsa", Me.cbBolsa}, New Object() {"Importe depositado", Me.txtImporte}, New Object() {"Referencia del depósito", Me.txtReferencia}}
            Me.Controls.Add(New System.Windows.Forms.Label With {.Text = vPar(0), .Location = New System.Drawing.Point(12, vY + 3), .AutoSize = True})
            CType(vPar(1), Control).Location = New System.Drawing.Point(170, vY)
            CType(vPar(1), Control).Size = New System.Drawing.Size(200, 22)
            Me.Controls.Add(CType(vPar(1), Control))
            vY += 30
        Next
        Me.cbBolsa.DropDownStyle = ComboBoxStyle.DropDownList : Me.cbBolsa.Name = "cbBolsa"
        Me.cbBolsa.Items.AddRange(New Object() {"Tiempo aire", "Pago de servicios"})
        Me.cbBolsa.SelectedIndex = 0
        Me.txtImporte.Name = "txtImporte" : Me.txtReferencia.Name = "txtReferencia"
        Me.btnAbonar.Text = "Abonar saldo" : Me.btnAbonar.Name = "btnAbonar"
        Me.btnAbonar.Location = New System.Drawing.Point(380, 154) : Me.btnAbonar.Size = New System.Drawing.Size(92, 35)
        Me.btnReporte.Text = "Reporte" : Me.btnReporte.Name = "btnReporte"
        Me.btnReporte.Location = New System.Drawing.Point(302, 204) : Me.btnReporte.Size = New System.Drawing.Size(83, 35)
        Me.btnProductos.Text = "Productos" : Me.btnProductos.Name = "btnProductos"
        Me.btnProductos.Location = New System.Drawing.Point(215, 204) : Me.btnProductos.Size = New System.Drawing.Size(83, 35)
        Me.btnCerrar.Text = "C&errar" : Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.Location = New System.Drawing.Point(389, 204) : Me.btnCerrar.Size = New System.Drawing.Size(83, 35)
        Me.Controls.AddRange(New Control() {Me.lblCuenta, Me.btnRegistrar, Me.btnAbonar, Me.btnReporte, Me.btnProductos, Me.btnCerrar})
        Me.ClientSize = New System.Drawing.Size(484, 250)
        Me.Name = "frmRecargas"
        Me.Text = "Pago de servicios y tiempo aire"
        Me.ResumeLayout(False)
    End Sub
    Friend WithEvents lblCuenta As System.Windows.Forms.Label
    Friend WithEvents btnRegistrar As Telerik.WinControls.UI.RadButton
    Friend WithEvents cbBolsa As System.Windows.Forms.ComboBox
    Friend WithEvents txtImporte As System.Windows.Forms.TextBox
    Friend WithEvents txtReferencia As System.Windows.Forms.TextBox
    Friend WithEvents btnAbonar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnReporte As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnProductos As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
End Class
