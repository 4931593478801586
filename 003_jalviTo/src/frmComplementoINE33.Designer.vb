<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmComplementoINE33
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
        Me.lblTipoProceso = New System.Windows.Forms.Label()
        Me.txtTipoProceso = New System.Windows.Forms.TextBox()
        Me.lblTipoComite = New System.Windows.Forms.Label()
        Me.txtTipoComite = New System.Windows.Forms.TextBox()
        Me.lblidContabilidad = New System.Windows.Forms.Label()
        Me.txtidContabilidad = New System.Windows.Forms.TextBox()
        Me.lblClaveEntidad = New System.Windows.Forms.Label()
        Me.txtClaveEntidad = New System.Windows.Forms.TextBox()
        Me.lblAmbito = New System.Windows.Forms.Label()
        Me.txtAmbito = New System.Windows.Forms.TextBox()
        Me.lblidContabilidadEntidad = New System.Windows.Forms.Label()
        Me.txtidContabilidadEntidad = New System.Windows.Forms.TextBox()
        Me.btnGuardar = New Telerik.WinControls.UI.RadButton()
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton()
        Me.SuspendLayout()
        '
        'lblTipoProceso
        '
        Me.lblTipoProceso.Location = New System.Drawing.Point(12, 15)
        Me.lblTipoProceso.Name = "lblTipoProceso"
        Me.lblTipoProceso.Size = New System.Drawing.Size(120, 13)
        Me.lblTipoProceso.TabIndex = 0
        Me.lblTipoProceso.Text = "TipoProceso:"
        Me.lblTipoProceso.AutoSize = True
        '
        'txtTipoProceso
        '
        Me.txtTipoProceso.Location = New System.Drawing.Point(150, 12)
        Me.txtTipoProceso.Name = "txtTipoProceso"
        Me.txtTipoProceso.Size = New System.Drawing.Size(250, 20)
        Me.txtTipoProceso.TabIndex = 1
        Me.txtTipoProceso.Text = ""
        '
        'lblTipoComite
        '
        Me.lblTipoComite.Location = New System.Drawing.Point(12, 41)
        Me.lblTipoComite.Name = "lblTipoComite"
        Me.lblTipoComite.Size = New System.Drawing.Size(120, 13)
        Me.lblTipoComite.TabIndex = 2
        Me.lblTipoComite.Text = "TipoComite:"
        Me.lblTipoComite.AutoSize = True
        '
        'txtTipoComite
        '
        Me.txtTipoComite.Location = New System.Drawing.Point(150, 38)
        Me.txtTipoComite.Name = "txtTipoComite"
        Me.txtTipoComite.Size = New System.Drawing.Size(250, 20)
        Me.txtTipoComite.TabIndex = 3
        Me.txtTipoComite.Text = ""
        '
        'lblidContabilidad
        '
        Me.lblidContabilidad.Location = New System.Drawing.Point(12, 67)
        Me.lblidContabilidad.Name = "lblidContabilidad"
        Me.lblidContabilidad.Size = New System.Drawing.Size(120, 13)
        Me.lblidContabilidad.TabIndex = 4
        Me.lblidContabilidad.Text = "idContabilidad:"
        Me.lblidContabilidad.AutoSize = True
        '
        'txtidContabilidad
        '
        Me.txtidContabilidad.Location = New System.Drawing.Point(150, 64)
        Me.txtidContabilidad.Name = "txtidContabilidad"
        Me.txtidContabilidad.Size = New System.Drawing.Size(250, 20)
        Me.txtidContabilidad.TabIndex = 5
        Me.txtidContabilidad.Text = ""
        '
        'lblClaveEntidad
        '
        Me.lblClaveEntidad.Location = New System.Drawing.Point(12, 93)
        Me.lblClaveEntidad.Name = "lblClaveEntidad"
        Me.lblClaveEntidad.Size = New System.Drawing.Size(120, 13)
        Me.lblClaveEntidad.TabIndex = 6
        Me.lblClaveEntidad.Text = "ClaveEntidad:"
        Me.lblClaveEntidad.AutoSize = True
        '
        'txtClaveEntidad
        '
        Me.txtClaveEntidad.Location = New System.Drawing.Point(150, 90)
        Me.txtClaveEntidad.Name = "txtClaveEntidad"
        Me.txtClaveEntidad.Size = New System.Drawing.Size(250, 20)
        Me.txtClaveEntidad.TabIndex = 7
        Me.txtClaveEntidad.Text = ""
        '
        'lblAmbito
        '
        Me.lblAmbito.Location = New System.Drawing.Point(12, 119)
        Me.lblAmbito.Name = "lblAmbito"
        Me.lblAmbito.Size = New System.Drawing.Size(120, 13)
        Me.lblAmbito.TabIndex = 8
        Me.lblAmbito.Text = "Ambito:"
        Me.lblAmbito.AutoSize = True
        '
        'txtAmbito
        '
        Me.txtAmbito.Location = New System.Drawing.Point(150, 116)
        Me.txtAmbito.Name = "txtAmbito"
        Me.txtAmbito.Size = New System.Drawing.Size(250, 20)
        Me.txtAmbito.TabIndex = 9
        Me.txtAmbito.Text = ""
        '
        'lblidContabilidadEntidad
        '
        Me.lblidContabilidadEntidad.Location = New System.Drawing.Point(12, 145)
        Me.lblidContabilidadEntidad.Name = "lblidContabilidadEntidad"
        Me.lblidContabilidadEntidad.Size = New System.Drawing.Size(120, 13)
        Me.lblidContabilidadEntidad.TabIndex = 10
        Me.lblidContabilidadEntidad.Text = "idContabilidadEntidad:"
        Me.lblidContabilidadEntidad.AutoSize = True
        '
        'txtidContabilidadEntidad
        '
        Me.txtidContabilidadEntidad.Location = New System.Drawing.Point(150, 142)
        Me.txtidContabilidadEntidad.Name = "txtidContabilidadEntidad"
        Me.txtidContabilidadEntidad.Size = New System.Drawing.Size(250, 20)
        Me.txtidContabilidadEntidad.TabIndex = 11
        Me.txtidContabilidadEntidad.Text = ""
        '
        'btnGuardar
        '
        Me.btnGuardar.Location = New System.Drawing.Point(230, 178)
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.Size = New System.Drawing.Size(80, 30)
        Me.btnGuardar.TabIndex = 12
        Me.btnGuardar.Text = "Guardar"
        '
        'btnCerrar
        '
        Me.btnCerrar.Location = New System.Drawing.Point(320, 178)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.Size = New System.Drawing.Size(80, 30)
        Me.btnCerrar.TabIndex = 13
        Me.btnCerrar.Text = "Cerrar"
        '
        'frmComplementoINE33
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(415, 218)
        Me.Controls.Add(Me.lblTipoProceso)
        Me.Controls.Add(Me.txtTipoProceso)
        Me.Controls.Add(Me.lblTipoComite)
        Me.Controls.Add(Me.txtTipoComite)
        Me.Controls.Add(Me.lblidContabilidad)
        Me.Controls.Add(Me.txtidContabilidad)
        Me.Controls.Add(Me.lblClaveEntidad)
        Me.Controls.Add(Me.txtClaveEntidad)
        Me.Controls.Add(Me.lblAmbito)
        Me.Controls.Add(Me.txtAmbito)
        Me.Controls.Add(Me.lblidContabilidadEntidad)
        Me.Controls.Add(Me.txtidContabilidadEntidad)
        Me.Controls.Add(Me.btnGuardar)
        Me.Controls.Add(Me.btnCerrar)
        Me.AcceptButton = Me.btnGuardar
        Me.CancelButton = Me.btnCerrar
        Me.Name = "frmComplementoINE33"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Complemento INE"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblTipoProceso As System.Windows.Forms.Label
    Friend WithEvents txtTipoProceso As System.Windows.Forms.TextBox
    Friend WithEvents lblTipoComite As System.Windows.Forms.Label
    Friend WithEvents txtTipoComite As System.Windows.Forms.TextBox
    Friend WithEvents lblidContabilidad As System.Windows.Forms.Label
    Friend WithEvents txtidContabilidad As System.Windows.Forms.TextBox
    Friend WithEvents lblClaveEntidad As System.Windows.Forms.Label
    Friend WithEvents txtClaveEntidad As System.Windows.Forms.TextBox
    Friend WithEvents lblAmbito As System.Windows.Forms.Label
    Friend WithEvents txtAmbito As System.Windows.Forms.TextBox
    Friend WithEvents lblidContabilidadEntidad As System.Windows.Forms.Label
    Friend WithEvents txtidContabilidadEntidad As System.Windows.Forms.TextBox
    Friend WithEvents btnGuardar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
End Class
