<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCompraSeries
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
        Me.dgSeries = New System.Windows.Forms.DataGridView
        Me.clidProductoDetalle = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clSerie = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.btnGuardar = New Telerik.WinControls.UI.RadButton
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton
        CType(Me.dgSeries, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblProducto
        '
        Me.lblProducto.Location = New System.Drawing.Point(12, 12)
        Me.lblProducto.Name = "lblProducto"
        Me.lblProducto.Size = New System.Drawing.Size(436, 36)
        Me.lblProducto.TabIndex = 0
        Me.lblProducto.Text = ""
        '
        'dgSeries
        '
        Me.dgSeries.AllowUserToAddRows = False
        Me.dgSeries.ReadOnly = False
        Me.dgSeries.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.clidProductoDetalle, Me.clSerie})
        Me.dgSeries.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgSeries.Location = New System.Drawing.Point(12, 52)
        Me.dgSeries.Name = "dgSeries"
        Me.dgSeries.Size = New System.Drawing.Size(436, 310)
        Me.dgSeries.TabIndex = 1
        Me.dgSeries.Columns(1).AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        '
        'clidProductoDetalle
        '
        Me.clidProductoDetalle.HeaderText = "id"
        Me.clidProductoDetalle.Name = "clidProductoDetalle"
        Me.clidProductoDetalle.Visible = False
        '
        'clSerie
        '
        Me.clSerie.HeaderText = "Serie"
        Me.clSerie.Name = "clSerie"
        Me.clSerie.ReadOnly = False
        '
        'btnGuardar
        '
        Me.btnGuardar.Location = New System.Drawing.Point(260, 375)
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.Size = New System.Drawing.Size(90, 32)
        Me.btnGuardar.TabIndex = 2
        Me.btnGuardar.Text = "&Guardar"
        '
        'btnCerrar
        '
        Me.btnCerrar.Location = New System.Drawing.Point(358, 375)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.Size = New System.Drawing.Size(90, 32)
        Me.btnCerrar.TabIndex = 3
        Me.btnCerrar.Text = "&Cerrar"
        '
        'frmCompraSeries
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(460, 420)
        Me.Controls.Add(Me.lblProducto)
        Me.Controls.Add(Me.dgSeries)
        Me.Controls.Add(Me.btnGuardar)
        Me.Controls.Add(Me.btnCerrar)
        Me.Name = "frmCompraSeries"
        Me.Text = "Series de la compra"
        CType(Me.dgSeries, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblProducto As System.Windows.Forms.Label
    Friend WithEvents dgSeries As System.Windows.Forms.DataGridView
    Friend WithEvents btnGuardar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
    Friend WithEvents clidProductoDetalle As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clSerie As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
