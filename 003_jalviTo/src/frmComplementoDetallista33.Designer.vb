<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmComplementoDetallista33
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
        Me.lblNumeroPedido = New System.Windows.Forms.Label()
        Me.txtNumeroPedido = New System.Windows.Forms.TextBox()
        Me.lblFechaPedido = New System.Windows.Forms.Label()
        Me.txtFechaPedido = New System.Windows.Forms.TextBox()
        Me.lblNumeroRemision = New System.Windows.Forms.Label()
        Me.txtNumeroRemision = New System.Windows.Forms.TextBox()
        Me.lblNumeroContraRecibo = New System.Windows.Forms.Label()
        Me.txtNumeroContraRecibo = New System.Windows.Forms.TextBox()
        Me.lblFechaContraRecibo = New System.Windows.Forms.Label()
        Me.txtFechaContraRecibo = New System.Windows.Forms.TextBox()
        Me.lblGLNComprador = New System.Windows.Forms.Label()
        Me.txtGLNComprador = New System.Windows.Forms.TextBox()
        Me.lblDptoLiverpool = New System.Windows.Forms.Label()
        Me.txtDptoLiverpool = New System.Windows.Forms.TextBox()
        Me.lblGLNVendedor = New System.Windows.Forms.Label()
        Me.txtGLNVendedor = New System.Windows.Forms.TextBox()
        Me.lblNumeroEmisor = New System.Windows.Forms.Label()
        Me.txtNumeroEmisor = New System.Windows.Forms.TextBox()
        Me.btnGuardar = New Telerik.WinControls.UI.RadButton()
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton()
        Me.SuspendLayout()
        '
        'lblNumeroPedido
        '
        Me.lblNumeroPedido.Location = New System.Drawing.Point(12, 15)
        Me.lblNumeroPedido.Name = "lblNumeroPedido"
        Me.lblNumeroPedido.Size = New System.Drawing.Size(120, 13)
        Me.lblNumeroPedido.TabIndex = 0
        Me.lblNumeroPedido.Text = "NumeroPedido:"
        Me.lblNumeroPedido.AutoSize = True
        '
        'txtNumeroPedido
        '
        Me.txtNumeroPedido.Location = New System.Drawing.Point(150, 12)
        Me.txtNumeroPedido.Name = "txtNumeroPedido"
        Me.txtNumeroPedido.Size = New System.Drawing.Size(250, 20)
        Me.txtNumeroPedido.TabIndex = 1
        Me.txtNumeroPedido.Text = ""
        '
        'lblFechaPedido
        '
        Me.lblFechaPedido.Location = New System.Drawing.Point(12, 41)
        Me.lblFechaPedido.Name = "lblFechaPedido"
        Me.lblFechaPedido.Size = New System.Drawing.Size(120, 13)
        Me.lblFechaPedido.TabIndex = 2
        Me.lblFechaPedido.Text = "FechaPedido:"
        Me.lblFechaPedido.AutoSize = True
        '
        'txtFechaPedido
        '
        Me.txtFechaPedido.Location = New System.Drawing.Point(150, 38)
        Me.txtFechaPedido.Name = "txtFechaPedido"
        Me.txtFechaPedido.Size = New System.Drawing.Size(250, 20)
        Me.txtFechaPedido.TabIndex = 3
        Me.txtFechaPedido.Text = ""
        '
        'lblNumeroRemision
        '
        Me.lblNumeroRemision.Location = New System.Drawing.Point(12, 67)
        Me.lblNumeroRemision.Name = "lblNumeroRemision"
        Me.lblNumeroRemision.Size = New System.Drawing.Size(120, 13)
        Me.lblNumeroRemision.TabIndex = 4
        Me.lblNumeroRemision.Text = "NumeroRemision:"
        Me.lblNumeroRemision.AutoSize = True
        '
        'txtNumeroRemision
        '
        Me.txtNumeroRemision.Location = New System.Drawing.Point(150, 64)
        Me.txtNumeroRemision.Name = "txtNumeroRemision"
        Me.txtNumeroRemision.Size = New System.Drawing.Size(250, 20)
        Me.txtNumeroRemision.TabIndex = 5
        Me.txtNumeroRemision.Text = ""
        '
        'lblNumeroContraRecibo
        '
        Me.lblNumeroContraRecibo.Location = New System.Drawing.Point(12, 93)
        Me.lblNumeroContraRecibo.Name = "lblNumeroContraRecibo"
        Me.lblNumeroContraRecibo.Size = New System.Drawing.Size(120, 13)
        Me.lblNumeroContraRecibo.TabIndex = 6
        Me.lblNumeroContraRecibo.Text = "NumeroContraRecibo:"
        Me.lblNumeroContraRecibo.AutoSize = True
        '
        'txtNumeroContraRecibo
        '
        Me.txtNumeroContraRecibo.Location = New System.Drawing.Point(150, 90)
        Me.txtNumeroContraRecibo.Name = "txtNumeroContraRecibo"
        Me.txtNumeroContraRecibo.Size = New System.Drawing.Size(250, 20)
        Me.txtNumeroContraRecibo.TabIndex = 7
        Me.txtNumeroContraRecibo.Text = ""
        '
        'lblFechaContraRecibo
        '
        Me.lblFechaContraRecibo.Location = New System.Drawing.Point(12, 119)
        Me.lblFechaContraRecibo.Name = "lblFechaContraRecibo"
        Me.lblFechaContraRecibo.Size = New System.Drawing.Size(120, 13)
        Me.lblFechaContraRecibo.TabIndex = 8
        Me.lblFechaContraRecibo.Text = "FechaContraRecibo:"
        Me.lblFechaContraRecibo.AutoSize = True
        '
        'txtFechaContraRecibo
        '
        Me.txtFechaContraRecibo.Location = New System.Drawing.Point(150, 116)
        Me.txtFechaContraRecibo.Name = "txtFechaContraRecibo"
        Me.txtFechaContraRecibo.Size = New System.Drawing.Size(250, 20)
        Me.txtFechaContraRecibo.TabIndex = 9
        Me.txtFechaContraRecibo.Text = ""
        '
        'lblGLNComprador
        '
        Me.lblGLNComprador.Location = New System.Drawing.Point(12, 145)
        Me.lblGLNComprador.Name = "lblGLNComprador"
        Me.lblGLNComprador.Size = New System.Drawing.Size(120, 13)
        Me.lblGLNComprador.TabIndex = 10
        Me.lblGLNComprador.Text = "GLNComprador:"
        Me.lblGLNComprador.AutoSize = True
        '
        'txtGLNComprador
        '
        Me.txtGLNComprador.Location = New System.Drawing.Point(150, 142)
        Me.txtGLNComprador.Name = "txtGLNComprador"
        Me.txtGLNComprador.Size = New System.Drawing.Size(250, 20)
        Me.txtGLNComprador.TabIndex = 11
        Me.txtGLNComprador.Text = ""
        '
        'lblDptoLiverpool
        '
        Me.lblDptoLiverpool.Location = New System.Drawing.Point(12, 171)
        Me.lblDptoLiverpool.Name = "lblDptoLiverpool"
        Me.lblDptoLiverpool.Size = New System.Drawing.Size(120, 13)
        Me.lblDptoLiverpool.TabIndex = 12
        Me.lblDptoLiverpool.Text = "DptoLiverpool:"
        Me.lblDptoLiverpool.AutoSize = True
        '
        'txtDptoLiverpool
        '
        Me.txtDptoLiverpool.Location = New System.Drawing.Point(150, 168)
        Me.txtDptoLiverpool.Name = "txtDptoLiverpool"
        Me.txtDptoLiverpool.Size = New System.Drawing.Size(250, 20)
        Me.txtDptoLiverpool.TabIndex = 13
        Me.txtDptoLiverpool.Text = ""
        '
        'lblGLNVendedor
        '
        Me.lblGLNVendedor.Location = New System.Drawing.Point(12, 197)
        Me.lblGLNVendedor.Name = "lblGLNVendedor"
        Me.lblGLNVendedor.Size = New System.Drawing.Size(120, 13)
        Me.lblGLNVendedor.TabIndex = 14
        Me.lblGLNVendedor.Text = "GLNVendedor:"
        Me.lblGLNVendedor.AutoSize = True
        '
        'txtGLNVendedor
        '
        Me.txtGLNVendedor.Location = New System.Drawing.Point(150, 194)
        Me.txtGLNVendedor.Name = "txtGLNVendedor"
        Me.txtGLNVendedor.Size = New System.Drawing.Size(250, 20)
        Me.txtGLNVendedor.TabIndex = 15
        Me.txtGLNVendedor.Text = ""
        '
        'lblNumeroEmisor
        '
        Me.lblNumeroEmisor.Location = New System.Drawing.Point(12, 223)
        Me.lblNumeroEmisor.Name = "lblNumeroEmisor"
        Me.lblNumeroEmisor.Size = New System.Drawing.Size(120, 13)
        Me.lblNumeroEmisor.TabIndex = 16
        Me.lblNumeroEmisor.Text = "NumeroEmisor:"
        Me.lblNumeroEmisor.AutoSize = True
        '
        'txtNumeroEmisor
        '
        Me.txtNumeroEmisor.Location = New System.Drawing.Point(150, 220)
        Me.txtNumeroEmisor.Name = "txtNumeroEmisor"
        Me.txtNumeroEmisor.Size = New System.Drawing.Size(250, 20)
        Me.txtNumeroEmisor.TabIndex = 17
        Me.txtNumeroEmisor.Text = ""
        '
        'btnGuardar
        '
        Me.btnGuardar.Location = New System.Drawing.Point(230, 256)
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.Size = New System.Drawing.Size(80, 30)
        Me.btnGuardar.TabIndex = 18
        Me.btnGuardar.Text = "Guardar"
        '
        'btnCerrar
        '
        Me.btnCerrar.Location = New System.Drawing.Point(320, 256)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.Size = New System.Drawing.Size(80, 30)
        Me.btnCerrar.TabIndex = 19
        Me.btnCerrar.Text = "Cerrar"
        '
        'frmComplementoDetallista33
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(415, 296)
        Me.Controls.Add(Me.lblNumeroPedido)
        Me.Controls.Add(Me.txtNumeroPedido)
        Me.Controls.Add(Me.lblFechaPedido)
        Me.Controls.Add(Me.txtFechaPedido)
        Me.Controls.Add(Me.lblNumeroRemision)
        Me.Controls.Add(Me.txtNumeroRemision)
        Me.Controls.Add(Me.lblNumeroContraRecibo)
        Me.Controls.Add(Me.txtNumeroContraRecibo)
        Me.Controls.Add(Me.lblFechaContraRecibo)
        Me.Controls.Add(Me.txtFechaContraRecibo)
        Me.Controls.Add(Me.lblGLNComprador)
        Me.Controls.Add(Me.txtGLNComprador)
        Me.Controls.Add(Me.lblDptoLiverpool)
        Me.Controls.Add(Me.txtDptoLiverpool)
        Me.Controls.Add(Me.lblGLNVendedor)
        Me.Controls.Add(Me.txtGLNVendedor)
        Me.Controls.Add(Me.lblNumeroEmisor)
        Me.Controls.Add(Me.txtNumeroEmisor)
        Me.Controls.Add(Me.btnGuardar)
        Me.Controls.Add(Me.btnCerrar)
        Me.AcceptButton = Me.btnGuardar
        Me.CancelButton = Me.btnCerrar
        Me.Name = "frmComplementoDetallista33"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Complemento Detallista"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblNumeroPedido As System.Windows.Forms.Label
    Friend WithEvents txtNumeroPedido As System.Windows.Forms.TextBox
    Friend WithEvents lblFechaPedido As System.Windows.Forms.Label
    Friend WithEvents txtFechaPedido As System.Windows.Forms.TextBox
    Friend WithEvents lblNumeroRemision As System.Windows.Forms.Label
    Friend WithEvents txtNumeroRemision As System.Windows.Forms.TextBox
    Friend WithEvents lblNumeroContraRecibo As System.Windows.Forms.Label
    Friend WithEvents txtNumeroContraRecibo As System.Windows.Forms.TextBox
    Friend WithEvents lblFechaContraRecibo As System.Windows.Forms.Label
    Friend WithEvents txtFechaContraRecibo As System.Windows.Forms.TextBox
    Friend WithEvents lblGLNComprador As System.Windows.Forms.Label
    Friend WithEvents txtGLNComprador As System.Windows.Forms.TextBox
    Friend WithEvents lblDptoLiverpool As System.Windows.Forms.Label
    Friend WithEvents txtDptoLiverpool As System.Windows.Forms.TextBox
    Friend WithEvents lblGLNVendedor As System.Windows.Forms.Label
    Friend WithEvents txtGLNVendedor As System.Windows.Forms.TextBox
    Friend WithEvents lblNumeroEmisor As System.Windows.Forms.Label
    Friend WithEvents txtNumeroEmisor As System.Windows.Forms.TextBox
    Friend WithEvents btnGuardar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
End Class
