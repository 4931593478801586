<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTransferenciasAlmacen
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
        Me.Label1 = New System.Windows.Forms.Label
        Me.cbAlmacenOrigen = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.cbAlmacenDestino = New System.Windows.Forms.ComboBox
        Me.lblNumero = New System.Windows.Forms.Label
        Me.txtidTransferencia = New Telerik.WinControls.UI.RadTextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtIdentificador = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtCantidad = New System.Windows.Forms.TextBox
        Me.btnAgregar = New Telerik.WinControls.UI.RadButton
        Me.dgDetalle = New System.Windows.Forms.DataGridView
        Me.clidProducto = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clidProductoDestino = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clIdentificador = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clProducto = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clCantidad = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clBtnEliminar = New System.Windows.Forms.DataGridViewButtonColumn
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtObservaciones = New System.Windows.Forms.TextBox
        Me.btnLimpiar = New Telerik.WinControls.UI.RadButton
        Me.btnImprimir = New Telerik.WinControls.UI.RadButton
        Me.btnGuardar = New Telerik.WinControls.UI.RadButton
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton
        CType(Me.txtidTransferencia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnAgregar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgDetalle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnLimpiar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnImprimir, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Origen:"
        '
        'cbAlmacenOrigen
        '
        Me.cbAlmacenOrigen.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbAlmacenOrigen.Location = New System.Drawing.Point(75, 12)
        Me.cbAlmacenOrigen.Name = "cbAlmacenOrigen"
        Me.cbAlmacenOrigen.Size = New System.Drawing.Size(200, 21)
        Me.cbAlmacenOrigen.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(290, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(60, 20)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Destino:"
        '
        'cbAlmacenDestino
        '
        Me.cbAlmacenDestino.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbAlmacenDestino.Location = New System.Drawing.Point(350, 12)
        Me.cbAlmacenDestino.Name = "cbAlmacenDestino"
        Me.cbAlmacenDestino.Size = New System.Drawing.Size(200, 21)
        Me.cbAlmacenDestino.TabIndex = 3
        '
        'lblNumero
        '
        Me.lblNumero.Location = New System.Drawing.Point(570, 15)
        Me.lblNumero.Name = "lblNumero"
        Me.lblNumero.Size = New System.Drawing.Size(160, 20)
        Me.lblNumero.TabIndex = 4
        Me.lblNumero.Text = ""
        '
        'txtidTransferencia
        '
        Me.txtidTransferencia.Location = New System.Drawing.Point(740, 12)
        Me.txtidTransferencia.Name = "txtidTransferencia"
        Me.txtidTransferencia.Size = New System.Drawing.Size(60, 20)
        Me.txtidTransferencia.TabIndex = 5
        Me.txtidTransferencia.Visible = False
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(12, 47)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(90, 20)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Producto:"
        '
        'txtIdentificador
        '
        Me.txtIdentificador.Location = New System.Drawing.Point(105, 44)
        Me.txtIdentificador.Name = "txtIdentificador"
        Me.txtIdentificador.Size = New System.Drawing.Size(200, 21)
        Me.txtIdentificador.TabIndex = 7
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(315, 47)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(60, 20)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Cantidad:"
        '
        'txtCantidad
        '
        Me.txtCantidad.Location = New System.Drawing.Point(378, 44)
        Me.txtCantidad.Name = "txtCantidad"
        Me.txtCantidad.Size = New System.Drawing.Size(90, 21)
        Me.txtCantidad.TabIndex = 9
        '
        'btnAgregar
        '
        Me.btnAgregar.Location = New System.Drawing.Point(480, 40)
        Me.btnAgregar.Name = "btnAgregar"
        Me.btnAgregar.Size = New System.Drawing.Size(90, 32)
        Me.btnAgregar.TabIndex = 10
        Me.btnAgregar.Text = "&Agregar"
        '
        'dgDetalle
        '
        Me.dgDetalle.AllowUserToAddRows = False
        Me.dgDetalle.ReadOnly = True
        Me.dgDetalle.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.clidProducto, Me.clidProductoDestino, Me.clIdentificador, Me.clProducto, Me.clCantidad, Me.clBtnEliminar})
        Me.dgDetalle.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgDetalle.Location = New System.Drawing.Point(12, 78)
        Me.dgDetalle.Name = "dgDetalle"
        Me.dgDetalle.Size = New System.Drawing.Size(796, 330)
        Me.dgDetalle.TabIndex = 11
        '
        'clidProducto
        '
        Me.clidProducto.HeaderText = "id"
        Me.clidProducto.Name = "clidProducto"
        Me.clidProducto.Visible = False
        '
        'clidProductoDestino
        '
        Me.clidProductoDestino.HeaderText = "idDestino"
        Me.clidProductoDestino.Name = "clidProductoDestino"
        Me.clidProductoDestino.Visible = False
        '
        'clIdentificador
        '
        Me.clIdentificador.HeaderText = "Identificador"
        Me.clIdentificador.Name = "clIdentificador"
        '
        'clProducto
        '
        Me.clProducto.HeaderText = "Producto"
        Me.clProducto.Name = "clProducto"
        '
        'clCantidad
        '
        Me.clCantidad.HeaderText = "Cantidad"
        Me.clCantidad.Name = "clCantidad"
        '
        'clBtnEliminar
        '
        Me.clBtnEliminar.HeaderText = "Eliminar"
        Me.clBtnEliminar.Name = "clBtnEliminar"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(12, 418)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(90, 20)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "Observaciones:"
        '
        'txtObservaciones
        '
        Me.txtObservaciones.Location = New System.Drawing.Point(105, 415)
        Me.txtObservaciones.Name = "txtObservaciones"
        Me.txtObservaciones.Size = New System.Drawing.Size(703, 50)
        Me.txtObservaciones.TabIndex = 13
        Me.txtObservaciones.Multiline = True
        '
        'btnLimpiar
        '
        Me.btnLimpiar.Location = New System.Drawing.Point(12, 495)
        Me.btnLimpiar.Name = "btnLimpiar"
        Me.btnLimpiar.Size = New System.Drawing.Size(90, 32)
        Me.btnLimpiar.TabIndex = 14
        Me.btnLimpiar.Text = "&Limpiar"
        '
        'btnImprimir
        '
        Me.btnImprimir.Location = New System.Drawing.Point(424, 495)
        Me.btnImprimir.Name = "btnImprimir"
        Me.btnImprimir.Size = New System.Drawing.Size(90, 32)
        Me.btnImprimir.TabIndex = 15
        Me.btnImprimir.Text = "&Imprimir"
        '
        'btnGuardar
        '
        Me.btnGuardar.Location = New System.Drawing.Point(522, 495)
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.Size = New System.Drawing.Size(90, 32)
        Me.btnGuardar.TabIndex = 16
        Me.btnGuardar.Text = "&Guardar"
        '
        'btnCerrar
        '
        Me.btnCerrar.Location = New System.Drawing.Point(718, 495)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.Size = New System.Drawing.Size(90, 32)
        Me.btnCerrar.TabIndex = 17
        Me.btnCerrar.Text = "&Cerrar"
        '
        'frmTransferenciasAlmacen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(820, 540)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cbAlmacenOrigen)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cbAlmacenDestino)
        Me.Controls.Add(Me.lblNumero)
        Me.Controls.Add(Me.txtidTransferencia)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtIdentificador)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtCantidad)
        Me.Controls.Add(Me.btnAgregar)
        Me.Controls.Add(Me.dgDetalle)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtObservaciones)
        Me.Controls.Add(Me.btnLimpiar)
        Me.Controls.Add(Me.btnImprimir)
        Me.Controls.Add(Me.btnGuardar)
        Me.Controls.Add(Me.btnCerrar)
        Me.Name = "frmTransferenciasAlmacen"
        Me.Text = "Transferencias entre almacenes"
        CType(Me.txtidTransferencia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnAgregar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgDetalle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnLimpiar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnImprimir, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cbAlmacenOrigen As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cbAlmacenDestino As System.Windows.Forms.ComboBox
    Friend WithEvents lblNumero As System.Windows.Forms.Label
    Friend WithEvents txtidTransferencia As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtIdentificador As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtCantidad As System.Windows.Forms.TextBox
    Friend WithEvents btnAgregar As Telerik.WinControls.UI.RadButton
    Friend WithEvents dgDetalle As System.Windows.Forms.DataGridView
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtObservaciones As System.Windows.Forms.TextBox
    Friend WithEvents btnLimpiar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnImprimir As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnGuardar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
    Friend WithEvents clidProducto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clidProductoDestino As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clIdentificador As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clProducto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clCantidad As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clBtnEliminar As System.Windows.Forms.DataGridViewButtonColumn
End Class
