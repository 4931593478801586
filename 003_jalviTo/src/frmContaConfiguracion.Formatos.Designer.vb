Partial Class frmContaConfiguracion
    Inherits Telerik.WinControls.UI.ShapedForm

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeFormatos()
        '
        'lblSumarProductosIguales
        '
        Me.lblSumarProductosIguales.Location = New System.Drawing.Point(321, 293)
        Me.lblSumarProductosIguales.Name = "lblSumarProductosIguales"
        '
        '
        '
        Me.lblSumarProductosIguales.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblSumarProductosIguales.Size = New System.Drawing.Size(137, 14)
        Me.lblSumarProductosIguales.TabIndex = 47
        Me.lblSumarProductosIguales.Text = "Sumar productos iguales:"
        Me.lblSumarProductosIguales.Visible = False
        '
        'lblModuloVehicular
        '
        Me.lblModuloVehicular.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblModuloVehicular.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblModuloVehicular.Location = New System.Drawing.Point(700, 125)
        Me.lblModuloVehicular.Name = "lblModuloVehicular"
        '
        '
        '
        Me.lblModuloVehicular.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblModuloVehicular.Size = New System.Drawing.Size(159, 14)
        Me.lblModuloVehicular.TabIndex = 45
        Me.lblModuloVehicular.Text = "Módulo verificación vehicular:"
        Me.lblModuloVehicular.Visible = False
        '
        'btnFormatoRemision
        '
        Me.btnFormatoRemision.BackColor = System.Drawing.Color.Transparent
        Me.btnFormatoRemision.DisplayStyle = Telerik.WinControls.DisplayStyle.Image
        Me.btnFormatoRemision.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnFormatoRemision.Image = My.Resources.Resources.Binoculars
        Me.btnFormatoRemision.ImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnFormatoRemision.Location = New System.Drawing.Point(905, 414)
        Me.btnFormatoRemision.Name = "btnFormatoRemision"
        '
        '
        '
        Me.btnFormatoRemision.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnFormatoRemision.Size = New System.Drawing.Size(40, 37)
        Me.btnFormatoRemision.TabIndex = 41
        Me.btnFormatoRemision.ThemeName = "Vista"
        Me.btnFormatoRemision.Visible = False
        '
        'cbImprimirSurtido
        '
        Me.cbImprimirSurtido.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbImprimirSurtido.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbImprimirSurtido.FormattingEnabled = True
        Me.cbImprimirSurtido.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbImprimirSurtido.Location = New System.Drawing.Point(465, 261)
        Me.cbImprimirSurtido.Name = "cbImprimirSurtido"
        Me.cbImprimirSurtido.Size = New System.Drawing.Size(55, 22)
        Me.cbImprimirSurtido.TabIndex = 44
        Me.cbImprimirSurtido.Tag = "ImprimirSurtido"
        Me.cbImprimirSurtido.Visible = False
        '
        'cbFormatoRemision
        '
        Me.cbFormatoRemision.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbFormatoRemision.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbFormatoRemision.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbFormatoRemision.FormattingEnabled = True
        Me.cbFormatoRemision.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbFormatoRemision.IntegralHeight = False
        Me.cbFormatoRemision.Location = New System.Drawing.Point(704, 421)
        Me.cbFormatoRemision.Name = "cbFormatoRemision"
        Me.cbFormatoRemision.Size = New System.Drawing.Size(191, 22)
        Me.cbFormatoRemision.TabIndex = 40
        Me.cbFormatoRemision.Tag = "FormatoRemision"
        Me.cbFormatoRemision.Visible = False
        '
        'cbPonerMotivoDescuento
        '
        Me.cbPonerMotivoDescuento.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbPonerMotivoDescuento.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbPonerMotivoDescuento.FormattingEnabled = True
        Me.cbPonerMotivoDescuento.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbPonerMotivoDescuento.Location = New System.Drawing.Point(465, 233)
        Me.cbPonerMotivoDescuento.Name = "cbPonerMotivoDescuento"
        Me.cbPonerMotivoDescuento.Size = New System.Drawing.Size(55, 22)
        Me.cbPonerMotivoDescuento.TabIndex = 42
        Me.cbPonerMotivoDescuento.Tag = "PonerMotivoDescuento"
        Me.cbPonerMotivoDescuento.Visible = False
        '
        'lblFormatoRemision
        '
        Me.lblFormatoRemision.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFormatoRemision.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblFormatoRemision.Location = New System.Drawing.Point(550, 425)
        Me.lblFormatoRemision.Name = "lblFormatoRemision"
        '
        '
        '
        Me.lblFormatoRemision.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblFormatoRemision.Size = New System.Drawing.Size(142, 14)
        Me.lblFormatoRemision.TabIndex = 39
        Me.lblFormatoRemision.Text = "Formato para Remisiones:"
        Me.lblFormatoRemision.Visible = False
        '
        'lblImprimirSurtido
        '
        Me.lblImprimirSurtido.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblImprimirSurtido.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblImprimirSurtido.Location = New System.Drawing.Point(370, 265)
        Me.lblImprimirSurtido.Name = "lblImprimirSurtido"
        '
        '
        '
        Me.lblImprimirSurtido.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblImprimirSurtido.Size = New System.Drawing.Size(89, 14)
        Me.lblImprimirSurtido.TabIndex = 43
        Me.lblImprimirSurtido.Text = "Imprimir surtido:"
        Me.lblImprimirSurtido.Visible = False
        '
        'lblPonerMotivoDescuento
        '
        Me.lblPonerMotivoDescuento.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPonerMotivoDescuento.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblPonerMotivoDescuento.Location = New System.Drawing.Point(344, 237)
        Me.lblPonerMotivoDescuento.Name = "lblPonerMotivoDescuento"
        '
        '
        '
        Me.lblPonerMotivoDescuento.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblPonerMotivoDescuento.Size = New System.Drawing.Size(116, 14)
        Me.lblPonerMotivoDescuento.TabIndex = 41
        Me.lblPonerMotivoDescuento.Text = "Motivo de descuento:"
        Me.lblPonerMotivoDescuento.Visible = False
        '
        'cbVentasDebajoCosto
        '
        Me.cbVentasDebajoCosto.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbVentasDebajoCosto.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbVentasDebajoCosto.FormattingEnabled = True
        Me.cbVentasDebajoCosto.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbVentasDebajoCosto.Location = New System.Drawing.Point(465, 204)
        Me.cbVentasDebajoCosto.Name = "cbVentasDebajoCosto"
        Me.cbVentasDebajoCosto.Size = New System.Drawing.Size(55, 22)
        Me.cbVentasDebajoCosto.TabIndex = 40
        Me.cbVentasDebajoCosto.Tag = "VentasDebajoCosto"
        Me.cbVentasDebajoCosto.Visible = False
        '
        'lblVentasDebajoCosto
        '
        Me.lblVentasDebajoCosto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVentasDebajoCosto.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblVentasDebajoCosto.Location = New System.Drawing.Point(324, 208)
        Me.lblVentasDebajoCosto.Name = "lblVentasDebajoCosto"
        '
        '
        '
        Me.lblVentasDebajoCosto.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblVentasDebajoCosto.Size = New System.Drawing.Size(134, 14)
        Me.lblVentasDebajoCosto.TabIndex = 39
        Me.lblVentasDebajoCosto.Text = "Ventas por debajo costo:"
        Me.lblVentasDebajoCosto.Visible = False
        '
        'lblPuertoBascula
        '
        Me.lblPuertoBascula.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPuertoBascula.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblPuertoBascula.Location = New System.Drawing.Point(100, 321)
        Me.lblPuertoBascula.Name = "lblPuertoBascula"
        '
        '
        '
        Me.lblPuertoBascula.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblPuertoBascula.Size = New System.Drawing.Size(87, 14)
        Me.lblPuertoBascula.TabIndex = 24
        Me.lblPuertoBascula.Text = "Puerto Báscula:"
        Me.lblPuertoBascula.Visible = False
        '
        'cbPuertoBascula
        '
        Me.cbPuertoBascula.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbPuertoBascula.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbPuertoBascula.FormattingEnabled = True
        Me.cbPuertoBascula.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbPuertoBascula.Location = New System.Drawing.Point(197, 317)
        Me.cbPuertoBascula.Name = "cbPuertoBascula"
        Me.cbPuertoBascula.Size = New System.Drawing.Size(55, 22)
        Me.cbPuertoBascula.TabIndex = 25
        Me.cbPuertoBascula.Tag = "PuertoBascula"
        Me.cbPuertoBascula.Visible = False
        '
        'btnFormatoNotasVenta
        '
        Me.btnFormatoNotasVenta.BackColor = System.Drawing.Color.Transparent
        Me.btnFormatoNotasVenta.DisplayStyle = Telerik.WinControls.DisplayStyle.Image
        Me.btnFormatoNotasVenta.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnFormatoNotasVenta.Image = My.Resources.Resources.Binoculars
        Me.btnFormatoNotasVenta.ImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnFormatoNotasVenta.Location = New System.Drawing.Point(906, 374)
        Me.btnFormatoNotasVenta.Name = "btnFormatoNotasVenta"
        '
        '
        '
        Me.btnFormatoNotasVenta.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnFormatoNotasVenta.Size = New System.Drawing.Size(40, 37)
        Me.btnFormatoNotasVenta.TabIndex = 38
        Me.btnFormatoNotasVenta.ThemeName = "Vista"
        Me.btnFormatoNotasVenta.Visible = False
        '
        'lblEsTransportista
        '
        Me.lblEsTransportista.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEsTransportista.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblEsTransportista.Location = New System.Drawing.Point(767, 70)
        Me.lblEsTransportista.Name = "lblEsTransportista"
        '
        '
        '
        Me.lblEsTransportista.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblEsTransportista.Size = New System.Drawing.Size(92, 14)
        Me.lblEsTransportista.TabIndex = 22
        Me.lblEsTransportista.Text = "es Transportista:"
        Me.lblEsTransportista.Visible = False
        '
        'cbFormatoNotasVenta
        '
        Me.cbFormatoNotasVenta.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbFormatoNotasVenta.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbFormatoNotasVenta.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbFormatoNotasVenta.FormattingEnabled = True
        Me.cbFormatoNotasVenta.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbFormatoNotasVenta.IntegralHeight = False
        Me.cbFormatoNotasVenta.Location = New System.Drawing.Point(705, 381)
        Me.cbFormatoNotasVenta.Name = "cbFormatoNotasVenta"
        Me.cbFormatoNotasVenta.Size = New System.Drawing.Size(191, 22)
        Me.cbFormatoNotasVenta.TabIndex = 37
        Me.cbFormatoNotasVenta.Tag = "FormatoCotizaciones"
        Me.cbFormatoNotasVenta.Visible = False
        '
        'cbEsTransportista
        '
        Me.cbEsTransportista.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbEsTransportista.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbEsTransportista.FormattingEnabled = True
        Me.cbEsTransportista.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbEsTransportista.Location = New System.Drawing.Point(864, 66)
        Me.cbEsTransportista.Name = "cbEsTransportista"
        Me.cbEsTransportista.Size = New System.Drawing.Size(55, 22)
        Me.cbEsTransportista.TabIndex = 23
        Me.cbEsTransportista.Tag = "esTransportista"
        Me.cbEsTransportista.Visible = False
        '
        'lblFormatoNotasVenta
        '
        Me.lblFormatoNotasVenta.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFormatoNotasVenta.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblFormatoNotasVenta.Location = New System.Drawing.Point(537, 385)
        Me.lblFormatoNotasVenta.Name = "lblFormatoNotasVenta"
        '
        '
        '
        Me.lblFormatoNotasVenta.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblFormatoNotasVenta.Size = New System.Drawing.Size(160, 14)
        Me.lblFormatoNotasVenta.TabIndex = 36
        Me.lblFormatoNotasVenta.Text = "Formato para Notas de venta:"
        Me.lblFormatoNotasVenta.Visible = False
        '
        'cbMultiEmpresaCompartida
        '
        Me.cbMultiEmpresaCompartida.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbMultiEmpresaCompartida.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbMultiEmpresaCompartida.FormattingEnabled = True
        Me.cbMultiEmpresaCompartida.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbMultiEmpresaCompartida.Location = New System.Drawing.Point(464, 176)
        Me.cbMultiEmpresaCompartida.Name = "cbMultiEmpresaCompartida"
        Me.cbMultiEmpresaCompartida.Size = New System.Drawing.Size(55, 22)
        Me.cbMultiEmpresaCompartida.TabIndex = 37
        Me.cbMultiEmpresaCompartida.Tag = "MultiEmpresaCompartida"
        Me.cbMultiEmpresaCompartida.Visible = False
        '
        'lblMultiEmpresaCompartida
        '
        Me.lblMultiEmpresaCompartida.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMultiEmpresaCompartida.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblMultiEmpresaCompartida.Location = New System.Drawing.Point(318, 180)
        Me.lblMultiEmpresaCompartida.Name = "lblMultiEmpresaCompartida"
        '
        '
        '
        Me.lblMultiEmpresaCompartida.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblMultiEmpresaCompartida.Size = New System.Drawing.Size(139, 14)
        Me.lblMultiEmpresaCompartida.TabIndex = 36
        Me.lblMultiEmpresaCompartida.Text = "Multi empresa compartida"
        Me.lblMultiEmpresaCompartida.Visible = False
        '
        'lblCostoPromedio
        '
        Me.lblCostoPromedio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCostoPromedio.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblCostoPromedio.Location = New System.Drawing.Point(60, 293)
        Me.lblCostoPromedio.Name = "lblCostoPromedio"
        '
        '
        '
        Me.lblCostoPromedio.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblCostoPromedio.Size = New System.Drawing.Size(130, 14)
        Me.lblCostoPromedio.TabIndex = 20
        Me.lblCostoPromedio.Text = "Precios costo promedio:"
        Me.lblCostoPromedio.Visible = False
        '
        'cbCostoPromedio
        '
        Me.cbCostoPromedio.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbCostoPromedio.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbCostoPromedio.FormattingEnabled = True
        Me.cbCostoPromedio.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbCostoPromedio.Location = New System.Drawing.Point(197, 289)
        Me.cbCostoPromedio.Name = "cbCostoPromedio"
        Me.cbCostoPromedio.Size = New System.Drawing.Size(55, 22)
        Me.cbCostoPromedio.TabIndex = 21
        Me.cbCostoPromedio.Tag = "CostoPromedio"
        Me.cbCostoPromedio.Visible = False
        '
        'lblControlObras
        '
        Me.lblControlObras.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblControlObras.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblControlObras.Location = New System.Drawing.Point(761, 99)
        Me.lblControlObras.Name = "lblControlObras"
        '
        '
        '
        Me.lblControlObras.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblControlObras.Size = New System.Drawing.Size(94, 14)
        Me.lblControlObras.TabIndex = 18
        Me.lblControlObras.Text = "Control de obras:"
        Me.lblControlObras.Visible = False
        '
        'cbControlObras
        '
        Me.cbControlObras.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbControlObras.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbControlObras.FormattingEnabled = True
        Me.cbControlObras.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbControlObras.Location = New System.Drawing.Point(864, 95)
        Me.cbControlObras.Name = "cbControlObras"
        Me.cbControlObras.Size = New System.Drawing.Size(55, 22)
        Me.cbControlObras.TabIndex = 19
        Me.cbControlObras.Tag = "ControlObras"
        Me.cbControlObras.Visible = False
        '
        'btnFormatoCotizaciones
        '
        Me.btnFormatoCotizaciones.BackColor = System.Drawing.Color.Transparent
        Me.btnFormatoCotizaciones.DisplayStyle = Telerik.WinControls.DisplayStyle.Image
        Me.btnFormatoCotizaciones.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnFormatoCotizaciones.Image = My.Resources.Resources.Binoculars
        Me.btnFormatoCotizaciones.ImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnFormatoCotizaciones.Location = New System.Drawing.Point(906, 335)
        Me.btnFormatoCotizaciones.Name = "btnFormatoCotizaciones"
        '
        '
        '
        Me.btnFormatoCotizaciones.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnFormatoCotizaciones.Size = New System.Drawing.Size(40, 37)
        Me.btnFormatoCotizaciones.TabIndex = 35
        Me.btnFormatoCotizaciones.ThemeName = "Vista"
        Me.btnFormatoCotizaciones.Visible = False
        '
        'btnFormatoEstimaciones
        '
        Me.btnFormatoEstimaciones.BackColor = System.Drawing.Color.Transparent
        Me.btnFormatoEstimaciones.DisplayStyle = Telerik.WinControls.DisplayStyle.Image
        Me.btnFormatoEstimaciones.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnFormatoEstimaciones.Image = My.Resources.Resources.Binoculars
        Me.btnFormatoEstimaciones.ImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnFormatoEstimaciones.Location = New System.Drawing.Point(906, 295)
        Me.btnFormatoEstimaciones.Name = "btnFormatoEstimaciones"
        '
        '
        '
        Me.btnFormatoEstimaciones.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnFormatoEstimaciones.Size = New System.Drawing.Size(40, 37)
        Me.btnFormatoEstimaciones.TabIndex = 32
        Me.btnFormatoEstimaciones.ThemeName = "Vista"
        Me.btnFormatoEstimaciones.Visible = False
        '
        'cbFormatoCotizaciones
        '
        Me.cbFormatoCotizaciones.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbFormatoCotizaciones.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbFormatoCotizaciones.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbFormatoCotizaciones.FormattingEnabled = True
        Me.cbFormatoCotizaciones.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbFormatoCotizaciones.IntegralHeight = False
        Me.cbFormatoCotizaciones.Location = New System.Drawing.Point(705, 342)
        Me.cbFormatoCotizaciones.Name = "cbFormatoCotizaciones"
        Me.cbFormatoCotizaciones.Size = New System.Drawing.Size(191, 22)
        Me.cbFormatoCotizaciones.TabIndex = 34
        Me.cbFormatoCotizaciones.Tag = "FormatoCotizaciones"
        Me.cbFormatoCotizaciones.Visible = False
        '
        'btnFormatoTicket
        '
        Me.btnFormatoTicket.BackColor = System.Drawing.Color.Transparent
        Me.btnFormatoTicket.DisplayStyle = Telerik.WinControls.DisplayStyle.Image
        Me.btnFormatoTicket.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnFormatoTicket.Image = My.Resources.Resources.Binoculars
        Me.btnFormatoTicket.ImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnFormatoTicket.Location = New System.Drawing.Point(906, 254)
        Me.btnFormatoTicket.Name = "btnFormatoTicket"
        '
        '
        '
        Me.btnFormatoTicket.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnFormatoTicket.Size = New System.Drawing.Size(40, 37)
        Me.btnFormatoTicket.TabIndex = 29
        Me.btnFormatoTicket.ThemeName = "Vista"
        Me.btnFormatoTicket.Visible = False
        '
        'lblFormatoCotizaciones
        '
        Me.lblFormatoCotizaciones.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFormatoCotizaciones.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblFormatoCotizaciones.Location = New System.Drawing.Point(547, 346)
        Me.lblFormatoCotizaciones.Name = "lblFormatoCotizaciones"
        '
        '
        '
        Me.lblFormatoCotizaciones.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblFormatoCotizaciones.Size = New System.Drawing.Size(149, 14)
        Me.lblFormatoCotizaciones.TabIndex = 33
        Me.lblFormatoCotizaciones.Text = "Formato para Cotizaciones:"
        Me.lblFormatoCotizaciones.Visible = False
        '
        'cbFormatoEstimaciones
        '
        Me.cbFormatoEstimaciones.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbFormatoEstimaciones.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbFormatoEstimaciones.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbFormatoEstimaciones.FormattingEnabled = True
        Me.cbFormatoEstimaciones.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbFormatoEstimaciones.IntegralHeight = False
        Me.cbFormatoEstimaciones.Location = New System.Drawing.Point(705, 302)
        Me.cbFormatoEstimaciones.Name = "cbFormatoEstimaciones"
        Me.cbFormatoEstimaciones.Size = New System.Drawing.Size(191, 22)
        Me.cbFormatoEstimaciones.TabIndex = 31
        Me.cbFormatoEstimaciones.Tag = "FormatoEstimaciones"
        Me.cbFormatoEstimaciones.Visible = False
        '
        'lblPremium
        '
        Me.lblPremium.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPremium.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblPremium.Location = New System.Drawing.Point(134, 237)
        Me.lblPremium.Name = "lblPremium"
        '
        '
        '
        Me.lblPremium.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblPremium.Size = New System.Drawing.Size(55, 14)
        Me.lblPremium.TabIndex = 16
        Me.lblPremium.Text = "Premium:"
        Me.lblPremium.Visible = False
        '
        'lblFormatoEstimaciones
        '
        Me.lblFormatoEstimaciones.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFormatoEstimaciones.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblFormatoEstimaciones.Location = New System.Drawing.Point(547, 306)
        Me.lblFormatoEstimaciones.Name = "lblFormatoEstimaciones"
        '
        '
        '
        Me.lblFormatoEstimaciones.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblFormatoEstimaciones.Size = New System.Drawing.Size(151, 14)
        Me.lblFormatoEstimaciones.TabIndex = 30
        Me.lblFormatoEstimaciones.Text = "Formato para Estimaciones:"
        Me.lblFormatoEstimaciones.Visible = False
        '
        'cbFormatoImprimirTicket
        '
        Me.cbFormatoImprimirTicket.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbFormatoImprimirTicket.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbFormatoImprimirTicket.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbFormatoImprimirTicket.FormattingEnabled = True
        Me.cbFormatoImprimirTicket.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbFormatoImprimirTicket.IntegralHeight = False
        Me.cbFormatoImprimirTicket.Location = New System.Drawing.Point(705, 261)
        Me.cbFormatoImprimirTicket.Name = "cbFormatoImprimirTicket"
        Me.cbFormatoImprimirTicket.Size = New System.Drawing.Size(191, 22)
        Me.cbFormatoImprimirTicket.TabIndex = 28
        Me.cbFormatoImprimirTicket.Tag = "FormatoTicket"
        Me.cbFormatoImprimirTicket.Visible = False
        '
        'cbPremium
        '
        Me.cbPremium.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbPremium.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbPremium.FormattingEnabled = True
        Me.cbPremium.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbPremium.Location = New System.Drawing.Point(197, 233)
        Me.cbPremium.Name = "cbPremium"
        Me.cbPremium.Size = New System.Drawing.Size(55, 22)
        Me.cbPremium.TabIndex = 17
        Me.cbPremium.Tag = "Premium"
        Me.cbPremium.Visible = False
        '
        'lblFormatoTicket
        '
        Me.lblFormatoTicket.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFormatoTicket.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblFormatoTicket.Location = New System.Drawing.Point(584, 265)
        Me.lblFormatoTicket.Name = "lblFormatoTicket"
        '
        '
        '
        Me.lblFormatoTicket.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblFormatoTicket.Size = New System.Drawing.Size(113, 14)
        Me.lblFormatoTicket.TabIndex = 27
        Me.lblFormatoTicket.Text = "Formato para Ticket:"
        Me.lblFormatoTicket.Visible = False
        '
        'lblDividirFacturas
        '
        Me.lblDividirFacturas.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDividirFacturas.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblDividirFacturas.Location = New System.Drawing.Point(102, 208)
        Me.lblDividirFacturas.Name = "lblDividirFacturas"
        '
        '
        '
        Me.lblDividirFacturas.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblDividirFacturas.Size = New System.Drawing.Size(86, 14)
        Me.lblDividirFacturas.TabIndex = 14
        Me.lblDividirFacturas.Text = "Dividir facturas:"
        Me.lblDividirFacturas.Visible = False
        '
        'cbDividirFacturas
        '
        Me.cbDividirFacturas.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbDividirFacturas.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbDividirFacturas.FormattingEnabled = True
        Me.cbDividirFacturas.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbDividirFacturas.Location = New System.Drawing.Point(198, 204)
        Me.cbDividirFacturas.Name = "cbDividirFacturas"
        Me.cbDividirFacturas.Size = New System.Drawing.Size(55, 22)
        Me.cbDividirFacturas.TabIndex = 15
        Me.cbDividirFacturas.Tag = "DividirFacturas"
        Me.cbDividirFacturas.Visible = False
        '
        'lblComplementoPagoEnCobros
        '
        Me.lblComplementoPagoEnCobros.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblComplementoPagoEnCobros.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblComplementoPagoEnCobros.Location = New System.Drawing.Point(15, 265)
        Me.lblComplementoPagoEnCobros.Name = "lblComplementoPagoEnCobros"
        '
        '
        '
        Me.lblComplementoPagoEnCobros.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblComplementoPagoEnCobros.Size = New System.Drawing.Size(176, 14)
        Me.lblComplementoPagoEnCobros.TabIndex = 14
        Me.lblComplementoPagoEnCobros.Text = "Mostrar complemento en cobros:"
        Me.lblComplementoPagoEnCobros.Visible = False
        '
        'cbComplementoPagoEnCobros
        '
        Me.cbComplementoPagoEnCobros.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbComplementoPagoEnCobros.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbComplementoPagoEnCobros.FormattingEnabled = True
        Me.cbComplementoPagoEnCobros.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbComplementoPagoEnCobros.Location = New System.Drawing.Point(198, 261)
        Me.cbComplementoPagoEnCobros.Name = "cbComplementoPagoEnCobros"
        Me.cbComplementoPagoEnCobros.Size = New System.Drawing.Size(55, 22)
        Me.cbComplementoPagoEnCobros.TabIndex = 15
        Me.cbComplementoPagoEnCobros.Tag = "ComplementoPagoEnCobros"
        Me.cbComplementoPagoEnCobros.Visible = False
        '
        'lblMostrarTimbres
        '
        Me.lblMostrarTimbres.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMostrarTimbres.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblMostrarTimbres.Location = New System.Drawing.Point(101, 180)
        Me.lblMostrarTimbres.Name = "lblMostrarTimbres"
        '
        '
        '
        Me.lblMostrarTimbres.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblMostrarTimbres.Size = New System.Drawing.Size(89, 14)
        Me.lblMostrarTimbres.TabIndex = 12
        Me.lblMostrarTimbres.Text = "Mostrar timbres:"
        Me.lblMostrarTimbres.Visible = False
        '
        'cbMostrarTimbres
        '
        Me.cbMostrarTimbres.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbMostrarTimbres.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbMostrarTimbres.FormattingEnabled = True
        Me.cbMostrarTimbres.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbMostrarTimbres.Location = New System.Drawing.Point(197, 176)
        Me.cbMostrarTimbres.Name = "cbMostrarTimbres"
        Me.cbMostrarTimbres.Size = New System.Drawing.Size(55, 22)
        Me.cbMostrarTimbres.TabIndex = 13
        Me.cbMostrarTimbres.Tag = "MostrarTimbres"
        Me.cbMostrarTimbres.Visible = False
        '
        'cbOtrosPreciosPorciento
        '
        Me.cbOtrosPreciosPorciento.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbOtrosPreciosPorciento.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbOtrosPreciosPorciento.FormattingEnabled = True
        Me.cbOtrosPreciosPorciento.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbOtrosPreciosPorciento.Location = New System.Drawing.Point(464, 150)
        Me.cbOtrosPreciosPorciento.Name = "cbOtrosPreciosPorciento"
        Me.cbOtrosPreciosPorciento.Size = New System.Drawing.Size(55, 22)
        Me.cbOtrosPreciosPorciento.TabIndex = 23
        Me.cbOtrosPreciosPorciento.Tag = "OtrosPreciosPorciento"
        Me.cbOtrosPreciosPorciento.Visible = False
        '
        'lblOtrosPreciosPorciento
        '
        Me.lblOtrosPreciosPorciento.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOtrosPreciosPorciento.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblOtrosPreciosPorciento.Location = New System.Drawing.Point(326, 154)
        Me.lblOtrosPreciosPorciento.Name = "lblOtrosPreciosPorciento"
        '
        '
        '
        Me.lblOtrosPreciosPorciento.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblOtrosPreciosPorciento.Size = New System.Drawing.Size(129, 14)
        Me.lblOtrosPreciosPorciento.TabIndex = 22
        Me.lblOtrosPreciosPorciento.Text = "Otros precios porciento:"
        Me.lblOtrosPreciosPorciento.Visible = False
        '
        'tpEjecutivo
        '
        Me.tpEjecutivo.BackColor = System.Drawing.Color.AliceBlue
        Me.tpEjecutivo.Controls.Add(Me.cbCostoVendido)
        Me.tpEjecutivo.Controls.Add(Me.cbResumenEjecutivo)
        Me.tpEjecutivo.Controls.Add(Me.cbCostoAlmacen)
        Me.tpEjecutivo.Controls.Add(Me.cbGraficaBancos)
        Me.tpEjecutivo.Controls.Add(Me.RadLabel22)
        Me.tpEjecutivo.Controls.Add(Me.RadLabel21)
        Me.tpEjecutivo.Controls.Add(Me.RadLabel19)
        Me.tpEjecutivo.Controls.Add(Me.RadLabel20)
        Me.tpEjecutivo.Controls.Add(Me.cbReporteFacturasEmitidas)
        Me.tpEjecutivo.Controls.Add(Me.RadLabel3)
        Me.tpEjecutivo.Controls.Add(Me.cbReportePagosRealizados)
        Me.tpEjecutivo.Controls.Add(Me.RadLabel6)
        Me.tpEjecutivo.Controls.Add(Me.cbReporteCobrosRealizados)
        Me.tpEjecutivo.Controls.Add(Me.RadLabel7)
        Me.tpEjecutivo.Controls.Add(Me.RadLabel12)
        Me.tpEjecutivo.Controls.Add(Me.cbReporteMovimientoProductos)
        Me.tpEjecutivo.Controls.Add(Me.RadLabel17)
        Me.tpEjecutivo.Controls.Add(Me.cbProductosDebajoMinimo)
        Me.tpEjecutivo.Location = New System.Drawing.Point(4, 22)
        Me.tpEjecutivo.Name = "tpEjecutivo"
        Me.tpEjecutivo.Padding = New System.Windows.Forms.Padding(3)
        Me.tpEjecutivo.Size = New System.Drawing.Size(959, 499)
        Me.tpEjecutivo.TabIndex = 2
        Me.tpEjecutivo.Text = "Cierre día"
        '
        'cbCostoVendido
        '
        Me.cbCostoVendido.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbCostoVendido.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbCostoVendido.FormattingEnabled = True
        Me.cbCostoVendido.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbCostoVendido.Location = New System.Drawing.Point(269, 158)
        Me.cbCostoVendido.Name = "cbCostoVendido"
        Me.cbCostoVendido.Size = New System.Drawing.Size(55, 22)
        Me.cbCostoVendido.TabIndex = 24
        Me.cbCostoVendido.Tag = "TieneNomina"
        '
        'cbResumenEjecutivo
        '
        Me.cbResumenEjecutivo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbResumenEjecutivo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbResumenEjecutivo.FormattingEnabled = True
        Me.cbResumenEjecutivo.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbResumenEjecutivo.Location = New System.Drawing.Point(269, 214)
        Me.cbResumenEjecutivo.Name = "cbResumenEjecutivo"
        Me.cbResumenEjecutivo.Size = New System.Drawing.Size(55, 22)
        Me.cbResumenEjecutivo.TabIndex = 26
        Me.cbResumenEjecutivo.Tag = "TieneComplemento"
        '
        'cbCostoAlmacen
        '
        Me.cbCostoAlmacen.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbCostoAlmacen.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbCostoAlmacen.FormattingEnabled = True
        Me.cbCostoAlmacen.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbCostoAlmacen.Location = New System.Drawing.Point(269, 186)
        Me.cbCostoAlmacen.Name = "cbCostoAlmacen"
        Me.cbCostoAlmacen.Size = New System.Drawing.Size(55, 22)
        Me.cbCostoAlmacen.TabIndex = 25
        Me.cbCostoAlmacen.Tag = "RedondeaPrecio"
        '
        'cbGraficaBancos
        '
        Me.cbGraficaBancos.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbGraficaBancos.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbGraficaBancos.FormattingEnabled = True
        Me.cbGraficaBancos.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbGraficaBancos.Location = New System.Drawing.Point(269, 242)
        Me.cbGraficaBancos.Name = "cbGraficaBancos"
        Me.cbGraficaBancos.Size = New System.Drawing.Size(55, 22)
        Me.cbGraficaBancos.TabIndex = 27
        Me.cbGraficaBancos.Tag = "TieneAddenda"
        '
        'RadLabel22
        '
        Me.RadLabel22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel22.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel22.Location = New System.Drawing.Point(75, 246)
        Me.RadLabel22.Name = "RadLabel22"
        '
        '
        '
        Me.RadLabel22.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel22.Size = New System.Drawing.Size(189, 14)
        Me.RadLabel22.TabIndex = 23
        Me.RadLabel22.Text = "Bancos (gráfica cuentas de banco):"
        '
        'RadLabel21
        '
        Me.RadLabel21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel21.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel21.Location = New System.Drawing.Point(100, 218)
        Me.RadLabel21.Name = "RadLabel21"
        '
        '
        '
        Me.RadLabel21.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel21.Size = New System.Drawing.Size(164, 14)
        Me.RadLabel21.TabIndex = 22
        Me.RadLabel21.Text = "Resumen Ejecutivo (Gráficas):"
        '
        'RadLabel19
        '
        Me.RadLabel19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel19.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel19.Location = New System.Drawing.Point(159, 190)
        Me.RadLabel19.Name = "RadLabel19"
        '
        '
        '
        Me.RadLabel19.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel19.Size = New System.Drawing.Size(105, 14)
        Me.RadLabel19.TabIndex = 21
        Me.RadLabel19.Text = "Costo del almacén:"
        '
        'RadLabel20
        '
        Me.RadLabel20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel20.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel20.Location = New System.Drawing.Point(76, 161)
        Me.RadLabel20.Name = "RadLabel20"
        '
        '
        '
        Me.RadLabel20.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel20.Size = New System.Drawing.Size(188, 14)
        Me.RadLabel20.TabIndex = 21
        Me.RadLabel20.Text = "Costo de los vendido (con utilidad):"
        '
        'cbReporteFacturasEmitidas
        '
        Me.cbReporteFacturasEmitidas.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbReporteFacturasEmitidas.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbReporteFacturasEmitidas.FormattingEnabled = True
        Me.cbReporteFacturasEmitidas.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbReporteFacturasEmitidas.Location = New System.Drawing.Point(269, 18)
        Me.cbReporteFacturasEmitidas.Name = "cbReporteFacturasEmitidas"
        Me.cbReporteFacturasEmitidas.Size = New System.Drawing.Size(55, 22)
        Me.cbReporteFacturasEmitidas.TabIndex = 13
        Me.cbReporteFacturasEmitidas.Tag = "TieneNomina"
        '
        'RadLabel3
        '
        Me.RadLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel3.Location = New System.Drawing.Point(106, 22)
        Me.RadLabel3.Name = "RadLabel3"
        '
        '
        '
        Me.RadLabel3.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel3.Size = New System.Drawing.Size(158, 14)
        Me.RadLabel3.TabIndex = 12
        Me.RadLabel3.Text = "Reporte de facturas emitidas:"
        '
        'cbReportePagosRealizados
        '
        Me.cbReportePagosRealizados.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbReportePagosRealizados.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbReportePagosRealizados.FormattingEnabled = True
        Me.cbReportePagosRealizados.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbReportePagosRealizados.Location = New System.Drawing.Point(269, 74)
        Me.cbReportePagosRealizados.Name = "cbReportePagosRealizados"
        Me.cbReportePagosRealizados.Size = New System.Drawing.Size(55, 22)
        Me.cbReportePagosRealizados.TabIndex = 17
        Me.cbReportePagosRealizados.Tag = "TieneComplemento"
        '
        'RadLabel6
        '
        Me.RadLabel6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel6.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel6.Location = New System.Drawing.Point(103, 50)
        Me.RadLabel6.Name = "RadLabel6"
        '
        '
        '
        Me.RadLabel6.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel6.Size = New System.Drawing.Size(161, 14)
        Me.RadLabel6.TabIndex = 14
        Me.RadLabel6.Text = "Reporte de cobros realizados:"
        '
        'cbReporteCobrosRealizados
        '
        Me.cbReporteCobrosRealizados.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbReporteCobrosRealizados.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbReporteCobrosRealizados.FormattingEnabled = True
        Me.cbReporteCobrosRealizados.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbReporteCobrosRealizados.Location = New System.Drawing.Point(269, 46)
        Me.cbReporteCobrosRealizados.Name = "cbReporteCobrosRealizados"
        Me.cbReporteCobrosRealizados.Size = New System.Drawing.Size(55, 22)
        Me.cbReporteCobrosRealizados.TabIndex = 15
    End Sub

End Class
