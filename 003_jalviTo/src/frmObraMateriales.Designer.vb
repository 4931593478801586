<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmObraMateriales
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
        Me.lblObra = New System.Windows.Forms.Label()
        Me.lblIdentificador = New System.Windows.Forms.Label()
        Me.txtIdentificador = New Telerik.WinControls.UI.RadTextBox()
        Me.lblNombreProducto = New System.Windows.Forms.Label()
        Me.lblCantidad = New System.Windows.Forms.Label()
        Me.txtCantidad = New Telerik.WinControls.UI.RadTextBox()
        Me.lblPrecio = New System.Windows.Forms.Label()
        Me.txtPrecio = New Telerik.WinControls.UI.RadTextBox()
        Me.dgMateriales = New System.Windows.Forms.DataGridView()
        Me.btnAgregar = New Telerik.WinControls.UI.RadButton()
        Me.btnDevolucion = New Telerik.WinControls.UI.RadButton()
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton()
        CType(Me.txtIdentificador, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCantidad, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPrecio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgMateriales, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnAgregar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnDevolucion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblObra
        '
        Me.lblObra.Location = New System.Drawing.Point(12, 10)
        Me.lblObra.Size = New System.Drawing.Size(560, 20)
        Me.lblObra.Name = "lblObra"
        Me.lblObra.TabIndex = 0
        Me.lblObra.Text = ""
        '
        'lblIdentificador
        '
        Me.lblIdentificador.Location = New System.Drawing.Point(12, 40)
        Me.lblIdentificador.Size = New System.Drawing.Size(150, 20)
        Me.lblIdentificador.Name = "lblIdentificador"
        Me.lblIdentificador.TabIndex = 1
        Me.lblIdentificador.Text = "Código del producto:"
        '
        'txtIdentificador
        '
        Me.txtIdentificador.Location = New System.Drawing.Point(165, 38)
        Me.txtIdentificador.Size = New System.Drawing.Size(200, 20)
        Me.txtIdentificador.Name = "txtIdentificador"
        Me.txtIdentificador.TabIndex = 2
        Me.txtIdentificador.Tag = "Código del producto"
        '
        'lblNombreProducto
        '
        Me.lblNombreProducto.Location = New System.Drawing.Point(375, 40)
        Me.lblNombreProducto.Size = New System.Drawing.Size(300, 20)
        Me.lblNombreProducto.Name = "lblNombreProducto"
        Me.lblNombreProducto.TabIndex = 3
        Me.lblNombreProducto.Text = ""
        '
        'lblCantidad
        '
        Me.lblCantidad.Location = New System.Drawing.Point(12, 70)
        Me.lblCantidad.Size = New System.Drawing.Size(150, 20)
        Me.lblCantidad.Name = "lblCantidad"
        Me.lblCantidad.TabIndex = 4
        Me.lblCantidad.Text = "Cantidad:"
        '
        'txtCantidad
        '
        Me.txtCantidad.Location = New System.Drawing.Point(165, 68)
        Me.txtCantidad.Size = New System.Drawing.Size(100, 20)
        Me.txtCantidad.Name = "txtCantidad"
        Me.txtCantidad.TabIndex = 5
        Me.txtCantidad.Tag = "Cantidad"
        '
        'lblPrecio
        '
        Me.lblPrecio.Location = New System.Drawing.Point(275, 70)
        Me.lblPrecio.Size = New System.Drawing.Size(60, 20)
        Me.lblPrecio.Name = "lblPrecio"
        Me.lblPrecio.TabIndex = 6
        Me.lblPrecio.Text = "Precio:"
        '
        'txtPrecio
        '
        Me.txtPrecio.Location = New System.Drawing.Point(340, 68)
        Me.txtPrecio.Size = New System.Drawing.Size(100, 20)
        Me.txtPrecio.Name = "txtPrecio"
        Me.txtPrecio.TabIndex = 7
        Me.txtPrecio.Tag = "Precio"
        '
        'dgMateriales
        '
        Me.dgMateriales.Location = New System.Drawing.Point(12, 100)
        Me.dgMateriales.Size = New System.Drawing.Size(660, 280)
        Me.dgMateriales.Name = "dgMateriales"
        Me.dgMateriales.TabIndex = 8
        Me.dgMateriales.AllowUserToAddRows = False
        Me.dgMateriales.ReadOnly = True
        Me.dgMateriales.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'btnAgregar
        '
        Me.btnAgregar.Location = New System.Drawing.Point(380, 395)
        Me.btnAgregar.Size = New System.Drawing.Size(90, 30)
        Me.btnAgregar.Name = "btnAgregar"
        Me.btnAgregar.TabIndex = 9
        Me.btnAgregar.Text = "&Agregar"
        '
        'btnDevolucion
        '
        Me.btnDevolucion.Location = New System.Drawing.Point(478, 395)
        Me.btnDevolucion.Size = New System.Drawing.Size(90, 30)
        Me.btnDevolucion.Name = "btnDevolucion"
        Me.btnDevolucion.TabIndex = 10
        Me.btnDevolucion.Text = "&Devolución"
        '
        'btnCerrar
        '
        Me.btnCerrar.Location = New System.Drawing.Point(576, 395)
        Me.btnCerrar.Size = New System.Drawing.Size(90, 30)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.TabIndex = 11
        Me.btnCerrar.Text = "&Cerrar"
        '
        'frmObraMateriales
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(685, 440)
        Me.Controls.Add(Me.lblObra)
        Me.Controls.Add(Me.lblIdentificador)
        Me.Controls.Add(Me.txtIdentificador)
        Me.Controls.Add(Me.lblNombreProducto)
        Me.Controls.Add(Me.lblCantidad)
        Me.Controls.Add(Me.txtCantidad)
        Me.Controls.Add(Me.lblPrecio)
        Me.Controls.Add(Me.txtPrecio)
        Me.Controls.Add(Me.dgMateriales)
        Me.Controls.Add(Me.btnAgregar)
        Me.Controls.Add(Me.btnDevolucion)
        Me.Controls.Add(Me.btnCerrar)
        Me.Name = "frmObraMateriales"
        Me.Text = "Materiales de la obra"
        CType(Me.txtIdentificador, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCantidad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPrecio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgMateriales, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnAgregar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnDevolucion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblObra As System.Windows.Forms.Label
    Friend WithEvents lblIdentificador As System.Windows.Forms.Label
    Friend WithEvents txtIdentificador As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents lblNombreProducto As System.Windows.Forms.Label
    Friend WithEvents lblCantidad As System.Windows.Forms.Label
    Friend WithEvents txtCantidad As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents lblPrecio As System.Windows.Forms.Label
    Friend WithEvents txtPrecio As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents dgMateriales As System.Windows.Forms.DataGridView
    Friend WithEvents btnAgregar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnDevolucion As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
End Class
