Partial Class frmContaConfiguracion
    Inherits Telerik.WinControls.UI.ShapedForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeOcultos()
        Me.cbPrecioPorNumero.FormattingEnabled = True
        Me.cbPrecioPorNumero.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbPrecioPorNumero.Location = New System.Drawing.Point(198, 242)
        Me.cbPrecioPorNumero.Name = "cbPrecioPorNumero"
        Me.cbPrecioPorNumero.Size = New System.Drawing.Size(55, 22)
        Me.cbPrecioPorNumero.TabIndex = 21
        Me.cbPrecioPorNumero.Tag = "PrecioPorNumero"
        '
        'RadLabel27
        '
        Me.RadLabel27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel27.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel27.Location = New System.Drawing.Point(626, 38)
        Me.RadLabel27.Name = "RadLabel27"
        '
        '
        '
        Me.RadLabel27.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel27.Size = New System.Drawing.Size(97, 14)
        Me.RadLabel27.TabIndex = 18
        Me.RadLabel27.Text = "Convertir a Pesos"
        '
        'cbConvertiraPesos
        '
        Me.cbConvertiraPesos.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbConvertiraPesos.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbConvertiraPesos.FormattingEnabled = True
        Me.cbConvertiraPesos.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbConvertiraPesos.Location = New System.Drawing.Point(730, 34)
        Me.cbConvertiraPesos.Name = "cbConvertiraPesos"
        Me.cbConvertiraPesos.Size = New System.Drawing.Size(55, 22)
        Me.cbConvertiraPesos.TabIndex = 19
        Me.cbConvertiraPesos.Tag = "ConvertiraPesos"
        '
        'RadLabel26
        '
        Me.RadLabel26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel26.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel26.Location = New System.Drawing.Point(636, 9)
        Me.RadLabel26.Name = "RadLabel26"
        '
        '
        '
        Me.RadLabel26.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel26.Size = New System.Drawing.Size(86, 14)
        Me.RadLabel26.TabIndex = 16
        Me.RadLabel26.Text = "Modificar Costo"
        '
        'cbModificarCosto
        '
        Me.cbModificarCosto.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbModificarCosto.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbModificarCosto.FormattingEnabled = True
        Me.cbModificarCosto.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbModificarCosto.Location = New System.Drawing.Point(730, 6)
        Me.cbModificarCosto.Name = "cbModificarCosto"
        Me.cbModificarCosto.Size = New System.Drawing.Size(55, 22)
        Me.cbModificarCosto.TabIndex = 17
        Me.cbModificarCosto.Tag = "cbImprimeDetallePaquete"
        '
        'txtLimiteEfectivoCaja
        '
        Me.txtLimiteEfectivoCaja.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtLimiteEfectivoCaja.Location = New System.Drawing.Point(499, 250)
        Me.txtLimiteEfectivoCaja.MaxLength = 20
        Me.txtLimiteEfectivoCaja.Name = "txtLimiteEfectivoCaja"
        '
        '
        '
        Me.txtLimiteEfectivoCaja.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtLimiteEfectivoCaja.Size = New System.Drawing.Size(71, 20)
        Me.txtLimiteEfectivoCaja.TabIndex = 23
        Me.txtLimiteEfectivoCaja.Tag = "LimiteEfectivoCaja"
        Me.txtLimiteEfectivoCaja.Text = "0"
        Me.txtLimiteEfectivoCaja.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RadLabel25
        '
        Me.RadLabel25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel25.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel25.Location = New System.Drawing.Point(366, 253)
        Me.RadLabel25.Name = "RadLabel25"
        '
        '
        '
        Me.RadLabel25.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel25.Size = New System.Drawing.Size(127, 14)
        Me.RadLabel25.TabIndex = 22
        Me.RadLabel25.Text = "Límite efectivo en Caja:"
        '
        'txtPorcientoComisionTC
        '
        Me.txtPorcientoComisionTC.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtPorcientoComisionTC.Location = New System.Drawing.Point(730, 195)
        Me.txtPorcientoComisionTC.MaxLength = 3
        Me.txtPorcientoComisionTC.Name = "txtPorcientoComisionTC"
        '
        '
        '
        Me.txtPorcientoComisionTC.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtPorcientoComisionTC.Size = New System.Drawing.Size(39, 20)
        Me.txtPorcientoComisionTC.TabIndex = 21
        Me.txtPorcientoComisionTC.Tag = "PorcientoComisionTC"
        Me.txtPorcientoComisionTC.Text = "0"
        Me.txtPorcientoComisionTC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnNombrePestanaPtoventa
        '
        Me.btnNombrePestanaPtoventa.BackColor = System.Drawing.Color.Transparent
        Me.btnNombrePestanaPtoventa.DisplayStyle = Telerik.WinControls.DisplayStyle.Text
        Me.btnNombrePestanaPtoventa.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnNombrePestanaPtoventa.Image = My.Resources.Resources.Inbox
        Me.btnNombrePestanaPtoventa.ImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnNombrePestanaPtoventa.Location = New System.Drawing.Point(241, 187)
        Me.btnNombrePestanaPtoventa.Name = "btnNombrePestanaPtoventa"
        '
        '
        '
        Me.btnNombrePestanaPtoventa.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnNombrePestanaPtoventa.Size = New System.Drawing.Size(29, 23)
        Me.btnNombrePestanaPtoventa.TabIndex = 41
        Me.btnNombrePestanaPtoventa.ThemeName = "Vista"
        '
        'RadLabel24
        '
        Me.RadLabel24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel24.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel24.Location = New System.Drawing.Point(630, 198)
        Me.RadLabel24.Name = "RadLabel24"
        '
        '
        '
        Me.RadLabel24.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel24.Size = New System.Drawing.Size(95, 14)
        Me.RadLabel24.TabIndex = 20
        Me.RadLabel24.Text = "% Comisión T.C.:"
        '
        'txtCantidadCopiasTicketPedido
        '
        Me.txtCantidadCopiasTicketPedido.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtCantidadCopiasTicketPedido.Location = New System.Drawing.Point(198, 134)
        Me.txtCantidadCopiasTicketPedido.MaxLength = 3
        Me.txtCantidadCopiasTicketPedido.Name = "txtCantidadCopiasTicketPedido"
        '
        '
        '
        Me.txtCantidadCopiasTicketPedido.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtCantidadCopiasTicketPedido.Size = New System.Drawing.Size(32, 20)
        Me.txtCantidadCopiasTicketPedido.TabIndex = 13
        Me.txtCantidadCopiasTicketPedido.Tag = "CantidadCopiasTicketPedido"
        Me.txtCantidadCopiasTicketPedido.Text = "1"
        Me.txtCantidadCopiasTicketPedido.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RadLabel23
        '
        Me.RadLabel23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel23.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel23.Location = New System.Drawing.Point(32, 136)
        Me.RadLabel23.Name = "RadLabel23"
        '
        '
        '
        Me.RadLabel23.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel23.Size = New System.Drawing.Size(161, 14)
        Me.RadLabel23.TabIndex = 12
        Me.RadLabel23.Text = "Cantidad copias ticket pedido:"
        '
        'cbActivarEdicionPOS
        '
        Me.cbActivarEdicionPOS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbActivarEdicionPOS.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbActivarEdicionPOS.FormattingEnabled = True
        Me.cbActivarEdicionPOS.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbActivarEdicionPOS.Location = New System.Drawing.Point(198, 214)
        Me.cbActivarEdicionPOS.Name = "cbActivarEdicionPOS"
        Me.cbActivarEdicionPOS.Size = New System.Drawing.Size(55, 22)
        Me.cbActivarEdicionPOS.TabIndex = 40
        Me.cbActivarEdicionPOS.Tag = "ActivarEdicionPOS"
        '
        'lblActivarEdicionPOS
        '
        Me.lblActivarEdicionPOS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivarEdicionPOS.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblActivarEdicionPOS.Location = New System.Drawing.Point(82, 218)
        Me.lblActivarEdicionPOS.Name = "lblActivarEdicionPOS"
        '
        '
        '
        Me.lblActivarEdicionPOS.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblActivarEdicionPOS.Size = New System.Drawing.Size(112, 14)
        Me.lblActivarEdicionPOS.TabIndex = 39
        Me.lblActivarEdicionPOS.Text = "Activar edición POS:"
        '
        'txtCantidadTickets
        '
        Me.txtCantidadTickets.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtCantidadTickets.Location = New System.Drawing.Point(203, 188)
        Me.txtCantidadTickets.MaxLength = 3
        Me.txtCantidadTickets.Name = "txtCantidadTickets"
        '
        '
        '
        Me.txtCantidadTickets.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtCantidadTickets.Size = New System.Drawing.Size(32, 20)
        Me.txtCantidadTickets.TabIndex = 39
        Me.txtCantidadTickets.Tag = "CantidadTickets"
        Me.txtCantidadTickets.Text = "1"
        Me.txtCantidadTickets.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RadLabel11
        '
        Me.RadLabel11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadLabel11.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel11.Location = New System.Drawing.Point(39, 190)
        Me.RadLabel11.Name = "RadLabel11"
        '
        '
        '
        Me.RadLabel11.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadLabel11.Size = New System.Drawing.Size(158, 14)
        Me.RadLabel11.TabIndex = 38
        Me.RadLabel11.Text = "Cantidad tickets al abrir POS:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Calibri", 10.2!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label3.Location = New System.Drawing.Point(10, 323)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(182, 17)
        Me.Label3.TabIndex = 37
        Me.Label3.Text = "Nombres de la lista de precios:"
        '
        'dgNombreListaPrecios
        '
        Me.dgNombreListaPrecios.AllowUserToAddRows = False
        Me.dgNombreListaPrecios.AllowUserToDeleteRows = False
        Me.dgNombreListaPrecios.AllowUserToResizeColumns = False
        Me.dgNombreListaPrecios.AllowUserToResizeRows = False
        Me.dgNombreListaPrecios.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.dgNombreListaPrecios.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgNombreListaPrecios.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.clPrecio1, Me.clPrecio2, Me.clPrecio3, Me.clPrecio4, Me.clPrecio5, Me.clPrecio6, Me.clPrecio7, Me.clPrecio8, Me.clPrecio9, Me.clPrecio10, Me.clPrecio11, Me.clPrecio12, Me.clPrecio13, Me.clPrecio14, Me.clPrecio15, Me.clPrecio16, Me.clPrecio17, Me.clPrecio18, Me.clPrecio19, Me.clPrecio20})
        Me.dgNombreListaPrecios.Location = New System.Drawing.Point(13, 343)
        Me.dgNombreListaPrecios.MultiSelect = False
        Me.dgNombreListaPrecios.Name = "dgNombreListaPrecios"
        Me.dgNombreListaPrecios.RowHeadersVisible = False
        Me.dgNombreListaPrecios.Size = New System.Drawing.Size(940, 119)
        Me.dgNombreListaPrecios.TabIndex = 36
        '
        'clPrecio1
        '
        Me.clPrecio1.HeaderText = "Precio1"
        Me.clPrecio1.Name = "clPrecio1"
        Me.clPrecio1.Width = 70
        '
        'clPrecio2
        '
        Me.clPrecio2.HeaderText = "Precio2"
        Me.clPrecio2.Name = "clPrecio2"
        Me.clPrecio2.Width = 70
        '
        'clPrecio3
        '
        Me.clPrecio3.HeaderText = "Precio3"
        Me.clPrecio3.Name = "clPrecio3"
        Me.clPrecio3.Width = 70
        '
        'clPrecio4
        '
        Me.clPrecio4.HeaderText = "Precio4"
        Me.clPrecio4.Name = "clPrecio4"
        Me.clPrecio4.Width = 70
        '
        'clPrecio5
        '
        Me.clPrecio5.HeaderText = "Precio5"
        Me.clPrecio5.Name = "clPrecio5"
        Me.clPrecio5.Width = 70
        '
        'clPrecio6
        '
        Me.clPrecio6.HeaderText = "Precio6"
        Me.clPrecio6.Name = "clPrecio6"
        Me.clPrecio6.Width = 70
        '
        'clPrecio7
        '
        Me.clPrecio7.HeaderText = "Precio7"
        Me.clPrecio7.Name = "clPrecio7"
        Me.clPrecio7.Width = 70
        '
        'clPrecio8
        '
        Me.clPrecio8.HeaderText = "Precio8"
        Me.clPrecio8.Name = "clPrecio8"
        Me.clPrecio8.Width = 70
        '
        'clPrecio9
        '
        Me.clPrecio9.HeaderText = "Precio9"
        Me.clPrecio9.Name = "clPrecio9"
        Me.clPrecio9.Width = 70
        '
        'clPrecio10
        '
        Me.clPrecio10.HeaderText = "Precio10"
        Me.clPrecio10.Name = "clPrecio10"
        Me.clPrecio10.Width = 70
        '
        'clPrecio11
        '
        Me.clPrecio11.HeaderText = "Precio11"
        Me.clPrecio11.Name = "clPrecio11"
        Me.clPrecio11.Width = 70
        '
        'clPrecio12
        '
        Me.clPrecio12.HeaderText = "Precio12"
        Me.clPrecio12.Name = "clPrecio12"
        Me.clPrecio12.Width = 70
        '
        'clPrecio13
        '
        Me.clPrecio13.HeaderText = "Precio13"
        Me.clPrecio13.Name = "clPrecio13"
        Me.clPrecio13.Width = 70
        '
        'clPrecio14
        '
        Me.clPrecio14.HeaderText = "Precio14"
        Me.clPrecio14.Name = "clPrecio14"
        Me.clPrecio14.Width = 70
        '
        'clPrecio15
        '
        Me.clPrecio15.HeaderText = "Precio15"
        Me.clPrecio15.Name = "clPrecio15"
        Me.clPrecio15.Width = 70
        '
        'clPrecio16
        '
        Me.clPrecio16.HeaderText = "Precio16"
        Me.clPrecio16.Name = "clPrecio16"
        Me.clPrecio16.Width = 70
        '
        'clPrecio17
        '
        Me.clPrecio17.HeaderText = "Precio17"
        Me.clPrecio17.Name = "clPrecio17"
        Me.clPrecio17.Width = 70
        '
        'clPrecio18
        '
        Me.clPrecio18.HeaderText = "Precio18"
        Me.clPrecio18.Name = "clPrecio18"
        Me.clPrecio18.Width = 70
        '
        'clPrecio19
        '
        Me.clPrecio19.HeaderText = "Precio19"
        Me.clPrecio19.Name = "clPrecio19"
        Me.clPrecio19.Width = 70
        '
        'clPrecio20
        '
        Me.clPrecio20.HeaderText = "Precio20"
        Me.clPrecio20.Name = "clPrecio20"
        Me.clPrecio20.Width = 70
        '
        'tpOcultos
        '
        Me.tpOcultos.BackColor = System.Drawing.Color.AliceBlue
        Me.tpOcultos.Controls.Add(Me.cbGYM)
        Me.tpOcultos.Controls.Add(Me.lblGYM)
        Me.tpOcultos.Controls.Add(Me.cbPagoServicios)
        Me.tpOcultos.Controls.Add(Me.btnConfigurarFTP)
        Me.tpOcultos.Controls.Add(Me.lblPagoServicios)
        Me.tpOcultos.Controls.Add(Me.cbBaseDatosNube)
        Me.tpOcultos.Controls.Add(Me.cbPermiteExportarCambioPrecios)
        Me.tpOcultos.Controls.Add(Me.lblBaseDatosNube)
        Me.tpOcultos.Controls.Add(Me.btnFormatoCompra)
        Me.tpOcultos.Controls.Add(Me.lblPermiteExportarCambioPrecios)
        Me.tpOcultos.Controls.Add(Me.lblAutoFactura)
        Me.tpOcultos.Controls.Add(Me.cbFormatoCompra)
        Me.tpOcultos.Controls.Add(Me.cbAutoFactura)
        Me.tpOcultos.Controls.Add(Me.lblFormatoCompra)
        Me.tpOcultos.Controls.Add(Me.cbConectaInternet)
        Me.tpOcultos.Controls.Add(Me.lblMostrarTara)
        Me.tpOcultos.Controls.Add(Me.lblConectaInternet)
        Me.tpOcultos.Controls.Add(Me.cbMostrarTara)
        Me.tpOcultos.Controls.Add(Me.cbListarProductosClientes)
        Me.tpOcultos.Controls.Add(Me.lblListarProductosClientes)
        Me.tpOcultos.Controls.Add(Me.cbEliminaPartePaquete)
        Me.tpOcultos.Controls.Add(Me.lblEliminaPartePaquete)
        Me.tpOcultos.Controls.Add(Me.lblEliminaImpuestosFacturaGlobal)
        Me.tpOcultos.Controls.Add(Me.cbEliminaImpuestosFacturaGlobal)
        Me.tpOcultos.Controls.Add(Me.cbFacturarNotasVenta)
        Me.tpOcultos.Controls.Add(Me.lblFacturarNotasVenta)
        Me.tpOcultos.Controls.Add(Me.cbModuloRestaurante)
        Me.tpOcultos.Controls.Add(Me.lblModuloRestaurante)
        Me.tpOcultos.Controls.Add(Me.cbSumarProductosIguales)
        Me.tpOcultos.Controls.Add(Me.cbModuloVehicular)
        Me.tpOcultos.Controls.Add(Me.lblSumarProductosIguales)
        Me.tpOcultos.Controls.Add(Me.lblModuloVehicular)
        Me.tpOcultos.Controls.Add(Me.btnFormatoRemision)
        Me.tpOcultos.Controls.Add(Me.cbImprimirSurtido)
        Me.tpOcultos.Controls.Add(Me.cbFormatoRemision)
        Me.tpOcultos.Controls.Add(Me.cbPonerMotivoDescuento)
        Me.tpOcultos.Controls.Add(Me.lblFormatoRemision)
        Me.tpOcultos.Controls.Add(Me.lblImprimirSurtido)
        Me.tpOcultos.Controls.Add(Me.lblPonerMotivoDescuento)
        Me.tpOcultos.Controls.Add(Me.cbVentasDebajoCosto)
        Me.tpOcultos.Controls.Add(Me.lblVentasDebajoCosto)
        Me.tpOcultos.Controls.Add(Me.lblPuertoBascula)
        Me.tpOcultos.Controls.Add(Me.cbPuertoBascula)
        Me.tpOcultos.Controls.Add(Me.btnFormatoNotasVenta)
        Me.tpOcultos.Controls.Add(Me.lblEsTransportista)
        Me.tpOcultos.Controls.Add(Me.cbFormatoNotasVenta)
        Me.tpOcultos.Controls.Add(Me.cbEsTransportista)
        Me.tpOcultos.Controls.Add(Me.lblFormatoNotasVenta)
        Me.tpOcultos.Controls.Add(Me.cbMultiEmpresaCompartida)
        Me.tpOcultos.Controls.Add(Me.lblMultiEmpresaCompartida)
        Me.tpOcultos.Controls.Add(Me.lblCostoPromedio)
        Me.tpOcultos.Controls.Add(Me.cbCostoPromedio)
        Me.tpOcultos.Controls.Add(Me.lblControlObras)
        Me.tpOcultos.Controls.Add(Me.cbControlObras)
        Me.tpOcultos.Controls.Add(Me.btnFormatoCotizaciones)
        Me.tpOcultos.Controls.Add(Me.btnFormatoEstimaciones)
        Me.tpOcultos.Controls.Add(Me.cbFormatoCotizaciones)
        Me.tpOcultos.Controls.Add(Me.btnFormatoTicket)
        Me.tpOcultos.Controls.Add(Me.lblFormatoCotizaciones)
        Me.tpOcultos.Controls.Add(Me.cbFormatoEstimaciones)
        Me.tpOcultos.Controls.Add(Me.lblPremium)
        Me.tpOcultos.Controls.Add(Me.lblFormatoEstimaciones)
        Me.tpOcultos.Controls.Add(Me.cbFormatoImprimirTicket)
        Me.tpOcultos.Controls.Add(Me.cbPremium)
        Me.tpOcultos.Controls.Add(Me.lblFormatoTicket)
        Me.tpOcultos.Controls.Add(Me.lblDividirFacturas)
        Me.tpOcultos.Controls.Add(Me.cbDividirFacturas)
        Me.tpOcultos.Controls.Add(Me.lblComplementoPagoEnCobros)
        Me.tpOcultos.Controls.Add(Me.cbComplementoPagoEnCobros)
        Me.tpOcultos.Controls.Add(Me.lblMostrarTimbres)
        Me.tpOcultos.Controls.Add(Me.cbMostrarTimbres)
        Me.tpOcultos.Controls.Add(Me.cbOtrosPreciosPorciento)
        Me.tpOcultos.Controls.Add(Me.txtProductosWEB)
        Me.tpOcultos.Controls.Add(Me.lblOtrosPreciosPorciento)
        Me.tpOcultos.Controls.Add(Me.lblProductosWeb)
        Me.tpOcultos.Controls.Add(Me.btnFormatoCFDi)
        Me.tpOcultos.Controls.Add(Me.cbFormatoCFDi)
        Me.tpOcultos.Controls.Add(Me.lblFormatoCFDi)
        Me.tpOcultos.Controls.Add(Me.cbTieneNomina)
        Me.tpOcultos.Controls.Add(Me.lblTieneNomina)
        Me.tpOcultos.Controls.Add(Me.cbTieneComplemento)
        Me.tpOcultos.Controls.Add(Me.lblRedondeaPrecios)
        Me.tpOcultos.Controls.Add(Me.cbRedondeaPrecio)
        Me.tpOcultos.Controls.Add(Me.cbDescuentoPorImporte)
        Me.tpOcultos.Controls.Add(Me.lblTieneComplemento)
        Me.tpOcultos.Controls.Add(Me.lblDescuentoPorImporte)
        Me.tpOcultos.Controls.Add(Me.lblTieneAddenda)
        Me.tpOcultos.Controls.Add(Me.cbFolioPedidoPorUsuario)
        Me.tpOcultos.Controls.Add(Me.cbTieneAddenda)
        Me.tpOcultos.Controls.Add(Me.lblFolioPedidoPorUsuario)
        Me.tpOcultos.Controls.Add(Me.lblTienePoliza)
        Me.tpOcultos.Controls.Add(Me.cbPedidosPuntoVenta)
        Me.tpOcultos.Controls.Add(Me.cbTienePoliza)
        Me.tpOcultos.Controls.Add(Me.lblPedidosPuntoVenta)
        Me.tpOcultos.Controls.Add(Me.lbLeerXMLCompras)
        Me.tpOcultos.Controls.Add(Me.cbCombosCliente)
        Me.tpOcultos.Controls.Add(Me.cbLeerXMLCompras)
        Me.tpOcultos.Controls.Add(Me.lblCombosCliente)
        Me.tpOcultos.Location = New System.Drawing.Point(4, 22)
        Me.tpOcultos.Name = "tpOcultos"
        Me.tpOcultos.Padding = New System.Windows.Forms.Padding(3)
        Me.tpOcultos.Size = New System.Drawing.Size(959, 499)
        Me.tpOcultos.TabIndex = 1
        Me.tpOcultos.Text = "Ocultos"
        '
        'cbPagoServicios
        '
        Me.cbPagoServicios.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbPagoServicios.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbPagoServicios.FormattingEnabled = True
        Me.cbPagoServicios.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbPagoServicios.Location = New System.Drawing.Point(864, 10)
        Me.cbPagoServicios.Name = "cbPagoServicios"
        Me.cbPagoServicios.Size = New System.Drawing.Size(55, 22)
        Me.cbPagoServicios.TabIndex = 19
        Me.cbPagoServicios.Tag = "PagoServicios"
        Me.cbPagoServicios.Visible = False
        '
        'btnConfigurarFTP
        '
        Me.btnConfigurarFTP.BackColor = System.Drawing.Color.Transparent
        Me.btnConfigurarFTP.DisplayStyle = Telerik.WinControls.DisplayStyle.Text
        Me.btnConfigurarFTP.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnConfigurarFTP.Image = My.Resources.Resources.Inbox
        Me.btnConfigurarFTP.ImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnConfigurarFTP.Location = New System.Drawing.Point(256, 455)
        Me.btnConfigurarFTP.Name = "btnConfigurarFTP"
        '
        '
        '
        Me.btnConfigurarFTP.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnConfigurarFTP.Size = New System.Drawing.Size(29, 23)
        Me.btnConfigurarFTP.TabIndex = 59
        Me.btnConfigurarFTP.ThemeName = "Vista"
        Me.btnConfigurarFTP.Visible = False
        '
        'lblPagoServicios
        '
        Me.lblPagoServicios.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPagoServicios.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblPagoServicios.Location = New System.Drawing.Point(681, 14)
        Me.lblPagoServicios.Name = "lblPagoServicios"
        '
        '
        '
        Me.lblPagoServicios.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblPagoServicios.Size = New System.Drawing.Size(174, 14)
        Me.lblPagoServicios.TabIndex = 18
        Me.lblPagoServicios.Text = "Pago de servicios y Tiempo aire:"
        Me.lblPagoServicios.Visible = False
        '
        'cbBaseDatosNube
        '
        Me.cbBaseDatosNube.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbBaseDatosNube.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbBaseDatosNube.FormattingEnabled = True
        Me.cbBaseDatosNube.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbBaseDatosNube.Location = New System.Drawing.Point(195, 455)
        Me.cbBaseDatosNube.Name = "cbBaseDatosNube"
        Me.cbBaseDatosNube.Size = New System.Drawing.Size(55, 22)
        Me.cbBaseDatosNube.TabIndex = 19
        Me.cbBaseDatosNube.Tag = "BaseDatosNube"
        Me.cbBaseDatosNube.Visible = False
        '
        'cbPermiteExportarCambioPrecios
        '
        Me.cbPermiteExportarCambioPrecios.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbPermiteExportarCambioPrecios.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbPermiteExportarCambioPrecios.FormattingEnabled = True
        Me.cbPermiteExportarCambioPrecios.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbPermiteExportarCambioPrecios.Location = New System.Drawing.Point(196, 428)
        Me.cbPermiteExportarCambioPrecios.Name = "cbPermiteExportarCambioPrecios"
        Me.cbPermiteExportarCambioPrecios.Size = New System.Drawing.Size(55, 22)
        Me.cbPermiteExportarCambioPrecios.TabIndex = 17
        Me.cbPermiteExportarCambioPrecios.Tag = "PermiteExportarCambioPrecios"
        Me.cbPermiteExportarCambioPrecios.Visible = False
        '
        'lblBaseDatosNube
        '
        Me.lblBaseDatosNube.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBaseDatosNube.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblBaseDatosNube.Location = New System.Drawing.Point(48, 459)
        Me.lblBaseDatosNube.Name = "lblBaseDatosNube"
        '
        '
        '
        Me.lblBaseDatosNube.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblBaseDatosNube.Size = New System.Drawing.Size(142, 14)
        Me.lblBaseDatosNube.TabIndex = 18
        Me.lblBaseDatosNube.Text = "Base de datos en la Nube:"
        Me.lblBaseDatosNube.Visible = False
        '
        'btnFormatoCompra
        '
        Me.btnFormatoCompra.BackColor = System.Drawing.Color.Transparent
        Me.btnFormatoCompra.DisplayStyle = Telerik.WinControls.DisplayStyle.Text
        Me.btnFormatoCompra.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnFormatoCompra.Image = My.Resources.Resources.Binoculars
        Me.btnFormatoCompra.ImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnFormatoCompra.Location = New System.Drawing.Point(905, 455)
        Me.btnFormatoCompra.Name = "btnFormatoCompra"
        '
        '
        '
        Me.btnFormatoCompra.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnFormatoCompra.Size = New System.Drawing.Size(40, 37)
        Me.btnFormatoCompra.TabIndex = 44
        Me.btnFormatoCompra.ThemeName = "Vista"
        Me.btnFormatoCompra.Visible = False
        '
        'lblPermiteExportarCambioPrecios
        '
        Me.lblPermiteExportarCambioPrecios.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPermiteExportarCambioPrecios.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblPermiteExportarCambioPrecios.Location = New System.Drawing.Point(13, 432)
        Me.lblPermiteExportarCambioPrecios.Name = "lblPermiteExportarCambioPrecios"
        '
        '
        '
        Me.lblPermiteExportarCambioPrecios.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblPermiteExportarCambioPrecios.Size = New System.Drawing.Size(177, 14)
        Me.lblPermiteExportarCambioPrecios.TabIndex = 16
        Me.lblPermiteExportarCambioPrecios.Text = "Permite exportar cambio precios:"
        Me.lblPermiteExportarCambioPrecios.Visible = False
        '
        'lblAutoFactura
        '
        Me.lblAutoFactura.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAutoFactura.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblAutoFactura.Location = New System.Drawing.Point(115, 403)
        Me.lblAutoFactura.Name = "lblAutoFactura"
        '
        '
        '
        Me.lblAutoFactura.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblAutoFactura.Size = New System.Drawing.Size(71, 14)
        Me.lblAutoFactura.TabIndex = 30
        Me.lblAutoFactura.Text = "Auto Factura"
        Me.lblAutoFactura.Visible = False
        '
        'cbFormatoCompra
        '
        Me.cbFormatoCompra.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbFormatoCompra.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbFormatoCompra.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbFormatoCompra.FormattingEnabled = True
        Me.cbFormatoCompra.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbFormatoCompra.IntegralHeight = False
        Me.cbFormatoCompra.Location = New System.Drawing.Point(704, 462)
        Me.cbFormatoCompra.Name = "cbFormatoCompra"
        Me.cbFormatoCompra.Size = New System.Drawing.Size(191, 22)
        Me.cbFormatoCompra.TabIndex = 43
        Me.cbFormatoCompra.Tag = "FormatoRemision"
        Me.cbFormatoCompra.Visible = False
        '
        'cbAutoFactura
        '
        Me.cbAutoFactura.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbAutoFactura.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbAutoFactura.FormattingEnabled = True
        Me.cbAutoFactura.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbAutoFactura.Location = New System.Drawing.Point(195, 399)
        Me.cbAutoFactura.Name = "cbAutoFactura"
        Me.cbAutoFactura.Size = New System.Drawing.Size(55, 22)
        Me.cbAutoFactura.TabIndex = 31
        Me.cbAutoFactura.Tag = "AutoFactura"
        Me.cbAutoFactura.Visible = False
        '
        'lblFormatoCompra
        '
        Me.lblFormatoCompra.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFormatoCompra.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblFormatoCompra.Location = New System.Drawing.Point(565, 466)
        Me.lblFormatoCompra.Name = "lblFormatoCompra"
        '
        '
        '
        Me.lblFormatoCompra.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblFormatoCompra.Size = New System.Drawing.Size(128, 14)
        Me.lblFormatoCompra.TabIndex = 42
        Me.lblFormatoCompra.Text = "Formato para Compras:"
        Me.lblFormatoCompra.Visible = False
        '
        'cbConectaInternet
        '
        Me.cbConectaInternet.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbConectaInternet.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbConectaInternet.FormattingEnabled = True
        Me.cbConectaInternet.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbConectaInternet.Location = New System.Drawing.Point(465, 402)
        Me.cbConectaInternet.Name = "cbConectaInternet"
        Me.cbConectaInternet.Size = New System.Drawing.Size(55, 22)
        Me.cbConectaInternet.TabIndex = 58
        Me.cbConectaInternet.Tag = "ConectaInternet"
        Me.cbConectaInternet.Visible = False
        '
        'lblMostrarTara
        '
        Me.lblMostrarTara.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMostrarTara.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblMostrarTara.Location = New System.Drawing.Point(120, 376)
        Me.lblMostrarTara.Name = "lblMostrarTara"
        '
        '
        '
        Me.lblMostrarTara.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblMostrarTara.Size = New System.Drawing.Size(68, 14)
        Me.lblMostrarTara.TabIndex = 28
        Me.lblMostrarTara.Text = "Mostrar tara"
        Me.lblMostrarTara.Visible = False
        '
        'lblConectaInternet
        '
        Me.lblConectaInternet.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConectaInternet.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblConectaInternet.Location = New System.Drawing.Point(354, 406)
        Me.lblConectaInternet.Name = "lblConectaInternet"
        '
        '
        '
        Me.lblConectaInternet.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblConectaInternet.Size = New System.Drawing.Size(104, 14)
        Me.lblConectaInternet.TabIndex = 57
        Me.lblConectaInternet.Text = "Conecta a internet:"
        Me.lblConectaInternet.Visible = False
        '
        'cbMostrarTara
        '
        Me.cbMostrarTara.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbMostrarTara.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbMostrarTara.FormattingEnabled = True
        Me.cbMostrarTara.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbMostrarTara.Location = New System.Drawing.Point(196, 372)
        Me.cbMostrarTara.Name = "cbMostrarTara"
        Me.cbMostrarTara.Size = New System.Drawing.Size(55, 22)
        Me.cbMostrarTara.TabIndex = 29
        Me.cbMostrarTara.Tag = "MostrarTara"
        Me.cbMostrarTara.Visible = False
        '
        'cbListarProductosClientes
        '
        Me.cbListarProductosClientes.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbListarProductosClientes.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbListarProductosClientes.FormattingEnabled = True
        Me.cbListarProductosClientes.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbListarProductosClientes.Location = New System.Drawing.Point(465, 373)
        Me.cbListarProductosClientes.Name = "cbListarProductosClientes"
        Me.cbListarProductosClientes.Size = New System.Drawing.Size(55, 22)
        Me.cbListarProductosClientes.TabIndex = 56
        Me.cbListarProductosClientes.Tag = "ListarProductosClientes"
        Me.cbListarProductosClientes.Visible = False
        '
        'lblListarProductosClientes
        '
        Me.lblListarProductosClientes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblListarProductosClientes.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblListarProductosClientes.Location = New System.Drawing.Point(314, 377)
        Me.lblListarProductosClientes.Name = "lblListarProductosClientes"
        '
        '
        '
        Me.lblListarProductosClientes.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblListarProductosClientes.Size = New System.Drawing.Size(145, 14)
        Me.lblListarProductosClientes.TabIndex = 55
        Me.lblListarProductosClientes.Text = "Listar Productos y clientes:"
        Me.lblListarProductosClientes.Visible = False
        '
        'cbEliminaPartePaquete
        '
        Me.cbEliminaPartePaquete.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbEliminaPartePaquete.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbEliminaPartePaquete.FormattingEnabled = True
        Me.cbEliminaPartePaquete.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbEliminaPartePaquete.Location = New System.Drawing.Point(465, 345)
        Me.cbEliminaPartePaquete.Name = "cbEliminaPartePaquete"
        Me.cbEliminaPartePaquete.Size = New System.Drawing.Size(55, 22)
        Me.cbEliminaPartePaquete.TabIndex = 54
        Me.cbEliminaPartePaquete.Tag = "EliminaPartePaquete"
        Me.cbEliminaPartePaquete.Visible = False
        '
        'lblEliminaPartePaquete
        '
        Me.lblEliminaPartePaquete.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEliminaPartePaquete.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblEliminaPartePaquete.Location = New System.Drawing.Point(284, 349)
        Me.lblEliminaPartePaquete.Name = "lblEliminaPartePaquete"
        '
        '
        '
        Me.lblEliminaPartePaquete.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblEliminaPartePaquete.Size = New System.Drawing.Size(177, 14)
        Me.lblEliminaPartePaquete.TabIndex = 53
        Me.lblEliminaPartePaquete.Text = "Permite eliminar detalle paquete:"
        Me.lblEliminaPartePaquete.Visible = False
        '
        'lblEliminaImpuestosFacturaGlobal
        '
        Me.lblEliminaImpuestosFacturaGlobal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEliminaImpuestosFacturaGlobal.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblEliminaImpuestosFacturaGlobal.Location = New System.Drawing.Point(17, 350)
        Me.lblEliminaImpuestosFacturaGlobal.Name = "lblEliminaImpuestosFacturaGlobal"
        '
        '
        '
        Me.lblEliminaImpuestosFacturaGlobal.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblEliminaImpuestosFacturaGlobal.Size = New System.Drawing.Size(171, 14)
        Me.lblEliminaImpuestosFacturaGlobal.TabIndex = 26
        Me.lblEliminaImpuestosFacturaGlobal.Text = "Quitar impuestos factura global:"
        Me.lblEliminaImpuestosFacturaGlobal.Visible = False
        '
        'cbEliminaImpuestosFacturaGlobal
        '
        Me.cbEliminaImpuestosFacturaGlobal.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbEliminaImpuestosFacturaGlobal.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbEliminaImpuestosFacturaGlobal.FormattingEnabled = True
        Me.cbEliminaImpuestosFacturaGlobal.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbEliminaImpuestosFacturaGlobal.Location = New System.Drawing.Point(197, 346)
        Me.cbEliminaImpuestosFacturaGlobal.Name = "cbEliminaImpuestosFacturaGlobal"
        Me.cbEliminaImpuestosFacturaGlobal.Size = New System.Drawing.Size(55, 22)
        Me.cbEliminaImpuestosFacturaGlobal.TabIndex = 27
        Me.cbEliminaImpuestosFacturaGlobal.Tag = "EliminaImpuestosFacturaGlobal"
        Me.cbEliminaImpuestosFacturaGlobal.Visible = False
        '
        'cbFacturarNotasVenta
        '
        Me.cbFacturarNotasVenta.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbFacturarNotasVenta.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbFacturarNotasVenta.FormattingEnabled = True
        Me.cbFacturarNotasVenta.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbFacturarNotasVenta.Location = New System.Drawing.Point(465, 317)
        Me.cbFacturarNotasVenta.Name = "cbFacturarNotasVenta"
        Me.cbFacturarNotasVenta.Size = New System.Drawing.Size(55, 22)
        Me.cbFacturarNotasVenta.TabIndex = 52
        Me.cbFacturarNotasVenta.Tag = "FacturarNotasVenta"
        Me.cbFacturarNotasVenta.Visible = False
        '
        'lblFacturarNotasVenta
        '
        Me.lblFacturarNotasVenta.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFacturarNotasVenta.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblFacturarNotasVenta.Location = New System.Drawing.Point(298, 321)
        Me.lblFacturarNotasVenta.Name = "lblFacturarNotasVenta"
        '
        '
        '
        Me.lblFacturarNotasVenta.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblFacturarNotasVenta.Size = New System.Drawing.Size(162, 14)
        Me.lblFacturarNotasVenta.TabIndex = 51
        Me.lblFacturarNotasVenta.Text = "Facturar desde Nota de venta:"
        Me.lblFacturarNotasVenta.Visible = False
        '
        'cbModuloRestaurante
        '
        Me.cbModuloRestaurante.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbModuloRestaurante.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbModuloRestaurante.FormattingEnabled = True
        Me.cbModuloRestaurante.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbModuloRestaurante.Location = New System.Drawing.Point(864, 38)
        Me.cbModuloRestaurante.Name = "cbModuloRestaurante"
        Me.cbModuloRestaurante.Size = New System.Drawing.Size(55, 22)
        Me.cbModuloRestaurante.TabIndex = 50
        Me.cbModuloRestaurante.Tag = "ModuloRestaurante"
        Me.cbModuloRestaurante.Visible = False
        '
        'lblModuloRestaurante
        '
        Me.lblModuloRestaurante.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblModuloRestaurante.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblModuloRestaurante.Location = New System.Drawing.Point(748, 42)
        Me.lblModuloRestaurante.Name = "lblModuloRestaurante"
        '
        '
        '
        Me.lblModuloRestaurante.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblModuloRestaurante.Size = New System.Drawing.Size(109, 14)
        Me.lblModuloRestaurante.TabIndex = 49
        Me.lblModuloRestaurante.Text = "Módulo restaurante:"
        Me.lblModuloRestaurante.Visible = False
        '
        'cbSumarProductosIguales
        '
        Me.cbSumarProductosIguales.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbSumarProductosIguales.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbSumarProductosIguales.FormattingEnabled = True
        Me.cbSumarProductosIguales.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbSumarProductosIguales.Location = New System.Drawing.Point(464, 289)
        Me.cbSumarProductosIguales.Name = "cbSumarProductosIguales"
        Me.cbSumarProductosIguales.Size = New System.Drawing.Size(55, 22)
        Me.cbSumarProductosIguales.TabIndex = 48
        Me.cbSumarProductosIguales.Tag = "SumarProductosIguales"
        Me.cbSumarProductosIguales.Visible = False
        '
        'cbModuloVehicular
        '
        Me.cbModuloVehicular.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbModuloVehicular.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbModuloVehicular.FormattingEnabled = True
        Me.cbModuloVehicular.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cbModuloVehicular.Location = New System.Drawing.Point(863, 121)
        Me.cbModuloVehicular.Name = "cbModuloVehicular"
        Me.cbModuloVehicular.Size = New System.Drawing.Size(55, 22)
        Me.cbModuloVehicular.TabIndex = 46
        Me.cbModuloVehicular.Tag = "ModuloVehicular"
        Me.cbModuloVehicular.Visible = False
        '
        'lblSumarProductosIguales
        '
        Me.lblSumarProductosIguales.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSumarProductosIguales.ForeColor = System.Drawing.Color.MidnightBlue
    End Sub

End Class
