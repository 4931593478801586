<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmObraTipoOtroDocumento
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
        Me.txtidObraTipoOtroDocumento = New Telerik.WinControls.UI.RadTextBox()
        Me.lblObraTipoOtroDocumento = New System.Windows.Forms.Label()
        Me.txtObraTipoOtroDocumento = New Telerik.WinControls.UI.RadTextBox()
        Me.dgObraTipoOtroDocumento = New System.Windows.Forms.DataGridView()
        Me.btnBuscar = New Telerik.WinControls.UI.RadButton()
        Me.btnLimpiar = New Telerik.WinControls.UI.RadButton()
        Me.btnGuardar = New Telerik.WinControls.UI.RadButton()
        Me.btnEliminar = New Telerik.WinControls.UI.RadButton()
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton()
        CType(Me.txtidObraTipoOtroDocumento, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObraTipoOtroDocumento, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgObraTipoOtroDocumento, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnBuscar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnLimpiar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnEliminar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtidObraTipoOtroDocumento
        '
        Me.txtidObraTipoOtroDocumento.Location = New System.Drawing.Point(12, 10)
        Me.txtidObraTipoOtroDocumento.Size = New System.Drawing.Size(60, 20)
        Me.txtidObraTipoOtroDocumento.Name = "txtidObraTipoOtroDocumento"
        Me.txtidObraTipoOtroDocumento.TabIndex = 0
        Me.txtidObraTipoOtroDocumento.Visible = False
        '
        'lblObraTipoOtroDocumento
        '
        Me.lblObraTipoOtroDocumento.Location = New System.Drawing.Point(12, 14)
        Me.lblObraTipoOtroDocumento.Size = New System.Drawing.Size(150, 20)
        Me.lblObraTipoOtroDocumento.Name = "lblObraTipoOtroDocumento"
        Me.lblObraTipoOtroDocumento.TabIndex = 1
        Me.lblObraTipoOtroDocumento.Text = "Otro documento:"
        '
        'txtObraTipoOtroDocumento
        '
        Me.txtObraTipoOtroDocumento.Location = New System.Drawing.Point(165, 12)
        Me.txtObraTipoOtroDocumento.Size = New System.Drawing.Size(300, 20)
        Me.txtObraTipoOtroDocumento.Name = "txtObraTipoOtroDocumento"
        Me.txtObraTipoOtroDocumento.TabIndex = 2
        Me.txtObraTipoOtroDocumento.Tag = "Otro documento"
        '
        'dgObraTipoOtroDocumento
        '
        Me.dgObraTipoOtroDocumento.Location = New System.Drawing.Point(12, 47)
        Me.dgObraTipoOtroDocumento.Size = New System.Drawing.Size(560, 250)
        Me.dgObraTipoOtroDocumento.Name = "dgObraTipoOtroDocumento"
        Me.dgObraTipoOtroDocumento.TabIndex = 3
        Me.dgObraTipoOtroDocumento.AllowUserToAddRows = False
        Me.dgObraTipoOtroDocumento.ReadOnly = True
        Me.dgObraTipoOtroDocumento.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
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
        'frmObraTipoOtroDocumento
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(585, 352)
        Me.Controls.Add(Me.txtidObraTipoOtroDocumento)
        Me.Controls.Add(Me.lblObraTipoOtroDocumento)
        Me.Controls.Add(Me.txtObraTipoOtroDocumento)
        Me.Controls.Add(Me.dgObraTipoOtroDocumento)
        Me.Controls.Add(Me.btnBuscar)
        Me.Controls.Add(Me.btnLimpiar)
        Me.Controls.Add(Me.btnGuardar)
        Me.Controls.Add(Me.btnEliminar)
        Me.Controls.Add(Me.btnCerrar)
        Me.Name = "frmObraTipoOtroDocumento"
        Me.Text = "Otros tipos de documento de obra"
        CType(Me.txtidObraTipoOtroDocumento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtObraTipoOtroDocumento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgObraTipoOtroDocumento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnBuscar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnLimpiar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnEliminar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtidObraTipoOtroDocumento As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents lblObraTipoOtroDocumento As System.Windows.Forms.Label
    Friend WithEvents txtObraTipoOtroDocumento As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents dgObraTipoOtroDocumento As System.Windows.Forms.DataGridView
    Friend WithEvents btnBuscar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnLimpiar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnGuardar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnEliminar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
End Class
