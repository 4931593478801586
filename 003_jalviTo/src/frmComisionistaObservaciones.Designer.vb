<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmComisionistaObservaciones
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
        Me.lblComisionista = New System.Windows.Forms.Label
        Me.txtObservaciones = New System.Windows.Forms.TextBox
        Me.dgObservaciones = New System.Windows.Forms.DataGridView
        Me.btnGuardar = New Telerik.WinControls.UI.RadButton
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton
        CType(Me.dgObservaciones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblComisionista
        '
        Me.lblComisionista.Location = New System.Drawing.Point(12, 12)
        Me.lblComisionista.Size = New System.Drawing.Size(600, 20)
        Me.lblComisionista.Name = "lblComisionista"
        Me.lblComisionista.TabIndex = 0
        '
        'txtObservaciones
        '
        Me.txtObservaciones.Multiline = True
        Me.txtObservaciones.Location = New System.Drawing.Point(12, 40)
        Me.txtObservaciones.Size = New System.Drawing.Size(616, 70)
        Me.txtObservaciones.Name = "txtObservaciones"
        Me.txtObservaciones.TabIndex = 1
        '
        'dgObservaciones
        '
        Me.dgObservaciones.AllowUserToAddRows = False
        Me.dgObservaciones.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgObservaciones.ReadOnly = True
        Me.dgObservaciones.Location = New System.Drawing.Point(12, 120)
        Me.dgObservaciones.Size = New System.Drawing.Size(616, 270)
        Me.dgObservaciones.Name = "dgObservaciones"
        Me.dgObservaciones.TabIndex = 2
        '
        'btnGuardar
        '
        Me.btnGuardar.Location = New System.Drawing.Point(440, 400)
        Me.btnGuardar.Size = New System.Drawing.Size(90, 32)
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.TabIndex = 3
        Me.btnGuardar.Text = "&Guardar"
        '
        'btnCerrar
        '
        Me.btnCerrar.Location = New System.Drawing.Point(538, 400)
        Me.btnCerrar.Size = New System.Drawing.Size(90, 32)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.TabIndex = 4
        Me.btnCerrar.Text = "&Cerrar"
        '
        'frmComisionistaObservaciones
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(640, 450)
        Me.Controls.Add(Me.lblComisionista)
        Me.Controls.Add(Me.txtObservaciones)
        Me.Controls.Add(Me.dgObservaciones)
        Me.Controls.Add(Me.btnGuardar)
        Me.Controls.Add(Me.btnCerrar)
        Me.CancelButton = Me.btnCerrar
        Me.Name = "frmComisionistaObservaciones"
        Me.Text = "Observaciones del comisionista"
        CType(Me.dgObservaciones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblComisionista As System.Windows.Forms.Label
    Friend WithEvents txtObservaciones As System.Windows.Forms.TextBox
    Friend WithEvents dgObservaciones As System.Windows.Forms.DataGridView
    Friend WithEvents btnGuardar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
End Class
