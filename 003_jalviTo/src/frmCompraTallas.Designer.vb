<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCompraTallas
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
        Me.cbTalla = New System.Windows.Forms.ComboBox
        Me.cbColor = New System.Windows.Forms.ComboBox
        Me.txtCantidad = New System.Windows.Forms.TextBox
        Me.btnAgregar = New Telerik.WinControls.UI.RadButton
        Me.dgTallas = New System.Windows.Forms.DataGridView
        Me.clidTalla = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clTalla = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clidColor = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clColor = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clCantidadTalla = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clBtnEliminar = New System.Windows.Forms.DataGridViewButtonColumn
        Me.btnGuardar = New Telerik.WinControls.UI.RadButton
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton
        CType(Me.btnAgregar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgTallas, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'cbTalla
        '
        Me.cbTalla.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbTalla.Location = New System.Drawing.Point(12, 55)
        Me.cbTalla.Name = "cbTalla"
        Me.cbTalla.Size = New System.Drawing.Size(160, 21)
        Me.cbTalla.TabIndex = 1
        '
        'cbColor
        '
        Me.cbColor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbColor.Location = New System.Drawing.Point(180, 55)
        Me.cbColor.Name = "cbColor"
        Me.cbColor.Size = New System.Drawing.Size(160, 21)
        Me.cbColor.TabIndex = 2
        '
        'txtCantidad
        '
        Me.txtCantidad.Location = New System.Drawing.Point(348, 55)
        Me.txtCantidad.Name = "txtCantidad"
        Me.txtCantidad.Size = New System.Drawing.Size(80, 21)
        Me.txtCantidad.TabIndex = 3
        '
        'btnAgregar
        '
        Me.btnAgregar.Location = New System.Drawing.Point(440, 50)
        Me.btnAgregar.Name = "btnAgregar"
        Me.btnAgregar.Size = New System.Drawing.Size(90, 32)
        Me.btnAgregar.TabIndex = 4
        Me.btnAgregar.Text = "&Agregar"
        '
        'dgTallas
        '
        Me.dgTallas.AllowUserToAddRows = False
        Me.dgTallas.ReadOnly = True
        Me.dgTallas.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.clidTalla, Me.clTalla, Me.clidColor, Me.clColor, Me.clCantidadTalla, Me.clBtnEliminar})
        Me.dgTallas.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgTallas.Location = New System.Drawing.Point(12, 90)
        Me.dgTallas.Name = "dgTallas"
        Me.dgTallas.Size = New System.Drawing.Size(536, 290)
        Me.dgTallas.TabIndex = 5
        '
        'clidTalla
        '
        Me.clidTalla.HeaderText = "idTalla"
        Me.clidTalla.Name = "clidTalla"
        Me.clidTalla.Visible = False
        '
        'clTalla
        '
        Me.clTalla.HeaderText = "Talla"
        Me.clTalla.Name = "clTalla"
        '
        'clidColor
        '
        Me.clidColor.HeaderText = "idColor"
        Me.clidColor.Name = "clidColor"
        Me.clidColor.Visible = False
        '
        'clColor
        '
        Me.clColor.HeaderText = "Color"
        Me.clColor.Name = "clColor"
        '
        'clCantidadTalla
        '
        Me.clCantidadTalla.HeaderText = "Cantidad"
        Me.clCantidadTalla.Name = "clCantidadTalla"
        '
        'clBtnEliminar
        '
        Me.clBtnEliminar.HeaderText = "Eliminar"
        Me.clBtnEliminar.Name = "clBtnEliminar"
        '
        'btnGuardar
        '
        Me.btnGuardar.Location = New System.Drawing.Point(360, 395)
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.Size = New System.Drawing.Size(90, 32)
        Me.btnGuardar.TabIndex = 6
        Me.btnGuardar.Text = "&Guardar"
        '
        'btnCerrar
        '
        Me.btnCerrar.Location = New System.Drawing.Point(458, 395)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.Size = New System.Drawing.Size(90, 32)
        Me.btnCerrar.TabIndex = 7
        Me.btnCerrar.Text = "&Cerrar"
        '
        'frmCompraTallas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(560, 440)
        Me.Controls.Add(Me.lblProducto)
        Me.Controls.Add(Me.cbTalla)
        Me.Controls.Add(Me.cbColor)
        Me.Controls.Add(Me.txtCantidad)
        Me.Controls.Add(Me.btnAgregar)
        Me.Controls.Add(Me.dgTallas)
        Me.Controls.Add(Me.btnGuardar)
        Me.Controls.Add(Me.btnCerrar)
        Me.Name = "frmCompraTallas"
        Me.Text = "Tallas y colores de la compra"
        CType(Me.btnAgregar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgTallas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblProducto As System.Windows.Forms.Label
    Friend WithEvents cbTalla As System.Windows.Forms.ComboBox
    Friend WithEvents cbColor As System.Windows.Forms.ComboBox
    Friend WithEvents txtCantidad As System.Windows.Forms.TextBox
    Friend WithEvents btnAgregar As Telerik.WinControls.UI.RadButton
    Friend WithEvents dgTallas As System.Windows.Forms.DataGridView
    Friend WithEvents btnGuardar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
    Friend WithEvents clidTalla As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clTalla As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clidColor As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clColor As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clCantidadTalla As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clBtnEliminar As System.Windows.Forms.DataGridViewButtonColumn
End Class
