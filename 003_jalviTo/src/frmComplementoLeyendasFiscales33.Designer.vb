<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmComplementoLeyendasFiscales33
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
        Me.dgLeyendas = New System.Windows.Forms.DataGridView()
        Me.btnGuardar = New Telerik.WinControls.UI.RadButton()
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton()
        Me.SuspendLayout()
        '
        'dgLeyendas
        '
        Me.dgLeyendas.Location = New System.Drawing.Point(12, 12)
        Me.dgLeyendas.Name = "dgLeyendas"
        Me.dgLeyendas.Size = New System.Drawing.Size(576, 230)
        Me.dgLeyendas.TabIndex = 0
        Me.dgLeyendas.AllowUserToAddRows = False
        Me.dgLeyendas.RowHeadersVisible = False
        Me.dgLeyendas.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'btnGuardar
        '
        Me.btnGuardar.Location = New System.Drawing.Point(418, 255)
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.Size = New System.Drawing.Size(80, 30)
        Me.btnGuardar.TabIndex = 1
        Me.btnGuardar.Text = "Guardar"
        '
        'btnCerrar
        '
        Me.btnCerrar.Location = New System.Drawing.Point(508, 255)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.Size = New System.Drawing.Size(80, 30)
        Me.btnCerrar.TabIndex = 2
        Me.btnCerrar.Text = "Cerrar"
        '
        'frmComplementoLeyendasFiscales33
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(600, 300)
        Me.Controls.Add(Me.dgLeyendas)
        Me.Controls.Add(Me.btnGuardar)
        Me.Controls.Add(Me.btnCerrar)
        Me.CancelButton = Me.btnCerrar
        Me.Name = "frmComplementoLeyendasFiscales33"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Leyendas fiscales"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dgLeyendas As System.Windows.Forms.DataGridView
    Friend WithEvents btnGuardar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
End Class
