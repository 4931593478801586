<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFacturaPlantillaDetalle
    Inherits Telerik.WinControls.UI.ShapedForm

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblIdentificador = New Telerik.WinControls.UI.RadLabel()
        Me.txtIdentificador = New Telerik.WinControls.UI.RadTextBox()
        Me.lblNombreProducto = New Telerik.WinControls.UI.RadLabel()
        Me.lblCantidad = New Telerik.WinControls.UI.RadLabel()
        Me.txtCantidad = New Telerik.WinControls.UI.RadTextBox()
        Me.lblPrecio = New Telerik.WinControls.UI.RadLabel()
        Me.txtPrecio = New Telerik.WinControls.UI.RadTextBox()
        Me.lblDescuento = New Telerik.WinControls.UI.RadLabel()
        Me.txtPorcentajeDescuento = New Telerik.WinControls.UI.RadTextBox()
        Me.lblObservaciones = New Telerik.WinControls.UI.RadLabel()
        Me.txtObservaciones = New Telerik.WinControls.UI.RadTextBox()
        Me.btnAgregar = New Telerik.WinControls.UI.RadButton()
        Me.dgDetalle = New System.Windows.Forms.DataGridView()
        Me.btnGuardar = New Telerik.WinControls.UI.RadButton()
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton()
        Me.SuspendLayout()
        '
        'lblIdentificador
        '
        Me.lblIdentificador.Location = New System.Drawing.Point(12, 14)
        Me.lblIdentificador.Name = "lblIdentificador"
        Me.lblIdentificador.Size = New System.Drawing.Size(80, 18)
        Me.lblIdentificador.TabIndex = 0
        Me.lblIdentificador.Text = "Producto"
        '
        'txtIdentificador
        '
        Me.txtIdentificador.Location = New System.Drawing.Point(96, 12)
        Me.txtIdentificador.Name = "txtIdentificador"
        Me.txtIdentificador.Size = New System.Drawing.Size(120, 20)
        Me.txtIdentificador.TabIndex = 1
        '
        'lblNombreProducto
        '
        Me.lblNombreProducto.Location = New System.Drawing.Point(224, 14)
        Me.lblNombreProducto.Name = "lblNombreProducto"
        Me.lblNombreProducto.Size = New System.Drawing.Size(300, 18)
        Me.lblNombreProducto.TabIndex = 2
        Me.lblNombreProducto.Text = ""
        '
        'lblCantidad
        '
        Me.lblCantidad.Location = New System.Drawing.Point(12, 42)
        Me.lblCantidad.Name = "lblCantidad"
        Me.lblCantidad.Size = New System.Drawing.Size(80, 18)
        Me.lblCantidad.TabIndex = 3
        Me.lblCantidad.Text = "Cantidad"
        '
        'txtCantidad
        '
        Me.txtCantidad.Location = New System.Drawing.Point(96, 40)
        Me.txtCantidad.Name = "txtCantidad"
        Me.txtCantidad.Size = New System.Drawing.Size(80, 20)
        Me.txtCantidad.TabIndex = 4
        '
        'lblPrecio
        '
        Me.lblPrecio.Location = New System.Drawing.Point(186, 42)
        Me.lblPrecio.Name = "lblPrecio"
        Me.lblPrecio.Size = New System.Drawing.Size(50, 18)
        Me.lblPrecio.TabIndex = 5
        Me.lblPrecio.Text = "Precio"
        '
        'txtPrecio
        '
        Me.txtPrecio.Location = New System.Drawing.Point(240, 40)
        Me.txtPrecio.Name = "txtPrecio"
        Me.txtPrecio.Size = New System.Drawing.Size(90, 20)
        Me.txtPrecio.TabIndex = 6
        '
        'lblDescuento
        '
        Me.lblDescuento.Location = New System.Drawing.Point(340, 42)
        Me.lblDescuento.Name = "lblDescuento"
        Me.lblDescuento.Size = New System.Drawing.Size(70, 18)
        Me.lblDescuento.TabIndex = 7
        Me.lblDescuento.Text = "% Desc."
        '
        'txtPorcentajeDescuento
        '
        Me.txtPorcentajeDescuento.Location = New System.Drawing.Point(414, 40)
        Me.txtPorcentajeDescuento.Name = "txtPorcentajeDescuento"
        Me.txtPorcentajeDescuento.Size = New System.Drawing.Size(60, 20)
        Me.txtPorcentajeDescuento.TabIndex = 8
        '
        'lblObservaciones
        '
        Me.lblObservaciones.Location = New System.Drawing.Point(12, 70)
        Me.lblObservaciones.Name = "lblObservaciones"
        Me.lblObservaciones.Size = New System.Drawing.Size(80, 18)
        Me.lblObservaciones.TabIndex = 9
        Me.lblObservaciones.Text = "Notas"
        '
        'txtObservaciones
        '
        Me.txtObservaciones.Location = New System.Drawing.Point(96, 68)
        Me.txtObservaciones.Name = "txtObservaciones"
        Me.txtObservaciones.Size = New System.Drawing.Size(510, 20)
        Me.txtObservaciones.TabIndex = 10
        '
        'btnAgregar
        '
        Me.btnAgregar.Location = New System.Drawing.Point(620, 38)
        Me.btnAgregar.Name = "btnAgregar"
        Me.btnAgregar.Size = New System.Drawing.Size(120, 26)
        Me.btnAgregar.TabIndex = 11
        Me.btnAgregar.Text = "Agregar"
        '
        'dgDetalle
        '
        Me.dgDetalle.Location = New System.Drawing.Point(12, 100)
        Me.dgDetalle.Name = "dgDetalle"
        Me.dgDetalle.Size = New System.Drawing.Size(736, 310)
        Me.dgDetalle.TabIndex = 12
        Me.dgDetalle.AllowUserToAddRows = False
        Me.dgDetalle.ReadOnly = True
        Me.dgDetalle.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgDetalle.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        'btnGuardar
        '
        Me.btnGuardar.Location = New System.Drawing.Point(560, 424)
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.Size = New System.Drawing.Size(90, 28)
        Me.btnGuardar.TabIndex = 13
        Me.btnGuardar.Text = "Guardar"
        '
        'btnCerrar
        '
        Me.btnCerrar.Location = New System.Drawing.Point(658, 424)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.Size = New System.Drawing.Size(90, 28)
        Me.btnCerrar.TabIndex = 14
        Me.btnCerrar.Text = "Cerrar"
        '
        'frmFacturaPlantillaDetalle
        '
        Me.ClientSize = New System.Drawing.Size(760, 470)
        Me.Controls.Add(Me.lblIdentificador)
        Me.Controls.Add(Me.txtIdentificador)
        Me.Controls.Add(Me.lblNombreProducto)
        Me.Controls.Add(Me.lblCantidad)
        Me.Controls.Add(Me.txtCantidad)
        Me.Controls.Add(Me.lblPrecio)
        Me.Controls.Add(Me.txtPrecio)
        Me.Controls.Add(Me.lblDescuento)
        Me.Controls.Add(Me.txtPorcentajeDescuento)
        Me.Controls.Add(Me.lblObservaciones)
        Me.Controls.Add(Me.txtObservaciones)
        Me.Controls.Add(Me.btnAgregar)
        Me.Controls.Add(Me.dgDetalle)
        Me.Controls.Add(Me.btnGuardar)
        Me.Controls.Add(Me.btnCerrar)
        Me.CancelButton = Me.btnCerrar
        Me.Name = "frmFacturaPlantillaDetalle"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Detalle de la plantilla de factura"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblIdentificador As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txtIdentificador As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents lblNombreProducto As Telerik.WinControls.UI.RadLabel
    Friend WithEvents lblCantidad As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txtCantidad As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents lblPrecio As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txtPrecio As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents lblDescuento As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txtPorcentajeDescuento As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents lblObservaciones As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txtObservaciones As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents btnAgregar As Telerik.WinControls.UI.RadButton
    Friend WithEvents dgDetalle As System.Windows.Forms.DataGridView
    Friend WithEvents btnGuardar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
End Class
