<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmComplementoPagoEnEspecie33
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
        Me.lblCvePIC = New System.Windows.Forms.Label()
        Me.txtCvePIC = New System.Windows.Forms.TextBox()
        Me.lblFolioSolDon = New System.Windows.Forms.Label()
        Me.txtFolioSolDon = New System.Windows.Forms.TextBox()
        Me.lblPzaArtNombre = New System.Windows.Forms.Label()
        Me.txtPzaArtNombre = New System.Windows.Forms.TextBox()
        Me.lblPzaArtTecn = New System.Windows.Forms.Label()
        Me.txtPzaArtTecn = New System.Windows.Forms.TextBox()
        Me.lblPzaArtAProd = New System.Windows.Forms.Label()
        Me.txtPzaArtAProd = New System.Windows.Forms.TextBox()
        Me.lblPzaArtDim = New System.Windows.Forms.Label()
        Me.txtPzaArtDim = New System.Windows.Forms.TextBox()
        Me.btnGuardar = New Telerik.WinControls.UI.RadButton()
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton()
        Me.SuspendLayout()
        '
        'lblCvePIC
        '
        Me.lblCvePIC.Location = New System.Drawing.Point(12, 15)
        Me.lblCvePIC.Name = "lblCvePIC"
        Me.lblCvePIC.Size = New System.Drawing.Size(120, 13)
        Me.lblCvePIC.TabIndex = 0
        Me.lblCvePIC.Text = "CvePIC:"
        Me.lblCvePIC.AutoSize = True
        '
        'txtCvePIC
        '
        Me.txtCvePIC.Location = New System.Drawing.Point(150, 12)
        Me.txtCvePIC.Name = "txtCvePIC"
        Me.txtCvePIC.Size = New System.Drawing.Size(250, 20)
        Me.txtCvePIC.TabIndex = 1
        Me.txtCvePIC.Text = ""
        '
        'lblFolioSolDon
        '
        Me.lblFolioSolDon.Location = New System.Drawing.Point(12, 41)
        Me.lblFolioSolDon.Name = "lblFolioSolDon"
        Me.lblFolioSolDon.Size = New System.Drawing.Size(120, 13)
        Me.lblFolioSolDon.TabIndex = 2
        Me.lblFolioSolDon.Text = "FolioSolDon:"
        Me.lblFolioSolDon.AutoSize = True
        '
        'txtFolioSolDon
        '
        Me.txtFolioSolDon.Location = New System.Drawing.Point(150, 38)
        Me.txtFolioSolDon.Name = "txtFolioSolDon"
        Me.txtFolioSolDon.Size = New System.Drawing.Size(250, 20)
        Me.txtFolioSolDon.TabIndex = 3
        Me.txtFolioSolDon.Text = ""
        '
        'lblPzaArtNombre
        '
        Me.lblPzaArtNombre.Location = New System.Drawing.Point(12, 67)
        Me.lblPzaArtNombre.Name = "lblPzaArtNombre"
        Me.lblPzaArtNombre.Size = New System.Drawing.Size(120, 13)
        Me.lblPzaArtNombre.TabIndex = 4
        Me.lblPzaArtNombre.Text = "PzaArtNombre:"
        Me.lblPzaArtNombre.AutoSize = True
        '
        'txtPzaArtNombre
        '
        Me.txtPzaArtNombre.Location = New System.Drawing.Point(150, 64)
        Me.txtPzaArtNombre.Name = "txtPzaArtNombre"
        Me.txtPzaArtNombre.Size = New System.Drawing.Size(250, 20)
        Me.txtPzaArtNombre.TabIndex = 5
        Me.txtPzaArtNombre.Text = ""
        '
        'lblPzaArtTecn
        '
        Me.lblPzaArtTecn.Location = New System.Drawing.Point(12, 93)
        Me.lblPzaArtTecn.Name = "lblPzaArtTecn"
        Me.lblPzaArtTecn.Size = New System.Drawing.Size(120, 13)
        Me.lblPzaArtTecn.TabIndex = 6
        Me.lblPzaArtTecn.Text = "PzaArtTecn:"
        Me.lblPzaArtTecn.AutoSize = True
        '
        'txtPzaArtTecn
        '
        Me.txtPzaArtTecn.Location = New System.Drawing.Point(150, 90)
        Me.txtPzaArtTecn.Name = "txtPzaArtTecn"
        Me.txtPzaArtTecn.Size = New System.Drawing.Size(250, 20)
        Me.txtPzaArtTecn.TabIndex = 7
        Me.txtPzaArtTecn.Text = ""
        '
        'lblPzaArtAProd
        '
        Me.lblPzaArtAProd.Location = New System.Drawing.Point(12, 119)
        Me.lblPzaArtAProd.Name = "lblPzaArtAProd"
        Me.lblPzaArtAProd.Size = New System.Drawing.Size(120, 13)
        Me.lblPzaArtAProd.TabIndex = 8
        Me.lblPzaArtAProd.Text = "PzaArtAProd:"
        Me.lblPzaArtAProd.AutoSize = True
        '
        'txtPzaArtAProd
        '
        Me.txtPzaArtAProd.Location = New System.Drawing.Point(150, 116)
        Me.txtPzaArtAProd.Name = "txtPzaArtAProd"
        Me.txtPzaArtAProd.Size = New System.Drawing.Size(250, 20)
        Me.txtPzaArtAProd.TabIndex = 9
        Me.txtPzaArtAProd.Text = ""
        '
        'lblPzaArtDim
        '
        Me.lblPzaArtDim.Location = New System.Drawing.Point(12, 145)
        Me.lblPzaArtDim.Name = "lblPzaArtDim"
        Me.lblPzaArtDim.Size = New System.Drawing.Size(120, 13)
        Me.lblPzaArtDim.TabIndex = 10
        Me.lblPzaArtDim.Text = "PzaArtDim:"
        Me.lblPzaArtDim.AutoSize = True
        '
        'txtPzaArtDim
        '
        Me.txtPzaArtDim.Location = New System.Drawing.Point(150, 142)
        Me.txtPzaArtDim.Name = "txtPzaArtDim"
        Me.txtPzaArtDim.Size = New System.Drawing.Size(250, 20)
        Me.txtPzaArtDim.TabIndex = 11
        Me.txtPzaArtDim.Text = ""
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
        'frmComplementoPagoEnEspecie33
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(415, 218)
        Me.Controls.Add(Me.lblCvePIC)
        Me.Controls.Add(Me.txtCvePIC)
        Me.Controls.Add(Me.lblFolioSolDon)
        Me.Controls.Add(Me.txtFolioSolDon)
        Me.Controls.Add(Me.lblPzaArtNombre)
        Me.Controls.Add(Me.txtPzaArtNombre)
        Me.Controls.Add(Me.lblPzaArtTecn)
        Me.Controls.Add(Me.txtPzaArtTecn)
        Me.Controls.Add(Me.lblPzaArtAProd)
        Me.Controls.Add(Me.txtPzaArtAProd)
        Me.Controls.Add(Me.lblPzaArtDim)
        Me.Controls.Add(Me.txtPzaArtDim)
        Me.Controls.Add(Me.btnGuardar)
        Me.Controls.Add(Me.btnCerrar)
        Me.AcceptButton = Me.btnGuardar
        Me.CancelButton = Me.btnCerrar
        Me.Name = "frmComplementoPagoEnEspecie33"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Complemento pago en especie"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblCvePIC As System.Windows.Forms.Label
    Friend WithEvents txtCvePIC As System.Windows.Forms.TextBox
    Friend WithEvents lblFolioSolDon As System.Windows.Forms.Label
    Friend WithEvents txtFolioSolDon As System.Windows.Forms.TextBox
    Friend WithEvents lblPzaArtNombre As System.Windows.Forms.Label
    Friend WithEvents txtPzaArtNombre As System.Windows.Forms.TextBox
    Friend WithEvents lblPzaArtTecn As System.Windows.Forms.Label
    Friend WithEvents txtPzaArtTecn As System.Windows.Forms.TextBox
    Friend WithEvents lblPzaArtAProd As System.Windows.Forms.Label
    Friend WithEvents txtPzaArtAProd As System.Windows.Forms.TextBox
    Friend WithEvents lblPzaArtDim As System.Windows.Forms.Label
    Friend WithEvents txtPzaArtDim As System.Windows.Forms.TextBox
    Friend WithEvents btnGuardar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
End Class
