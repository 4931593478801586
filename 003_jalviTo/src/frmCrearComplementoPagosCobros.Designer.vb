<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCrearComplementoPagosCobros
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
        Me.lblFactura = New System.Windows.Forms.Label()
        Me.lblCliente = New System.Windows.Forms.Label()
        Me.lblFechaPago = New System.Windows.Forms.Label()
        Me.dtpFechaPago = New System.Windows.Forms.DateTimePicker()
        Me.lblFormaPago = New System.Windows.Forms.Label()
        Me.cbFormaPago = New System.Windows.Forms.ComboBox()
        Me.lblMonto = New System.Windows.Forms.Label()
        Me.txtMonto = New System.Windows.Forms.TextBox()
        Me.lblNumOperacion = New System.Windows.Forms.Label()
        Me.txtNumOperacion = New System.Windows.Forms.TextBox()
        Me.btnCrear = New Telerik.WinControls.UI.RadButton()
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton()
        Me.SuspendLayout()
        '
        'lblFactura
        '
        Me.lblFactura.Location = New System.Drawing.Point(12, 10)
        Me.lblFactura.Name = "lblFactura"
        Me.lblFactura.Size = New System.Drawing.Size(430, 13)
        Me.lblFactura.TabIndex = 0
        Me.lblFactura.Text = ""
        Me.lblFactura.AutoSize = True
        '
        'lblCliente
        '
        Me.lblCliente.Location = New System.Drawing.Point(12, 28)
        Me.lblCliente.Name = "lblCliente"
        Me.lblCliente.Size = New System.Drawing.Size(430, 13)
        Me.lblCliente.TabIndex = 1
        Me.lblCliente.Text = ""
        Me.lblCliente.AutoSize = True
        '
        'lblFechaPago
        '
        Me.lblFechaPago.Location = New System.Drawing.Point(12, 55)
        Me.lblFechaPago.Name = "lblFechaPago"
        Me.lblFechaPago.Size = New System.Drawing.Size(90, 13)
        Me.lblFechaPago.TabIndex = 2
        Me.lblFechaPago.Text = "Fecha de pago:"
        Me.lblFechaPago.AutoSize = True
        '
        'dtpFechaPago
        '
        Me.dtpFechaPago.Location = New System.Drawing.Point(150, 52)
        Me.dtpFechaPago.Name = "dtpFechaPago"
        Me.dtpFechaPago.Size = New System.Drawing.Size(150, 20)
        Me.dtpFechaPago.TabIndex = 3
        '
        'lblFormaPago
        '
        Me.lblFormaPago.Location = New System.Drawing.Point(12, 81)
        Me.lblFormaPago.Name = "lblFormaPago"
        Me.lblFormaPago.Size = New System.Drawing.Size(90, 13)
        Me.lblFormaPago.TabIndex = 4
        Me.lblFormaPago.Text = "Forma de pago:"
        Me.lblFormaPago.AutoSize = True
        '
        'cbFormaPago
        '
        Me.cbFormaPago.Location = New System.Drawing.Point(150, 78)
        Me.cbFormaPago.Name = "cbFormaPago"
        Me.cbFormaPago.Size = New System.Drawing.Size(290, 21)
        Me.cbFormaPago.TabIndex = 5
        Me.cbFormaPago.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'lblMonto
        '
        Me.lblMonto.Location = New System.Drawing.Point(12, 108)
        Me.lblMonto.Name = "lblMonto"
        Me.lblMonto.Size = New System.Drawing.Size(90, 13)
        Me.lblMonto.TabIndex = 6
        Me.lblMonto.Text = "Monto:"
        Me.lblMonto.AutoSize = True
        '
        'txtMonto
        '
        Me.txtMonto.Location = New System.Drawing.Point(150, 105)
        Me.txtMonto.Name = "txtMonto"
        Me.txtMonto.Size = New System.Drawing.Size(150, 20)
        Me.txtMonto.TabIndex = 7
        Me.txtMonto.Text = ""
        Me.txtMonto.ReadOnly = True
        '
        'lblNumOperacion
        '
        Me.lblNumOperacion.Location = New System.Drawing.Point(12, 134)
        Me.lblNumOperacion.Name = "lblNumOperacion"
        Me.lblNumOperacion.Size = New System.Drawing.Size(90, 13)
        Me.lblNumOperacion.TabIndex = 8
        Me.lblNumOperacion.Text = "Núm. operación:"
        Me.lblNumOperacion.AutoSize = True
        '
        'txtNumOperacion
        '
        Me.txtNumOperacion.Location = New System.Drawing.Point(150, 131)
        Me.txtNumOperacion.Name = "txtNumOperacion"
        Me.txtNumOperacion.Size = New System.Drawing.Size(290, 20)
        Me.txtNumOperacion.TabIndex = 9
        Me.txtNumOperacion.Text = ""
        '
        'btnCrear
        '
        Me.btnCrear.Location = New System.Drawing.Point(250, 160)
        Me.btnCrear.Name = "btnCrear"
        Me.btnCrear.Size = New System.Drawing.Size(110, 30)
        Me.btnCrear.TabIndex = 10
        Me.btnCrear.Text = "Crear y timbrar"
        '
        'btnCerrar
        '
        Me.btnCerrar.Location = New System.Drawing.Point(370, 160)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.Size = New System.Drawing.Size(70, 30)
        Me.btnCerrar.TabIndex = 11
        Me.btnCerrar.Text = "Cerrar"
        '
        'frmCrearComplementoPagosCobros
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(460, 200)
        Me.Controls.Add(Me.lblFactura)
        Me.Controls.Add(Me.lblCliente)
        Me.Controls.Add(Me.lblFechaPago)
        Me.Controls.Add(Me.dtpFechaPago)
        Me.Controls.Add(Me.lblFormaPago)
        Me.Controls.Add(Me.cbFormaPago)
        Me.Controls.Add(Me.lblMonto)
        Me.Controls.Add(Me.txtMonto)
        Me.Controls.Add(Me.lblNumOperacion)
        Me.Controls.Add(Me.txtNumOperacion)
        Me.Controls.Add(Me.btnCrear)
        Me.Controls.Add(Me.btnCerrar)
        Me.CancelButton = Me.btnCerrar
        Me.Name = "frmCrearComplementoPagosCobros"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Complemento de pagos"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblFactura As System.Windows.Forms.Label
    Friend WithEvents lblCliente As System.Windows.Forms.Label
    Friend WithEvents lblFechaPago As System.Windows.Forms.Label
    Friend WithEvents dtpFechaPago As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblFormaPago As System.Windows.Forms.Label
    Friend WithEvents cbFormaPago As System.Windows.Forms.ComboBox
    Friend WithEvents lblMonto As System.Windows.Forms.Label
    Friend WithEvents txtMonto As System.Windows.Forms.TextBox
    Friend WithEvents lblNumOperacion As System.Windows.Forms.Label
    Friend WithEvents txtNumOperacion As System.Windows.Forms.TextBox
    Friend WithEvents btnCrear As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
End Class
