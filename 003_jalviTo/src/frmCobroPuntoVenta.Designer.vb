<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCobroPuntoVenta
    Inherits Telerik.WinControls.UI.ShapedForm

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblCliente = New System.Windows.Forms.Label
        Me.cbFormaPago = New System.Windows.Forms.ComboBox
        Me.cbCondicionesPago = New System.Windows.Forms.ComboBox
        Me.txtTotal = New System.Windows.Forms.TextBox
        Me.txtRecibido = New System.Windows.Forms.TextBox
        Me.txtCambio = New System.Windows.Forms.TextBox
        Me.txtNotaVenta = New System.Windows.Forms.TextBox
        Me.chkSoloGuardar = New System.Windows.Forms.CheckBox
        Me.btnGuardar = New Telerik.WinControls.UI.RadButton
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton
        Me.SuspendLayout()
        Me.lblCliente.Location = New System.Drawing.Point(12, 10)
        Me.lblCliente.Size = New System.Drawing.Size(400, 20)
        Me.lblCliente.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Bold)
        Dim vY As Integer = 40
        For Each vPar As Object() In New Object()() {New Object() {"Forma de pago", Me.cbFormaPago}, New Object() {"Condiciones de pago", Me.cbCondicionesPago},
                New Object() {"Total", Me.txtTotal}, New Object() {"Recibido", Me.txtRecibido}, New Object() {"Cambio", Me.txtCambio}, New Object() {"Referencia", Me.txtNotaVenta}}
            Me.Controls.Add(New System.Windows.Forms.Label With {.Text = vPar(0), .Location = New System.Drawing.Point(12, vY + 3), .AutoSize = True})
            CType(vPar(1), Control).Location = New System.Drawing.Point(150, vY)
            CType(vPar(1), Control).Size = New System.Drawing.Size(260, 22)
            Me.Controls.Add(CType(vPar(1), Control))
            vY += 32
        Next
        Me.cbFormaPago.DropDownStyle = ComboBoxStyle.DropDownList : Me.cbFormaPago.Name = "cbFormaPago"
        Me.cbCondicionesPago.DropDownStyle = ComboBoxStyle.DropDownList : Me.cbCondicionesPago.Name = "cbCondicionesPago"
        Me.txtTotal.ReadOnly = True : Me.txtTotal.Name = "txtTotal" : Me.txtCambio.ReadOnly = True : Me.txtCambio.Name = "txtCambio"
        Me.txtRecibido.Name = "txtRecibido" : Me.txtNotaVenta.Name = "txtNotaVenta"
        Me.txtTotal.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtRecibido.Font = Me.txtTotal.Font : Me.txtCambio.Font = Me.txtTotal.Font
        Me.chkSoloGuardar.Text = "Guardar sin imprimir" : Me.chkSoloGuardar.AutoSize = True : Me.chkSoloGuardar.Name = "chkSoloGuardar"
        Me.chkSoloGuardar.Location = New System.Drawing.Point(150, vY)
        Me.btnGuardar.Text = "&Cobrar" : Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.Location = New System.Drawing.Point(240, vY + 30) : Me.btnGuardar.Size = New System.Drawing.Size(83, 35)
        Me.btnCerrar.Text = "C&errar" : Me.btnCerrar.Name = "btnCerrar" : Me.btnCerrar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCerrar.Location = New System.Drawing.Point(327, vY + 30) : Me.btnCerrar.Size = New System.Drawing.Size(83, 35)
        Me.Controls.AddRange(New Control() {Me.lblCliente, Me.chkSoloGuardar, Me.btnGuardar, Me.btnCerrar})
        Me.AcceptButton = Me.btnGuardar
        Me.CancelButton = Me.btnCerrar
        Me.ClientSize = New System.Drawing.Size(424, vY + 80)
        Me.Name = "frmCobroPuntoVenta"
        Me.Text = "Cobro"
        Me.ResumeLayout(False)
    End Sub
    Friend WithEvents lblCliente As System.Windows.Forms.Label
    Friend WithEvents cbFormaPago As System.Windows.Forms.ComboBox
    Friend WithEvents cbCondicionesPago As System.Windows.Forms.ComboBox
    Friend WithEvents txtTotal As System.Windows.Forms.TextBox
    Friend WithEvents txtRecibido As System.Windows.Forms.TextBox
    Friend WithEvents txtCambio As System.Windows.Forms.TextBox
    Friend WithEvents txtNotaVenta As System.Windows.Forms.TextBox
    Friend WithEvents chkSoloGuardar As System.Windows.Forms.CheckBox
    Friend WithEvents btnGuardar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
End Class
