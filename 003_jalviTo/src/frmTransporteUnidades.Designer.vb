<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTransporteUnidades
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
        Me.txtidTransporteUnidad = New Telerik.WinControls.UI.RadTextBox()
        Me.lblUnidad = New System.Windows.Forms.Label()
        Me.txtUnidad = New Telerik.WinControls.UI.RadTextBox()
        Me.dgTransporteUnidades = New System.Windows.Forms.DataGridView()
        Me.btnBuscar = New Telerik.WinControls.UI.RadButton()
        Me.btnLimpiar = New Telerik.WinControls.UI.RadButton()
        Me.btnGuardar = New Telerik.WinControls.UI.RadButton()
        Me.btnEliminar = New Telerik.WinControls.UI.RadButton()
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton()
        CType(Me.txtidTransporteUnidad, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUnidad, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgTransporteUnidades, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnBuscar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnLimpiar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnEliminar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtidTransporteUnidad
        '
        Me.txtidTransporteUnidad.Location = New System.Drawing.Point(12, 10)
        Me.txtidTransporteUnidad.Size = New System.Drawing.Size(60, 20)
        Me.txtidTransporteUnidad.Name = "txtidTransporteUnidad"
        Me.txtidTransporteUnidad.TabIndex = 0
        Me.txtidTransporteUnidad.Visible = False
        '
        'lblUnidad
        '
        Me.lblUnidad.Location = New System.Drawing.Point(12, 14)
        Me.lblUnidad.Size = New System.Drawing.Size(150, 20)
        Me.lblUnidad.Name = "lblUnidad"
        Me.lblUnidad.TabIndex = 1
        Me.lblUnidad.Text = "Unidad:"
        '
        'txtUnidad
        '
        Me.txtUnidad.Location = New System.Drawing.Point(165, 12)
        Me.txtUnidad.Size = New System.Drawing.Size(300, 20)
        Me.txtUnidad.Name = "txtUnidad"
        Me.txtUnidad.TabIndex = 2
        Me.txtUnidad.Tag = "Unidad"
        '
        'dgTransporteUnidades
        '
        Me.dgTransporteUnidades.Location = New System.Drawing.Point(12, 47)
        Me.dgTransporteUnidades.Size = New System.Drawing.Size(560, 250)
        Me.dgTransporteUnidades.Name = "dgTransporteUnidades"
        Me.dgTransporteUnidades.TabIndex = 3
        Me.dgTransporteUnidades.AllowUserToAddRows = False
        Me.dgTransporteUnidades.ReadOnly = True
        Me.dgTransporteUnidades.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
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
        'frmTransporteUnidades
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(585, 352)
        Me.Controls.Add(Me.txtidTransporteUnidad)
        Me.Controls.Add(Me.lblUnidad)
        Me.Controls.Add(Me.txtUnidad)
        Me.Controls.Add(Me.dgTransporteUnidades)
        Me.Controls.Add(Me.btnBuscar)
        Me.Controls.Add(Me.btnLimpiar)
        Me.Controls.Add(Me.btnGuardar)
        Me.Controls.Add(Me.btnEliminar)
        Me.Controls.Add(Me.btnCerrar)
        Me.Name = "frmTransporteUnidades"
        Me.Text = "Unidades de transporte"
        CType(Me.txtidTransporteUnidad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUnidad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgTransporteUnidades, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnBuscar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnLimpiar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnEliminar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtidTransporteUnidad As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents lblUnidad As System.Windows.Forms.Label
    Friend WithEvents txtUnidad As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents dgTransporteUnidades As System.Windows.Forms.DataGridView
    Friend WithEvents btnBuscar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnLimpiar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnGuardar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnEliminar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
End Class
