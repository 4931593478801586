<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAnticipos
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
        Me.lblEncabezado = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtFecha = New System.Windows.Forms.MaskedTextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtImporte = New Telerik.WinControls.UI.RadTextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtNumeroDocumento = New Telerik.WinControls.UI.RadTextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.cbFormaPago = New System.Windows.Forms.ComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.cbBanco = New System.Windows.Forms.ComboBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtObservaciones = New Telerik.WinControls.UI.RadTextBox
        Me.dgAnticipos = New System.Windows.Forms.DataGridView
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtTotal = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtTotalPagado = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtSaldo = New System.Windows.Forms.TextBox
        Me.btnGuardar = New Telerik.WinControls.UI.RadButton
        Me.btnEliminar = New Telerik.WinControls.UI.RadButton
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton
        CType(Me.txtImporte, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNumeroDocumento, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObservaciones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgAnticipos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnEliminar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblEncabezado
        '
        Me.lblEncabezado.Location = New System.Drawing.Point(12, 10)
        Me.lblEncabezado.Size = New System.Drawing.Size(730, 20)
        Me.lblEncabezado.Name = "lblEncabezado"
        Me.lblEncabezado.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 40)
        Me.Label1.Size = New System.Drawing.Size(60, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Fecha:"
        '
        'txtFecha
        '
        Me.txtFecha.Mask = "00/00/0000"
        Me.txtFecha.Location = New System.Drawing.Point(110, 37)
        Me.txtFecha.Size = New System.Drawing.Size(90, 22)
        Me.txtFecha.Name = "txtFecha"
        Me.txtFecha.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(220, 40)
        Me.Label2.Size = New System.Drawing.Size(70, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Importe:"
        '
        'txtImporte
        '
        Me.txtImporte.Location = New System.Drawing.Point(295, 37)
        Me.txtImporte.Size = New System.Drawing.Size(110, 22)
        Me.txtImporte.Name = "txtImporte"
        Me.txtImporte.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(420, 40)
        Me.Label3.Size = New System.Drawing.Size(100, 20)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "No. documento:"
        '
        'txtNumeroDocumento
        '
        Me.txtNumeroDocumento.Location = New System.Drawing.Point(525, 37)
        Me.txtNumeroDocumento.Size = New System.Drawing.Size(220, 22)
        Me.txtNumeroDocumento.Name = "txtNumeroDocumento"
        Me.txtNumeroDocumento.TabIndex = 6
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(12, 70)
        Me.Label4.Size = New System.Drawing.Size(95, 20)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Forma de pago:"
        '
        'cbFormaPago
        '
        Me.cbFormaPago.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbFormaPago.Location = New System.Drawing.Point(110, 67)
        Me.cbFormaPago.Size = New System.Drawing.Size(250, 22)
        Me.cbFormaPago.Name = "cbFormaPago"
        Me.cbFormaPago.TabIndex = 8
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(380, 70)
        Me.Label5.Size = New System.Drawing.Size(60, 20)
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Banco:"
        '
        'cbBanco
        '
        Me.cbBanco.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbBanco.Location = New System.Drawing.Point(445, 67)
        Me.cbBanco.Size = New System.Drawing.Size(300, 22)
        Me.cbBanco.Name = "cbBanco"
        Me.cbBanco.TabIndex = 10
        '
        '
        '
        '
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(380, 100)
        Me.Label7.Size = New System.Drawing.Size(60, 20)
        Me.Label7.Name = "Label7"
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "Notas:"
        '
        'txtObservaciones
        '
        Me.txtObservaciones.Location = New System.Drawing.Point(445, 97)
        Me.txtObservaciones.Size = New System.Drawing.Size(300, 22)
        Me.txtObservaciones.Name = "txtObservaciones"
        Me.txtObservaciones.TabIndex = 14
        '
        'dgAnticipos
        '
        Me.dgAnticipos.AllowUserToAddRows = False
        Me.dgAnticipos.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgAnticipos.ReadOnly = True
        Me.dgAnticipos.Location = New System.Drawing.Point(12, 130)
        Me.dgAnticipos.Size = New System.Drawing.Size(736, 300)
        Me.dgAnticipos.Name = "dgAnticipos"
        Me.dgAnticipos.TabIndex = 15
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(430, 440)
        Me.Label8.Size = New System.Drawing.Size(120, 20)
        Me.Label8.Name = "Label8"
        Me.Label8.TabIndex = 16
        Me.Label8.Text = "Total:"
        '
        'txtTotal
        '
        Me.txtTotal.Location = New System.Drawing.Point(555, 437)
        Me.txtTotal.Size = New System.Drawing.Size(120, 22)
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.TabIndex = 17
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(430, 466)
        Me.Label9.Size = New System.Drawing.Size(120, 20)
        Me.Label9.Name = "Label9"
        Me.Label9.TabIndex = 18
        Me.Label9.Text = "Total pagado:"
        '
        'txtTotalPagado
        '
        Me.txtTotalPagado.Location = New System.Drawing.Point(555, 463)
        Me.txtTotalPagado.Size = New System.Drawing.Size(120, 22)
        Me.txtTotalPagado.Name = "txtTotalPagado"
        Me.txtTotalPagado.TabIndex = 19
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(430, 492)
        Me.Label10.Size = New System.Drawing.Size(120, 20)
        Me.Label10.Name = "Label10"
        Me.Label10.TabIndex = 20
        Me.Label10.Text = "Saldo:"
        '
        'txtSaldo
        '
        Me.txtSaldo.Location = New System.Drawing.Point(555, 489)
        Me.txtSaldo.Size = New System.Drawing.Size(120, 22)
        Me.txtSaldo.Name = "txtSaldo"
        Me.txtSaldo.TabIndex = 21
        '
        'btnGuardar
        '
        Me.btnGuardar.Location = New System.Drawing.Point(12, 515)
        Me.btnGuardar.Size = New System.Drawing.Size(90, 32)
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.TabIndex = 22
        Me.btnGuardar.Text = "&Guardar"
        '
        'btnEliminar
        '
        Me.btnEliminar.Location = New System.Drawing.Point(110, 515)
        Me.btnEliminar.Size = New System.Drawing.Size(90, 32)
        Me.btnEliminar.Name = "btnEliminar"
        Me.btnEliminar.TabIndex = 23
        Me.btnEliminar.Text = "&Eliminar"
        '
        'btnCerrar
        '
        Me.btnCerrar.Location = New System.Drawing.Point(208, 515)
        Me.btnCerrar.Size = New System.Drawing.Size(90, 32)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.TabIndex = 24
        Me.btnCerrar.Text = "&Cerrar"
        '
        'frmAnticipos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(760, 560)
        Me.Controls.Add(Me.lblEncabezado)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtFecha)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtImporte)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtNumeroDocumento)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.cbFormaPago)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.cbBanco)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txtObservaciones)
        Me.Controls.Add(Me.dgAnticipos)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txtTotal)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.txtTotalPagado)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.txtSaldo)
        Me.Controls.Add(Me.btnGuardar)
        Me.Controls.Add(Me.btnEliminar)
        Me.Controls.Add(Me.btnCerrar)
        Me.CancelButton = Me.btnCerrar
        Me.Name = "frmAnticipos"
        Me.Text = "Anticipos"
        CType(Me.txtImporte, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNumeroDocumento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtObservaciones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgAnticipos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnEliminar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblEncabezado As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtFecha As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtImporte As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtNumeroDocumento As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cbFormaPago As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cbBanco As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtObservaciones As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents dgAnticipos As System.Windows.Forms.DataGridView
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtTotal As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtTotalPagado As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtSaldo As System.Windows.Forms.TextBox
    Friend WithEvents btnGuardar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnEliminar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
End Class
