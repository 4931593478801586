<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmComandero
    Inherits Telerik.WinControls.UI.ShapedForm

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblMesa = New System.Windows.Forms.Label
        Me.txtBuscar = New System.Windows.Forms.TextBox
        Me.dgProductos = New System.Windows.Forms.DataGridView
        Me.txtCantidad = New System.Windows.Forms.TextBox
        Me.btnAgregar = New Telerik.WinControls.UI.RadButton
        Me.dgComanda = New System.Windows.Forms.DataGridView
        Me.lblTotal = New System.Windows.Forms.Label
        Me.btnComplementos = New Telerik.WinControls.UI.RadButton
        Me.btnModificadores = New Telerik.WinControls.UI.RadButton
        Me.btnObservaciones = New Telerik.WinControls.UI.RadButton
        Me.btnEditar = New Telerik.WinControls.UI.RadButton
        Me.btnEliminar = New Telerik.WinControls.UI.RadButton
        Me.btnEnviar = New Telerik.WinControls.UI.RadButton
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton
        CType(Me.dgProductos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgComanda, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Me.lblMesa.Location = New System.Drawing.Point(12, 10) : Me.lblMesa.Size = New System.Drawing.Size(900, 24) : Me.lblMesa.Name = "lblMesa"
        Me.lblMesa.Font = New System.Drawing.Font("Calibri", 13.0!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(New System.Windows.Forms.Label With {.Text = "Producto", .Location = New System.Drawing.Point(12, 42), .AutoSize = True})
        Me.txtBuscar.Location = New System.Drawing.Point(80, 40) : Me.txtBuscar.Size = New System.Drawing.Size(300, 22) : Me.txtBuscar.Name = "txtBuscar"
        Me.Controls.Add(New System.Windows.Forms.Label With {.Text = "Cantidad", .Location = New System.Drawing.Point(390, 42), .AutoSize = True})
        Me.txtCantidad.Location = New System.Drawing.Point(450, 40) : Me.txtCantidad.Size = New System.Drawing.Size(60, 22) : Me.txtCantidad.Name = "txtCantidad" : Me.txtCantidad.Text = "1"
        Me.btnAgregar.Text = "&Agregar" : Me.btnAgregar.Name = "btnAgregar"
        Me.btnAgregar.Location = New System.Drawing.Point(518, 34) : Me.btnAgregar.Size = New System.Drawing.Size(90, 32)
        Me.dgProductos.Location = New System.Drawing.Point(12, 72) : Me.dgProductos.Size = New System.Drawing.Size(420, 420)
        Me.dgProductos.AllowUserToAddRows = False : Me.dgProductos.ReadOnly = True : Me.dgProductos.Name = "dgProductos"
        Me.dgProductos.SelectionMode = DataGridViewSelectionMode.FullRowSelect : Me.dgProductos.MultiSelect = False
        Me.dgComanda.Location = New System.Drawing.Point(440, 72) : Me.dgComanda.Size = New System.Drawing.Size(560, 380)
        Me.dgComanda.AllowUserToAddRows = False : Me.dgComanda.ReadOnly = True : Me.dgComanda.Name = "dgComanda"
        Me.dgComanda.SelectionMode = DataGridViewSelectionMode.FullRowSelect : Me.dgComanda.MultiSelect = False
        For Each vColumna As String() In New String()() {New String() {"clidComanda", ""}, New String() {"clidProducto", ""}, New String() {"clProducto", "Producto"},
                New String() {"clCantidad", "Cantidad"}, New String() {"clPrecio", "Precio"}, New String() {"clImporte", "Importe"},
                New String() {"clObservaciones", "Observaciones"}, New String() {"clEditado", ""}}
            Me.dgComanda.Columns.Add(vColumna(0), vColumna(1))
            Me.dgComanda.Columns(vColumna(0)).Visible = vColumna(1) <> ""
        Next
        Me.dgComanda.Columns("clProducto").Width = 200
        Me.lblTotal.Location = New System.Drawing.Point(440, 460) : Me.lblTotal.Size = New System.Drawing.Size(300, 26) : Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Font = New System.Drawing.Font("Calibri", 13.0!, System.Drawing.FontStyle.Bold)
        Dim vX As Integer = 12
        For Each vBoton As Telerik.WinControls.UI.RadButton In New Telerik.WinControls.UI.RadButton() {Me.btnComplementos, Me.btnModificadores, Me.btnObservaciones,
                Me.btnEditar, Me.btnEliminar, Me.btnEnviar, Me.btnCerrar}
            vBoton.Location = New System.Drawing.Point(vX, 500)
            vBoton.Size = New System.Drawing.Size(130, 40)
            Me.Controls.Add(vBoton)
            vX += 138
        Next
        Me.btnComplementos.Text = "Complementos" : Me.btnComplementos.Name = "btnComplementos"
        Me.btnModificadores.Text = "Modificadores" : Me.btnModificadores.Name = "btnModificadores"
        Me.btnObservaciones.Text = "Observaciones" : Me.btnObservaciones.Name = "btnObservaciones"
        Me.btnEditar.Text = "Editar" : Me.btnEditar.Name = "btnEditar"
        Me.btnEliminar.Text = "Eliminar" : Me.btnEliminar.Name = "btnEliminar"
        Me.btnEnviar.Text = "&Enviar comanda" : Me.btnEnviar.Name = "btnEnviar"
        Me.btnCerrar.Text = "C&errar" : Me.btnCerrar.Name = "btnCerrar"
        Me.Controls.AddRange(New Control() {Me.lblMesa, Me.txtBuscar, Me.txtCantidad, Me.btnAgregar, Me.dgProductos, Me.dgComanda, Me.lblTotal})
        Me.ClientSize = New System.Drawing.Size(1012, 552)
        Me.Name = "frmComandero"
        Me.Text = "Comanda"
        CType(Me.dgProductos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgComanda, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
    Friend WithEvents lblMesa As System.Windows.Forms.Label
    Friend WithEvents txtBuscar As System.Windows.Forms.TextBox
    Friend WithEvents dgProductos As System.Windows.Forms.DataGridView
    Friend WithEvents txtCantidad As System.Windows.Forms.TextBox
    Friend WithEvents btnAgregar As Telerik.WinControls.UI.RadButton
    Friend WithEvents dgComanda As System.Windows.Forms.DataGridView
    Friend WithEvents lblTotal As System.Windows.Forms.Label
    Friend WithEvents btnComplementos As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnModificadores As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnObservaciones As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnEditar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnEliminar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnEnviar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
End Class
