<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProductoExtras
    Inherits Telerik.WinControls.UI.ShapedForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.dgExtras = New System.Windows.Forms.DataGridView()
        Me.txtidRenglon = New Telerik.WinControls.UI.RadTextBox()
        Me.txtidProducto = New Telerik.WinControls.UI.RadTextBox()
        Me.lblCodigo = New System.Windows.Forms.Label()
        Me.txtCodigo = New Telerik.WinControls.UI.RadTextBox()
        Me.lblCampo1 = New System.Windows.Forms.Label()
        Me.lblCampo2 = New System.Windows.Forms.Label()
        Me.lblCampo3 = New System.Windows.Forms.Label()
        Me.lblCampo4 = New System.Windows.Forms.Label()
        Me.txtidProductoHijo = New Telerik.WinControls.UI.RadTextBox()
        Me.txtCampo1 = New Telerik.WinControls.UI.RadTextBox()
        Me.txtCampo2 = New Telerik.WinControls.UI.RadTextBox()
        Me.txtCampo3 = New Telerik.WinControls.UI.RadTextBox()
        Me.txtCampo4 = New Telerik.WinControls.UI.RadTextBox()
        Me.RadPanel1 = New Telerik.WinControls.UI.RadPanel()
        Me.btnBuscar = New Telerik.WinControls.UI.RadButton()
        Me.btnLimpiar = New Telerik.WinControls.UI.RadButton()
        Me.btnGuardar = New Telerik.WinControls.UI.RadButton()
        Me.btnEliminar = New Telerik.WinControls.UI.RadButton()
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton()
        CType(Me.dgExtras, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtidRenglon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtidProducto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCodigo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtidProductoHijo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCampo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCampo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCampo3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCampo4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnBuscar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnLimpiar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnEliminar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(10, 12)
        Me.Label9.Name = "Label9"
        Me.Label9.Text = "Extras"
        '
        'txtidRenglon
        '
        Me.txtidRenglon.Location = New System.Drawing.Point(480, 12)
        Me.txtidRenglon.Name = "txtidRenglon"
        Me.txtidRenglon.Size = New System.Drawing.Size(41, 20)
        Me.txtidRenglon.Tag = "id"
        Me.txtidRenglon.Visible = False
        '
        'txtidProducto
        '
        Me.txtidProducto.Location = New System.Drawing.Point(430, 12)
        Me.txtidProducto.Name = "txtidProducto"
        Me.txtidProducto.Size = New System.Drawing.Size(41, 20)
        Me.txtidProducto.Tag = "Producto"
        Me.txtidProducto.Visible = False
        '
        'lblCodigo
        '
        Me.lblCodigo.AutoSize = True
        Me.lblCodigo.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodigo.Location = New System.Drawing.Point(10, 48)
        Me.lblCodigo.Name = "lblCodigo"
        Me.lblCodigo.Text = "Producto (código):"
        '
        'txtCodigo
        '
        Me.txtCodigo.MaxLength = 100
        Me.txtCodigo.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtCodigo.Location = New System.Drawing.Point(240, 45)
        Me.txtCodigo.Name = "txtCodigo"
        Me.txtCodigo.Size = New System.Drawing.Size(200, 20)
        Me.txtCodigo.TabIndex = 0
        Me.txtCodigo.Tag = "Producto"
        '
        'txtidProductoHijo
        '
        Me.txtidProductoHijo.Location = New System.Drawing.Point(380, 12)
        Me.txtidProductoHijo.Name = "txtidProductoHijo"
        Me.txtidProductoHijo.Size = New System.Drawing.Size(41, 20)
        Me.txtidProductoHijo.Tag = "Producto"
        Me.txtidProductoHijo.Visible = False
        '
        'lblCampo1
        '
        Me.lblCampo1.AutoSize = True
        Me.lblCampo1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCampo1.Location = New System.Drawing.Point(10, 74)
        Me.lblCampo1.Name = "lblCampo1"
        '
        'txtCampo1
        '
        Me.txtCampo1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtCampo1.Location = New System.Drawing.Point(240, 71)
        Me.txtCampo1.Name = "txtCampo1"
        Me.txtCampo1.Size = New System.Drawing.Size(150, 20)
        Me.txtCampo1.TabIndex = 1
        '
        'lblCampo2
        '
        Me.lblCampo2.AutoSize = True
        Me.lblCampo2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCampo2.Location = New System.Drawing.Point(10, 100)
        Me.lblCampo2.Name = "lblCampo2"
        '
        'txtCampo2
        '
        Me.txtCampo2.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtCampo2.Location = New System.Drawing.Point(240, 97)
        Me.txtCampo2.Name = "txtCampo2"
        Me.txtCampo2.Size = New System.Drawing.Size(150, 20)
        Me.txtCampo2.TabIndex = 2
        '
        'lblCampo3
        '
        Me.lblCampo3.AutoSize = True
        Me.lblCampo3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCampo3.Location = New System.Drawing.Point(10, 126)
        Me.lblCampo3.Name = "lblCampo3"
        '
        'txtCampo3
        '
        Me.txtCampo3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtCampo3.Location = New System.Drawing.Point(240, 123)
        Me.txtCampo3.Name = "txtCampo3"
        Me.txtCampo3.Size = New System.Drawing.Size(150, 20)
        Me.txtCampo3.TabIndex = 3
        '
        'lblCampo4
        '
        Me.lblCampo4.AutoSize = True
        Me.lblCampo4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCampo4.Location = New System.Drawing.Point(10, 152)
        Me.lblCampo4.Name = "lblCampo4"
        '
        'txtCampo4
        '
        Me.txtCampo4.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtCampo4.Location = New System.Drawing.Point(240, 149)
        Me.txtCampo4.Name = "txtCampo4"
        Me.txtCampo4.Size = New System.Drawing.Size(150, 20)
        Me.txtCampo4.TabIndex = 4
        '
        'dgExtras
        '
        Me.dgExtras.AllowUserToAddRows = False
        Me.dgExtras.AllowUserToDeleteRows = False
        Me.dgExtras.AllowUserToResizeRows = False
        Me.dgExtras.BackgroundColor = System.Drawing.Color.White
        Me.dgExtras.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgExtras.Location = New System.Drawing.Point(11, 177)
        Me.dgExtras.MultiSelect = False
        Me.dgExtras.Name = "dgExtras"
        Me.dgExtras.ReadOnly = True
        Me.dgExtras.RowHeadersVisible = False
        Me.dgExtras.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgExtras.Size = New System.Drawing.Size(515, 200)
        Me.dgExtras.TabIndex = 5
        '
        'RadPanel1
        '
        Me.RadPanel1.Controls.Add(Me.btnBuscar)
        Me.RadPanel1.Controls.Add(Me.btnLimpiar)
        Me.RadPanel1.Controls.Add(Me.btnGuardar)
        Me.RadPanel1.Controls.Add(Me.btnEliminar)
        Me.RadPanel1.Controls.Add(Me.btnCerrar)
        Me.RadPanel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RadPanel1.Location = New System.Drawing.Point(0, 383)
        Me.RadPanel1.Name = "RadPanel1"
        Me.RadPanel1.Size = New System.Drawing.Size(541, 50)
        Me.RadPanel1.TabIndex = 6
        '
        'btnBuscar
        '
        Me.btnBuscar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBuscar.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnBuscar.Image = My.Resources.Resources.Buscar
        Me.btnBuscar.Location = New System.Drawing.Point(14, 6)
        Me.btnBuscar.Name = "btnBuscar"
        Me.btnBuscar.Size = New System.Drawing.Size(83, 39)
        Me.btnBuscar.TabIndex = 0
        Me.btnBuscar.Text = "&Buscar"
        Me.btnBuscar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnLimpiar
        '
        Me.btnLimpiar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnLimpiar.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnLimpiar.Image = My.Resources.Resources._38
        Me.btnLimpiar.Location = New System.Drawing.Point(100, 6)
        Me.btnLimpiar.Name = "btnLimpiar"
        Me.btnLimpiar.Size = New System.Drawing.Size(83, 39)
        Me.btnLimpiar.TabIndex = 1
        Me.btnLimpiar.Text = "&Limpiar"
        Me.btnLimpiar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnGuardar
        '
        Me.btnGuardar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnGuardar.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnGuardar.Image = My.Resources.Resources.Save1
        Me.btnGuardar.Location = New System.Drawing.Point(186, 6)
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.Size = New System.Drawing.Size(83, 39)
        Me.btnGuardar.TabIndex = 2
        Me.btnGuardar.Text = "&Guardar"
        Me.btnGuardar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnEliminar
        '
        Me.btnEliminar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnEliminar.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnEliminar.Image = My.Resources.Resources.Actions_trash_empty_icon
        Me.btnEliminar.Location = New System.Drawing.Point(272, 6)
        Me.btnEliminar.Name = "btnEliminar"
        Me.btnEliminar.Size = New System.Drawing.Size(83, 39)
        Me.btnEliminar.TabIndex = 3
        Me.btnEliminar.Text = "&Eliminar"
        Me.btnEliminar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnCerrar
        '
        Me.btnCerrar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCerrar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCerrar.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnCerrar.Image = My.Resources.Resources.Close1
        Me.btnCerrar.Location = New System.Drawing.Point(358, 6)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.Size = New System.Drawing.Size(83, 39)
        Me.btnCerrar.TabIndex = 4
        Me.btnCerrar.Text = "&Cerrar"
        Me.btnCerrar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'frmProductoExtras
        '
        Me.AllowResize = False
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.CancelButton = Me.btnCerrar
        Me.ClientSize = New System.Drawing.Size(541, 433)
        Me.Controls.Add(Me.RadPanel1)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.dgExtras)
        Me.Controls.Add(Me.txtidRenglon)
        Me.Controls.Add(Me.txtidProducto)
        Me.Controls.Add(Me.lblCodigo)
        Me.Controls.Add(Me.txtCodigo)
        Me.Controls.Add(Me.txtidProductoHijo)
        Me.Controls.Add(Me.lblCampo1)
        Me.Controls.Add(Me.txtCampo1)
        Me.Controls.Add(Me.lblCampo2)
        Me.Controls.Add(Me.txtCampo2)
        Me.Controls.Add(Me.lblCampo3)
        Me.Controls.Add(Me.txtCampo3)
        Me.Controls.Add(Me.lblCampo4)
        Me.Controls.Add(Me.txtCampo4)
        Me.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Name = "frmProductoExtras"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Extras del producto"
        CType(Me.dgExtras, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtidRenglon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtidProducto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCodigo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtidProductoHijo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCampo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCampo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCampo3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCampo4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnBuscar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnLimpiar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnEliminar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents dgExtras As System.Windows.Forms.DataGridView
    Friend WithEvents txtidRenglon As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtidProducto As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents lblCodigo As System.Windows.Forms.Label
    Friend WithEvents txtCodigo As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents lblCampo1 As System.Windows.Forms.Label
    Friend WithEvents lblCampo2 As System.Windows.Forms.Label
    Friend WithEvents lblCampo3 As System.Windows.Forms.Label
    Friend WithEvents lblCampo4 As System.Windows.Forms.Label
    Friend WithEvents txtidProductoHijo As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtCampo1 As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtCampo2 As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtCampo3 As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtCampo4 As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadPanel1 As Telerik.WinControls.UI.RadPanel
    Friend WithEvents btnBuscar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnLimpiar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnGuardar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnEliminar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
End Class
