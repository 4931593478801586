<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDatosNotario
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
        Me.txtidDatosNotario = New Telerik.WinControls.UI.RadTextBox()
        Me.lblNumNotaria = New System.Windows.Forms.Label()
        Me.txtNumNotaria = New Telerik.WinControls.UI.RadTextBox()
        Me.lblEntidadFederativa = New System.Windows.Forms.Label()
        Me.txtEntidadFederativa = New Telerik.WinControls.UI.RadTextBox()
        Me.lblAdscripcion = New System.Windows.Forms.Label()
        Me.txtAdscripcion = New Telerik.WinControls.UI.RadTextBox()
        Me.lblCURP = New System.Windows.Forms.Label()
        Me.txtCURP = New Telerik.WinControls.UI.RadTextBox()
        Me.btnGuardar = New Telerik.WinControls.UI.RadButton()
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton()
        CType(Me.txtidDatosNotario, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNumNotaria, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEntidadFederativa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAdscripcion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCURP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtidDatosNotario
        '
        Me.txtidDatosNotario.Location = New System.Drawing.Point(12, 10)
        Me.txtidDatosNotario.Size = New System.Drawing.Size(60, 20)
        Me.txtidDatosNotario.Name = "txtidDatosNotario"
        Me.txtidDatosNotario.TabIndex = 0
        Me.txtidDatosNotario.Visible = False
        '
        'lblNumNotaria
        '
        Me.lblNumNotaria.Location = New System.Drawing.Point(12, 14)
        Me.lblNumNotaria.Size = New System.Drawing.Size(150, 20)
        Me.lblNumNotaria.Name = "lblNumNotaria"
        Me.lblNumNotaria.TabIndex = 1
        Me.lblNumNotaria.Text = "Número de notaría:"
        '
        'txtNumNotaria
        '
        Me.txtNumNotaria.Location = New System.Drawing.Point(165, 12)
        Me.txtNumNotaria.Size = New System.Drawing.Size(300, 20)
        Me.txtNumNotaria.Name = "txtNumNotaria"
        Me.txtNumNotaria.TabIndex = 2
        Me.txtNumNotaria.Tag = "Número de notaría"
        '
        'lblEntidadFederativa
        '
        Me.lblEntidadFederativa.Location = New System.Drawing.Point(12, 44)
        Me.lblEntidadFederativa.Size = New System.Drawing.Size(150, 20)
        Me.lblEntidadFederativa.Name = "lblEntidadFederativa"
        Me.lblEntidadFederativa.TabIndex = 3
        Me.lblEntidadFederativa.Text = "Entidad federativa:"
        '
        'txtEntidadFederativa
        '
        Me.txtEntidadFederativa.Location = New System.Drawing.Point(165, 42)
        Me.txtEntidadFederativa.Size = New System.Drawing.Size(300, 20)
        Me.txtEntidadFederativa.Name = "txtEntidadFederativa"
        Me.txtEntidadFederativa.TabIndex = 4
        Me.txtEntidadFederativa.Tag = "Entidad federativa"
        '
        'lblAdscripcion
        '
        Me.lblAdscripcion.Location = New System.Drawing.Point(12, 74)
        Me.lblAdscripcion.Size = New System.Drawing.Size(150, 20)
        Me.lblAdscripcion.Name = "lblAdscripcion"
        Me.lblAdscripcion.TabIndex = 5
        Me.lblAdscripcion.Text = "Adscripción:"
        '
        'txtAdscripcion
        '
        Me.txtAdscripcion.Location = New System.Drawing.Point(165, 72)
        Me.txtAdscripcion.Size = New System.Drawing.Size(300, 20)
        Me.txtAdscripcion.Name = "txtAdscripcion"
        Me.txtAdscripcion.TabIndex = 6
        Me.txtAdscripcion.Tag = "Adscripción"
        '
        'lblCURP
        '
        Me.lblCURP.Location = New System.Drawing.Point(12, 104)
        Me.lblCURP.Size = New System.Drawing.Size(150, 20)
        Me.lblCURP.Name = "lblCURP"
        Me.lblCURP.TabIndex = 7
        Me.lblCURP.Text = "CURP del notario:"
        '
        'txtCURP
        '
        Me.txtCURP.Location = New System.Drawing.Point(165, 102)
        Me.txtCURP.Size = New System.Drawing.Size(300, 20)
        Me.txtCURP.Name = "txtCURP"
        Me.txtCURP.TabIndex = 8
        Me.txtCURP.Tag = "CURP"
        '
        'btnGuardar
        '
        Me.btnGuardar.Location = New System.Drawing.Point(277, 142)
        Me.btnGuardar.Size = New System.Drawing.Size(90, 30)
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.TabIndex = 9
        Me.btnGuardar.Text = "&Guardar"
        '
        'btnCerrar
        '
        Me.btnCerrar.Location = New System.Drawing.Point(375, 142)
        Me.btnCerrar.Size = New System.Drawing.Size(90, 30)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.TabIndex = 10
        Me.btnCerrar.Text = "&Cerrar"
        '
        'frmDatosNotario
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(480, 187)
        Me.Controls.Add(Me.txtidDatosNotario)
        Me.Controls.Add(Me.lblNumNotaria)
        Me.Controls.Add(Me.txtNumNotaria)
        Me.Controls.Add(Me.lblEntidadFederativa)
        Me.Controls.Add(Me.txtEntidadFederativa)
        Me.Controls.Add(Me.lblAdscripcion)
        Me.Controls.Add(Me.txtAdscripcion)
        Me.Controls.Add(Me.lblCURP)
        Me.Controls.Add(Me.txtCURP)
        Me.Controls.Add(Me.btnGuardar)
        Me.Controls.Add(Me.btnCerrar)
        Me.Name = "frmDatosNotario"
        Me.Text = "Datos del notario"
        CType(Me.txtidDatosNotario, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNumNotaria, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEntidadFederativa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAdscripcion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCURP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtidDatosNotario As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents lblNumNotaria As System.Windows.Forms.Label
    Friend WithEvents txtNumNotaria As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents lblEntidadFederativa As System.Windows.Forms.Label
    Friend WithEvents txtEntidadFederativa As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents lblAdscripcion As System.Windows.Forms.Label
    Friend WithEvents txtAdscripcion As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents lblCURP As System.Windows.Forms.Label
    Friend WithEvents txtCURP As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents btnGuardar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
End Class
