<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPagosComisionesMultiples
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
        Me.cbTipoOperacion = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtNumeroDocumento = New Telerik.WinControls.UI.RadTextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.cbBanco = New System.Windows.Forms.ComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.cbCuentaBanco = New System.Windows.Forms.ComboBox
        Me.dgComisiones = New System.Windows.Forms.DataGridView
        Me.btnGuardar = New Telerik.WinControls.UI.RadButton
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton
        CType(Me.txtImporte, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNumeroDocumento, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgComisiones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblEncabezado
        '
        Me.lblEncabezado.Location = New System.Drawing.Point(12, 10)
        Me.lblEncabezado.Size = New System.Drawing.Size(610, 20)
        Me.lblEncabezado.Name = "lblEncabezado"
        Me.lblEncabezado.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 40)
        Me.Label1.Size = New System.Drawing.Size(95, 20)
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
        Me.Label3.Location = New System.Drawing.Point(12, 70)
        Me.Label3.Size = New System.Drawing.Size(95, 20)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Operación:"
        '
        'cbTipoOperacion
        '
        Me.cbTipoOperacion.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbTipoOperacion.Location = New System.Drawing.Point(110, 67)
        Me.cbTipoOperacion.Size = New System.Drawing.Size(200, 22)
        Me.cbTipoOperacion.Name = "cbTipoOperacion"
        Me.cbTipoOperacion.TabIndex = 6
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(320, 70)
        Me.Label4.Size = New System.Drawing.Size(100, 20)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "No. documento:"
        '
        'txtNumeroDocumento
        '
        Me.txtNumeroDocumento.Location = New System.Drawing.Point(425, 67)
        Me.txtNumeroDocumento.Size = New System.Drawing.Size(200, 22)
        Me.txtNumeroDocumento.Name = "txtNumeroDocumento"
        Me.txtNumeroDocumento.TabIndex = 8
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(12, 100)
        Me.Label5.Size = New System.Drawing.Size(95, 20)
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Banco:"
        '
        'cbBanco
        '
        Me.cbBanco.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbBanco.Location = New System.Drawing.Point(110, 97)
        Me.cbBanco.Size = New System.Drawing.Size(200, 22)
        Me.cbBanco.Name = "cbBanco"
        Me.cbBanco.TabIndex = 10
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(320, 100)
        Me.Label6.Size = New System.Drawing.Size(100, 20)
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Cuenta:"
        '
        'cbCuentaBanco
        '
        Me.cbCuentaBanco.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbCuentaBanco.Location = New System.Drawing.Point(425, 97)
        Me.cbCuentaBanco.Size = New System.Drawing.Size(200, 22)
        Me.cbCuentaBanco.Name = "cbCuentaBanco"
        Me.cbCuentaBanco.TabIndex = 12
        '
        'dgComisiones
        '
        Me.dgComisiones.AllowUserToAddRows = False
        Me.dgComisiones.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgComisiones.ReadOnly = True
        Me.dgComisiones.Location = New System.Drawing.Point(12, 130)
        Me.dgComisiones.Size = New System.Drawing.Size(616, 270)
        Me.dgComisiones.Name = "dgComisiones"
        Me.dgComisiones.TabIndex = 13
        '
        'btnGuardar
        '
        Me.btnGuardar.Location = New System.Drawing.Point(440, 420)
        Me.btnGuardar.Size = New System.Drawing.Size(90, 32)
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.TabIndex = 14
        Me.btnGuardar.Text = "&Guardar"
        '
        'btnCerrar
        '
        Me.btnCerrar.Location = New System.Drawing.Point(538, 420)
        Me.btnCerrar.Size = New System.Drawing.Size(90, 32)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.TabIndex = 15
        Me.btnCerrar.Text = "&Cerrar"
        '
        'frmPagosComisionesMultiples
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(640, 470)
        Me.Controls.Add(Me.lblEncabezado)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtFecha)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtImporte)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.cbTipoOperacion)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtNumeroDocumento)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.cbBanco)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.cbCuentaBanco)
        Me.Controls.Add(Me.dgComisiones)
        Me.Controls.Add(Me.btnGuardar)
        Me.Controls.Add(Me.btnCerrar)
        Me.CancelButton = Me.btnCerrar
        Me.Name = "frmPagosComisionesMultiples"
        Me.Text = "Pago de varias comisiones"
        CType(Me.txtImporte, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNumeroDocumento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgComisiones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents cbTipoOperacion As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtNumeroDocumento As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cbBanco As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cbCuentaBanco As System.Windows.Forms.ComboBox
    Friend WithEvents dgComisiones As System.Windows.Forms.DataGridView
    Friend WithEvents btnGuardar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
End Class
