<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmActualizaPreciosExtras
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
        Me.lblProducto = New System.Windows.Forms.Label
        Me.dgPrecios = New System.Windows.Forms.DataGridView
        Me.clNumero = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clNombre = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clPorcentaje = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clPrecio = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.btnAceptar = New Telerik.WinControls.UI.RadButton
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton
        CType(Me.dgPrecios, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnAceptar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblProducto
        '
        Me.lblProducto.Location = New System.Drawing.Point(12, 12)
        Me.lblProducto.Name = "lblProducto"
        Me.lblProducto.Size = New System.Drawing.Size(496, 36)
        Me.lblProducto.TabIndex = 0
        Me.lblProducto.Text = ""
        '
        'dgPrecios
        '
        Me.dgPrecios.AllowUserToAddRows = False
        Me.dgPrecios.ReadOnly = False
        Me.dgPrecios.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.clNumero, Me.clNombre, Me.clPorcentaje, Me.clPrecio})
        Me.dgPrecios.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgPrecios.Location = New System.Drawing.Point(12, 52)
        Me.dgPrecios.Name = "dgPrecios"
        Me.dgPrecios.Size = New System.Drawing.Size(496, 450)
        Me.dgPrecios.TabIndex = 1
        '
        'clNumero
        '
        Me.clNumero.HeaderText = "No."
        Me.clNumero.Name = "clNumero"
        Me.clNumero.Visible = False
        '
        'clNombre
        '
        Me.clNombre.HeaderText = "Precio"
        Me.clNombre.Name = "clNombre"
        '
        'clPorcentaje
        '
        Me.clPorcentaje.HeaderText = "% Utilidad"
        Me.clPorcentaje.Name = "clPorcentaje"
        Me.clPorcentaje.ReadOnly = False
        '
        'clPrecio
        '
        Me.clPrecio.HeaderText = "Precio"
        Me.clPrecio.Name = "clPrecio"
        Me.clPrecio.ReadOnly = False
        '
        'btnAceptar
        '
        Me.btnAceptar.Location = New System.Drawing.Point(320, 515)
        Me.btnAceptar.Name = "btnAceptar"
        Me.btnAceptar.Size = New System.Drawing.Size(90, 32)
        Me.btnAceptar.TabIndex = 2
        Me.btnAceptar.Text = "&Aceptar"
        '
        'btnCerrar
        '
        Me.btnCerrar.Location = New System.Drawing.Point(418, 515)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.Size = New System.Drawing.Size(90, 32)
        Me.btnCerrar.TabIndex = 3
        Me.btnCerrar.Text = "&Cerrar"
        '
        'frmActualizaPreciosExtras
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(520, 560)
        Me.Controls.Add(Me.lblProducto)
        Me.Controls.Add(Me.dgPrecios)
        Me.Controls.Add(Me.btnAceptar)
        Me.Controls.Add(Me.btnCerrar)
        Me.Name = "frmActualizaPreciosExtras"
        Me.Text = "Precios del producto"
        CType(Me.dgPrecios, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnAceptar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblProducto As System.Windows.Forms.Label
    Friend WithEvents dgPrecios As System.Windows.Forms.DataGridView
    Friend WithEvents btnAceptar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
    Friend WithEvents clNumero As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clNombre As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clPorcentaje As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clPrecio As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
