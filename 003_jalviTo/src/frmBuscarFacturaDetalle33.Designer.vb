<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBuscarFacturaDetalle33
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
        Me.lblDocumento = New System.Windows.Forms.Label()
        Me.lblCliente = New System.Windows.Forms.Label()
        Me.lblUUID = New System.Windows.Forms.Label()
        Me.dgDetalle = New System.Windows.Forms.DataGridView()
        Me.lblTotal = New System.Windows.Forms.Label()
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton()
        Me.SuspendLayout()
        '
        'lblDocumento
        '
        Me.lblDocumento.Location = New System.Drawing.Point(12, 10)
        Me.lblDocumento.Name = "lblDocumento"
        Me.lblDocumento.Size = New System.Drawing.Size(400, 13)
        Me.lblDocumento.TabIndex = 0
        Me.lblDocumento.Text = ""
        Me.lblDocumento.AutoSize = True
        '
        'lblCliente
        '
        Me.lblCliente.Location = New System.Drawing.Point(12, 28)
        Me.lblCliente.Name = "lblCliente"
        Me.lblCliente.Size = New System.Drawing.Size(400, 13)
        Me.lblCliente.TabIndex = 1
        Me.lblCliente.Text = ""
        Me.lblCliente.AutoSize = True
        '
        'lblUUID
        '
        Me.lblUUID.Location = New System.Drawing.Point(12, 46)
        Me.lblUUID.Name = "lblUUID"
        Me.lblUUID.Size = New System.Drawing.Size(400, 13)
        Me.lblUUID.TabIndex = 2
        Me.lblUUID.Text = ""
        Me.lblUUID.AutoSize = True
        '
        'dgDetalle
        '
        Me.dgDetalle.Location = New System.Drawing.Point(12, 66)
        Me.dgDetalle.Name = "dgDetalle"
        Me.dgDetalle.Size = New System.Drawing.Size(676, 280)
        Me.dgDetalle.TabIndex = 3
        Me.dgDetalle.AllowUserToAddRows = False
        Me.dgDetalle.RowHeadersVisible = False
        Me.dgDetalle.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgDetalle.ReadOnly = True
        '
        'lblTotal
        '
        Me.lblTotal.Location = New System.Drawing.Point(12, 360)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Size = New System.Drawing.Size(200, 13)
        Me.lblTotal.TabIndex = 4
        Me.lblTotal.Text = ""
        Me.lblTotal.AutoSize = True
        '
        'btnCerrar
        '
        Me.btnCerrar.Location = New System.Drawing.Point(608, 355)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.Size = New System.Drawing.Size(80, 30)
        Me.btnCerrar.TabIndex = 5
        Me.btnCerrar.Text = "Cerrar"
        '
        'frmBuscarFacturaDetalle33
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(700, 400)
        Me.Controls.Add(Me.lblDocumento)
        Me.Controls.Add(Me.lblCliente)
        Me.Controls.Add(Me.lblUUID)
        Me.Controls.Add(Me.dgDetalle)
        Me.Controls.Add(Me.lblTotal)
        Me.Controls.Add(Me.btnCerrar)
        Me.CancelButton = Me.btnCerrar
        Me.Name = "frmBuscarFacturaDetalle33"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Detalle de factura"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblDocumento As System.Windows.Forms.Label
    Friend WithEvents lblCliente As System.Windows.Forms.Label
    Friend WithEvents lblUUID As System.Windows.Forms.Label
    Friend WithEvents dgDetalle As System.Windows.Forms.DataGridView
    Friend WithEvents lblTotal As System.Windows.Forms.Label
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
End Class
