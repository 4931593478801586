<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmObraProveedor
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
        Me.lblProveedor = New System.Windows.Forms.Label()
        Me.cbProveedor = New System.Windows.Forms.ComboBox()
        Me.lblFormaPago = New System.Windows.Forms.Label()
        Me.cbFormaPago = New System.Windows.Forms.ComboBox()
        Me.lblTipoDocumento = New System.Windows.Forms.Label()
        Me.cbTipoDocumento = New System.Windows.Forms.ComboBox()
        Me.lblNumeroDocumento = New System.Windows.Forms.Label()
        Me.txtNumeroDocumento = New Telerik.WinControls.UI.RadTextBox()
        Me.lblFechaDocumento = New System.Windows.Forms.Label()
        Me.txtFechaDocumento = New Telerik.WinControls.UI.RadTextBox()
        Me.lblBanco = New System.Windows.Forms.Label()
        Me.cbBanco = New System.Windows.Forms.ComboBox()
        Me.lblCuentaBanco = New System.Windows.Forms.Label()
        Me.cbCuentaBanco = New System.Windows.Forms.ComboBox()
        Me.btnAceptar = New Telerik.WinControls.UI.RadButton()
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton()
        CType(Me.txtNumeroDocumento, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFechaDocumento, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnAceptar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblProveedor
        '
        Me.lblProveedor.Location = New System.Drawing.Point(12, 14)
        Me.lblProveedor.Size = New System.Drawing.Size(150, 20)
        Me.lblProveedor.Name = "lblProveedor"
        Me.lblProveedor.TabIndex = 0
        Me.lblProveedor.Text = "Proveedor:"
        '
        'cbProveedor
        '
        Me.cbProveedor.Location = New System.Drawing.Point(165, 12)
        Me.cbProveedor.Size = New System.Drawing.Size(300, 21)
        Me.cbProveedor.Name = "cbProveedor"
        Me.cbProveedor.TabIndex = 1
        Me.cbProveedor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbProveedor.Tag = "Proveedor"
        '
        'lblFormaPago
        '
        Me.lblFormaPago.Location = New System.Drawing.Point(12, 44)
        Me.lblFormaPago.Size = New System.Drawing.Size(150, 20)
        Me.lblFormaPago.Name = "lblFormaPago"
        Me.lblFormaPago.TabIndex = 2
        Me.lblFormaPago.Text = "Forma de pago:"
        '
        'cbFormaPago
        '
        Me.cbFormaPago.Location = New System.Drawing.Point(165, 42)
        Me.cbFormaPago.Size = New System.Drawing.Size(300, 21)
        Me.cbFormaPago.Name = "cbFormaPago"
        Me.cbFormaPago.TabIndex = 3
        Me.cbFormaPago.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbFormaPago.Tag = "Forma de pago"
        '
        'lblTipoDocumento
        '
        Me.lblTipoDocumento.Location = New System.Drawing.Point(12, 74)
        Me.lblTipoDocumento.Size = New System.Drawing.Size(150, 20)
        Me.lblTipoDocumento.Name = "lblTipoDocumento"
        Me.lblTipoDocumento.TabIndex = 4
        Me.lblTipoDocumento.Text = "Tipo de documento:"
        '
        'cbTipoDocumento
        '
        Me.cbTipoDocumento.Location = New System.Drawing.Point(165, 72)
        Me.cbTipoDocumento.Size = New System.Drawing.Size(300, 21)
        Me.cbTipoDocumento.Name = "cbTipoDocumento"
        Me.cbTipoDocumento.TabIndex = 5
        Me.cbTipoDocumento.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbTipoDocumento.Tag = "Tipo de documento"
        '
        'lblNumeroDocumento
        '
        Me.lblNumeroDocumento.Location = New System.Drawing.Point(12, 104)
        Me.lblNumeroDocumento.Size = New System.Drawing.Size(150, 20)
        Me.lblNumeroDocumento.Name = "lblNumeroDocumento"
        Me.lblNumeroDocumento.TabIndex = 6
        Me.lblNumeroDocumento.Text = "Número de documento:"
        '
        'txtNumeroDocumento
        '
        Me.txtNumeroDocumento.Location = New System.Drawing.Point(165, 102)
        Me.txtNumeroDocumento.Size = New System.Drawing.Size(300, 21)
        Me.txtNumeroDocumento.Name = "txtNumeroDocumento"
        Me.txtNumeroDocumento.TabIndex = 7
        Me.txtNumeroDocumento.Tag = "Número de documento"
        '
        'lblFechaDocumento
        '
        Me.lblFechaDocumento.Location = New System.Drawing.Point(12, 134)
        Me.lblFechaDocumento.Size = New System.Drawing.Size(150, 20)
        Me.lblFechaDocumento.Name = "lblFechaDocumento"
        Me.lblFechaDocumento.TabIndex = 8
        Me.lblFechaDocumento.Text = "Fecha del documento:"
        '
        'txtFechaDocumento
        '
        Me.txtFechaDocumento.Location = New System.Drawing.Point(165, 132)
        Me.txtFechaDocumento.Size = New System.Drawing.Size(300, 21)
        Me.txtFechaDocumento.Name = "txtFechaDocumento"
        Me.txtFechaDocumento.TabIndex = 9
        Me.txtFechaDocumento.Tag = "Fecha del documento"
        '
        'lblBanco
        '
        Me.lblBanco.Location = New System.Drawing.Point(12, 164)
        Me.lblBanco.Size = New System.Drawing.Size(150, 20)
        Me.lblBanco.Name = "lblBanco"
        Me.lblBanco.TabIndex = 10
        Me.lblBanco.Text = "Banco:"
        '
        'cbBanco
        '
        Me.cbBanco.Location = New System.Drawing.Point(165, 162)
        Me.cbBanco.Size = New System.Drawing.Size(300, 21)
        Me.cbBanco.Name = "cbBanco"
        Me.cbBanco.TabIndex = 11
        Me.cbBanco.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbBanco.Tag = "Banco"
        '
        'lblCuentaBanco
        '
        Me.lblCuentaBanco.Location = New System.Drawing.Point(12, 194)
        Me.lblCuentaBanco.Size = New System.Drawing.Size(150, 20)
        Me.lblCuentaBanco.Name = "lblCuentaBanco"
        Me.lblCuentaBanco.TabIndex = 12
        Me.lblCuentaBanco.Text = "Cuenta:"
        '
        'cbCuentaBanco
        '
        Me.cbCuentaBanco.Location = New System.Drawing.Point(165, 192)
        Me.cbCuentaBanco.Size = New System.Drawing.Size(300, 21)
        Me.cbCuentaBanco.Name = "cbCuentaBanco"
        Me.cbCuentaBanco.TabIndex = 13
        Me.cbCuentaBanco.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbCuentaBanco.Tag = "Cuenta"
        '
        'btnAceptar
        '
        Me.btnAceptar.Location = New System.Drawing.Point(277, 232)
        Me.btnAceptar.Size = New System.Drawing.Size(90, 30)
        Me.btnAceptar.Name = "btnAceptar"
        Me.btnAceptar.TabIndex = 14
        Me.btnAceptar.Text = "&Aceptar"
        '
        'btnCerrar
        '
        Me.btnCerrar.Location = New System.Drawing.Point(375, 232)
        Me.btnCerrar.Size = New System.Drawing.Size(90, 30)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.TabIndex = 15
        Me.btnCerrar.Text = "&Cerrar"
        '
        'frmObraProveedor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(480, 277)
        Me.Controls.Add(Me.lblProveedor)
        Me.Controls.Add(Me.cbProveedor)
        Me.Controls.Add(Me.lblFormaPago)
        Me.Controls.Add(Me.cbFormaPago)
        Me.Controls.Add(Me.lblTipoDocumento)
        Me.Controls.Add(Me.cbTipoDocumento)
        Me.Controls.Add(Me.lblNumeroDocumento)
        Me.Controls.Add(Me.txtNumeroDocumento)
        Me.Controls.Add(Me.lblFechaDocumento)
        Me.Controls.Add(Me.txtFechaDocumento)
        Me.Controls.Add(Me.lblBanco)
        Me.Controls.Add(Me.cbBanco)
        Me.Controls.Add(Me.lblCuentaBanco)
        Me.Controls.Add(Me.cbCuentaBanco)
        Me.Controls.Add(Me.btnAceptar)
        Me.Controls.Add(Me.btnCerrar)
        Me.Name = "frmObraProveedor"
        Me.Text = "Proveedor del gasto"
        CType(Me.txtNumeroDocumento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFechaDocumento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnAceptar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblProveedor As System.Windows.Forms.Label
    Friend WithEvents cbProveedor As System.Windows.Forms.ComboBox
    Friend WithEvents lblFormaPago As System.Windows.Forms.Label
    Friend WithEvents cbFormaPago As System.Windows.Forms.ComboBox
    Friend WithEvents lblTipoDocumento As System.Windows.Forms.Label
    Friend WithEvents cbTipoDocumento As System.Windows.Forms.ComboBox
    Friend WithEvents lblNumeroDocumento As System.Windows.Forms.Label
    Friend WithEvents txtNumeroDocumento As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents lblFechaDocumento As System.Windows.Forms.Label
    Friend WithEvents txtFechaDocumento As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents lblBanco As System.Windows.Forms.Label
    Friend WithEvents cbBanco As System.Windows.Forms.ComboBox
    Friend WithEvents lblCuentaBanco As System.Windows.Forms.Label
    Friend WithEvents cbCuentaBanco As System.Windows.Forms.ComboBox
    Friend WithEvents btnAceptar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
End Class
