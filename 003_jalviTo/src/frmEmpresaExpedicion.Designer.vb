<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEmpresaExpedicion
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
        Me.lblCalle = New System.Windows.Forms.Label()
        Me.txtCalle = New System.Windows.Forms.TextBox()
        Me.lblNumeroExterior = New System.Windows.Forms.Label()
        Me.txtNumeroExterior = New System.Windows.Forms.TextBox()
        Me.lblNumeroInterior = New System.Windows.Forms.Label()
        Me.txtNumeroInterior = New System.Windows.Forms.TextBox()
        Me.lblColonia = New System.Windows.Forms.Label()
        Me.txtColonia = New System.Windows.Forms.TextBox()
        Me.lblLocalidad = New System.Windows.Forms.Label()
        Me.txtLocalidad = New System.Windows.Forms.TextBox()
        Me.lblReferencia = New System.Windows.Forms.Label()
        Me.txtReferencia = New System.Windows.Forms.TextBox()
        Me.lblMunicipio = New System.Windows.Forms.Label()
        Me.txtMunicipio = New System.Windows.Forms.TextBox()
        Me.lblEstado = New System.Windows.Forms.Label()
        Me.txtEstado = New System.Windows.Forms.TextBox()
        Me.lblPais = New System.Windows.Forms.Label()
        Me.txtPais = New System.Windows.Forms.TextBox()
        Me.lblCodigoPostal = New System.Windows.Forms.Label()
        Me.txtCodigoPostal = New System.Windows.Forms.TextBox()
        Me.txtidEmpresaExpedicion = New System.Windows.Forms.TextBox()
        Me.txtidEmpresa = New System.Windows.Forms.TextBox()
        Me.btnBuscar = New Telerik.WinControls.UI.RadButton()
        Me.btnLimpiar = New Telerik.WinControls.UI.RadButton()
        Me.btnGuardar = New Telerik.WinControls.UI.RadButton()
        Me.btnEliminar = New Telerik.WinControls.UI.RadButton()
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton()
        Me.dgExpedicion = New System.Windows.Forms.DataGridView()
        CType(Me.btnBuscar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnLimpiar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnEliminar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgExpedicion, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblCalle
        '
        Me.lblCalle.Text = "Calle"
        Me.lblCalle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCalle.Location = New System.Drawing.Point(15, 15)
        Me.lblCalle.Name = "lblCalle"
        Me.lblCalle.Size = New System.Drawing.Size(120, 20)
        Me.lblCalle.TabIndex = 0
        '
        'txtCalle
        '
        Me.txtCalle.Tag = "Calle"
        Me.txtCalle.MaxLength = 250
        Me.txtCalle.Location = New System.Drawing.Point(140, 15)
        Me.txtCalle.Name = "txtCalle"
        Me.txtCalle.Size = New System.Drawing.Size(300, 20)
        Me.txtCalle.TabIndex = 1
        '
        'lblNumeroExterior
        '
        Me.lblNumeroExterior.Text = "Número exterior"
        Me.lblNumeroExterior.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNumeroExterior.Location = New System.Drawing.Point(15, 42)
        Me.lblNumeroExterior.Name = "lblNumeroExterior"
        Me.lblNumeroExterior.Size = New System.Drawing.Size(120, 20)
        Me.lblNumeroExterior.TabIndex = 2
        '
        'txtNumeroExterior
        '
        Me.txtNumeroExterior.Tag = "Número exterior"
        Me.txtNumeroExterior.MaxLength = 250
        Me.txtNumeroExterior.Location = New System.Drawing.Point(140, 42)
        Me.txtNumeroExterior.Name = "txtNumeroExterior"
        Me.txtNumeroExterior.Size = New System.Drawing.Size(100, 20)
        Me.txtNumeroExterior.TabIndex = 3
        '
        'lblNumeroInterior
        '
        Me.lblNumeroInterior.Text = "Número interior"
        Me.lblNumeroInterior.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNumeroInterior.Location = New System.Drawing.Point(15, 69)
        Me.lblNumeroInterior.Name = "lblNumeroInterior"
        Me.lblNumeroInterior.Size = New System.Drawing.Size(120, 20)
        Me.lblNumeroInterior.TabIndex = 4
        '
        'txtNumeroInterior
        '
        Me.txtNumeroInterior.Tag = "Número interior"
        Me.txtNumeroInterior.MaxLength = 250
        Me.txtNumeroInterior.Location = New System.Drawing.Point(140, 69)
        Me.txtNumeroInterior.Name = "txtNumeroInterior"
        Me.txtNumeroInterior.Size = New System.Drawing.Size(100, 20)
        Me.txtNumeroInterior.TabIndex = 5
        '
        'lblColonia
        '
        Me.lblColonia.Text = "Colonia"
        Me.lblColonia.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblColonia.Location = New System.Drawing.Point(15, 96)
        Me.lblColonia.Name = "lblColonia"
        Me.lblColonia.Size = New System.Drawing.Size(120, 20)
        Me.lblColonia.TabIndex = 6
        '
        'txtColonia
        '
        Me.txtColonia.Tag = "Colonia"
        Me.txtColonia.MaxLength = 250
        Me.txtColonia.Location = New System.Drawing.Point(140, 96)
        Me.txtColonia.Name = "txtColonia"
        Me.txtColonia.Size = New System.Drawing.Size(300, 20)
        Me.txtColonia.TabIndex = 7
        '
        'lblLocalidad
        '
        Me.lblLocalidad.Text = "Localidad"
        Me.lblLocalidad.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLocalidad.Location = New System.Drawing.Point(15, 123)
        Me.lblLocalidad.Name = "lblLocalidad"
        Me.lblLocalidad.Size = New System.Drawing.Size(120, 20)
        Me.lblLocalidad.TabIndex = 8
        '
        'txtLocalidad
        '
        Me.txtLocalidad.Tag = "Localidad"
        Me.txtLocalidad.MaxLength = 250
        Me.txtLocalidad.Location = New System.Drawing.Point(140, 123)
        Me.txtLocalidad.Name = "txtLocalidad"
        Me.txtLocalidad.Size = New System.Drawing.Size(300, 20)
        Me.txtLocalidad.TabIndex = 9
        '
        'lblReferencia
        '
        Me.lblReferencia.Text = "Referencia"
        Me.lblReferencia.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblReferencia.Location = New System.Drawing.Point(15, 150)
        Me.lblReferencia.Name = "lblReferencia"
        Me.lblReferencia.Size = New System.Drawing.Size(120, 20)
        Me.lblReferencia.TabIndex = 10
        '
        'txtReferencia
        '
        Me.txtReferencia.Tag = "Referencia"
        Me.txtReferencia.MaxLength = 250
        Me.txtReferencia.Location = New System.Drawing.Point(140, 150)
        Me.txtReferencia.Name = "txtReferencia"
        Me.txtReferencia.Size = New System.Drawing.Size(300, 20)
        Me.txtReferencia.TabIndex = 11
        '
        'lblMunicipio
        '
        Me.lblMunicipio.Text = "Municipio"
        Me.lblMunicipio.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMunicipio.Location = New System.Drawing.Point(15, 177)
        Me.lblMunicipio.Name = "lblMunicipio"
        Me.lblMunicipio.Size = New System.Drawing.Size(120, 20)
        Me.lblMunicipio.TabIndex = 12
        '
        'txtMunicipio
        '
        Me.txtMunicipio.Tag = "Municipio"
        Me.txtMunicipio.MaxLength = 250
        Me.txtMunicipio.Location = New System.Drawing.Point(140, 177)
        Me.txtMunicipio.Name = "txtMunicipio"
        Me.txtMunicipio.Size = New System.Drawing.Size(300, 20)
        Me.txtMunicipio.TabIndex = 13
        '
        'lblEstado
        '
        Me.lblEstado.Text = "Estado"
        Me.lblEstado.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEstado.Location = New System.Drawing.Point(15, 204)
        Me.lblEstado.Name = "lblEstado"
        Me.lblEstado.Size = New System.Drawing.Size(120, 20)
        Me.lblEstado.TabIndex = 14
        '
        'txtEstado
        '
        Me.txtEstado.Tag = "Estado"
        Me.txtEstado.MaxLength = 250
        Me.txtEstado.Location = New System.Drawing.Point(140, 204)
        Me.txtEstado.Name = "txtEstado"
        Me.txtEstado.Size = New System.Drawing.Size(300, 20)
        Me.txtEstado.TabIndex = 15
        '
        'lblPais
        '
        Me.lblPais.Text = "País"
        Me.lblPais.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPais.Location = New System.Drawing.Point(15, 231)
        Me.lblPais.Name = "lblPais"
        Me.lblPais.Size = New System.Drawing.Size(120, 20)
        Me.lblPais.TabIndex = 16
        '
        'txtPais
        '
        Me.txtPais.Tag = "País"
        Me.txtPais.MaxLength = 250
        Me.txtPais.Location = New System.Drawing.Point(140, 231)
        Me.txtPais.Name = "txtPais"
        Me.txtPais.Size = New System.Drawing.Size(300, 20)
        Me.txtPais.TabIndex = 17
        '
        'lblCodigoPostal
        '
        Me.lblCodigoPostal.Text = "Código postal"
        Me.lblCodigoPostal.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCodigoPostal.Location = New System.Drawing.Point(15, 258)
        Me.lblCodigoPostal.Name = "lblCodigoPostal"
        Me.lblCodigoPostal.Size = New System.Drawing.Size(120, 20)
        Me.lblCodigoPostal.TabIndex = 18
        '
        'txtCodigoPostal
        '
        Me.txtCodigoPostal.Tag = "Código postal"
        Me.txtCodigoPostal.MaxLength = 250
        Me.txtCodigoPostal.Location = New System.Drawing.Point(140, 258)
        Me.txtCodigoPostal.Name = "txtCodigoPostal"
        Me.txtCodigoPostal.Size = New System.Drawing.Size(100, 20)
        Me.txtCodigoPostal.TabIndex = 19
        '
        'txtidEmpresaExpedicion
        '
        Me.txtidEmpresaExpedicion.Tag = "idEmpresaExpedicion"
        Me.txtidEmpresaExpedicion.Visible = False
        Me.txtidEmpresaExpedicion.Location = New System.Drawing.Point(460, 15)
        Me.txtidEmpresaExpedicion.Name = "txtidEmpresaExpedicion"
        Me.txtidEmpresaExpedicion.Size = New System.Drawing.Size(60, 20)
        Me.txtidEmpresaExpedicion.TabIndex = 20
        '
        'txtidEmpresa
        '
        Me.txtidEmpresa.Tag = "idEmpresa"
        Me.txtidEmpresa.Visible = False
        Me.txtidEmpresa.Location = New System.Drawing.Point(460, 42)
        Me.txtidEmpresa.Name = "txtidEmpresa"
        Me.txtidEmpresa.Size = New System.Drawing.Size(60, 20)
        Me.txtidEmpresa.TabIndex = 21
        '
        'btnBuscar
        '
        Me.btnBuscar.BackColor = System.Drawing.Color.Transparent
        Me.btnBuscar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBuscar.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnBuscar.Image = My.Resources.Resources.Buscar
        Me.btnBuscar.Text = "&Buscar"
        Me.btnBuscar.Location = New System.Drawing.Point(15, 290)
        Me.btnBuscar.Name = "btnBuscar"
        Me.btnBuscar.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnBuscar.Size = New System.Drawing.Size(90, 35)
        Me.btnBuscar.TabIndex = 22
        Me.btnBuscar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnLimpiar
        '
        Me.btnLimpiar.BackColor = System.Drawing.Color.Transparent
        Me.btnLimpiar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnLimpiar.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnLimpiar.Image = My.Resources.Resources._38
        Me.btnLimpiar.Text = "&Limpiar"
        Me.btnLimpiar.Location = New System.Drawing.Point(115, 290)
        Me.btnLimpiar.Name = "btnLimpiar"
        Me.btnLimpiar.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnLimpiar.Size = New System.Drawing.Size(90, 35)
        Me.btnLimpiar.TabIndex = 23
        Me.btnLimpiar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnGuardar
        '
        Me.btnGuardar.BackColor = System.Drawing.Color.Transparent
        Me.btnGuardar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnGuardar.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnGuardar.Image = My.Resources.Resources.Save
        Me.btnGuardar.Text = "&Guardar"
        Me.btnGuardar.Location = New System.Drawing.Point(215, 290)
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnGuardar.Size = New System.Drawing.Size(90, 35)
        Me.btnGuardar.TabIndex = 24
        Me.btnGuardar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnEliminar
        '
        Me.btnEliminar.BackColor = System.Drawing.Color.Transparent
        Me.btnEliminar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnEliminar.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnEliminar.Image = My.Resources.Resources.Actions_trash_empty_icon
        Me.btnEliminar.Text = "&Eliminar"
        Me.btnEliminar.Location = New System.Drawing.Point(315, 290)
        Me.btnEliminar.Name = "btnEliminar"
        Me.btnEliminar.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnEliminar.Size = New System.Drawing.Size(90, 35)
        Me.btnEliminar.TabIndex = 25
        Me.btnEliminar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnCerrar
        '
        Me.btnCerrar.BackColor = System.Drawing.Color.Transparent
        Me.btnCerrar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCerrar.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnCerrar.Image = My.Resources.Resources.Close1
        Me.btnCerrar.Text = "&Cerrar"
        Me.btnCerrar.Location = New System.Drawing.Point(415, 290)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnCerrar.Size = New System.Drawing.Size(90, 35)
        Me.btnCerrar.TabIndex = 26
        Me.btnCerrar.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        '
        'dgExpedicion
        '
        Me.dgExpedicion.AllowUserToAddRows = False
        Me.dgExpedicion.AllowUserToDeleteRows = False
        Me.dgExpedicion.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgExpedicion.BackgroundColor = System.Drawing.Color.White
        Me.dgExpedicion.MultiSelect = False
        Me.dgExpedicion.ReadOnly = True
        Me.dgExpedicion.RowHeadersVisible = False
        Me.dgExpedicion.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgExpedicion.Location = New System.Drawing.Point(15, 335)
        Me.dgExpedicion.Name = "dgExpedicion"
        Me.dgExpedicion.Size = New System.Drawing.Size(620, 180)
        Me.dgExpedicion.TabIndex = 27
        '
        'frmEmpresaExpedicion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.CancelButton = Me.btnCerrar
        Me.ClientSize = New System.Drawing.Size(650, 530)
        Me.Controls.Add(Me.dgExpedicion)
        Me.Controls.Add(Me.btnCerrar)
        Me.Controls.Add(Me.btnEliminar)
        Me.Controls.Add(Me.btnGuardar)
        Me.Controls.Add(Me.btnLimpiar)
        Me.Controls.Add(Me.btnBuscar)
        Me.Controls.Add(Me.txtidEmpresa)
        Me.Controls.Add(Me.txtidEmpresaExpedicion)
        Me.Controls.Add(Me.txtCodigoPostal)
        Me.Controls.Add(Me.lblCodigoPostal)
        Me.Controls.Add(Me.txtPais)
        Me.Controls.Add(Me.lblPais)
        Me.Controls.Add(Me.txtEstado)
        Me.Controls.Add(Me.lblEstado)
        Me.Controls.Add(Me.txtMunicipio)
        Me.Controls.Add(Me.lblMunicipio)
        Me.Controls.Add(Me.txtReferencia)
        Me.Controls.Add(Me.lblReferencia)
        Me.Controls.Add(Me.txtLocalidad)
        Me.Controls.Add(Me.lblLocalidad)
        Me.Controls.Add(Me.txtColonia)
        Me.Controls.Add(Me.lblColonia)
        Me.Controls.Add(Me.txtNumeroInterior)
        Me.Controls.Add(Me.lblNumeroInterior)
        Me.Controls.Add(Me.txtNumeroExterior)
        Me.Controls.Add(Me.lblNumeroExterior)
        Me.Controls.Add(Me.txtCalle)
        Me.Controls.Add(Me.lblCalle)
        Me.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Name = "frmEmpresaExpedicion"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Lugares de expedición"
        CType(Me.btnBuscar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnLimpiar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnEliminar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgExpedicion, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblCalle As System.Windows.Forms.Label
    Friend WithEvents txtCalle As System.Windows.Forms.TextBox
    Friend WithEvents lblNumeroExterior As System.Windows.Forms.Label
    Friend WithEvents txtNumeroExterior As System.Windows.Forms.TextBox
    Friend WithEvents lblNumeroInterior As System.Windows.Forms.Label
    Friend WithEvents txtNumeroInterior As System.Windows.Forms.TextBox
    Friend WithEvents lblColonia As System.Windows.Forms.Label
    Friend WithEvents txtColonia As System.Windows.Forms.TextBox
    Friend WithEvents lblLocalidad As System.Windows.Forms.Label
    Friend WithEvents txtLocalidad As System.Windows.Forms.TextBox
    Friend WithEvents lblReferencia As System.Windows.Forms.Label
    Friend WithEvents txtReferencia As System.Windows.Forms.TextBox
    Friend WithEvents lblMunicipio As System.Windows.Forms.Label
    Friend WithEvents txtMunicipio As System.Windows.Forms.TextBox
    Friend WithEvents lblEstado As System.Windows.Forms.Label
    Friend WithEvents txtEstado As System.Windows.Forms.TextBox
    Friend WithEvents lblPais As System.Windows.Forms.Label
    Friend WithEvents txtPais As System.Windows.Forms.TextBox
    Friend WithEvents lblCodigoPostal As System.Windows.Forms.Label
    Friend WithEvents txtCodigoPostal As System.Windows.Forms.TextBox
    Friend WithEvents txtidEmpresaExpedicion As System.Windows.Forms.TextBox
    Friend WithEvents txtidEmpresa As System.Windows.Forms.TextBox
    Friend WithEvents btnBuscar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnLimpiar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnGuardar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnEliminar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
    Friend WithEvents dgExpedicion As System.Windows.Forms.DataGridView
End Class
