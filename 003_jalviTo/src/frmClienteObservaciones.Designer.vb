<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmClienteObservaciones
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
        Me.lblCliente = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.cbCategoria = New System.Windows.Forms.ComboBox
        Me.txtObservaciones = New System.Windows.Forms.TextBox
        Me.dgObservaciones = New System.Windows.Forms.DataGridView
        Me.btnGuardar = New Telerik.WinControls.UI.RadButton
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton
        CType(Me.dgObservaciones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblCliente
        '
        Me.lblCliente.Location = New System.Drawing.Point(12, 12)
        Me.lblCliente.Size = New System.Drawing.Size(600, 20)
        Me.lblCliente.Name = "lblCliente"
        Me.lblCliente.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 40)
        Me.Label1.Size = New System.Drawing.Size(80, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Categoría:"
        '
        'cbCategoria
        '
        Me.cbCategoria.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbCategoria.Location = New System.Drawing.Point(95, 37)
        Me.cbCategoria.Size = New System.Drawing.Size(250, 22)
        Me.cbCategoria.Name = "cbCategoria"
        Me.cbCategoria.TabIndex = 2
        '
        'txtObservaciones
        '
        Me.txtObservaciones.Multiline = True
        Me.txtObservaciones.Location = New System.Drawing.Point(12, 68)
        Me.txtObservaciones.Size = New System.Drawing.Size(616, 70)
        Me.txtObservaciones.Name = "txtObservaciones"
        Me.txtObservaciones.TabIndex = 3
        '
        'dgObservaciones
        '
        Me.dgObservaciones.AllowUserToAddRows = False
        Me.dgObservaciones.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgObservaciones.ReadOnly = True
        Me.dgObservaciones.Location = New System.Drawing.Point(12, 148)
        Me.dgObservaciones.Size = New System.Drawing.Size(616, 270)
        Me.dgObservaciones.Name = "dgObservaciones"
        Me.dgObservaciones.TabIndex = 4
        '
        'btnGuardar
        '
        Me.btnGuardar.Location = New System.Drawing.Point(440, 430)
        Me.btnGuardar.Size = New System.Drawing.Size(90, 32)
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.TabIndex = 5
        Me.btnGuardar.Text = "&Guardar"
        '
        'btnCerrar
        '
        Me.btnCerrar.Location = New System.Drawing.Point(538, 430)
        Me.btnCerrar.Size = New System.Drawing.Size(90, 32)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.TabIndex = 6
        Me.btnCerrar.Text = "&Cerrar"
        '
        'frmClienteObservaciones
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(640, 480)
        Me.Controls.Add(Me.lblCliente)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cbCategoria)
        Me.Controls.Add(Me.txtObservaciones)
        Me.Controls.Add(Me.dgObservaciones)
        Me.Controls.Add(Me.btnGuardar)
        Me.Controls.Add(Me.btnCerrar)
        Me.CancelButton = Me.btnCerrar
        Me.Name = "frmClienteObservaciones"
        Me.Text = "Observaciones del cliente"
        CType(Me.dgObservaciones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblCliente As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cbCategoria As System.Windows.Forms.ComboBox
    Friend WithEvents txtObservaciones As System.Windows.Forms.TextBox
    Friend WithEvents dgObservaciones As System.Windows.Forms.DataGridView
    Friend WithEvents btnGuardar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
End Class
