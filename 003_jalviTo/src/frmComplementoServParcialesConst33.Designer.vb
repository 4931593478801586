<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmComplementoServParcialesConst33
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblNumPerLicoAut = New Telerik.WinControls.UI.RadLabel()
        Me.txtNumPerLicoAut = New Telerik.WinControls.UI.RadTextBox()
        Me.lblCalle = New Telerik.WinControls.UI.RadLabel()
        Me.txtCalle = New Telerik.WinControls.UI.RadTextBox()
        Me.lblNoExterior = New Telerik.WinControls.UI.RadLabel()
        Me.txtNoExterior = New Telerik.WinControls.UI.RadTextBox()
        Me.lblNoInterior = New Telerik.WinControls.UI.RadLabel()
        Me.txtNoInterior = New Telerik.WinControls.UI.RadTextBox()
        Me.lblColonia = New Telerik.WinControls.UI.RadLabel()
        Me.txtColonia = New Telerik.WinControls.UI.RadTextBox()
        Me.lblLocalidad = New Telerik.WinControls.UI.RadLabel()
        Me.txtLocalidad = New Telerik.WinControls.UI.RadTextBox()
        Me.lblReferencia = New Telerik.WinControls.UI.RadLabel()
        Me.txtReferencia = New Telerik.WinControls.UI.RadTextBox()
        Me.lblMunicipio = New Telerik.WinControls.UI.RadLabel()
        Me.txtMunicipio = New Telerik.WinControls.UI.RadTextBox()
        Me.lblEstado = New Telerik.WinControls.UI.RadLabel()
        Me.txtEstado = New Telerik.WinControls.UI.RadTextBox()
        Me.lblCodigoPostal = New Telerik.WinControls.UI.RadLabel()
        Me.txtCodigoPostal = New Telerik.WinControls.UI.RadTextBox()
        Me.btnGuardar = New Telerik.WinControls.UI.RadButton()
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton()
        Me.SuspendLayout()
        '
        'lblNumPerLicoAut
        '
        Me.lblNumPerLicoAut.Location = New System.Drawing.Point(12, 14)
        Me.lblNumPerLicoAut.Name = "lblNumPerLicoAut"
        Me.lblNumPerLicoAut.Size = New System.Drawing.Size(150, 18)
        Me.lblNumPerLicoAut.TabIndex = 0
        Me.lblNumPerLicoAut.Text = "Núm. de permiso/licencia"
        '
        'txtNumPerLicoAut
        '
        Me.txtNumPerLicoAut.Location = New System.Drawing.Point(170, 12)
        Me.txtNumPerLicoAut.Name = "txtNumPerLicoAut"
        Me.txtNumPerLicoAut.Size = New System.Drawing.Size(330, 20)
        Me.txtNumPerLicoAut.TabIndex = 1
        '
        'lblCalle
        '
        Me.lblCalle.Location = New System.Drawing.Point(12, 40)
        Me.lblCalle.Name = "lblCalle"
        Me.lblCalle.Size = New System.Drawing.Size(150, 18)
        Me.lblCalle.TabIndex = 2
        Me.lblCalle.Text = "Calle"
        '
        'txtCalle
        '
        Me.txtCalle.Location = New System.Drawing.Point(170, 38)
        Me.txtCalle.Name = "txtCalle"
        Me.txtCalle.Size = New System.Drawing.Size(330, 20)
        Me.txtCalle.TabIndex = 3
        '
        'lblNoExterior
        '
        Me.lblNoExterior.Location = New System.Drawing.Point(12, 66)
        Me.lblNoExterior.Name = "lblNoExterior"
        Me.lblNoExterior.Size = New System.Drawing.Size(150, 18)
        Me.lblNoExterior.TabIndex = 4
        Me.lblNoExterior.Text = "No. exterior"
        '
        'txtNoExterior
        '
        Me.txtNoExterior.Location = New System.Drawing.Point(170, 64)
        Me.txtNoExterior.Name = "txtNoExterior"
        Me.txtNoExterior.Size = New System.Drawing.Size(120, 20)
        Me.txtNoExterior.TabIndex = 5
        '
        'lblNoInterior
        '
        Me.lblNoInterior.Location = New System.Drawing.Point(12, 92)
        Me.lblNoInterior.Name = "lblNoInterior"
        Me.lblNoInterior.Size = New System.Drawing.Size(150, 18)
        Me.lblNoInterior.TabIndex = 6
        Me.lblNoInterior.Text = "No. interior"
        '
        'txtNoInterior
        '
        Me.txtNoInterior.Location = New System.Drawing.Point(170, 90)
        Me.txtNoInterior.Name = "txtNoInterior"
        Me.txtNoInterior.Size = New System.Drawing.Size(120, 20)
        Me.txtNoInterior.TabIndex = 7
        '
        'lblColonia
        '
        Me.lblColonia.Location = New System.Drawing.Point(12, 118)
        Me.lblColonia.Name = "lblColonia"
        Me.lblColonia.Size = New System.Drawing.Size(150, 18)
        Me.lblColonia.TabIndex = 8
        Me.lblColonia.Text = "Colonia"
        '
        'txtColonia
        '
        Me.txtColonia.Location = New System.Drawing.Point(170, 116)
        Me.txtColonia.Name = "txtColonia"
        Me.txtColonia.Size = New System.Drawing.Size(330, 20)
        Me.txtColonia.TabIndex = 9
        '
        'lblLocalidad
        '
        Me.lblLocalidad.Location = New System.Drawing.Point(12, 144)
        Me.lblLocalidad.Name = "lblLocalidad"
        Me.lblLocalidad.Size = New System.Drawing.Size(150, 18)
        Me.lblLocalidad.TabIndex = 10
        Me.lblLocalidad.Text = "Localidad"
        '
        'txtLocalidad
        '
        Me.txtLocalidad.Location = New System.Drawing.Point(170, 142)
        Me.txtLocalidad.Name = "txtLocalidad"
        Me.txtLocalidad.Size = New System.Drawing.Size(330, 20)
        Me.txtLocalidad.TabIndex = 11
        '
        'lblReferencia
        '
        Me.lblReferencia.Location = New System.Drawing.Point(12, 170)
        Me.lblReferencia.Name = "lblReferencia"
        Me.lblReferencia.Size = New System.Drawing.Size(150, 18)
        Me.lblReferencia.TabIndex = 12
        Me.lblReferencia.Text = "Referencia"
        '
        'txtReferencia
        '
        Me.txtReferencia.Location = New System.Drawing.Point(170, 168)
        Me.txtReferencia.Name = "txtReferencia"
        Me.txtReferencia.Size = New System.Drawing.Size(330, 20)
        Me.txtReferencia.TabIndex = 13
        '
        'lblMunicipio
        '
        Me.lblMunicipio.Location = New System.Drawing.Point(12, 196)
        Me.lblMunicipio.Name = "lblMunicipio"
        Me.lblMunicipio.Size = New System.Drawing.Size(150, 18)
        Me.lblMunicipio.TabIndex = 14
        Me.lblMunicipio.Text = "Municipio"
        '
        'txtMunicipio
        '
        Me.txtMunicipio.Location = New System.Drawing.Point(170, 194)
        Me.txtMunicipio.Name = "txtMunicipio"
        Me.txtMunicipio.Size = New System.Drawing.Size(330, 20)
        Me.txtMunicipio.TabIndex = 15
        '
        'lblEstado
        '
        Me.lblEstado.Location = New System.Drawing.Point(12, 222)
        Me.lblEstado.Name = "lblEstado"
        Me.lblEstado.Size = New System.Drawing.Size(150, 18)
        Me.lblEstado.TabIndex = 16
        Me.lblEstado.Text = "Estado (clave)"
        '
        'txtEstado
        '
        Me.txtEstado.Location = New System.Drawing.Point(170, 220)
        Me.txtEstado.Name = "txtEstado"
        Me.txtEstado.Size = New System.Drawing.Size(120, 20)
        Me.txtEstado.TabIndex = 17
        '
        'lblCodigoPostal
        '
        Me.lblCodigoPostal.Location = New System.Drawing.Point(12, 248)
        Me.lblCodigoPostal.Name = "lblCodigoPostal"
        Me.lblCodigoPostal.Size = New System.Drawing.Size(150, 18)
        Me.lblCodigoPostal.TabIndex = 18
        Me.lblCodigoPostal.Text = "Código postal"
        '
        'txtCodigoPostal
        '
        Me.txtCodigoPostal.Location = New System.Drawing.Point(170, 246)
        Me.txtCodigoPostal.Name = "txtCodigoPostal"
        Me.txtCodigoPostal.Size = New System.Drawing.Size(120, 20)
        Me.txtCodigoPostal.TabIndex = 19
        '
        'btnGuardar
        '
        Me.btnGuardar.Location = New System.Drawing.Point(310, 286)
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.Size = New System.Drawing.Size(90, 28)
        Me.btnGuardar.TabIndex = 20
        Me.btnGuardar.Text = "Guardar"
        '
        'btnCerrar
        '
        Me.btnCerrar.Location = New System.Drawing.Point(410, 286)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.Size = New System.Drawing.Size(90, 28)
        Me.btnCerrar.TabIndex = 21
        Me.btnCerrar.Text = "Cerrar"
        '
        'frmComplementoServParcialesConst33
        '
        Me.ClientSize = New System.Drawing.Size(520, 330)
        Me.Controls.Add(Me.lblNumPerLicoAut)
        Me.Controls.Add(Me.txtNumPerLicoAut)
        Me.Controls.Add(Me.lblCalle)
        Me.Controls.Add(Me.txtCalle)
        Me.Controls.Add(Me.lblNoExterior)
        Me.Controls.Add(Me.txtNoExterior)
        Me.Controls.Add(Me.lblNoInterior)
        Me.Controls.Add(Me.txtNoInterior)
        Me.Controls.Add(Me.lblColonia)
        Me.Controls.Add(Me.txtColonia)
        Me.Controls.Add(Me.lblLocalidad)
        Me.Controls.Add(Me.txtLocalidad)
        Me.Controls.Add(Me.lblReferencia)
        Me.Controls.Add(Me.txtReferencia)
        Me.Controls.Add(Me.lblMunicipio)
        Me.Controls.Add(Me.txtMunicipio)
        Me.Controls.Add(Me.lblEstado)
        Me.Controls.Add(Me.txtEstado)
        Me.Controls.Add(Me.lblCodigoPostal)
        Me.Controls.Add(Me.txtCodigoPostal)
        Me.Controls.Add(Me.btnGuardar)
        Me.Controls.Add(Me.btnCerrar)
        Me.CancelButton = Me.btnCerrar
        Me.Name = "frmComplementoServParcialesConst33"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Complemento de servicios parciales de construcción"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblNumPerLicoAut As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txtNumPerLicoAut As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents lblCalle As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txtCalle As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents lblNoExterior As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txtNoExterior As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents lblNoInterior As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txtNoInterior As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents lblColonia As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txtColonia As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents lblLocalidad As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txtLocalidad As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents lblReferencia As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txtReferencia As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents lblMunicipio As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txtMunicipio As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents lblEstado As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txtEstado As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents lblCodigoPostal As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txtCodigoPostal As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents btnGuardar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
End Class
