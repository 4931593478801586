<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSistemaDEMO
    Inherits Telerik.WinControls.UI.ShapedForm

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblEmpresa = New System.Windows.Forms.Label()
        Me.lblCodigoActivacion = New System.Windows.Forms.Label()
        Me.txtCodigoActivacion = New System.Windows.Forms.TextBox()
        Me.btnActivar = New Telerik.WinControls.UI.RadButton()
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton()
        CType(Me.btnActivar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblEmpresa
        '
        Me.lblEmpresa.Text = ""
        Me.lblEmpresa.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEmpresa.Location = New System.Drawing.Point(18, 9)
        Me.lblEmpresa.Name = "lblEmpresa"
        Me.lblEmpresa.Size = New System.Drawing.Size(320, 23)
        Me.lblEmpresa.TabIndex = 0
        '
        'lblCodigoActivacion
        '
        Me.lblCodigoActivacion.Text = "&Código de activación"
        Me.lblCodigoActivacion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCodigoActivacion.Location = New System.Drawing.Point(18, 37)
        Me.lblCodigoActivacion.Name = "lblCodigoActivacion"
        Me.lblCodigoActivacion.Size = New System.Drawing.Size(320, 20)
        Me.lblCodigoActivacion.TabIndex = 1
        '
        'txtCodigoActivacion
        '
        Me.txtCodigoActivacion.Tag = "Código de activación"
        Me.txtCodigoActivacion.MaxLength = 50
        Me.txtCodigoActivacion.Location = New System.Drawing.Point(20, 60)
        Me.txtCodigoActivacion.Name = "txtCodigoActivacion"
        Me.txtCodigoActivacion.Size = New System.Drawing.Size(315, 20)
        Me.txtCodigoActivacion.TabIndex = 2
        '
        'btnActivar
        '
        Me.btnActivar.BackColor = System.Drawing.Color.Transparent
        Me.btnActivar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnActivar.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnActivar.Image = My.Resources.Resources.Ok
        Me.btnActivar.Text = "&Activar"
        Me.btnActivar.Location = New System.Drawing.Point(60, 100)
        Me.btnActivar.Name = "btnActivar"
        Me.btnActivar.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnActivar.Size = New System.Drawing.Size(100, 35)
        Me.btnActivar.TabIndex = 3
        Me.btnActivar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnCerrar
        '
        Me.btnCerrar.BackColor = System.Drawing.Color.Transparent
        Me.btnCerrar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCerrar.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnCerrar.Image = My.Resources.Resources.Close1
        Me.btnCerrar.Text = "&Cerrar"
        Me.btnCerrar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCerrar.Location = New System.Drawing.Point(185, 100)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnCerrar.Size = New System.Drawing.Size(100, 35)
        Me.btnCerrar.TabIndex = 4
        Me.btnCerrar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'frmSistemaDEMO
        '
        Me.AcceptButton = Me.btnActivar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.CancelButton = Me.btnCerrar
        Me.ClientSize = New System.Drawing.Size(355, 155)
        Me.Controls.Add(Me.btnCerrar)
        Me.Controls.Add(Me.btnActivar)
        Me.Controls.Add(Me.txtCodigoActivacion)
        Me.Controls.Add(Me.lblCodigoActivacion)
        Me.Controls.Add(Me.lblEmpresa)
        Me.ForeColor = System.Drawing.Color.MidnightBlue
        Me.AllowResize = False
        Me.Name = "frmSistemaDEMO"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sistema DEMO"
        CType(Me.btnActivar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblEmpresa As System.Windows.Forms.Label
    Friend WithEvents lblCodigoActivacion As System.Windows.Forms.Label
    Friend WithEvents txtCodigoActivacion As System.Windows.Forms.TextBox
    Friend WithEvents btnActivar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
End Class
