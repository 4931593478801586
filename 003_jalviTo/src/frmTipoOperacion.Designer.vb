<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTipoOperacion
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
        Me.txtTipoOperacion = New Telerik.WinControls.UI.RadTextBox
        Me.txtidTipoOperacion = New Telerik.WinControls.UI.RadTextBox
        Me.dgTipoOperacion = New System.Windows.Forms.DataGridView
        Me.btnGuardar = New Telerik.WinControls.UI.RadButton
        Me.btnEliminar = New Telerik.WinControls.UI.RadButton
        Me.btnBuscar = New Telerik.WinControls.UI.RadButton
        Me.btnLimpiar = New Telerik.WinControls.UI.RadButton
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton
        CType(Me.txtTipoOperacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtidTipoOperacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgTipoOperacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnEliminar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnBuscar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnLimpiar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Size = New System.Drawing.Size(110, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Tipo de operación:"
        '
        'txtTipoOperacion
        '
        Me.txtTipoOperacion.Location = New System.Drawing.Point(125, 12)
        Me.txtTipoOperacion.Size = New System.Drawing.Size(250, 22)
        Me.txtTipoOperacion.Name = "txtTipoOperacion"
        Me.txtTipoOperacion.TabIndex = 1
        '
        'txtidTipoOperacion
        '
        Me.txtidTipoOperacion.Location = New System.Drawing.Point(380, 12)
        Me.txtidTipoOperacion.Size = New System.Drawing.Size(40, 22)
        Me.txtidTipoOperacion.Name = "txtidTipoOperacion"
        Me.txtidTipoOperacion.TabIndex = 2
        Me.txtidTipoOperacion.Visible = False
        '
        'dgTipoOperacion
        '
        Me.dgTipoOperacion.AllowUserToAddRows = False
        Me.dgTipoOperacion.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgTipoOperacion.ReadOnly = True
        Me.dgTipoOperacion.Location = New System.Drawing.Point(12, 45)
        Me.dgTipoOperacion.Size = New System.Drawing.Size(496, 300)
        Me.dgTipoOperacion.Name = "dgTipoOperacion"
        Me.dgTipoOperacion.TabIndex = 3
        '
        'btnGuardar
        '
        Me.btnGuardar.Location = New System.Drawing.Point(12, 360)
        Me.btnGuardar.Size = New System.Drawing.Size(90, 32)
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.TabIndex = 4
        Me.btnGuardar.Text = "&Guardar"
        '
        'btnEliminar
        '
        Me.btnEliminar.Location = New System.Drawing.Point(110, 360)
        Me.btnEliminar.Size = New System.Drawing.Size(90, 32)
        Me.btnEliminar.Name = "btnEliminar"
        Me.btnEliminar.TabIndex = 5
        Me.btnEliminar.Text = "&Eliminar"
        '
        'btnBuscar
        '
        Me.btnBuscar.Location = New System.Drawing.Point(208, 360)
        Me.btnBuscar.Size = New System.Drawing.Size(90, 32)
        Me.btnBuscar.Name = "btnBuscar"
        Me.btnBuscar.TabIndex = 6
        Me.btnBuscar.Text = "&Buscar"
        '
        'btnLimpiar
        '
        Me.btnLimpiar.Location = New System.Drawing.Point(306, 360)
        Me.btnLimpiar.Size = New System.Drawing.Size(90, 32)
        Me.btnLimpiar.Name = "btnLimpiar"
        Me.btnLimpiar.TabIndex = 7
        Me.btnLimpiar.Text = "&Limpiar"
        '
        'btnCerrar
        '
        Me.btnCerrar.Location = New System.Drawing.Point(418, 360)
        Me.btnCerrar.Size = New System.Drawing.Size(90, 32)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.TabIndex = 8
        Me.btnCerrar.Text = "&Cerrar"
        '
        'frmTipoOperacion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(520, 420)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtTipoOperacion)
        Me.Controls.Add(Me.txtidTipoOperacion)
        Me.Controls.Add(Me.dgTipoOperacion)
        Me.Controls.Add(Me.btnGuardar)
        Me.Controls.Add(Me.btnEliminar)
        Me.Controls.Add(Me.btnBuscar)
        Me.Controls.Add(Me.btnLimpiar)
        Me.Controls.Add(Me.btnCerrar)
        Me.CancelButton = Me.btnCerrar
        Me.Name = "frmTipoOperacion"
        Me.Text = "Tipos de operación"
        CType(Me.txtTipoOperacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtidTipoOperacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgTipoOperacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnEliminar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnBuscar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnLimpiar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtTipoOperacion As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtidTipoOperacion As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents dgTipoOperacion As System.Windows.Forms.DataGridView
    Friend WithEvents btnGuardar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnEliminar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnBuscar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnLimpiar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
End Class
