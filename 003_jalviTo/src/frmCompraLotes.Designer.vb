<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCompraLotes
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
        Me.dgLotes = New System.Windows.Forms.DataGridView
        Me.clidProductoDetalle = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clLote = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clCaducidad = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clCantidadLote = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.btnAgregar = New Telerik.WinControls.UI.RadButton
        Me.btnGuardar = New Telerik.WinControls.UI.RadButton
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton
        CType(Me.dgLotes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnAgregar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblProducto
        '
        Me.lblProducto.Location = New System.Drawing.Point(12, 12)
        Me.lblProducto.Name = "lblProducto"
        Me.lblProducto.Size = New System.Drawing.Size(536, 36)
        Me.lblProducto.TabIndex = 0
        Me.lblProducto.Text = ""
        '
        'dgLotes
        '
        Me.dgLotes.AllowUserToAddRows = False
        Me.dgLotes.ReadOnly = False
        Me.dgLotes.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.clidProductoDetalle, Me.clLote, Me.clCaducidad, Me.clCantidadLote})
        Me.dgLotes.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgLotes.Location = New System.Drawing.Point(12, 52)
        Me.dgLotes.Name = "dgLotes"
        Me.dgLotes.Size = New System.Drawing.Size(536, 310)
        Me.dgLotes.TabIndex = 1
        '
        'clidProductoDetalle
        '
        Me.clidProductoDetalle.HeaderText = "id"
        Me.clidProductoDetalle.Name = "clidProductoDetalle"
        Me.clidProductoDetalle.Visible = False
        '
        'clLote
        '
        Me.clLote.HeaderText = "Lote"
        Me.clLote.Name = "clLote"
        Me.clLote.ReadOnly = False
        '
        'clCaducidad
        '
        Me.clCaducidad.HeaderText = "Caducidad (dd/mm/aaaa)"
        Me.clCaducidad.Name = "clCaducidad"
        Me.clCaducidad.ReadOnly = False
        '
        'clCantidadLote
        '
        Me.clCantidadLote.HeaderText = "Cantidad"
        Me.clCantidadLote.Name = "clCantidadLote"
        Me.clCantidadLote.ReadOnly = False
        '
        'btnAgregar
        '
        Me.btnAgregar.Location = New System.Drawing.Point(12, 375)
        Me.btnAgregar.Name = "btnAgregar"
        Me.btnAgregar.Size = New System.Drawing.Size(110, 32)
        Me.btnAgregar.TabIndex = 2
        Me.btnAgregar.Text = "&Agregar lote"
        '
        'btnGuardar
        '
        Me.btnGuardar.Location = New System.Drawing.Point(360, 375)
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.Size = New System.Drawing.Size(90, 32)
        Me.btnGuardar.TabIndex = 3
        Me.btnGuardar.Text = "&Guardar"
        '
        'btnCerrar
        '
        Me.btnCerrar.Location = New System.Drawing.Point(458, 375)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.Size = New System.Drawing.Size(90, 32)
        Me.btnCerrar.TabIndex = 4
        Me.btnCerrar.Text = "&Cerrar"
        '
        'frmCompraLotes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(560, 420)
        Me.Controls.Add(Me.lblProducto)
        Me.Controls.Add(Me.dgLotes)
        Me.Controls.Add(Me.btnAgregar)
        Me.Controls.Add(Me.btnGuardar)
        Me.Controls.Add(Me.btnCerrar)
        Me.Name = "frmCompraLotes"
        Me.Text = "Lotes de la compra"
        CType(Me.dgLotes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnAgregar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblProducto As System.Windows.Forms.Label
    Friend WithEvents dgLotes As System.Windows.Forms.DataGridView
    Friend WithEvents btnAgregar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnGuardar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
    Friend WithEvents clidProductoDetalle As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clLote As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clCaducidad As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clCantidadLote As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
