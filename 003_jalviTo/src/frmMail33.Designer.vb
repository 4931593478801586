<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMail33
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
        Me.lblPara = New System.Windows.Forms.Label()
        Me.txtEmail = New System.Windows.Forms.TextBox()
        Me.lblAsunto = New System.Windows.Forms.Label()
        Me.txtAsunto = New System.Windows.Forms.TextBox()
        Me.lblXML = New System.Windows.Forms.Label()
        Me.txtArchivoXML = New System.Windows.Forms.TextBox()
        Me.lblPDF = New System.Windows.Forms.Label()
        Me.txtArchivoPDF = New System.Windows.Forms.TextBox()
        Me.lblMensaje = New System.Windows.Forms.Label()
        Me.txtMensaje = New System.Windows.Forms.TextBox()
        Me.btnEnviar = New Telerik.WinControls.UI.RadButton()
        Me.btnCancelar = New Telerik.WinControls.UI.RadButton()
        Me.SuspendLayout()
        '
        'lblPara
        '
        Me.lblPara.Location = New System.Drawing.Point(12, 15)
        Me.lblPara.Name = "lblPara"
        Me.lblPara.Size = New System.Drawing.Size(40, 13)
        Me.lblPara.TabIndex = 0
        Me.lblPara.Text = "Para:"
        Me.lblPara.AutoSize = True
        '
        'txtEmail
        '
        Me.txtEmail.Location = New System.Drawing.Point(100, 12)
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(400, 20)
        Me.txtEmail.TabIndex = 1
        Me.txtEmail.Text = ""
        '
        'lblAsunto
        '
        Me.lblAsunto.Location = New System.Drawing.Point(12, 41)
        Me.lblAsunto.Name = "lblAsunto"
        Me.lblAsunto.Size = New System.Drawing.Size(50, 13)
        Me.lblAsunto.TabIndex = 2
        Me.lblAsunto.Text = "Asunto:"
        Me.lblAsunto.AutoSize = True
        '
        'txtAsunto
        '
        Me.txtAsunto.Location = New System.Drawing.Point(100, 38)
        Me.txtAsunto.Name = "txtAsunto"
        Me.txtAsunto.Size = New System.Drawing.Size(400, 20)
        Me.txtAsunto.TabIndex = 3
        Me.txtAsunto.Text = ""
        '
        'lblXML
        '
        Me.lblXML.Location = New System.Drawing.Point(12, 67)
        Me.lblXML.Name = "lblXML"
        Me.lblXML.Size = New System.Drawing.Size(40, 13)
        Me.lblXML.TabIndex = 4
        Me.lblXML.Text = "XML:"
        Me.lblXML.AutoSize = True
        '
        'txtArchivoXML
        '
        Me.txtArchivoXML.Location = New System.Drawing.Point(100, 64)
        Me.txtArchivoXML.Name = "txtArchivoXML"
        Me.txtArchivoXML.Size = New System.Drawing.Size(400, 20)
        Me.txtArchivoXML.TabIndex = 5
        Me.txtArchivoXML.Text = ""
        Me.txtArchivoXML.ReadOnly = True
        '
        'lblPDF
        '
        Me.lblPDF.Location = New System.Drawing.Point(12, 93)
        Me.lblPDF.Name = "lblPDF"
        Me.lblPDF.Size = New System.Drawing.Size(40, 13)
        Me.lblPDF.TabIndex = 6
        Me.lblPDF.Text = "PDF:"
        Me.lblPDF.AutoSize = True
        '
        'txtArchivoPDF
        '
        Me.txtArchivoPDF.Location = New System.Drawing.Point(100, 90)
        Me.txtArchivoPDF.Name = "txtArchivoPDF"
        Me.txtArchivoPDF.Size = New System.Drawing.Size(400, 20)
        Me.txtArchivoPDF.TabIndex = 7
        Me.txtArchivoPDF.Text = ""
        Me.txtArchivoPDF.ReadOnly = True
        '
        'lblMensaje
        '
        Me.lblMensaje.Location = New System.Drawing.Point(12, 119)
        Me.lblMensaje.Name = "lblMensaje"
        Me.lblMensaje.Size = New System.Drawing.Size(60, 13)
        Me.lblMensaje.TabIndex = 8
        Me.lblMensaje.Text = "Mensaje:"
        Me.lblMensaje.AutoSize = True
        '
        'txtMensaje
        '
        Me.txtMensaje.Location = New System.Drawing.Point(100, 116)
        Me.txtMensaje.Name = "txtMensaje"
        Me.txtMensaje.Size = New System.Drawing.Size(400, 150)
        Me.txtMensaje.TabIndex = 9
        Me.txtMensaje.Text = ""
        Me.txtMensaje.Multiline = True
        '
        'btnEnviar
        '
        Me.btnEnviar.Location = New System.Drawing.Point(330, 280)
        Me.btnEnviar.Name = "btnEnviar"
        Me.btnEnviar.Size = New System.Drawing.Size(80, 30)
        Me.btnEnviar.TabIndex = 10
        Me.btnEnviar.Text = "Enviar"
        '
        'btnCancelar
        '
        Me.btnCancelar.Location = New System.Drawing.Point(420, 280)
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.Size = New System.Drawing.Size(80, 30)
        Me.btnCancelar.TabIndex = 11
        Me.btnCancelar.Text = "Cancelar"
        '
        'frmMail33
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(520, 330)
        Me.Controls.Add(Me.lblPara)
        Me.Controls.Add(Me.txtEmail)
        Me.Controls.Add(Me.lblAsunto)
        Me.Controls.Add(Me.txtAsunto)
        Me.Controls.Add(Me.lblXML)
        Me.Controls.Add(Me.txtArchivoXML)
        Me.Controls.Add(Me.lblPDF)
        Me.Controls.Add(Me.txtArchivoPDF)
        Me.Controls.Add(Me.lblMensaje)
        Me.Controls.Add(Me.txtMensaje)
        Me.Controls.Add(Me.btnEnviar)
        Me.Controls.Add(Me.btnCancelar)
        Me.CancelButton = Me.btnCancelar
        Me.Name = "frmMail33"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Enviar comprobante por correo"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblPara As System.Windows.Forms.Label
    Friend WithEvents txtEmail As System.Windows.Forms.TextBox
    Friend WithEvents lblAsunto As System.Windows.Forms.Label
    Friend WithEvents txtAsunto As System.Windows.Forms.TextBox
    Friend WithEvents lblXML As System.Windows.Forms.Label
    Friend WithEvents txtArchivoXML As System.Windows.Forms.TextBox
    Friend WithEvents lblPDF As System.Windows.Forms.Label
    Friend WithEvents txtArchivoPDF As System.Windows.Forms.TextBox
    Friend WithEvents lblMensaje As System.Windows.Forms.Label
    Friend WithEvents txtMensaje As System.Windows.Forms.TextBox
    Friend WithEvents btnEnviar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnCancelar As Telerik.WinControls.UI.RadButton
End Class
