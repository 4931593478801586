<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProcesoTempladora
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
        Me.txtidProcesoTempladora = New Telerik.WinControls.UI.RadTextBox()
        Me.lblClaveProcesoTempladora = New System.Windows.Forms.Label()
        Me.txtClaveProcesoTempladora = New Telerik.WinControls.UI.RadTextBox()
        Me.lblColor = New System.Windows.Forms.Label()
        Me.btnColor = New Telerik.WinControls.UI.RadButton()
        Me.txtColor = New Telerik.WinControls.UI.RadTextBox()
        Me.dgProcesoTempladora = New System.Windows.Forms.DataGridView()
        Me.btnBuscar = New Telerik.WinControls.UI.RadButton()
        Me.btnLimpiar = New Telerik.WinControls.UI.RadButton()
        Me.btnGuardar = New Telerik.WinControls.UI.RadButton()
        Me.btnEliminar = New Telerik.WinControls.UI.RadButton()
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton()
        CType(Me.txtidProcesoTempladora, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtClaveProcesoTempladora, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtColor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgProcesoTempladora, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnBuscar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnLimpiar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnEliminar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnColor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Me.btnColor.Location = New System.Drawing.Point(475, 40)
        Me.btnColor.Size = New System.Drawing.Size(90, 24)
        Me.btnColor.Name = "btnColor"
        Me.btnColor.Text = "C&olor..."
        '
        'txtidProcesoTempladora
        '
        Me.txtidProcesoTempladora.Location = New System.Drawing.Point(12, 10)
        Me.txtidProcesoTempladora.Size = New System.Drawing.Size(60, 20)
        Me.txtidProcesoTempladora.Name = "txtidProcesoTempladora"
        Me.txtidProcesoTempladora.TabIndex = 0
        Me.txtidProcesoTempladora.Visible = False
        '
        'lblClaveProcesoTempladora
        '
        Me.lblClaveProcesoTempladora.Location = New System.Drawing.Point(12, 14)
        Me.lblClaveProcesoTempladora.Size = New System.Drawing.Size(150, 20)
        Me.lblClaveProcesoTempladora.Name = "lblClaveProcesoTempladora"
        Me.lblClaveProcesoTempladora.TabIndex = 1
        Me.lblClaveProcesoTempladora.Text = "Clave del proceso:"
        '
        'txtClaveProcesoTempladora
        '
        Me.txtClaveProcesoTempladora.Location = New System.Drawing.Point(165, 12)
        Me.txtClaveProcesoTempladora.Size = New System.Drawing.Size(300, 20)
        Me.txtClaveProcesoTempladora.Name = "txtClaveProcesoTempladora"
        Me.txtClaveProcesoTempladora.TabIndex = 2
        Me.txtClaveProcesoTempladora.Tag = "Clave del proceso"
        '
        'lblColor
        '
        Me.lblColor.Location = New System.Drawing.Point(12, 44)
        Me.lblColor.Size = New System.Drawing.Size(150, 20)
        Me.lblColor.Name = "lblColor"
        Me.lblColor.TabIndex = 3
        Me.lblColor.Text = "Color:"
        '
        'txtColor
        '
        Me.txtColor.Location = New System.Drawing.Point(165, 42)
        Me.txtColor.Size = New System.Drawing.Size(300, 20)
        Me.txtColor.Name = "txtColor"
        Me.txtColor.TabIndex = 4
        Me.txtColor.Tag = "Color"
        '
        'dgProcesoTempladora
        '
        Me.dgProcesoTempladora.Location = New System.Drawing.Point(12, 77)
        Me.dgProcesoTempladora.Size = New System.Drawing.Size(560, 250)
        Me.dgProcesoTempladora.Name = "dgProcesoTempladora"
        Me.dgProcesoTempladora.TabIndex = 5
        Me.dgProcesoTempladora.AllowUserToAddRows = False
        Me.dgProcesoTempladora.ReadOnly = True
        Me.dgProcesoTempladora.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'btnBuscar
        '
        Me.btnBuscar.Location = New System.Drawing.Point(12, 337)
        Me.btnBuscar.Size = New System.Drawing.Size(90, 30)
        Me.btnBuscar.Name = "btnBuscar"
        Me.btnBuscar.TabIndex = 6
        Me.btnBuscar.Text = "&Buscar"
        '
        'btnLimpiar
        '
        Me.btnLimpiar.Location = New System.Drawing.Point(110, 337)
        Me.btnLimpiar.Size = New System.Drawing.Size(90, 30)
        Me.btnLimpiar.Name = "btnLimpiar"
        Me.btnLimpiar.TabIndex = 7
        Me.btnLimpiar.Text = "&Limpiar"
        '
        'btnGuardar
        '
        Me.btnGuardar.Location = New System.Drawing.Point(208, 337)
        Me.btnGuardar.Size = New System.Drawing.Size(90, 30)
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.TabIndex = 8
        Me.btnGuardar.Text = "&Guardar"
        '
        'btnEliminar
        '
        Me.btnEliminar.Location = New System.Drawing.Point(306, 337)
        Me.btnEliminar.Size = New System.Drawing.Size(90, 30)
        Me.btnEliminar.Name = "btnEliminar"
        Me.btnEliminar.TabIndex = 9
        Me.btnEliminar.Text = "&Eliminar"
        '
        'btnCerrar
        '
        Me.btnCerrar.Location = New System.Drawing.Point(404, 337)
        Me.btnCerrar.Size = New System.Drawing.Size(90, 30)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.TabIndex = 10
        Me.btnCerrar.Text = "&Cerrar"
        '
        'frmProcesoTempladora
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(585, 382)
        Me.Controls.Add(Me.txtidProcesoTempladora)
        Me.Controls.Add(Me.btnColor)
        Me.Controls.Add(Me.lblClaveProcesoTempladora)
        Me.Controls.Add(Me.txtClaveProcesoTempladora)
        Me.Controls.Add(Me.lblColor)
        Me.Controls.Add(Me.txtColor)
        Me.Controls.Add(Me.dgProcesoTempladora)
        Me.Controls.Add(Me.btnBuscar)
        Me.Controls.Add(Me.btnLimpiar)
        Me.Controls.Add(Me.btnGuardar)
        Me.Controls.Add(Me.btnEliminar)
        Me.Controls.Add(Me.btnCerrar)
        Me.Name = "frmProcesoTempladora"
        Me.Text = "Procesos de templadora"
        CType(Me.txtidProcesoTempladora, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtClaveProcesoTempladora, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtColor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgProcesoTempladora, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnBuscar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnLimpiar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnEliminar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnColor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtidProcesoTempladora As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents lblClaveProcesoTempladora As System.Windows.Forms.Label
    Friend WithEvents txtClaveProcesoTempladora As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents lblColor As System.Windows.Forms.Label
    Friend WithEvents txtColor As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents dgProcesoTempladora As System.Windows.Forms.DataGridView
    Friend WithEvents btnBuscar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnLimpiar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnGuardar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnEliminar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnColor As Telerik.WinControls.UI.RadButton
End Class
