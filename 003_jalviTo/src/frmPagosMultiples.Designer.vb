<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPagosMultiples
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
        Me.lblProveedor = New System.Windows.Forms.Label
        Me.lblTotal = New System.Windows.Forms.Label
        Me.dgCompras = New System.Windows.Forms.DataGridView
        Me.clidCompra = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clFolio = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clSaldo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label2 = New System.Windows.Forms.Label
        Me.dtpFechaPago = New System.Windows.Forms.DateTimePicker
        Me.Label4 = New System.Windows.Forms.Label
        Me.cbFormaPago = New System.Windows.Forms.ComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.cbBanco = New System.Windows.Forms.ComboBox
        Me.cbCuentaBanco = New System.Windows.Forms.ComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtNumeroDocumento = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtObservaciones = New System.Windows.Forms.TextBox
        Me.btnGuardar = New Telerik.WinControls.UI.RadButton
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton
        CType(Me.dgCompras, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblProveedor
        '
        Me.lblProveedor.Location = New System.Drawing.Point(12, 12)
        Me.lblProveedor.Name = "lblProveedor"
        Me.lblProveedor.Size = New System.Drawing.Size(716, 20)
        Me.lblProveedor.TabIndex = 0
        Me.lblProveedor.Text = ""
        '
        'lblTotal
        '
        Me.lblTotal.Location = New System.Drawing.Point(12, 36)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Size = New System.Drawing.Size(716, 20)
        Me.lblTotal.TabIndex = 1
        Me.lblTotal.Text = ""
        '
        'dgCompras
        '
        Me.dgCompras.AllowUserToAddRows = False
        Me.dgCompras.ReadOnly = True
        Me.dgCompras.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.clidCompra, Me.clFolio, Me.clSaldo})
        Me.dgCompras.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgCompras.Location = New System.Drawing.Point(12, 62)
        Me.dgCompras.Name = "dgCompras"
        Me.dgCompras.Size = New System.Drawing.Size(716, 225)
        Me.dgCompras.TabIndex = 2
        '
        'clidCompra
        '
        Me.clidCompra.HeaderText = "id"
        Me.clidCompra.Name = "clidCompra"
        Me.clidCompra.Visible = False
        '
        'clFolio
        '
        Me.clFolio.HeaderText = "Folio"
        Me.clFolio.Name = "clFolio"
        '
        'clSaldo
        '
        Me.clSaldo.HeaderText = "Saldo"
        Me.clSaldo.Name = "clSaldo"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(12, 300)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(90, 20)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Fecha pago:"
        '
        'dtpFechaPago
        '
        Me.dtpFechaPago.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.dtpFechaPago.Location = New System.Drawing.Point(105, 297)
        Me.dtpFechaPago.Name = "dtpFechaPago"
        Me.dtpFechaPago.Size = New System.Drawing.Size(120, 21)
        Me.dtpFechaPago.TabIndex = 4
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(12, 330)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(90, 20)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Forma de pago:"
        '
        'cbFormaPago
        '
        Me.cbFormaPago.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbFormaPago.Location = New System.Drawing.Point(105, 327)
        Me.cbFormaPago.Name = "cbFormaPago"
        Me.cbFormaPago.Size = New System.Drawing.Size(325, 21)
        Me.cbFormaPago.TabIndex = 6
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(12, 360)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(90, 20)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "Banco:"
        '
        'cbBanco
        '
        Me.cbBanco.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbBanco.Location = New System.Drawing.Point(105, 357)
        Me.cbBanco.Name = "cbBanco"
        Me.cbBanco.Size = New System.Drawing.Size(150, 21)
        Me.cbBanco.TabIndex = 8
        '
        'cbCuentaBanco
        '
        Me.cbCuentaBanco.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbCuentaBanco.Location = New System.Drawing.Point(262, 357)
        Me.cbCuentaBanco.Name = "cbCuentaBanco"
        Me.cbCuentaBanco.Size = New System.Drawing.Size(168, 21)
        Me.cbCuentaBanco.TabIndex = 9
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(440, 300)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(90, 20)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Documento:"
        '
        'txtNumeroDocumento
        '
        Me.txtNumeroDocumento.Location = New System.Drawing.Point(530, 297)
        Me.txtNumeroDocumento.Name = "txtNumeroDocumento"
        Me.txtNumeroDocumento.Size = New System.Drawing.Size(190, 21)
        Me.txtNumeroDocumento.TabIndex = 11
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(440, 330)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(90, 20)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Observaciones:"
        '
        'txtObservaciones
        '
        Me.txtObservaciones.Location = New System.Drawing.Point(530, 327)
        Me.txtObservaciones.Name = "txtObservaciones"
        Me.txtObservaciones.Size = New System.Drawing.Size(190, 51)
        Me.txtObservaciones.TabIndex = 13
        Me.txtObservaciones.Multiline = True
        '
        'btnGuardar
        '
        Me.btnGuardar.Location = New System.Drawing.Point(540, 395)
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.Size = New System.Drawing.Size(90, 32)
        Me.btnGuardar.TabIndex = 14
        Me.btnGuardar.Text = "&Guardar"
        '
        'btnCerrar
        '
        Me.btnCerrar.Location = New System.Drawing.Point(638, 395)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.Size = New System.Drawing.Size(90, 32)
        Me.btnCerrar.TabIndex = 15
        Me.btnCerrar.Text = "&Cerrar"
        '
        'frmPagosMultiples
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(740, 440)
        Me.Controls.Add(Me.lblProveedor)
        Me.Controls.Add(Me.lblTotal)
        Me.Controls.Add(Me.dgCompras)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.dtpFechaPago)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.cbFormaPago)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.cbBanco)
        Me.Controls.Add(Me.cbCuentaBanco)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtNumeroDocumento)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txtObservaciones)
        Me.Controls.Add(Me.btnGuardar)
        Me.Controls.Add(Me.btnCerrar)
        Me.Name = "frmPagosMultiples"
        Me.Text = "Pago de varias compras"
        CType(Me.dgCompras, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblProveedor As System.Windows.Forms.Label
    Friend WithEvents lblTotal As System.Windows.Forms.Label
    Friend WithEvents dgCompras As System.Windows.Forms.DataGridView
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents dtpFechaPago As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cbFormaPago As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cbBanco As System.Windows.Forms.ComboBox
    Friend WithEvents cbCuentaBanco As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtNumeroDocumento As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtObservaciones As System.Windows.Forms.TextBox
    Friend WithEvents btnGuardar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
    Friend WithEvents clidCompra As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clFolio As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clSaldo As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
