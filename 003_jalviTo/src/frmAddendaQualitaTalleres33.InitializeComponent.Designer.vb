Partial Class frmAddendaQualitaTalleres33
    Inherits Telerik.WinControls.UI.ShapedForm

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ContactoEmisorTelefono = New Telerik.WinControls.UI.RadTextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ContactoEmisoreMail = New Telerik.WinControls.UI.RadTextBox()
        Me.ContactoEmisorNombre = New Telerik.WinControls.UI.RadTextBox()
        Me.CdgIntReceptor = New Telerik.WinControls.UI.RadTextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TpoCdgIntRe = New Telerik.WinControls.UI.RadTextBox()
        Me.ContactoReceptorNombre = New Telerik.WinControls.UI.RadTextBox()
        Me.ContactoReceptoreMail = New Telerik.WinControls.UI.RadTextBox()
        Me.ContactoReceptorTelefono = New Telerik.WinControls.UI.RadTextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.ContactoReceptorTipo = New System.Windows.Forms.ComboBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.PolizaNumero = New Telerik.WinControls.UI.RadTextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.PolizaTipo = New Telerik.WinControls.UI.RadTextBox()
        Me.PolizaInciso = New Telerik.WinControls.UI.RadTextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.PolizaTipoCliente = New System.Windows.Forms.ComboBox()
        Me.PolizaSiniestro = New Telerik.WinControls.UI.RadTextBox()
        Me.PolizaReporte = New Telerik.WinControls.UI.RadTextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.vehiculoTipo = New System.Windows.Forms.ComboBox()
        Me.VehiculoModelo = New Telerik.WinControls.UI.RadTextBox()
        Me.VehiculoMarca = New Telerik.WinControls.UI.RadTextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.vehiculoPlaca = New Telerik.WinControls.UI.RadTextBox()
        Me.vehiculoColor = New Telerik.WinControls.UI.RadTextBox()
        Me.vehiculoSerie = New Telerik.WinControls.UI.RadTextBox()
        Me.vehiculoAnno = New Telerik.WinControls.UI.RadTextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.montoManoObra = New Telerik.WinControls.UI.RadTextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.montoRefacciones = New Telerik.WinControls.UI.RadTextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.fechaEntregaRefacciones = New Telerik.WinControls.UI.RadTextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.fechaFiniquito = New Telerik.WinControls.UI.RadTextBox()
        Me.oficinaEntregaFactura = New Telerik.WinControls.UI.RadTextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.folioElectronico = New Telerik.WinControls.UI.RadTextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.montoDeducible = New Telerik.WinControls.UI.RadTextBox()
        Me.bancoDepositoDeducible = New Telerik.WinControls.UI.RadTextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.fechaDepositoDeducible = New Telerik.WinControls.UI.RadTextBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.folioFicha_ReferenciaDeducible = New Telerik.WinControls.UI.RadTextBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.montoDemerito_Recupero = New Telerik.WinControls.UI.RadTextBox()
        Me.bancoDepositoDemerito_Recupero = New Telerik.WinControls.UI.RadTextBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.fechaDepositoDemerito_Recupero = New Telerik.WinControls.UI.RadTextBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.folioFicha_ReferenciaDemerito = New Telerik.WinControls.UI.RadTextBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.folioElectronico3 = New Telerik.WinControls.UI.RadTextBox()
        Me.folioElectronico2 = New Telerik.WinControls.UI.RadTextBox()
        Me.folioElectronico1 = New Telerik.WinControls.UI.RadTextBox()
        Me.RadPanelBar1 = New Telerik.WinControls.UI.RadPanelBar()
        Me.btnMail = New Telerik.WinControls.UI.RadButton()
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton()
        Me.btnGuardar = New Telerik.WinControls.UI.RadButton()
        Me.RadPanelBarGroupElement3 = New Telerik.WinControls.UI.RadPanelBarGroupElement()
        Me.btnBuscar = New Telerik.WinControls.UI.RadButton()
        Me.txtidFactura = New Telerik.WinControls.UI.RadTextBox()
        Me.panelPie = New Telerik.WinControls.UI.RadPanel()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.txtTotalISSH = New System.Windows.Forms.TextBox()
        Me.txtTotalIMCD = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.txtTotalISR = New System.Windows.Forms.TextBox()
        Me.txtTotalRetIVA = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txtTotalIEPS = New System.Windows.Forms.TextBox()
        Me.lblCantidadLetras = New System.Windows.Forms.Label()
        Me.txtTotal = New System.Windows.Forms.TextBox()
        Me.txtTotalIVA = New System.Windows.Forms.TextBox()
        Me.txtSubTotalConDesc = New System.Windows.Forms.TextBox()
        Me.txtTotalDescuento = New System.Windows.Forms.TextBox()
        Me.txtSubTotalSinDesc = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.dgDetalle = New System.Windows.Forms.DataGridView()
        Me.clidProducto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clProducto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clCantidad = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clPrecioInicial = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clPrecioFinal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clPorcentajeDescuento = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clDescuento = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clIEPS = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clSubTotalSinDesc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clSubTotalConDesc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clIVA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clTotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clUnidadMedida = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clRetencionIVA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clISR = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clIMCD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clISSH = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clObservaciones = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txtFolio = New Telerik.WinControls.UI.RadTextBox()
        Me.txtRutaXML = New Telerik.WinControls.UI.RadTextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtSerie = New Telerik.WinControls.UI.RadTextBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.NumeroInterno = New Telerik.WinControls.UI.RadTextBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label4 = New System.Windows.Forms.Label()
        Me.idRevision = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.idArea = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TpoCdgIntEmi = New Telerik.WinControls.UI.RadTextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.CdgIntEmisor = New Telerik.WinControls.UI.RadTextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ContactoEmisorTipo = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        Me.Label8.AutoSize = True
        Me.Label8.Text = "id Factura:"
        Me.Label8.Location = New System.Drawing.Point(12, 15)
        Me.Controls.Add(Me.Label8)
        Me.txtidFactura.Name = "txtidFactura"
        Me.txtidFactura.Location = New System.Drawing.Point(12, 30)
        Me.txtidFactura.Size = New System.Drawing.Size(90, 20)
        Me.Controls.Add(Me.txtidFactura)
        Me.Label12.AutoSize = True
        Me.Label12.Text = "Serie:"
        Me.Label12.Location = New System.Drawing.Point(112, 15)
        Me.Controls.Add(Me.Label12)
        Me.txtSerie.Name = "txtSerie"
        Me.txtSerie.Location = New System.Drawing.Point(112, 30)
        Me.txtSerie.Size = New System.Drawing.Size(90, 20)
        Me.Controls.Add(Me.txtSerie)
        Me.Label18.AutoSize = True
        Me.Label18.Text = "Folio:"
        Me.Label18.Location = New System.Drawing.Point(212, 15)
        Me.Controls.Add(Me.Label18)
        Me.txtFolio.Name = "txtFolio"
        Me.txtFolio.Location = New System.Drawing.Point(212, 30)
        Me.txtFolio.Size = New System.Drawing.Size(90, 20)
        Me.Controls.Add(Me.txtFolio)
        Me.Label19.AutoSize = True
        Me.Label19.Text = "Ruta XML:"
        Me.Label19.Location = New System.Drawing.Point(312, 15)
        Me.Controls.Add(Me.Label19)
        Me.txtRutaXML.Name = "txtRutaXML"
        Me.txtRutaXML.Location = New System.Drawing.Point(312, 30)
        Me.txtRutaXML.Size = New System.Drawing.Size(360, 20)
        Me.Controls.Add(Me.txtRutaXML)
        Me.btnMail.Name = "btnMail"
        Me.btnMail.Text = "Mail"
        Me.btnMail.Location = New System.Drawing.Point(682, 24)
        Me.btnMail.Size = New System.Drawing.Size(80, 30)
        Me.Controls.Add(Me.btnMail)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.Text = "Cerrar"
        Me.btnCerrar.Location = New System.Drawing.Point(772, 24)
        Me.btnCerrar.Size = New System.Drawing.Size(80, 30)
        Me.Controls.Add(Me.btnCerrar)
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.Text = "Guardar"
        Me.btnGuardar.Location = New System.Drawing.Point(862, 24)
        Me.btnGuardar.Size = New System.Drawing.Size(80, 30)
        Me.Controls.Add(Me.btnGuardar)
        Me.btnBuscar.Name = "btnBuscar"
        Me.btnBuscar.Text = "Buscar"
        Me.btnBuscar.Location = New System.Drawing.Point(952, 24)
        Me.btnBuscar.Size = New System.Drawing.Size(80, 30)
        Me.Controls.Add(Me.btnBuscar)
        Me.CancelButton = Me.btnCerrar
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Location = New System.Drawing.Point(12, 62)
        Me.TabControl1.Size = New System.Drawing.Size(1042, 480)
        Me.TabControl1.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Text = "Detalle"
        Me.TabPage1.AutoScroll = True
        Me.TabControl1.TabPages.Add(Me.TabPage1)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Text = "Datos 1"
        Me.TabPage2.AutoScroll = True
        Me.TabControl1.TabPages.Add(Me.TabPage2)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Text = "Datos 2"
        Me.TabPage3.AutoScroll = True
        Me.TabControl1.TabPages.Add(Me.TabPage3)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Text = "Datos 3"
        Me.TabPage4.AutoScroll = True
        Me.TabControl1.TabPages.Add(Me.TabPage4)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Text = "Datos 4"
        Me.TabPage6.AutoScroll = True
        Me.TabControl1.TabPages.Add(Me.TabPage6)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Text = "Datos 5"
        Me.TabPage7.AutoScroll = True
        Me.TabControl1.TabPages.Add(Me.TabPage7)
        Me.Controls.Add(Me.TabControl1)
        Me.dgDetalle.Name = "dgDetalle"
        Me.dgDetalle.AllowUserToAddRows = False
        Me.dgDetalle.RowHeadersVisible = False
        Me.dgDetalle.Location = New System.Drawing.Point(6, 6)
        Me.dgDetalle.Size = New System.Drawing.Size(870, 300)
        Me.dgDetalle.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.clidProducto, Me.clProducto, Me.clCantidad, Me.clPrecioInicial, Me.clPrecioFinal, Me.clPorcentajeDescuento, Me.clDescuento, Me.clIEPS, Me.clSubTotalSinDesc, Me.clSubTotalConDesc, Me.clIVA, Me.clTotal, Me.clUnidadMedida, Me.clRetencionIVA, Me.clISR, Me.clIMCD, Me.clISSH, Me.clObservaciones})
        Me.clidProducto.Name = "clidProducto"
        Me.clidProducto.HeaderText = "id Producto"
        Me.clProducto.Name = "clProducto"
        Me.clProducto.HeaderText = "Producto"
        Me.clCantidad.Name = "clCantidad"
        Me.clCantidad.HeaderText = "Cantidad"
        Me.clPrecioInicial.Name = "clPrecioInicial"
        Me.clPrecioInicial.HeaderText = "Precio Inicial"
        Me.clPrecioFinal.Name = "clPrecioFinal"
        Me.clPrecioFinal.HeaderText = "Precio Final"
        Me.clPorcentajeDescuento.Name = "clPorcentajeDescuento"
        Me.clPorcentajeDescuento.HeaderText = "Porcentaje Descuento"
        Me.clDescuento.Name = "clDescuento"
        Me.clDescuento.HeaderText = "Descuento"
        Me.clIEPS.Name = "clIEPS"
        Me.clIEPS.HeaderText = "IEPS"
        Me.clSubTotalSinDesc.Name = "clSubTotalSinDesc"
        Me.clSubTotalSinDesc.HeaderText = "Sub Total Sin Desc"
        Me.clSubTotalConDesc.Name = "clSubTotalConDesc"
        Me.clSubTotalConDesc.HeaderText = "Sub Total Con Desc"
        Me.clIVA.Name = "clIVA"
        Me.clIVA.HeaderText = "IVA"
        Me.clTotal.Name = "clTotal"
        Me.clTotal.HeaderText = "Total"
        Me.clUnidadMedida.Name = "clUnidadMedida"
        Me.clUnidadMedida.HeaderText = "Unidad Medida"
        Me.clRetencionIVA.Name = "clRetencionIVA"
        Me.clRetencionIVA.HeaderText = "Retencion IVA"
        Me.clISR.Name = "clISR"
        Me.clISR.HeaderText = "ISR"
        Me.clIMCD.Name = "clIMCD"
        Me.clIMCD.HeaderText = "IMCD"
        Me.clISSH.Name = "clISSH"
        Me.clISSH.HeaderText = "ISSH"
        Me.clObservaciones.Name = "clObservaciones"
        Me.clObservaciones.HeaderText = "Observaciones"
        Me.TabPage1.Controls.Add(Me.dgDetalle)
        Me.panelPie.Name = "panelPie"
        Me.panelPie.Location = New System.Drawing.Point(6, 312)
        Me.panelPie.Size = New System.Drawing.Size(870, 130)
        Me.TabPage1.Controls.Add(Me.panelPie)
        Me.Label20.AutoSize = True
        Me.Label20.Text = "Total ISSH:"
        Me.Label20.Location = New System.Drawing.Point(10, 8)
        Me.panelPie.Controls.Add(Me.Label20)
        Me.txtTotalISSH.Name = "txtTotalISSH"
        Me.txtTotalISSH.ReadOnly = True
        Me.txtTotalISSH.Location = New System.Drawing.Point(10, 22)
        Me.txtTotalISSH.Size = New System.Drawing.Size(160, 20)
        Me.panelPie.Controls.Add(Me.txtTotalISSH)
        Me.Label21.AutoSize = True
        Me.Label21.Text = "Total IMCD:"
        Me.Label21.Location = New System.Drawing.Point(182, 8)
        Me.panelPie.Controls.Add(Me.Label21)
        Me.txtTotalIMCD.Name = "txtTotalIMCD"
        Me.txtTotalIMCD.ReadOnly = True
        Me.txtTotalIMCD.Location = New System.Drawing.Point(182, 22)
        Me.txtTotalIMCD.Size = New System.Drawing.Size(160, 20)
        Me.panelPie.Controls.Add(Me.txtTotalIMCD)
        Me.Label23.AutoSize = True
        Me.Label23.Text = "Total ISR:"
        Me.Label23.Location = New System.Drawing.Point(354, 8)
        Me.panelPie.Controls.Add(Me.Label23)
        Me.txtTotalISR.Name = "txtTotalISR"
        Me.txtTotalISR.ReadOnly = True
        Me.txtTotalISR.Location = New System.Drawing.Point(354, 22)
        Me.txtTotalISR.Size = New System.Drawing.Size(160, 20)
        Me.panelPie.Controls.Add(Me.txtTotalISR)
        Me.Label27.AutoSize = True
        Me.Label27.Text = "Total Ret IVA:"
        Me.Label27.Location = New System.Drawing.Point(526, 8)
        Me.panelPie.Controls.Add(Me.Label27)
        Me.txtTotalRetIVA.Name = "txtTotalRetIVA"
        Me.txtTotalRetIVA.ReadOnly = True
        Me.txtTotalRetIVA.Location = New System.Drawing.Point(526, 22)
        Me.txtTotalRetIVA.Size = New System.Drawing.Size(160, 20)
        Me.panelPie.Controls.Add(Me.txtTotalRetIVA)
        Me.Label24.AutoSize = True
        Me.Label24.Text = "Total IEPS:"
        Me.Label24.Location = New System.Drawing.Point(698, 8)
        Me.panelPie.Controls.Add(Me.Label24)
        Me.txtTotalIEPS.Name = "txtTotalIEPS"
        Me.txtTotalIEPS.ReadOnly = True
        Me.txtTotalIEPS.Location = New System.Drawing.Point(698, 22)
        Me.txtTotalIEPS.Size = New System.Drawing.Size(160, 20)
        Me.panelPie.Controls.Add(Me.txtTotalIEPS)
        Me.Label29.AutoSize = True
        Me.Label29.Text = "Total:"
        Me.Label29.Location = New System.Drawing.Point(10, 52)
        Me.panelPie.Controls.Add(Me.Label29)
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.ReadOnly = True
        Me.txtTotal.Location = New System.Drawing.Point(10, 66)
        Me.txtTotal.Size = New System.Drawing.Size(160, 20)
        Me.panelPie.Controls.Add(Me.txtTotal)
        Me.Label28.AutoSize = True
        Me.Label28.Text = "Total IVA:"
        Me.Label28.Location = New System.Drawing.Point(182, 52)
        Me.panelPie.Controls.Add(Me.Label28)
        Me.txtTotalIVA.Name = "txtTotalIVA"
        Me.txtTotalIVA.ReadOnly = True
        Me.txtTotalIVA.Location = New System.Drawing.Point(182, 66)
        Me.txtTotalIVA.Size = New System.Drawing.Size(160, 20)
        Me.panelPie.Controls.Add(Me.txtTotalIVA)
        Me.Label31.AutoSize = True
        Me.Label31.Text = "Sub Total Con Desc:"
        Me.Label31.Location = New System.Drawing.Point(354, 52)
        Me.panelPie.Controls.Add(Me.Label31)
        Me.txtSubTotalConDesc.Name = "txtSubTotalConDesc"
        Me.txtSubTotalConDesc.ReadOnly = True
        Me.txtSubTotalConDesc.Location = New System.Drawing.Point(354, 66)
        Me.txtSubTotalConDesc.Size = New System.Drawing.Size(160, 20)
        Me.panelPie.Controls.Add(Me.txtSubTotalConDesc)
        Me.Label30.AutoSize = True
        Me.Label30.Text = "Total Descuento:"
        Me.Label30.Location = New System.Drawing.Point(526, 52)
        Me.panelPie.Controls.Add(Me.Label30)
        Me.txtTotalDescuento.Name = "txtTotalDescuento"
        Me.txtTotalDescuento.ReadOnly = True
        Me.txtTotalDescuento.Location = New System.Drawing.Point(526, 66)
        Me.txtTotalDescuento.Size = New System.Drawing.Size(160, 20)
        Me.panelPie.Controls.Add(Me.txtTotalDescuento)
        Me.Label32.AutoSize = True
        Me.Label32.Text = "Sub Total Sin Desc:"
        Me.Label32.Location = New System.Drawing.Point(698, 52)
        Me.panelPie.Controls.Add(Me.Label32)
        Me.txtSubTotalSinDesc.Name = "txtSubTotalSinDesc"
        Me.txtSubTotalSinDesc.ReadOnly = True
        Me.txtSubTotalSinDesc.Location = New System.Drawing.Point(698, 66)
        Me.txtSubTotalSinDesc.Size = New System.Drawing.Size(160, 20)
        Me.panelPie.Controls.Add(Me.txtSubTotalSinDesc)
        Me.lblCantidadLetras.Name = "lblCantidadLetras"
        Me.lblCantidadLetras.AutoSize = True
        Me.lblCantidadLetras.Location = New System.Drawing.Point(10, 100)
        Me.panelPie.Controls.Add(Me.lblCantidadLetras)
        Me.Label34.AutoSize = True
        Me.Label34.Text = "Contacto Emisor Telefono:"
        Me.Label34.Location = New System.Drawing.Point(10, 13)
        Me.TabPage2.Controls.Add(Me.Label34)
        Me.ContactoEmisorTelefono.Name = "ContactoEmisorTelefono"
        Me.ContactoEmisorTelefono.Location = New System.Drawing.Point(200, 10)
        Me.ContactoEmisorTelefono.Size = New System.Drawing.Size(220, 20)
        Me.TabPage2.Controls.Add(Me.ContactoEmisorTelefono)
        Me.Label33.AutoSize = True
        Me.Label33.Text = "Contacto Emisore Mail:"
        Me.Label33.Location = New System.Drawing.Point(440, 13)
        Me.TabPage2.Controls.Add(Me.Label33)
        Me.ContactoEmisoreMail.Name = "ContactoEmisoreMail"
        Me.ContactoEmisoreMail.Location = New System.Drawing.Point(630, 10)
        Me.ContactoEmisoreMail.Size = New System.Drawing.Size(220, 20)
        Me.TabPage2.Controls.Add(Me.ContactoEmisoreMail)
        Me.Label39.AutoSize = True
        Me.Label39.Text = "Contacto Emisor Nombre:"
        Me.Label39.Location = New System.Drawing.Point(10, 43)
        Me.TabPage2.Controls.Add(Me.Label39)
        Me.ContactoEmisorNombre.Name = "ContactoEmisorNombre"
        Me.ContactoEmisorNombre.Location = New System.Drawing.Point(200, 40)
        Me.ContactoEmisorNombre.Size = New System.Drawing.Size(220, 20)
        Me.TabPage2.Controls.Add(Me.ContactoEmisorNombre)
        Me.Label37.AutoSize = True
        Me.Label37.Text = "Cdg Int Receptor:"
        Me.Label37.Location = New System.Drawing.Point(440, 43)
        Me.TabPage2.Controls.Add(Me.Label37)
        Me.CdgIntReceptor.Name = "CdgIntReceptor"
        Me.CdgIntReceptor.Location = New System.Drawing.Point(630, 40)
        Me.CdgIntReceptor.Size = New System.Drawing.Size(220, 20)
        Me.TabPage2.Controls.Add(Me.CdgIntReceptor)
        Me.Label40.AutoSize = True
        Me.Label40.Text = "Tpo Cdg Int Re:"
        Me.Label40.Location = New System.Drawing.Point(10, 73)
        Me.TabPage2.Controls.Add(Me.Label40)
        Me.TpoCdgIntRe.Name = "TpoCdgIntRe"
        Me.TpoCdgIntRe.Location = New System.Drawing.Point(200, 70)
        Me.TpoCdgIntRe.Size = New System.Drawing.Size(220, 20)
        Me.TabPage2.Controls.Add(Me.TpoCdgIntRe)
        Me.Label38.AutoSize = True
        Me.Label38.Text = "Contacto Receptor Nombre:"
        Me.Label38.Location = New System.Drawing.Point(440, 73)
        Me.TabPage2.Controls.Add(Me.Label38)
        Me.ContactoReceptorNombre.Name = "ContactoReceptorNombre"
        Me.ContactoReceptorNombre.Location = New System.Drawing.Point(630, 70)
        Me.ContactoReceptorNombre.Size = New System.Drawing.Size(220, 20)
        Me.TabPage2.Controls.Add(Me.ContactoReceptorNombre)
        Me.Label41.AutoSize = True
        Me.Label41.Text = "Contacto Receptore Mail:"
        Me.Label41.Location = New System.Drawing.Point(10, 103)
        Me.TabPage2.Controls.Add(Me.Label41)
        Me.ContactoReceptoreMail.Name = "ContactoReceptoreMail"
        Me.ContactoReceptoreMail.Location = New System.Drawing.Point(200, 100)
        Me.ContactoReceptoreMail.Size = New System.Drawing.Size(220, 20)
        Me.TabPage2.Controls.Add(Me.ContactoReceptoreMail)
        Me.Label42.AutoSize = True
        Me.Label42.Text = "Contacto Receptor Telefono:"
        Me.Label42.Location = New System.Drawing.Point(440, 103)
        Me.TabPage2.Controls.Add(Me.Label42)
        Me.ContactoReceptorTelefono.Name = "ContactoReceptorTelefono"
        Me.ContactoReceptorTelefono.Location = New System.Drawing.Point(630, 100)
        Me.ContactoReceptorTelefono.Size = New System.Drawing.Size(220, 20)
        Me.TabPage2.Controls.Add(Me.ContactoReceptorTelefono)
        Me.Label43.AutoSize = True
        Me.Label43.Text = "Contacto Receptor Tipo:"
        Me.Label43.Location = New System.Drawing.Point(10, 133)
        Me.TabPage2.Controls.Add(Me.Label43)
        Me.ContactoReceptorTipo.Name = "ContactoReceptorTipo"
        Me.ContactoReceptorTipo.Location = New System.Drawing.Point(200, 130)
        Me.ContactoReceptorTipo.Size = New System.Drawing.Size(220, 20)
        Me.ContactoReceptorTipo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TabPage2.Controls.Add(Me.ContactoReceptorTipo)
        Me.Label44.AutoSize = True
        Me.Label44.Text = "Poliza Numero:"
        Me.Label44.Location = New System.Drawing.Point(10, 13)
        Me.TabPage3.Controls.Add(Me.Label44)
        Me.PolizaNumero.Name = "PolizaNumero"
        Me.PolizaNumero.Location = New System.Drawing.Point(200, 10)
        Me.PolizaNumero.Size = New System.Drawing.Size(220, 20)
        Me.TabPage3.Controls.Add(Me.PolizaNumero)
        Me.Label45.AutoSize = True
        Me.Label45.Text = "Poliza Tipo:"
        Me.Label45.Location = New System.Drawing.Point(440, 13)
        Me.TabPage3.Controls.Add(Me.Label45)
        Me.PolizaTipo.Name = "PolizaTipo"
        Me.PolizaTipo.Location = New System.Drawing.Point(630, 10)
        Me.PolizaTipo.Size = New System.Drawing.Size(220, 20)
        Me.TabPage3.Controls.Add(Me.PolizaTipo)
        Me.Label46.AutoSize = True
        Me.Label46.Text = "Poliza Inciso:"
        Me.Label46.Location = New System.Drawing.Point(10, 43)
        Me.TabPage3.Controls.Add(Me.Label46)
        Me.PolizaInciso.Name = "PolizaInciso"
        Me.PolizaInciso.Location = New System.Drawing.Point(200, 40)
        Me.PolizaInciso.Size = New System.Drawing.Size(220, 20)
        Me.TabPage3.Controls.Add(Me.PolizaInciso)
        Me.Label47.AutoSize = True
        Me.Label47.Text = "Poliza Tipo Cliente:"
        Me.Label47.Location = New System.Drawing.Point(440, 43)
        Me.TabPage3.Controls.Add(Me.Label47)
        Me.PolizaTipoCliente.Name = "PolizaTipoCliente"
        Me.PolizaTipoCliente.Location = New System.Drawing.Point(630, 40)
        Me.PolizaTipoCliente.Size = New System.Drawing.Size(220, 20)
        Me.PolizaTipoCliente.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TabPage3.Controls.Add(Me.PolizaTipoCliente)
        Me.Label48.AutoSize = True
        Me.Label48.Text = "Poliza Siniestro:"
        Me.Label48.Location = New System.Drawing.Point(10, 73)
        Me.TabPage3.Controls.Add(Me.Label48)
        Me.PolizaSiniestro.Name = "PolizaSiniestro"
        Me.PolizaSiniestro.Location = New System.Drawing.Point(200, 70)
        Me.PolizaSiniestro.Size = New System.Drawing.Size(220, 20)
        Me.TabPage3.Controls.Add(Me.PolizaSiniestro)
        Me.Label49.AutoSize = True
        Me.Label49.Text = "Poliza Reporte:"
        Me.Label49.Location = New System.Drawing.Point(440, 73)
        Me.TabPage3.Controls.Add(Me.Label49)
        Me.PolizaReporte.Name = "PolizaReporte"
        Me.PolizaReporte.Location = New System.Drawing.Point(630, 70)
        Me.PolizaReporte.Size = New System.Drawing.Size(220, 20)
        Me.TabPage3.Controls.Add(Me.PolizaReporte)
        Me.Label50.AutoSize = True
        Me.Label50.Text = "vehiculo Tipo:"
        Me.Label50.Location = New System.Drawing.Point(10, 103)
        Me.TabPage3.Controls.Add(Me.Label50)
        Me.vehiculoTipo.Name = "vehiculoTipo"
        Me.vehiculoTipo.Location = New System.Drawing.Point(200, 100)
        Me.vehiculoTipo.Size = New System.Drawing.Size(220, 20)
        Me.vehiculoTipo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TabPage3.Controls.Add(Me.vehiculoTipo)
        Me.Label52.AutoSize = True
        Me.Label52.Text = "Vehiculo Modelo:"
        Me.Label52.Location = New System.Drawing.Point(440, 103)
        Me.TabPage3.Controls.Add(Me.Label52)
        Me.VehiculoModelo.Name = "VehiculoModelo"
        Me.VehiculoModelo.Location = New System.Drawing.Point(630, 100)
        Me.VehiculoModelo.Size = New System.Drawing.Size(220, 20)
        Me.TabPage3.Controls.Add(Me.VehiculoModelo)
        Me.Label51.AutoSize = True
        Me.Label51.Text = "Vehiculo Marca:"
        Me.Label51.Location = New System.Drawing.Point(10, 133)
        Me.TabPage3.Controls.Add(Me.Label51)
        Me.VehiculoMarca.Name = "VehiculoMarca"
        Me.VehiculoMarca.Location = New System.Drawing.Point(200, 130)
        Me.VehiculoMarca.Size = New System.Drawing.Size(220, 20)
        Me.TabPage3.Controls.Add(Me.VehiculoMarca)
        Me.Label53.AutoSize = True
        Me.Label53.Text = "vehiculo Placa:"
        Me.Label53.Location = New System.Drawing.Point(10, 13)
        Me.TabPage4.Controls.Add(Me.Label53)
        Me.vehiculoPlaca.Name = "vehiculoPlaca"
        Me.vehiculoPlaca.Location = New System.Drawing.Point(200, 10)
        Me.vehiculoPlaca.Size = New System.Drawing.Size(220, 20)
        Me.TabPage4.Controls.Add(Me.vehiculoPlaca)
        Me.Label54.AutoSize = True
        Me.Label54.Text = "vehiculo Color:"
        Me.Label54.Location = New System.Drawing.Point(440, 13)
        Me.TabPage4.Controls.Add(Me.Label54)
        Me.vehiculoColor.Name = "vehiculoColor"
        Me.vehiculoColor.Location = New System.Drawing.Point(630, 10)
        Me.vehiculoColor.Size = New System.Drawing.Size(220, 20)
        Me.TabPage4.Controls.Add(Me.vehiculoColor)
        Me.Label55.AutoSize = True
        Me.Label55.Text = "vehiculo Serie:"
        Me.Label55.Location = New System.Drawing.Point(10, 43)
        Me.TabPage4.Controls.Add(Me.Label55)
        Me.vehiculoSerie.Name = "vehiculoSerie"
        Me.vehiculoSerie.Location = New System.Drawing.Point(200, 40)
        Me.vehiculoSerie.Size = New System.Drawing.Size(220, 20)
        Me.TabPage4.Controls.Add(Me.vehiculoSerie)
        Me.Label56.AutoSize = True
        Me.Label56.Text = "vehiculo Anno:"
        Me.Label56.Location = New System.Drawing.Point(440, 43)
        Me.TabPage4.Controls.Add(Me.Label56)
        Me.vehiculoAnno.Name = "vehiculoAnno"
        Me.vehiculoAnno.Location = New System.Drawing.Point(630, 40)
        Me.vehiculoAnno.Size = New System.Drawing.Size(220, 20)
        Me.TabPage4.Controls.Add(Me.vehiculoAnno)
        Me.Label57.AutoSize = True
        Me.Label57.Text = "monto Mano Obra:"
        Me.Label57.Location = New System.Drawing.Point(10, 73)
        Me.TabPage4.Controls.Add(Me.Label57)
        Me.montoManoObra.Name = "montoManoObra"
        Me.montoManoObra.Location = New System.Drawing.Point(200, 70)
        Me.montoManoObra.Size = New System.Drawing.Size(220, 20)
        Me.TabPage4.Controls.Add(Me.montoManoObra)
        Me.Label58.AutoSize = True
        Me.Label58.Text = "monto Refacciones:"
        Me.Label58.Location = New System.Drawing.Point(440, 73)
        Me.TabPage4.Controls.Add(Me.Label58)
        Me.montoRefacciones.Name = "montoRefacciones"
        Me.montoRefacciones.Location = New System.Drawing.Point(630, 70)
        Me.montoRefacciones.Size = New System.Drawing.Size(220, 20)
        Me.TabPage4.Controls.Add(Me.montoRefacciones)
        Me.Label35.AutoSize = True
        Me.Label35.Text = "fecha Entrega Refacciones:"
        Me.Label35.Location = New System.Drawing.Point(10, 103)
        Me.TabPage4.Controls.Add(Me.Label35)
        Me.fechaEntregaRefacciones.Name = "fechaEntregaRefacciones"
        Me.fechaEntregaRefacciones.Location = New System.Drawing.Point(200, 100)
        Me.fechaEntregaRefacciones.Size = New System.Drawing.Size(220, 20)
        Me.TabPage4.Controls.Add(Me.fechaEntregaRefacciones)
        Me.Label36.AutoSize = True
        Me.Label36.Text = "fecha Finiquito:"
        Me.Label36.Location = New System.Drawing.Point(440, 103)
        Me.TabPage4.Controls.Add(Me.Label36)
        Me.fechaFiniquito.Name = "fechaFiniquito"
        Me.fechaFiniquito.Location = New System.Drawing.Point(630, 100)
        Me.fechaFiniquito.Size = New System.Drawing.Size(220, 20)
        Me.TabPage4.Controls.Add(Me.fechaFiniquito)
        Me.Label25.AutoSize = True
        Me.Label25.Text = "oficina Entrega Factura:"
        Me.Label25.Location = New System.Drawing.Point(10, 133)
        Me.TabPage4.Controls.Add(Me.Label25)
        Me.oficinaEntregaFactura.Name = "oficinaEntregaFactura"
        Me.oficinaEntregaFactura.Location = New System.Drawing.Point(200, 130)
        Me.oficinaEntregaFactura.Size = New System.Drawing.Size(220, 20)
        Me.TabPage4.Controls.Add(Me.oficinaEntregaFactura)
        Me.Label26.AutoSize = True
        Me.Label26.Text = "folio Electronico:"
        Me.Label26.Location = New System.Drawing.Point(10, 13)
        Me.TabPage6.Controls.Add(Me.Label26)
        Me.folioElectronico.Name = "folioElectronico"
        Me.folioElectronico.Location = New System.Drawing.Point(200, 10)
        Me.folioElectronico.Size = New System.Drawing.Size(220, 20)
        Me.TabPage6.Controls.Add(Me.folioElectronico)
        Me.Label22.AutoSize = True
        Me.Label22.Text = "monto Deducible:"
        Me.Label22.Location = New System.Drawing.Point(440, 13)
        Me.TabPage6.Controls.Add(Me.Label22)
        Me.montoDeducible.Name = "montoDeducible"
        Me.montoDeducible.Location = New System.Drawing.Point(630, 10)
        Me.montoDeducible.Size = New System.Drawing.Size(220, 20)
        Me.TabPage6.Controls.Add(Me.montoDeducible)
        Me.Label17.AutoSize = True
        Me.Label17.Text = "banco Deposito Deducible:"
        Me.Label17.Location = New System.Drawing.Point(10, 43)
        Me.TabPage6.Controls.Add(Me.Label17)
        Me.bancoDepositoDeducible.Name = "bancoDepositoDeducible"
        Me.bancoDepositoDeducible.Location = New System.Drawing.Point(200, 40)
        Me.bancoDepositoDeducible.Size = New System.Drawing.Size(220, 20)
        Me.TabPage6.Controls.Add(Me.bancoDepositoDeducible)
        Me.Label16.AutoSize = True
        Me.Label16.Text = "fecha Deposito Deducible:"
        Me.Label16.Location = New System.Drawing.Point(440, 43)
        Me.TabPage6.Controls.Add(Me.Label16)
        Me.fechaDepositoDeducible.Name = "fechaDepositoDeducible"
        Me.fechaDepositoDeducible.Location = New System.Drawing.Point(630, 40)
        Me.fechaDepositoDeducible.Size = New System.Drawing.Size(220, 20)
        Me.TabPage6.Controls.Add(Me.fechaDepositoDeducible)
        Me.Label15.AutoSize = True
        Me.Label15.Text = "folio Ficha / Referencia Deducible:"
        Me.Label15.Location = New System.Drawing.Point(10, 73)
        Me.TabPage6.Controls.Add(Me.Label15)
        Me.folioFicha_ReferenciaDeducible.Name = "folioFicha_ReferenciaDeducible"
        Me.folioFicha_ReferenciaDeducible.Location = New System.Drawing.Point(200, 70)
        Me.folioFicha_ReferenciaDeducible.Size = New System.Drawing.Size(220, 20)
        Me.TabPage6.Controls.Add(Me.folioFicha_ReferenciaDeducible)
        Me.Label14.AutoSize = True
        Me.Label14.Text = "monto Demerito / Recupero:"
        Me.Label14.Location = New System.Drawing.Point(440, 73)
        Me.TabPage6.Controls.Add(Me.Label14)
        Me.montoDemerito_Recupero.Name = "montoDemerito_Recupero"
        Me.montoDemerito_Recupero.Location = New System.Drawing.Point(630, 70)
        Me.montoDemerito_Recupero.Size = New System.Drawing.Size(220, 20)
        Me.TabPage6.Controls.Add(Me.montoDemerito_Recupero)
        Me.Label13.AutoSize = True
        Me.Label13.Text = "banco Deposito Demerito / Recupero:"
        Me.Label13.Location = New System.Drawing.Point(10, 103)
        Me.TabPage6.Controls.Add(Me.Label13)
        Me.bancoDepositoDemerito_Recupero.Name = "bancoDepositoDemerito_Recupero"
        Me.bancoDepositoDemerito_Recupero.Location = New System.Drawing.Point(200, 100)
        Me.bancoDepositoDemerito_Recupero.Size = New System.Drawing.Size(220, 20)
        Me.TabPage6.Controls.Add(Me.bancoDepositoDemerito_Recupero)
        Me.Label9.AutoSize = True
        Me.Label9.Text = "fecha Deposito Demerito / Recupero:"
        Me.Label9.Location = New System.Drawing.Point(440, 103)
        Me.TabPage6.Controls.Add(Me.Label9)
        Me.fechaDepositoDemerito_Recupero.Name = "fechaDepositoDemerito_Recupero"
        Me.fechaDepositoDemerito_Recupero.Location = New System.Drawing.Point(630, 100)
        Me.fechaDepositoDemerito_Recupero.Size = New System.Drawing.Size(220, 20)
        Me.TabPage6.Controls.Add(Me.fechaDepositoDemerito_Recupero)
        Me.Label3.AutoSize = True
        Me.Label3.Text = "folio Ficha / Referencia Demerito:"
        Me.Label3.Location = New System.Drawing.Point(10, 133)
        Me.TabPage6.Controls.Add(Me.Label3)
        Me.folioFicha_ReferenciaDemerito.Name = "folioFicha_ReferenciaDemerito"
        Me.folioFicha_ReferenciaDemerito.Location = New System.Drawing.Point(200, 130)
        Me.folioFicha_ReferenciaDemerito.Size = New System.Drawing.Size(220, 20)
        Me.TabPage6.Controls.Add(Me.folioFicha_ReferenciaDemerito)
        Me.Label2.AutoSize = True
        Me.Label2.Text = "folio Electronico3:"
        Me.Label2.Location = New System.Drawing.Point(10, 13)
        Me.TabPage7.Controls.Add(Me.Label2)
        Me.folioElectronico3.Name = "folioElectronico3"
        Me.folioElectronico3.Location = New System.Drawing.Point(200, 10)
        Me.folioElectronico3.Size = New System.Drawing.Size(220, 20)
        Me.TabPage7.Controls.Add(Me.folioElectronico3)
        Me.Label4.AutoSize = True
        Me.Label4.Text = "folio Electronico2:"
        Me.Label4.Location = New System.Drawing.Point(440, 13)
        Me.TabPage7.Controls.Add(Me.Label4)
        Me.folioElectronico2.Name = "folioElectronico2"
        Me.folioElectronico2.Location = New System.Drawing.Point(630, 10)
        Me.folioElectronico2.Size = New System.Drawing.Size(220, 20)
        Me.TabPage7.Controls.Add(Me.folioElectronico2)
        Me.Label1.AutoSize = True
        Me.Label1.Text = "folio Electronico1:"
        Me.Label1.Location = New System.Drawing.Point(10, 43)
        Me.TabPage7.Controls.Add(Me.Label1)
        Me.folioElectronico1.Name = "folioElectronico1"
        Me.folioElectronico1.Location = New System.Drawing.Point(200, 40)
        Me.folioElectronico1.Size = New System.Drawing.Size(220, 20)
        Me.TabPage7.Controls.Add(Me.folioElectronico1)
        Me.Label5.AutoSize = True
        Me.Label5.Text = "Numero Interno:"
        Me.Label5.Location = New System.Drawing.Point(440, 43)
        Me.TabPage7.Controls.Add(Me.Label5)
        Me.NumeroInterno.Name = "NumeroInterno"
        Me.NumeroInterno.Location = New System.Drawing.Point(630, 40)
        Me.NumeroInterno.Size = New System.Drawing.Size(220, 20)
        Me.TabPage7.Controls.Add(Me.NumeroInterno)
        Me.Label6.AutoSize = True
        Me.Label6.Text = "id Revision:"
        Me.Label6.Location = New System.Drawing.Point(10, 73)
        Me.TabPage7.Controls.Add(Me.Label6)
        Me.idRevision.Name = "idRevision"
        Me.idRevision.Location = New System.Drawing.Point(200, 70)
        Me.idRevision.Size = New System.Drawing.Size(220, 20)
        Me.idRevision.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TabPage7.Controls.Add(Me.idRevision)
        Me.Label7.AutoSize = True
        Me.Label7.Text = "id Area:"
        Me.Label7.Location = New System.Drawing.Point(440, 73)
        Me.TabPage7.Controls.Add(Me.Label7)
        Me.idArea.Name = "idArea"
        Me.idArea.Location = New System.Drawing.Point(630, 70)
        Me.idArea.Size = New System.Drawing.Size(220, 20)
        Me.idArea.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TabPage7.Controls.Add(Me.idArea)
        Me.Label11.AutoSize = True
        Me.Label11.Text = "Tpo Cdg Int Emi:"
        Me.Label11.Location = New System.Drawing.Point(10, 103)
        Me.TabPage7.Controls.Add(Me.Label11)
        Me.TpoCdgIntEmi.Name = "TpoCdgIntEmi"
        Me.TpoCdgIntEmi.Location = New System.Drawing.Point(200, 100)
        Me.TpoCdgIntEmi.Size = New System.Drawing.Size(220, 20)
        Me.TabPage7.Controls.Add(Me.TpoCdgIntEmi)
        Me.Label10.AutoSize = True
        Me.Label10.Text = "Cdg Int Emisor:"
        Me.Label10.Location = New System.Drawing.Point(440, 103)
        Me.TabPage7.Controls.Add(Me.Label10)
        Me.CdgIntEmisor.Name = "CdgIntEmisor"
        Me.CdgIntEmisor.Location = New System.Drawing.Point(630, 100)
        Me.CdgIntEmisor.Size = New System.Drawing.Size(220, 20)
        Me.TabPage7.Controls.Add(Me.CdgIntEmisor)
        Me.ContactoEmisorTipo.Name = "ContactoEmisorTipo"
        Me.ContactoEmisorTipo.Location = New System.Drawing.Point(200, 130)
        Me.ContactoEmisorTipo.Size = New System.Drawing.Size(220, 20)
        Me.ContactoEmisorTipo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TabPage7.Controls.Add(Me.ContactoEmisorTipo)
        Me.idRevision.Items.AddRange(New Object() {"1"})
        Me.idArea.Items.AddRange(New Object() {"1", "2"})
        Me.ContactoEmisorTipo.Items.AddRange(New Object() {"Administrativo", "Ventas", "Otro"})
        Me.ContactoReceptorTipo.Items.AddRange(New Object() {"Administrativo", "Ventas", "Otro"})
        Me.PolizaTipoCliente.Items.AddRange(New Object() {"Asegurado", "Tercero"})
        Me.vehiculoTipo.Items.AddRange(New Object() {"Automóvil", "Camión", "Motocicleta"})
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1066, 560)
        Me.Name = "frmAddendaQualitaTalleres33"
        Me.Text = "Addenda Qualita Talleres"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
