<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEmpresaCertificado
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
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.lblRutaCertificado = New System.Windows.Forms.Label()
        Me.txtRutaCertificado = New System.Windows.Forms.TextBox()
        Me.btnCertificado = New Telerik.WinControls.UI.RadButton()
        Me.lblRutaLlavePrivada = New System.Windows.Forms.Label()
        Me.txtRutaLlavePrivada = New System.Windows.Forms.TextBox()
        Me.btnLlavePrivada = New Telerik.WinControls.UI.RadButton()
        Me.lblContrasena = New System.Windows.Forms.Label()
        Me.txtContrasena = New System.Windows.Forms.TextBox()
        Me.lblSerie = New System.Windows.Forms.Label()
        Me.txtSerie = New System.Windows.Forms.TextBox()
        Me.lblVigencia = New System.Windows.Forms.Label()
        Me.txtVigencia = New System.Windows.Forms.TextBox()
        Me.btnBuscar = New Telerik.WinControls.UI.RadButton()
        Me.btnGuardar = New Telerik.WinControls.UI.RadButton()
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton()
        Me.dgCertificados = New System.Windows.Forms.DataGridView()
        CType(Me.btnCertificado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnLlavePrivada, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnBuscar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgCertificados, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OpenFileDialog1
        '
        '
        'lblRutaCertificado
        '
        Me.lblRutaCertificado.Text = "Certificado (.cer)"
        Me.lblRutaCertificado.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRutaCertificado.Location = New System.Drawing.Point(15, 15)
        Me.lblRutaCertificado.Name = "lblRutaCertificado"
        Me.lblRutaCertificado.Size = New System.Drawing.Size(120, 20)
        Me.lblRutaCertificado.TabIndex = 0
        '
        'txtRutaCertificado
        '
        Me.txtRutaCertificado.Tag = "Certificado"
        Me.txtRutaCertificado.Location = New System.Drawing.Point(140, 15)
        Me.txtRutaCertificado.Name = "txtRutaCertificado"
        Me.txtRutaCertificado.Size = New System.Drawing.Size(330, 20)
        Me.txtRutaCertificado.TabIndex = 1
        '
        'btnCertificado
        '
        Me.btnCertificado.BackColor = System.Drawing.Color.Transparent
        Me.btnCertificado.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCertificado.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnCertificado.Text = "..."
        Me.btnCertificado.Location = New System.Drawing.Point(478, 13)
        Me.btnCertificado.Name = "btnCertificado"
        Me.btnCertificado.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnCertificado.Size = New System.Drawing.Size(35, 24)
        Me.btnCertificado.TabIndex = 2
        Me.btnCertificado.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblRutaLlavePrivada
        '
        Me.lblRutaLlavePrivada.Text = "Llave privada (.key)"
        Me.lblRutaLlavePrivada.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRutaLlavePrivada.Location = New System.Drawing.Point(15, 42)
        Me.lblRutaLlavePrivada.Name = "lblRutaLlavePrivada"
        Me.lblRutaLlavePrivada.Size = New System.Drawing.Size(120, 20)
        Me.lblRutaLlavePrivada.TabIndex = 3
        '
        'txtRutaLlavePrivada
        '
        Me.txtRutaLlavePrivada.Tag = "Llave privada"
        Me.txtRutaLlavePrivada.Location = New System.Drawing.Point(140, 42)
        Me.txtRutaLlavePrivada.Name = "txtRutaLlavePrivada"
        Me.txtRutaLlavePrivada.Size = New System.Drawing.Size(330, 20)
        Me.txtRutaLlavePrivada.TabIndex = 4
        '
        'btnLlavePrivada
        '
        Me.btnLlavePrivada.BackColor = System.Drawing.Color.Transparent
        Me.btnLlavePrivada.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnLlavePrivada.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnLlavePrivada.Text = "..."
        Me.btnLlavePrivada.Location = New System.Drawing.Point(478, 40)
        Me.btnLlavePrivada.Name = "btnLlavePrivada"
        Me.btnLlavePrivada.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnLlavePrivada.Size = New System.Drawing.Size(35, 24)
        Me.btnLlavePrivada.TabIndex = 5
        Me.btnLlavePrivada.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblContrasena
        '
        Me.lblContrasena.Text = "Contraseña"
        Me.lblContrasena.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblContrasena.Location = New System.Drawing.Point(15, 69)
        Me.lblContrasena.Name = "lblContrasena"
        Me.lblContrasena.Size = New System.Drawing.Size(120, 20)
        Me.lblContrasena.TabIndex = 6
        '
        'txtContrasena
        '
        Me.txtContrasena.Tag = "Contraseña"
        Me.txtContrasena.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtContrasena.Location = New System.Drawing.Point(140, 69)
        Me.txtContrasena.Name = "txtContrasena"
        Me.txtContrasena.Size = New System.Drawing.Size(200, 20)
        Me.txtContrasena.TabIndex = 7
        '
        'lblSerie
        '
        Me.lblSerie.Text = "No. de certificado"
        Me.lblSerie.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSerie.Location = New System.Drawing.Point(15, 96)
        Me.lblSerie.Name = "lblSerie"
        Me.lblSerie.Size = New System.Drawing.Size(120, 20)
        Me.lblSerie.TabIndex = 8
        '
        'txtSerie
        '
        Me.txtSerie.Tag = "No. de certificado"
        Me.txtSerie.ReadOnly = True
        Me.txtSerie.Location = New System.Drawing.Point(140, 96)
        Me.txtSerie.Name = "txtSerie"
        Me.txtSerie.Size = New System.Drawing.Size(200, 20)
        Me.txtSerie.TabIndex = 9
        '
        'lblVigencia
        '
        Me.lblVigencia.Text = "Vigencia"
        Me.lblVigencia.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblVigencia.Location = New System.Drawing.Point(15, 123)
        Me.lblVigencia.Name = "lblVigencia"
        Me.lblVigencia.Size = New System.Drawing.Size(120, 20)
        Me.lblVigencia.TabIndex = 10
        '
        'txtVigencia
        '
        Me.txtVigencia.Tag = "Vigencia"
        Me.txtVigencia.ReadOnly = True
        Me.txtVigencia.Location = New System.Drawing.Point(140, 123)
        Me.txtVigencia.Name = "txtVigencia"
        Me.txtVigencia.Size = New System.Drawing.Size(200, 20)
        Me.txtVigencia.TabIndex = 11
        '
        'btnBuscar
        '
        Me.btnBuscar.BackColor = System.Drawing.Color.Transparent
        Me.btnBuscar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBuscar.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnBuscar.Image = My.Resources.Resources.Buscar
        Me.btnBuscar.Text = "&Buscar"
        Me.btnBuscar.Location = New System.Drawing.Point(15, 155)
        Me.btnBuscar.Name = "btnBuscar"
        Me.btnBuscar.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnBuscar.Size = New System.Drawing.Size(90, 35)
        Me.btnBuscar.TabIndex = 12
        Me.btnBuscar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnGuardar
        '
        Me.btnGuardar.BackColor = System.Drawing.Color.Transparent
        Me.btnGuardar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnGuardar.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnGuardar.Image = My.Resources.Resources.Save
        Me.btnGuardar.Text = "&Guardar"
        Me.btnGuardar.Location = New System.Drawing.Point(115, 155)
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnGuardar.Size = New System.Drawing.Size(90, 35)
        Me.btnGuardar.TabIndex = 13
        Me.btnGuardar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnCerrar
        '
        Me.btnCerrar.BackColor = System.Drawing.Color.Transparent
        Me.btnCerrar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCerrar.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnCerrar.Image = My.Resources.Resources.Close1
        Me.btnCerrar.Text = "&Cerrar"
        Me.btnCerrar.Location = New System.Drawing.Point(215, 155)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnCerrar.Size = New System.Drawing.Size(90, 35)
        Me.btnCerrar.TabIndex = 14
        Me.btnCerrar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'dgCertificados
        '
        Me.dgCertificados.AllowUserToAddRows = False
        Me.dgCertificados.AllowUserToDeleteRows = False
        Me.dgCertificados.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgCertificados.BackgroundColor = System.Drawing.Color.White
        Me.dgCertificados.MultiSelect = False
        Me.dgCertificados.ReadOnly = True
        Me.dgCertificados.RowHeadersVisible = False
        Me.dgCertificados.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgCertificados.Location = New System.Drawing.Point(15, 200)
        Me.dgCertificados.Name = "dgCertificados"
        Me.dgCertificados.Size = New System.Drawing.Size(500, 150)
        Me.dgCertificados.TabIndex = 15
        '
        'frmEmpresaCertificado
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.CancelButton = Me.btnCerrar
        Me.ClientSize = New System.Drawing.Size(530, 365)
        Me.Controls.Add(Me.dgCertificados)
        Me.Controls.Add(Me.btnCerrar)
        Me.Controls.Add(Me.btnGuardar)
        Me.Controls.Add(Me.btnBuscar)
        Me.Controls.Add(Me.txtVigencia)
        Me.Controls.Add(Me.lblVigencia)
        Me.Controls.Add(Me.txtSerie)
        Me.Controls.Add(Me.lblSerie)
        Me.Controls.Add(Me.txtContrasena)
        Me.Controls.Add(Me.lblContrasena)
        Me.Controls.Add(Me.btnLlavePrivada)
        Me.Controls.Add(Me.txtRutaLlavePrivada)
        Me.Controls.Add(Me.lblRutaLlavePrivada)
        Me.Controls.Add(Me.btnCertificado)
        Me.Controls.Add(Me.txtRutaCertificado)
        Me.Controls.Add(Me.lblRutaCertificado)
        Me.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Name = "frmEmpresaCertificado"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sello digital (CSD)"
        CType(Me.btnCertificado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnLlavePrivada, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnBuscar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgCertificados, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents lblRutaCertificado As System.Windows.Forms.Label
    Friend WithEvents txtRutaCertificado As System.Windows.Forms.TextBox
    Friend WithEvents btnCertificado As Telerik.WinControls.UI.RadButton
    Friend WithEvents lblRutaLlavePrivada As System.Windows.Forms.Label
    Friend WithEvents txtRutaLlavePrivada As System.Windows.Forms.TextBox
    Friend WithEvents btnLlavePrivada As Telerik.WinControls.UI.RadButton
    Friend WithEvents lblContrasena As System.Windows.Forms.Label
    Friend WithEvents txtContrasena As System.Windows.Forms.TextBox
    Friend WithEvents lblSerie As System.Windows.Forms.Label
    Friend WithEvents txtSerie As System.Windows.Forms.TextBox
    Friend WithEvents lblVigencia As System.Windows.Forms.Label
    Friend WithEvents txtVigencia As System.Windows.Forms.TextBox
    Friend WithEvents btnBuscar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnGuardar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
    Friend WithEvents dgCertificados As System.Windows.Forms.DataGridView
End Class
