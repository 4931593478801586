<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmComplementoNotaria33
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
        Me.lblTipoInmueble = New System.Windows.Forms.Label()
        Me.cbTipoInmueble = New System.Windows.Forms.ComboBox()
        Me.lblCalle = New System.Windows.Forms.Label()
        Me.txtCalle = New Telerik.WinControls.UI.RadTextBox()
        Me.lblNoExterior = New System.Windows.Forms.Label()
        Me.txtNoExterior = New Telerik.WinControls.UI.RadTextBox()
        Me.lblColonia = New System.Windows.Forms.Label()
        Me.txtColonia = New Telerik.WinControls.UI.RadTextBox()
        Me.lblMunicipio = New System.Windows.Forms.Label()
        Me.txtMunicipio = New Telerik.WinControls.UI.RadTextBox()
        Me.lblEstado = New System.Windows.Forms.Label()
        Me.txtEstado = New Telerik.WinControls.UI.RadTextBox()
        Me.lblCodigoPostal = New System.Windows.Forms.Label()
        Me.txtCodigoPostal = New Telerik.WinControls.UI.RadTextBox()
        Me.lblNumInstrumentoNotarial = New System.Windows.Forms.Label()
        Me.txtNumInstrumentoNotarial = New Telerik.WinControls.UI.RadTextBox()
        Me.lblFechaInstNotarial = New System.Windows.Forms.Label()
        Me.txtFechaInstNotarial = New Telerik.WinControls.UI.RadTextBox()
        Me.lblMontoOperacion = New System.Windows.Forms.Label()
        Me.txtMontoOperacion = New Telerik.WinControls.UI.RadTextBox()
        Me.lblSubtotal = New System.Windows.Forms.Label()
        Me.txtSubtotal = New Telerik.WinControls.UI.RadTextBox()
        Me.lblIVA = New System.Windows.Forms.Label()
        Me.txtIVA = New Telerik.WinControls.UI.RadTextBox()
        Me.lblNombreEnajenante = New System.Windows.Forms.Label()
        Me.txtNombreEnajenante = New Telerik.WinControls.UI.RadTextBox()
        Me.lblRFCEnajenante = New System.Windows.Forms.Label()
        Me.txtRFCEnajenante = New Telerik.WinControls.UI.RadTextBox()
        Me.lblCURPEnajenante = New System.Windows.Forms.Label()
        Me.txtCURPEnajenante = New Telerik.WinControls.UI.RadTextBox()
        Me.lblNombreAdquiriente = New System.Windows.Forms.Label()
        Me.txtNombreAdquiriente = New Telerik.WinControls.UI.RadTextBox()
        Me.lblRFCAdquiriente = New System.Windows.Forms.Label()
        Me.txtRFCAdquiriente = New Telerik.WinControls.UI.RadTextBox()
        Me.lblCURPAdquiriente = New System.Windows.Forms.Label()
        Me.txtCURPAdquiriente = New Telerik.WinControls.UI.RadTextBox()
        Me.btnAceptar = New Telerik.WinControls.UI.RadButton()
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton()
        CType(Me.txtCalle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNoExterior, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtColonia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMunicipio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEstado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCodigoPostal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNumInstrumentoNotarial, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFechaInstNotarial, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMontoOperacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSubtotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIVA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNombreEnajenante, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRFCEnajenante, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCURPEnajenante, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNombreAdquiriente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRFCAdquiriente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCURPAdquiriente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnAceptar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblTipoInmueble
        '
        Me.lblTipoInmueble.Location = New System.Drawing.Point(12, 14)
        Me.lblTipoInmueble.Size = New System.Drawing.Size(150, 20)
        Me.lblTipoInmueble.Name = "lblTipoInmueble"
        Me.lblTipoInmueble.TabIndex = 0
        Me.lblTipoInmueble.Text = "Tipo de inmueble:"
        '
        'cbTipoInmueble
        '
        Me.cbTipoInmueble.Location = New System.Drawing.Point(167, 12)
        Me.cbTipoInmueble.Size = New System.Drawing.Size(290, 21)
        Me.cbTipoInmueble.Name = "cbTipoInmueble"
        Me.cbTipoInmueble.TabIndex = 1
        Me.cbTipoInmueble.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbTipoInmueble.Tag = "Tipo de inmueble"
        '
        'lblCalle
        '
        Me.lblCalle.Location = New System.Drawing.Point(12, 44)
        Me.lblCalle.Size = New System.Drawing.Size(150, 20)
        Me.lblCalle.Name = "lblCalle"
        Me.lblCalle.TabIndex = 2
        Me.lblCalle.Text = "Calle:"
        '
        'txtCalle
        '
        Me.txtCalle.Location = New System.Drawing.Point(167, 42)
        Me.txtCalle.Size = New System.Drawing.Size(290, 21)
        Me.txtCalle.Name = "txtCalle"
        Me.txtCalle.TabIndex = 3
        Me.txtCalle.Tag = "Calle"
        '
        'lblNoExterior
        '
        Me.lblNoExterior.Location = New System.Drawing.Point(12, 74)
        Me.lblNoExterior.Size = New System.Drawing.Size(150, 20)
        Me.lblNoExterior.Name = "lblNoExterior"
        Me.lblNoExterior.TabIndex = 4
        Me.lblNoExterior.Text = "Número exterior:"
        '
        'txtNoExterior
        '
        Me.txtNoExterior.Location = New System.Drawing.Point(167, 72)
        Me.txtNoExterior.Size = New System.Drawing.Size(290, 21)
        Me.txtNoExterior.Name = "txtNoExterior"
        Me.txtNoExterior.TabIndex = 5
        Me.txtNoExterior.Tag = "Número exterior"
        '
        'lblColonia
        '
        Me.lblColonia.Location = New System.Drawing.Point(12, 104)
        Me.lblColonia.Size = New System.Drawing.Size(150, 20)
        Me.lblColonia.Name = "lblColonia"
        Me.lblColonia.TabIndex = 6
        Me.lblColonia.Text = "Colonia:"
        '
        'txtColonia
        '
        Me.txtColonia.Location = New System.Drawing.Point(167, 102)
        Me.txtColonia.Size = New System.Drawing.Size(290, 21)
        Me.txtColonia.Name = "txtColonia"
        Me.txtColonia.TabIndex = 7
        Me.txtColonia.Tag = "Colonia"
        '
        'lblMunicipio
        '
        Me.lblMunicipio.Location = New System.Drawing.Point(12, 134)
        Me.lblMunicipio.Size = New System.Drawing.Size(150, 20)
        Me.lblMunicipio.Name = "lblMunicipio"
        Me.lblMunicipio.TabIndex = 8
        Me.lblMunicipio.Text = "Municipio:"
        '
        'txtMunicipio
        '
        Me.txtMunicipio.Location = New System.Drawing.Point(167, 132)
        Me.txtMunicipio.Size = New System.Drawing.Size(290, 21)
        Me.txtMunicipio.Name = "txtMunicipio"
        Me.txtMunicipio.TabIndex = 9
        Me.txtMunicipio.Tag = "Municipio"
        '
        'lblEstado
        '
        Me.lblEstado.Location = New System.Drawing.Point(12, 164)
        Me.lblEstado.Size = New System.Drawing.Size(150, 20)
        Me.lblEstado.Name = "lblEstado"
        Me.lblEstado.TabIndex = 10
        Me.lblEstado.Text = "Estado (clave):"
        '
        'txtEstado
        '
        Me.txtEstado.Location = New System.Drawing.Point(167, 162)
        Me.txtEstado.Size = New System.Drawing.Size(290, 21)
        Me.txtEstado.Name = "txtEstado"
        Me.txtEstado.TabIndex = 11
        Me.txtEstado.Tag = "Estado"
        '
        'lblCodigoPostal
        '
        Me.lblCodigoPostal.Location = New System.Drawing.Point(12, 194)
        Me.lblCodigoPostal.Size = New System.Drawing.Size(150, 20)
        Me.lblCodigoPostal.Name = "lblCodigoPostal"
        Me.lblCodigoPostal.TabIndex = 12
        Me.lblCodigoPostal.Text = "Código postal:"
        '
        'txtCodigoPostal
        '
        Me.txtCodigoPostal.Location = New System.Drawing.Point(167, 192)
        Me.txtCodigoPostal.Size = New System.Drawing.Size(290, 21)
        Me.txtCodigoPostal.Name = "txtCodigoPostal"
        Me.txtCodigoPostal.TabIndex = 13
        Me.txtCodigoPostal.Tag = "Código postal"
        '
        'lblNumInstrumentoNotarial
        '
        Me.lblNumInstrumentoNotarial.Location = New System.Drawing.Point(12, 224)
        Me.lblNumInstrumentoNotarial.Size = New System.Drawing.Size(150, 20)
        Me.lblNumInstrumentoNotarial.Name = "lblNumInstrumentoNotarial"
        Me.lblNumInstrumentoNotarial.TabIndex = 14
        Me.lblNumInstrumentoNotarial.Text = "Núm. instrumento notarial:"
        '
        'txtNumInstrumentoNotarial
        '
        Me.txtNumInstrumentoNotarial.Location = New System.Drawing.Point(167, 222)
        Me.txtNumInstrumentoNotarial.Size = New System.Drawing.Size(290, 21)
        Me.txtNumInstrumentoNotarial.Name = "txtNumInstrumentoNotarial"
        Me.txtNumInstrumentoNotarial.TabIndex = 15
        Me.txtNumInstrumentoNotarial.Tag = "Núm. instrumento notarial"
        '
        'lblFechaInstNotarial
        '
        Me.lblFechaInstNotarial.Location = New System.Drawing.Point(12, 254)
        Me.lblFechaInstNotarial.Size = New System.Drawing.Size(150, 20)
        Me.lblFechaInstNotarial.Name = "lblFechaInstNotarial"
        Me.lblFechaInstNotarial.TabIndex = 16
        Me.lblFechaInstNotarial.Text = "Fecha de firma:"
        '
        'txtFechaInstNotarial
        '
        Me.txtFechaInstNotarial.Location = New System.Drawing.Point(167, 252)
        Me.txtFechaInstNotarial.Size = New System.Drawing.Size(290, 21)
        Me.txtFechaInstNotarial.Name = "txtFechaInstNotarial"
        Me.txtFechaInstNotarial.TabIndex = 17
        Me.txtFechaInstNotarial.Tag = "Fecha de firma"
        '
        'lblMontoOperacion
        '
        Me.lblMontoOperacion.Location = New System.Drawing.Point(480, 14)
        Me.lblMontoOperacion.Size = New System.Drawing.Size(150, 20)
        Me.lblMontoOperacion.Name = "lblMontoOperacion"
        Me.lblMontoOperacion.TabIndex = 18
        Me.lblMontoOperacion.Text = "Monto de la operación:"
        '
        'txtMontoOperacion
        '
        Me.txtMontoOperacion.Location = New System.Drawing.Point(635, 12)
        Me.txtMontoOperacion.Size = New System.Drawing.Size(290, 21)
        Me.txtMontoOperacion.Name = "txtMontoOperacion"
        Me.txtMontoOperacion.TabIndex = 19
        Me.txtMontoOperacion.Tag = "Monto de la operación"
        '
        'lblSubtotal
        '
        Me.lblSubtotal.Location = New System.Drawing.Point(480, 44)
        Me.lblSubtotal.Size = New System.Drawing.Size(150, 20)
        Me.lblSubtotal.Name = "lblSubtotal"
        Me.lblSubtotal.TabIndex = 20
        Me.lblSubtotal.Text = "Subtotal:"
        '
        'txtSubtotal
        '
        Me.txtSubtotal.Location = New System.Drawing.Point(635, 42)
        Me.txtSubtotal.Size = New System.Drawing.Size(290, 21)
        Me.txtSubtotal.Name = "txtSubtotal"
        Me.txtSubtotal.TabIndex = 21
        Me.txtSubtotal.Tag = "Subtotal"
        '
        'lblIVA
        '
        Me.lblIVA.Location = New System.Drawing.Point(480, 74)
        Me.lblIVA.Size = New System.Drawing.Size(150, 20)
        Me.lblIVA.Name = "lblIVA"
        Me.lblIVA.TabIndex = 22
        Me.lblIVA.Text = "IVA:"
        '
        'txtIVA
        '
        Me.txtIVA.Location = New System.Drawing.Point(635, 72)
        Me.txtIVA.Size = New System.Drawing.Size(290, 21)
        Me.txtIVA.Name = "txtIVA"
        Me.txtIVA.TabIndex = 23
        Me.txtIVA.Tag = "IVA"
        '
        'lblNombreEnajenante
        '
        Me.lblNombreEnajenante.Location = New System.Drawing.Point(480, 104)
        Me.lblNombreEnajenante.Size = New System.Drawing.Size(150, 20)
        Me.lblNombreEnajenante.Name = "lblNombreEnajenante"
        Me.lblNombreEnajenante.TabIndex = 24
        Me.lblNombreEnajenante.Text = "Enajenante nombre:"
        '
        'txtNombreEnajenante
        '
        Me.txtNombreEnajenante.Location = New System.Drawing.Point(635, 102)
        Me.txtNombreEnajenante.Size = New System.Drawing.Size(290, 21)
        Me.txtNombreEnajenante.Name = "txtNombreEnajenante"
        Me.txtNombreEnajenante.TabIndex = 25
        Me.txtNombreEnajenante.Tag = "Enajenante"
        '
        'lblRFCEnajenante
        '
        Me.lblRFCEnajenante.Location = New System.Drawing.Point(480, 134)
        Me.lblRFCEnajenante.Size = New System.Drawing.Size(150, 20)
        Me.lblRFCEnajenante.Name = "lblRFCEnajenante"
        Me.lblRFCEnajenante.TabIndex = 26
        Me.lblRFCEnajenante.Text = "Enajenante RFC:"
        '
        'txtRFCEnajenante
        '
        Me.txtRFCEnajenante.Location = New System.Drawing.Point(635, 132)
        Me.txtRFCEnajenante.Size = New System.Drawing.Size(290, 21)
        Me.txtRFCEnajenante.Name = "txtRFCEnajenante"
        Me.txtRFCEnajenante.TabIndex = 27
        Me.txtRFCEnajenante.Tag = "RFC del enajenante"
        '
        'lblCURPEnajenante
        '
        Me.lblCURPEnajenante.Location = New System.Drawing.Point(480, 164)
        Me.lblCURPEnajenante.Size = New System.Drawing.Size(150, 20)
        Me.lblCURPEnajenante.Name = "lblCURPEnajenante"
        Me.lblCURPEnajenante.TabIndex = 28
        Me.lblCURPEnajenante.Text = "Enajenante CURP:"
        '
        'txtCURPEnajenante
        '
        Me.txtCURPEnajenante.Location = New System.Drawing.Point(635, 162)
        Me.txtCURPEnajenante.Size = New System.Drawing.Size(290, 21)
        Me.txtCURPEnajenante.Name = "txtCURPEnajenante"
        Me.txtCURPEnajenante.TabIndex = 29
        Me.txtCURPEnajenante.Tag = "CURP del enajenante"
        '
        'lblNombreAdquiriente
        '
        Me.lblNombreAdquiriente.Location = New System.Drawing.Point(480, 194)
        Me.lblNombreAdquiriente.Size = New System.Drawing.Size(150, 20)
        Me.lblNombreAdquiriente.Name = "lblNombreAdquiriente"
        Me.lblNombreAdquiriente.TabIndex = 30
        Me.lblNombreAdquiriente.Text = "Adquiriente nombre:"
        '
        'txtNombreAdquiriente
        '
        Me.txtNombreAdquiriente.Location = New System.Drawing.Point(635, 192)
        Me.txtNombreAdquiriente.Size = New System.Drawing.Size(290, 21)
        Me.txtNombreAdquiriente.Name = "txtNombreAdquiriente"
        Me.txtNombreAdquiriente.TabIndex = 31
        Me.txtNombreAdquiriente.Tag = "Adquiriente"
        '
        'lblRFCAdquiriente
        '
        Me.lblRFCAdquiriente.Location = New System.Drawing.Point(480, 224)
        Me.lblRFCAdquiriente.Size = New System.Drawing.Size(150, 20)
        Me.lblRFCAdquiriente.Name = "lblRFCAdquiriente"
        Me.lblRFCAdquiriente.TabIndex = 32
        Me.lblRFCAdquiriente.Text = "Adquiriente RFC:"
        '
        'txtRFCAdquiriente
        '
        Me.txtRFCAdquiriente.Location = New System.Drawing.Point(635, 222)
        Me.txtRFCAdquiriente.Size = New System.Drawing.Size(290, 21)
        Me.txtRFCAdquiriente.Name = "txtRFCAdquiriente"
        Me.txtRFCAdquiriente.TabIndex = 33
        Me.txtRFCAdquiriente.Tag = "RFC del adquiriente"
        '
        'lblCURPAdquiriente
        '
        Me.lblCURPAdquiriente.Location = New System.Drawing.Point(480, 254)
        Me.lblCURPAdquiriente.Size = New System.Drawing.Size(150, 20)
        Me.lblCURPAdquiriente.Name = "lblCURPAdquiriente"
        Me.lblCURPAdquiriente.TabIndex = 34
        Me.lblCURPAdquiriente.Text = "Adquiriente CURP:"
        '
        'txtCURPAdquiriente
        '
        Me.txtCURPAdquiriente.Location = New System.Drawing.Point(635, 252)
        Me.txtCURPAdquiriente.Size = New System.Drawing.Size(290, 21)
        Me.txtCURPAdquiriente.Name = "txtCURPAdquiriente"
        Me.txtCURPAdquiriente.TabIndex = 35
        Me.txtCURPAdquiriente.Tag = "CURP del adquiriente"
        '
        'btnAceptar
        '
        Me.btnAceptar.Location = New System.Drawing.Point(740, 292)
        Me.btnAceptar.Size = New System.Drawing.Size(90, 30)
        Me.btnAceptar.Name = "btnAceptar"
        Me.btnAceptar.TabIndex = 36
        Me.btnAceptar.Text = "&Aceptar"
        '
        'btnCerrar
        '
        Me.btnCerrar.Location = New System.Drawing.Point(838, 292)
        Me.btnCerrar.Size = New System.Drawing.Size(90, 30)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.TabIndex = 37
        Me.btnCerrar.Text = "&Cerrar"
        '
        'frmComplementoNotaria33
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(945, 335)
        Me.Controls.Add(Me.lblTipoInmueble)
        Me.Controls.Add(Me.cbTipoInmueble)
        Me.Controls.Add(Me.lblCalle)
        Me.Controls.Add(Me.txtCalle)
        Me.Controls.Add(Me.lblNoExterior)
        Me.Controls.Add(Me.txtNoExterior)
        Me.Controls.Add(Me.lblColonia)
        Me.Controls.Add(Me.txtColonia)
        Me.Controls.Add(Me.lblMunicipio)
        Me.Controls.Add(Me.txtMunicipio)
        Me.Controls.Add(Me.lblEstado)
        Me.Controls.Add(Me.txtEstado)
        Me.Controls.Add(Me.lblCodigoPostal)
        Me.Controls.Add(Me.txtCodigoPostal)
        Me.Controls.Add(Me.lblNumInstrumentoNotarial)
        Me.Controls.Add(Me.txtNumInstrumentoNotarial)
        Me.Controls.Add(Me.lblFechaInstNotarial)
        Me.Controls.Add(Me.txtFechaInstNotarial)
        Me.Controls.Add(Me.lblMontoOperacion)
        Me.Controls.Add(Me.txtMontoOperacion)
        Me.Controls.Add(Me.lblSubtotal)
        Me.Controls.Add(Me.txtSubtotal)
        Me.Controls.Add(Me.lblIVA)
        Me.Controls.Add(Me.txtIVA)
        Me.Controls.Add(Me.lblNombreEnajenante)
        Me.Controls.Add(Me.txtNombreEnajenante)
        Me.Controls.Add(Me.lblRFCEnajenante)
        Me.Controls.Add(Me.txtRFCEnajenante)
        Me.Controls.Add(Me.lblCURPEnajenante)
        Me.Controls.Add(Me.txtCURPEnajenante)
        Me.Controls.Add(Me.lblNombreAdquiriente)
        Me.Controls.Add(Me.txtNombreAdquiriente)
        Me.Controls.Add(Me.lblRFCAdquiriente)
        Me.Controls.Add(Me.txtRFCAdquiriente)
        Me.Controls.Add(Me.lblCURPAdquiriente)
        Me.Controls.Add(Me.txtCURPAdquiriente)
        Me.Controls.Add(Me.btnAceptar)
        Me.Controls.Add(Me.btnCerrar)
        Me.Name = "frmComplementoNotaria33"
        Me.Text = "Complemento de notarios públicos"
        CType(Me.txtCalle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNoExterior, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtColonia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMunicipio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEstado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCodigoPostal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNumInstrumentoNotarial, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFechaInstNotarial, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMontoOperacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSubtotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIVA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNombreEnajenante, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRFCEnajenante, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCURPEnajenante, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNombreAdquiriente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRFCAdquiriente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCURPAdquiriente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnAceptar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblTipoInmueble As System.Windows.Forms.Label
    Friend WithEvents cbTipoInmueble As System.Windows.Forms.ComboBox
    Friend WithEvents lblCalle As System.Windows.Forms.Label
    Friend WithEvents txtCalle As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents lblNoExterior As System.Windows.Forms.Label
    Friend WithEvents txtNoExterior As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents lblColonia As System.Windows.Forms.Label
    Friend WithEvents txtColonia As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents lblMunicipio As System.Windows.Forms.Label
    Friend WithEvents txtMunicipio As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents lblEstado As System.Windows.Forms.Label
    Friend WithEvents txtEstado As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents lblCodigoPostal As System.Windows.Forms.Label
    Friend WithEvents txtCodigoPostal As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents lblNumInstrumentoNotarial As System.Windows.Forms.Label
    Friend WithEvents txtNumInstrumentoNotarial As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents lblFechaInstNotarial As System.Windows.Forms.Label
    Friend WithEvents txtFechaInstNotarial As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents lblMontoOperacion As System.Windows.Forms.Label
    Friend WithEvents txtMontoOperacion As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents lblSubtotal As System.Windows.Forms.Label
    Friend WithEvents txtSubtotal As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents lblIVA As System.Windows.Forms.Label
    Friend WithEvents txtIVA As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents lblNombreEnajenante As System.Windows.Forms.Label
    Friend WithEvents txtNombreEnajenante As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents lblRFCEnajenante As System.Windows.Forms.Label
    Friend WithEvents txtRFCEnajenante As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents lblCURPEnajenante As System.Windows.Forms.Label
    Friend WithEvents txtCURPEnajenante As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents lblNombreAdquiriente As System.Windows.Forms.Label
    Friend WithEvents txtNombreAdquiriente As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents lblRFCAdquiriente As System.Windows.Forms.Label
    Friend WithEvents txtRFCAdquiriente As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents lblCURPAdquiriente As System.Windows.Forms.Label
    Friend WithEvents txtCURPAdquiriente As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents btnAceptar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
End Class
