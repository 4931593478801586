<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTipoProductoDetalle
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
        Me.dgTipoProductoDetalle = New System.Windows.Forms.DataGridView()
        Me.txtidTipoProductoDetalle = New Telerik.WinControls.UI.RadTextBox()
        Me.txtidTipoProducto = New Telerik.WinControls.UI.RadTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtTipoProductoDetalle = New Telerik.WinControls.UI.RadTextBox()
        Me.RadPanel1 = New Telerik.WinControls.UI.RadPanel()
        Me.btnBuscar = New Telerik.WinControls.UI.RadButton()
        Me.btnLimpiar = New Telerik.WinControls.UI.RadButton()
        Me.btnGuardar = New Telerik.WinControls.UI.RadButton()
        Me.btnEliminar = New Telerik.WinControls.UI.RadButton()
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton()
        CType(Me.dgTipoProductoDetalle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtidTipoProductoDetalle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtidTipoProducto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTipoProductoDetalle, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Label9.Text = "Sub familias"
        '
        'txtidTipoProductoDetalle
        '
        Me.txtidTipoProductoDetalle.Location = New System.Drawing.Point(480, 12)
        Me.txtidTipoProductoDetalle.Name = "txtidTipoProductoDetalle"
        Me.txtidTipoProductoDetalle.Size = New System.Drawing.Size(41, 20)
        Me.txtidTipoProductoDetalle.Tag = "idTipoProductoDetalle"
        Me.txtidTipoProductoDetalle.Visible = False
        '
        'txtidTipoProducto
        '
        Me.txtidTipoProducto.Location = New System.Drawing.Point(430, 12)
        Me.txtidTipoProducto.Name = "txtidTipoProducto"
        Me.txtidTipoProducto.Size = New System.Drawing.Size(41, 20)
        Me.txtidTipoProducto.Tag = "Familia"
        Me.txtidTipoProducto.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(10, 48)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Sub familia:"
        '
        'txtTipoProductoDetalle
        '
        Me.txtTipoProductoDetalle.MaxLength = 250
        Me.txtTipoProductoDetalle.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtTipoProductoDetalle.Location = New System.Drawing.Point(130, 45)
        Me.txtTipoProductoDetalle.Name = "txtTipoProductoDetalle"
        Me.txtTipoProductoDetalle.Size = New System.Drawing.Size(395, 20)
        Me.txtTipoProductoDetalle.TabIndex = 0
        Me.txtTipoProductoDetalle.Tag = "Sub familia"
        '
        'dgTipoProductoDetalle
        '
        Me.dgTipoProductoDetalle.AllowUserToAddRows = False
        Me.dgTipoProductoDetalle.AllowUserToDeleteRows = False
        Me.dgTipoProductoDetalle.AllowUserToResizeRows = False
        Me.dgTipoProductoDetalle.BackgroundColor = System.Drawing.Color.White
        Me.dgTipoProductoDetalle.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgTipoProductoDetalle.Location = New System.Drawing.Point(11, 77)
        Me.dgTipoProductoDetalle.MultiSelect = False
        Me.dgTipoProductoDetalle.Name = "dgTipoProductoDetalle"
        Me.dgTipoProductoDetalle.ReadOnly = True
        Me.dgTipoProductoDetalle.RowHeadersVisible = False
        Me.dgTipoProductoDetalle.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgTipoProductoDetalle.Size = New System.Drawing.Size(515, 300)
        Me.dgTipoProductoDetalle.TabIndex = 1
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
        Me.RadPanel1.TabIndex = 2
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
        'frmTipoProductoDetalle
        '
        Me.AllowResize = False
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.CancelButton = Me.btnCerrar
        Me.ClientSize = New System.Drawing.Size(541, 433)
        Me.Controls.Add(Me.RadPanel1)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.dgTipoProductoDetalle)
        Me.Controls.Add(Me.txtidTipoProductoDetalle)
        Me.Controls.Add(Me.txtidTipoProducto)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtTipoProductoDetalle)
        Me.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Name = "frmTipoProductoDetalle"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sub familias de productos"
        CType(Me.dgTipoProductoDetalle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtidTipoProductoDetalle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtidTipoProducto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTipoProductoDetalle, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents dgTipoProductoDetalle As System.Windows.Forms.DataGridView
    Friend WithEvents txtidTipoProductoDetalle As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtidTipoProducto As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtTipoProductoDetalle As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadPanel1 As Telerik.WinControls.UI.RadPanel
    Friend WithEvents btnBuscar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnLimpiar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnGuardar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnEliminar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
End Class
