<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmObraTipoDocumento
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
        Me.txtidObraTipoDocumento = New Telerik.WinControls.UI.RadTextBox()
        Me.lblObraTipoDocumento = New System.Windows.Forms.Label()
        Me.txtObraTipoDocumento = New Telerik.WinControls.UI.RadTextBox()
        Me.dgObraTipoDocumento = New System.Windows.Forms.DataGridView()
        Me.btnBuscar = New Telerik.WinControls.UI.RadButton()
        Me.btnLimpiar = New Telerik.WinControls.UI.RadButton()
        Me.btnGuardar = New Telerik.WinControls.UI.RadButton()
        Me.btnEliminar = New Telerik.WinControls.UI.RadButton()
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton()
        CType(Me.txtidObraTipoDocumento, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObraTipoDocumento, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgObraTipoDocumento, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnBuscar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnLimpiar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnEliminar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtidObraTipoDocumento
        '
        Me.txtidObraTipoDocumento.Location = New System.Drawing.Point(12, 10)
        Me.txtidObraTipoDocumento.Size = New System.Drawing.Size(60, 20)
        Me.txtidObraTipoDocumento.Name = "txtidObraTipoDocumento"
        Me.txtidObraTipoDocumento.TabIndex = 0
        Me.txtidObraTipoDocumento.Visible = False
        '
        'lblObraTipoDocumento
        '
        Me.lblObraTipoDocumento.Location = New System.Drawing.Point(12, 14)
        Me.lblObraTipoDocumento.Size = New System.Drawing.Size(150, 20)
        Me.lblObraTipoDocumento.Name = "lblObraTipoDocumento"
        Me.lblObraTipoDocumento.TabIndex = 1
        Me.lblObraTipoDocumento.Text = "Tipo de documento:"
        '
        'txtObraTipoDocumento
        '
        Me.txtObraTipoDocumento.Location = New System.Drawing.Point(165, 12)
        Me.txtObraTipoDocumento.Size = New System.Drawing.Size(300, 20)
        Me.txtObraTipoDocumento.Name = "txtObraTipoDocumento"
        Me.txtObraTipoDocumento.TabIndex = 2
        Me.txtObraTipoDocumento.Tag = "Tipo de documento"
        '
        'dgObraTipoDocumento
        '
        Me.dgObraTipoDocumento.Location = New System.Drawing.Point(12, 47)
        Me.dgObraTipoDocumento.Size = New System.Drawing.Size(560, 250)
        Me.dgObraTipoDocumento.Name = "dgObraTipoDocumento"
        Me.dgObraTipoDocumento.TabIndex = 3
        Me.dgObraTipoDocumento.AllowUserToAddRows = False
        Me.dgObraTipoDocumento.ReadOnly = True
        Me.dgObraTipoDocumento.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'btnBuscar
        '
        Me.btnBuscar.Location = New System.Drawing.Point(12, 307)
        Me.btnBuscar.Size = New System.Drawing.Size(90, 30)
        Me.btnBuscar.Name = "btnBuscar"
        Me.btnBuscar.TabIndex = 4
        Me.btnBuscar.Text = "&Buscar"
        '
        'btnLimpiar
        '
        Me.btnLimpiar.Location = New System.Drawing.Point(110, 307)
        Me.btnLimpiar.Size = New System.Drawing.Size(90, 30)
        Me.btnLimpiar.Name = "btnLimpiar"
        Me.btnLimpiar.TabIndex = 5
        Me.btnLimpiar.Text = "&Limpiar"
        '
        'btnGuardar
        '
        Me.btnGuardar.Location = New System.Drawing.Point(208, 307)
        Me.btnGuardar.Size = New System.Drawing.Size(90, 30)
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.TabIndex = 6
        Me.btnGuardar.Text = "&Guardar"
        '
        'btnEliminar
        '
        Me.btnEliminar.Location = New System.Drawing.Point(306, 307)
        Me.btnEliminar.Size = New System.Drawing.Size(90, 30)
        Me.btnEliminar.Name = "btnEliminar"
        Me.btnEliminar.TabIndex = 7
        Me.btnEliminar.Text = "&Eliminar"
        '
        'btnCerrar
        '
        Me.btnCerrar.Location = New System.Drawing.Point(404, 307)
        Me.btnCerrar.Size = New System.Drawing.Size(90, 30)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.TabIndex = 8
        Me.btnCerrar.Text = "&Cerrar"
        '
        'frmObraTipoDocumento
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(585, 352)
        Me.Controls.Add(Me.txtidObraTipoDocumento)
        Me.Controls.Add(Me.lblObraTipoDocumento)
        Me.Controls.Add(Me.txtObraTipoDocumento)
        Me.Controls.Add(Me.dgObraTipoDocumento)
        Me.Controls.Add(Me.btnBuscar)
        Me.Controls.Add(Me.btnLimpiar)
        Me.Controls.Add(Me.btnGuardar)
        Me.Controls.Add(Me.btnEliminar)
        Me.Controls.Add(Me.btnCerrar)
        Me.Name = "frmObraTipoDocumento"
        Me.Text = "Tipos de documento de obra"
        CType(Me.txtidObraTipoDocumento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtObraTipoDocumento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgObraTipoDocumento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnBuscar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnLimpiar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnEliminar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtidObraTipoDocumento As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents lblObraTipoDocumento As System.Windows.Forms.Label
    Friend WithEvents txtObraTipoDocumento As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents dgObraTipoDocumento As System.Windows.Forms.DataGridView
    Friend WithEvents btnBuscar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnLimpiar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnGuardar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnEliminar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
End Class
