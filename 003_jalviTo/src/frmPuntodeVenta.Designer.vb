<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPuntodeVenta

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' La pantalla de venta: encabezado (documento, cliente, pago), captura del artículo, detalle,
    ''' totales y botones; las listas de búsqueda y el panel táctil se muestran sobre el detalle.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.panelEncabezado = New Telerik.WinControls.UI.RadPanel
        Me.panelCaptura = New Telerik.WinControls.UI.RadPanel
        Me.panelPie = New Telerik.WinControls.UI.RadPanel
        Me.RadPanelBar3 = New Telerik.WinControls.UI.RadPanelBar
        Me.RadPanelBarGroupElement3 = New Telerik.WinControls.UI.RadPanelBarGroupElement
        Me.dgDetalle = New System.Windows.Forms.DataGridView
        Me.dgClientes = New System.Windows.Forms.DataGridView
        Me.dgProductos = New System.Windows.Forms.DataGridView
        Me.dgProductoPresentacion = New System.Windows.Forms.DataGridView
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.crFactura = New CrystalDecisions.Windows.Forms.CrystalReportViewer
        Me.PanelTouch = New Telerik.WinControls.UI.RadPanel
        Me.PanelFamilias = New System.Windows.Forms.FlowLayoutPanel
        Me.panelSubFamilias = New System.Windows.Forms.Panel
        Me.lblSubFamilia = New System.Windows.Forms.Label
        Me.PanelProductos = New System.Windows.Forms.Panel
        Me.lblProductos = New System.Windows.Forms.Label
        Me.dgPanelProductos = New System.Windows.Forms.DataGridView
        Me.clPanelidProducto = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clPanelCantidad = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clPanelProducto = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clPanelEliminar = New System.Windows.Forms.DataGridViewButtonColumn
        Me.txtCantidadPanel = New System.Windows.Forms.TextBox
        Me.btnSumarProducto = New Telerik.WinControls.UI.RadButton
        Me.btnRestarProducto = New Telerik.WinControls.UI.RadButton
        Me.RadButton1 = New Telerik.WinControls.UI.RadButton

        ' Encabezado
        Me.Label21 = New System.Windows.Forms.Label : Me.cbTipoDocumento = New System.Windows.Forms.ComboBox
        Me.Label18 = New System.Windows.Forms.Label : Me.txtSerie = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label : Me.txtFolio = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label : Me.txtFecha = New System.Windows.Forms.MaskedTextBox
        Me.Label8 = New System.Windows.Forms.Label : Me.txtCodigoCliente = New System.Windows.Forms.TextBox
        Me.btnBuscarCliente = New Telerik.WinControls.UI.RadButton : Me.lblNombreCliente = New Telerik.WinControls.UI.RadLabel
        Me.Label3 = New System.Windows.Forms.Label : Me.cbFormaPago = New System.Windows.Forms.ComboBox
        Me.Label6 = New System.Windows.Forms.Label : Me.cbMetodoPago = New System.Windows.Forms.ComboBox
        Me.Label22 = New System.Windows.Forms.Label : Me.cbCondicionesPago = New System.Windows.Forms.ComboBox
        Me.Label31 = New System.Windows.Forms.Label : Me.cbMoneda = New System.Windows.Forms.ComboBox
        Me.Label30 = New System.Windows.Forms.Label : Me.txtTipoCambio = New System.Windows.Forms.TextBox
        Me.Label40 = New System.Windows.Forms.Label : Me.cbComisionista = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label : Me.txtDescuento = New System.Windows.Forms.TextBox
        Me.chkFacturar = New System.Windows.Forms.CheckBox : Me.chkMayorista = New System.Windows.Forms.CheckBox
        Me.lblFechaProximoPago = New System.Windows.Forms.Label : Me.txtFechaProximoPago = New System.Windows.Forms.MaskedTextBox
        Me.lblDatosEnvio = New System.Windows.Forms.Label : Me.txtDatosEnvio = New System.Windows.Forms.TextBox
        Me.lblSaldo = New System.Windows.Forms.Label : Me.lblEstatus = New System.Windows.Forms.Label
        Me.lblNotasVenta = New System.Windows.Forms.Label

        ' Captura del artículo
        Me.lblIdentificador = New System.Windows.Forms.Label : Me.txtIdentificador = New System.Windows.Forms.TextBox
        Me.btnBuscarProducto = New Telerik.WinControls.UI.RadButton : Me.lblNombreProducto = New Telerik.WinControls.UI.RadLabel
        Me.lblCantidad = New System.Windows.Forms.Label : Me.txtCantidad = New System.Windows.Forms.TextBox
        Me.lblPrecio = New System.Windows.Forms.Label : Me.txtPrecio = New System.Windows.Forms.TextBox
        Me.lblPorcentajeDescuento = New System.Windows.Forms.Label : Me.txtPorcentajeDescuento = New System.Windows.Forms.TextBox
        Me.lblIVA = New System.Windows.Forms.Label : Me.txtIVA = New System.Windows.Forms.TextBox
        Me.lblIEPS = New System.Windows.Forms.Label : Me.txtIEPS = New System.Windows.Forms.TextBox
        Me.txtPorcientoIEPS = New System.Windows.Forms.TextBox
        Me.lblTara = New System.Windows.Forms.Label : Me.txtTara = New System.Windows.Forms.TextBox
        Me.lblPlacas = New System.Windows.Forms.Label : Me.txtPlacas = New System.Windows.Forms.TextBox
        Me.lblFolioHolograma = New System.Windows.Forms.Label : Me.txtFolioHolograma = New System.Windows.Forms.TextBox
        Me.chkIVA = New System.Windows.Forms.CheckBox
        Me.btnAgregar = New Telerik.WinControls.UI.RadButton

        ' Totales
        Me.Label16 = New System.Windows.Forms.Label : Me.txtSubTotalSinDesc = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label : Me.txtTotalDescuento = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label : Me.txtSubTotalConDesc = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label : Me.txtTotalIVA = New System.Windows.Forms.TextBox
        Me.lblTotalIEPS = New System.Windows.Forms.Label : Me.txtTotalIEPS = New System.Windows.Forms.TextBox
        Me.lblTotal = New System.Windows.Forms.Label : Me.txtTotal = New System.Windows.Forms.TextBox
        Me.lblCambio = New System.Windows.Forms.Label : Me.txtUltimoCambioEntregado = New System.Windows.Forms.TextBox
        Me.lblCantidadProductos = New System.Windows.Forms.Label : Me.lblCantidadLetras = New System.Windows.Forms.Label

        ' Botones
        Me.btnGuardar = New Telerik.WinControls.UI.RadButton : Me.btnLimpiar = New Telerik.WinControls.UI.RadButton
        Me.btnEliminar = New Telerik.WinControls.UI.RadButton : Me.btnImprimir = New Telerik.WinControls.UI.RadButton
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton : Me.btnAyuda = New Telerik.WinControls.UI.RadButton
        Me.btnTouch = New Telerik.WinControls.UI.RadButton : Me.btnRecargas = New Telerik.WinControls.UI.RadButton
        Me.btnSimilares = New Telerik.WinControls.UI.RadButton : Me.btnCalculadora = New Telerik.WinControls.UI.RadButton
        Me.btnPedidos = New Telerik.WinControls.UI.RadButton : Me.btnImprimirCuenta = New Telerik.WinControls.UI.RadButton
        Me.btnCFDi = New Telerik.WinControls.UI.RadButton : Me.btnCobros = New Telerik.WinControls.UI.RadButton

        ' Datos de trabajo, ocultos
        Me.txtidEmpresa = New Telerik.WinControls.UI.RadTextBox : Me.txtidFactura = New Telerik.WinControls.UI.RadTextBox
        Me.txtFechaSat = New Telerik.WinControls.UI.RadTextBox : Me.txtidTicketPendiente = New Telerik.WinControls.UI.RadTextBox
        Me.txtRutaXML = New System.Windows.Forms.TextBox : Me.txtFacturado = New System.Windows.Forms.TextBox
        Me.RadLabelElement1 = New Telerik.WinControls.UI.RadLabel

        ' Columnas del detalle, en el orden en que los renglones se agregan.
        Me.clidProducto = New System.Windows.Forms.DataGridViewTextBoxColumn : Me.clIdentificador = New DataGridViewTextBoxColumn
        Me.clModelo = New DataGridViewTextBoxColumn : Me.clProducto = New DataGridViewTextBoxColumn
        Me.clCantidad = New System.Windows.Forms.DataGridViewTextBoxColumn : Me.clPrecioInicial = New DataGridViewTextBoxColumn
        Me.clPrecioFinal = New System.Windows.Forms.DataGridViewTextBoxColumn : Me.clPorcentajeDescuento = New DataGridViewTextBoxColumn
        Me.clDescuento = New DataGridViewTextBoxColumn : Me.clIEPS = New DataGridViewTextBoxColumn
        Me.clSubTotalSinDesc = New DataGridViewTextBoxColumn : Me.clSubTotalConDesc = New DataGridViewTextBoxColumn
        Me.clIVA = New DataGridViewTextBoxColumn : Me.clTotal = New DataGridViewTextBoxColumn
        Me.clUnidadMedida = New DataGridViewTextBoxColumn : Me.clObservaciones = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clExistenciaFinal = New DataGridViewTextBoxColumn
        Me.clidProductoSeries = New System.Windows.Forms.DataGridViewTextBoxColumn : Me.clidProductoLotes = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clPorcientoIEPS = New DataGridViewTextBoxColumn : Me.clTara = New DataGridViewTextBoxColumn
        Me.clPorcientoIVA = New DataGridViewTextBoxColumn : Me.clExento = New DataGridViewTextBoxColumn
        Me.clidProductoTallas = New System.Windows.Forms.DataGridViewTextBoxColumn : Me.clesPaquete = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clFactorExistencia = New System.Windows.Forms.DataGridViewTextBoxColumn : Me.clPlacas = New DataGridViewTextBoxColumn
        Me.clHolograma = New DataGridViewTextBoxColumn : Me.clPresentacion = New DataGridViewTextBoxColumn
        Me.clidDoctor = New DataGridViewTextBoxColumn : Me.clReceta = New DataGridViewTextBoxColumn
        Me.Eliminar = New System.Windows.Forms.DataGridViewButtonColumn : Me.clBtnSeries = New System.Windows.Forms.DataGridViewButtonColumn
        Me.clBtnLotes = New System.Windows.Forms.DataGridViewButtonColumn : Me.clBtnTallas = New System.Windows.Forms.DataGridViewButtonColumn
        CType(Me.dgDetalle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgClientes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgProductos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgProductoPresentacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgPanelProductos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Encabezado: etiquetas y campos en tres renglones
        '
        Me.panelEncabezado.Dock = System.Windows.Forms.DockStyle.Top
        Me.panelEncabezado.Size = New System.Drawing.Size(1200, 118)
        Me.panelEncabezado.Name = "panelEncabezado"
        Dim vCampo As Integer = 0
        For Each vPar As Control() In New Control()() {
            New Control() {Me.Label21, Me.cbTipoDocumento}, New Control() {Me.Label18, Me.txtSerie}, New Control() {Me.Label20, Me.txtFolio},
            New Control() {Me.Label24, Me.txtFecha}, New Control() {Me.Label8, Me.txtCodigoCliente}, New Control() {Me.Label40, Me.cbComisionista},
            New Control() {Me.Label3, Me.cbFormaPago}, New Control() {Me.Label6, Me.cbMetodoPago}, New Control() {Me.Label22, Me.cbCondicionesPago},
            New Control() {Me.Label31, Me.cbMoneda}, New Control() {Me.Label30, Me.txtTipoCambio}, New Control() {Me.Label1, Me.txtDescuento},
            New Control() {Me.lblFechaProximoPago, Me.txtFechaProximoPago}, New Control() {Me.lblDatosEnvio, Me.txtDatosEnvio}}
            vPar(0).Location = New System.Drawing.Point(8 + (vCampo Mod 6) * 195, 6 + (vCampo \ 6) * 36)
            vPar(0).AutoSize = True
            vPar(1).Location = New System.Drawing.Point(8 + (vCampo Mod 6) * 195, 20 + (vCampo \ 6) * 36)
            vPar(1).Size = New System.Drawing.Size(185, 20)
            Me.panelEncabezado.Controls.Add(vPar(0))
            Me.panelEncabezado.Controls.Add(vPar(1))
            vCampo += 1
        Next
        Me.Label21.Text = "Documento" : Me.Label18.Text = "Serie" : Me.Label20.Text = "Folio" : Me.Label24.Text = "Fecha"
        Me.Label8.Text = "Cliente (RFC) [Enter]" : Me.Label40.Text = "Vendedor" : Me.Label3.Text = "Forma de pago"
        Me.Label6.Text = "Método de pago" : Me.Label22.Text = "Condiciones de pago" : Me.Label31.Text = "Moneda"
        Me.Label30.Text = "Tipo de cambio" : Me.Label1.Text = "% Descuento cliente" : Me.lblFechaProximoPago.Text = "Próximo pago"
        Me.lblDatosEnvio.Text = "Observaciones"
        Me.txtSerie.Name = "txtSerie" : Me.txtFolio.Name = "txtFolio" : Me.txtSerie.ReadOnly = True : Me.txtFolio.ReadOnly = True
        Me.txtFecha.Name = "txtFecha" : Me.txtFecha.Mask = "00/00/0000" : Me.txtFecha.ValidatingType = GetType(Date)
        Me.txtFechaProximoPago.Name = "txtFechaProximoPago" : Me.txtFechaProximoPago.Mask = "00/00/0000"
        Me.txtCodigoCliente.Name = "txtCodigoCliente" : Me.txtCodigoCliente.CharacterCasing = CharacterCasing.Upper
        Me.txtTipoCambio.Name = "txtTipoCambio" : Me.txtDescuento.Name = "txtDescuento" : Me.txtDatosEnvio.Name = "txtDatosEnvio"
        For Each vCombo As ComboBox In New ComboBox() {Me.cbTipoDocumento, Me.cbFormaPago, Me.cbMetodoPago, Me.cbCondicionesPago, Me.cbMoneda, Me.cbComisionista}
            vCombo.DropDownStyle = ComboBoxStyle.DropDownList
            vCombo.DropDownWidth = 350
        Next
        Me.cbTipoDocumento.Name = "cbTipoDocumento" : Me.cbFormaPago.Name = "cbFormaPago" : Me.cbMetodoPago.Name = "cbMetodoPago"
        Me.cbCondicionesPago.Name = "cbCondicionesPago" : Me.cbMoneda.Name = "cbMoneda" : Me.cbComisionista.Name = "cbComisionista"
        Me.btnBuscarCliente.Location = New System.Drawing.Point(200, 90) : Me.btnBuscarCliente.Size = New System.Drawing.Size(110, 24)
        Me.btnBuscarCliente.Text = "Buscar cliente" : Me.btnBuscarCliente.Name = "btnBuscarCliente"
        Me.lblNombreCliente.Location = New System.Drawing.Point(400, 94) : Me.lblNombreCliente.Size = New System.Drawing.Size(380, 20)
        Me.lblNombreCliente.Name = "lblNombreCliente" : Me.lblNombreCliente.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Bold)
        Me.chkFacturar.Location = New System.Drawing.Point(790, 92) : Me.chkFacturar.Text = "Facturar" : Me.chkFacturar.AutoSize = True : Me.chkFacturar.Name = "chkFacturar"
        Me.chkMayorista.Location = New System.Drawing.Point(870, 92) : Me.chkMayorista.Text = "Mayorista" : Me.chkMayorista.AutoSize = True : Me.chkMayorista.Name = "chkMayorista"
        Me.lblSaldo.Location = New System.Drawing.Point(960, 94) : Me.lblSaldo.AutoSize = True : Me.lblSaldo.Name = "lblSaldo"
        Me.lblEstatus.Location = New System.Drawing.Point(1060, 94) : Me.lblEstatus.AutoSize = True : Me.lblEstatus.Name = "lblEstatus"
        Me.lblNotasVenta.Location = New System.Drawing.Point(1120, 94) : Me.lblNotasVenta.AutoSize = True : Me.lblNotasVenta.Name = "lblNotasVenta"
        Me.panelEncabezado.Controls.AddRange(New Control() {Me.btnBuscarCliente, Me.lblNombreCliente, Me.chkFacturar, Me.chkMayorista, Me.lblSaldo, Me.lblEstatus, Me.lblNotasVenta})
        '
        'Captura del artículo
        '
        Me.panelCaptura.Dock = System.Windows.Forms.DockStyle.Top
        Me.panelCaptura.Size = New System.Drawing.Size(1200, 84)
        Me.panelCaptura.Name = "panelCaptura"
        Dim vX As Integer = 8
        For Each vPar As Control() In New Control()() {
            New Control() {Me.lblIdentificador, Me.txtIdentificador}, New Control() {Me.lblCantidad, Me.txtCantidad}, New Control() {Me.lblPrecio, Me.txtPrecio},
            New Control() {Me.lblPorcentajeDescuento, Me.txtPorcentajeDescuento}, New Control() {Me.lblIVA, Me.txtIVA}, New Control() {Me.lblIEPS, Me.txtIEPS},
            New Control() {Me.lblTara, Me.txtTara}}
            Dim vAncho As Integer = If(vPar(1) Is Me.txtIdentificador, 220, 80)
            vPar(0).Location = New System.Drawing.Point(vX, 4) : vPar(0).AutoSize = True
            vPar(1).Location = New System.Drawing.Point(vX, 20) : vPar(1).Size = New System.Drawing.Size(vAncho, 20)
            Me.panelCaptura.Controls.Add(vPar(0)) : Me.panelCaptura.Controls.Add(vPar(1))
            vX += vAncho + 8
        Next
        Me.lblIdentificador.Text = "Producto (código o nombre)" : Me.lblCantidad.Text = "Cantidad" : Me.lblPrecio.Text = "Precio"
        Me.lblPorcentajeDescuento.Text = "% Desc." : Me.lblIVA.Text = "% IVA" : Me.lblIEPS.Text = "IEPS" : Me.lblTara.Text = "Tara"
        Me.lblPlacas.Text = "Placas" : Me.lblFolioHolograma.Text = "Folio holograma"
        Me.txtIdentificador.Name = "txtIdentificador" : Me.txtCantidad.Name = "txtCantidad" : Me.txtPrecio.Name = "txtPrecio"
        Me.txtPorcentajeDescuento.Name = "txtPorcentajeDescuento" : Me.txtIVA.Name = "txtIVA" : Me.txtIEPS.Name = "txtIEPS"
        Me.txtTara.Name = "txtTara" : Me.txtPlacas.Name = "txtPlacas" : Me.txtFolioHolograma.Name = "txtFolioHolograma"
        Me.txtPorcientoIEPS.Name = "txtPorcientoIEPS" : Me.txtPorcientoIEPS.Visible = False
        Me.lblPlacas.Visible = False : Me.txtPlacas.Visible = False : Me.lblFolioHolograma.Visible = False : Me.txtFolioHolograma.Visible = False
        Me.chkIVA.Location = New System.Drawing.Point(vX, 22) : Me.chkIVA.Text = "Con IVA" : Me.chkIVA.AutoSize = True : Me.chkIVA.Name = "chkIVA"
        Me.btnAgregar.Location = New System.Drawing.Point(vX + 80, 14) : Me.btnAgregar.Size = New System.Drawing.Size(110, 30)
        Me.btnAgregar.Text = "&Agregar" : Me.btnAgregar.Name = "btnAgregar"
        Me.btnBuscarProducto.Location = New System.Drawing.Point(vX + 196, 14) : Me.btnBuscarProducto.Size = New System.Drawing.Size(110, 30)
        Me.btnBuscarProducto.Text = "Buscar producto" : Me.btnBuscarProducto.Name = "btnBuscarProducto"
        Me.lblNombreProducto.Location = New System.Drawing.Point(8, 50) : Me.lblNombreProducto.Size = New System.Drawing.Size(600, 18)
        ' Placas y folio del holograma (módulo vehicular), en el segundo renglón.
        Me.lblPlacas.Location = New System.Drawing.Point(620, 44) : Me.lblPlacas.AutoSize = True
        Me.txtPlacas.Location = New System.Drawing.Point(620, 60) : Me.txtPlacas.Size = New System.Drawing.Size(100, 20)
        Me.lblFolioHolograma.Location = New System.Drawing.Point(730, 44) : Me.lblFolioHolograma.AutoSize = True
        Me.txtFolioHolograma.Location = New System.Drawing.Point(730, 60) : Me.txtFolioHolograma.Size = New System.Drawing.Size(100, 20)
        Me.lblNombreProducto.Name = "lblNombreProducto"
        Me.panelCaptura.Controls.AddRange(New Control() {Me.txtPorcientoIEPS, Me.chkIVA, Me.btnAgregar, Me.btnBuscarProducto, Me.lblNombreProducto,
            Me.lblPlacas, Me.txtPlacas, Me.lblFolioHolograma, Me.txtFolioHolograma})
        '
        'Listas de búsqueda, sobre el detalle
        '
        For Each vGrid As DataGridView In New DataGridView() {Me.dgClientes, Me.dgProductos, Me.dgProductoPresentacion}
            vGrid.AllowUserToAddRows = False
            vGrid.AllowUserToDeleteRows = False
            vGrid.ReadOnly = True
            vGrid.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            vGrid.MultiSelect = False
            vGrid.Visible = False
            vGrid.Size = New System.Drawing.Size(900, 220)
        Next
        Me.dgClientes.Location = New System.Drawing.Point(8, 118) : Me.dgClientes.Name = "dgClientes"
        Me.dgProductos.Location = New System.Drawing.Point(8, 202) : Me.dgProductos.Name = "dgProductos"
        Me.dgProductoPresentacion.Location = New System.Drawing.Point(8, 202) : Me.dgProductoPresentacion.Name = "dgProductoPresentacion"
        '
        'dgDetalle
        '
        Me.dgDetalle.AllowUserToAddRows = False
        Me.dgDetalle.AllowUserToDeleteRows = False
        Me.dgDetalle.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        Me.dgDetalle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgDetalle.Name = "dgDetalle"
        Dim vColumnas() As DataGridViewColumn = {Me.clidProducto, Me.clIdentificador, Me.clModelo, Me.clProducto, Me.clCantidad, Me.clPrecioInicial,
            Me.clPrecioFinal, Me.clPorcentajeDescuento, Me.clDescuento, Me.clIEPS, Me.clSubTotalSinDesc, Me.clSubTotalConDesc, Me.clIVA, Me.clTotal,
            Me.clUnidadMedida, New DataGridViewTextBoxColumn With {.Name = "clComision"}, New DataGridViewTextBoxColumn With {.Name = "clCuentaPredial"},
            New DataGridViewTextBoxColumn With {.Name = "clRetenido"}, New DataGridViewTextBoxColumn With {.Name = "clISRLocal"}, Me.clObservaciones,
            New DataGridViewTextBoxColumn With {.Name = "cl20"}, New DataGridViewTextBoxColumn With {.Name = "cl21"}, New DataGridViewTextBoxColumn With {.Name = "cl22"},
            New DataGridViewTextBoxColumn With {.Name = "cl23"}, New DataGridViewTextBoxColumn With {.Name = "cl24"}, New DataGridViewTextBoxColumn With {.Name = "cl25"},
            New DataGridViewTextBoxColumn With {.Name = "clPedimento"}, New DataGridViewTextBoxColumn With {.Name = "cl27"}, New DataGridViewTextBoxColumn With {.Name = "cl28"},
            Me.clExistenciaFinal, Me.clidProductoSeries, Me.clidProductoLotes, Me.clPorcientoIEPS, Me.clTara, Me.clPorcientoIVA, Me.clExento,
            Me.clidProductoTallas, Me.clesPaquete, Me.clFactorExistencia, Me.clPlacas, Me.clHolograma, Me.clPresentacion, Me.clidDoctor, Me.clReceta,
            Me.Eliminar, Me.clBtnSeries, Me.clBtnLotes, Me.clBtnTallas}
        Dim vNombres() As String = {"clidProducto", "clIdentificador", "clModelo", "clProducto", "clCantidad", "clPrecioInicial", "clPrecioFinal",
            "clPorcentajeDescuento", "clDescuento", "clIEPS", "clSubTotalSinDesc", "clSubTotalConDesc", "clIVA", "clTotal", "clUnidadMedida"}
        For i As Integer = 0 To vNombres.Length - 1
            vColumnas(i).Name = vNombres(i)
        Next
        Me.clObservaciones.Name = "clObservaciones" : Me.clExistenciaFinal.Name = "clExistenciaFinal" : Me.clidProductoSeries.Name = "clidProductoSeries"
        Me.clidProductoLotes.Name = "clidProductoLotes" : Me.clPorcientoIEPS.Name = "clPorcientoIEPS" : Me.clTara.Name = "clTara"
        Me.clPorcientoIVA.Name = "clPorcientoIVA" : Me.clExento.Name = "clExento" : Me.clidProductoTallas.Name = "clidProductoTallas"
        Me.clesPaquete.Name = "clesPaquete" : Me.clFactorExistencia.Name = "clFactorExistencia" : Me.clPlacas.Name = "clPlacas"
        Me.clHolograma.Name = "clHolograma" : Me.clPresentacion.Name = "clPresentacion" : Me.clidDoctor.Name = "clidDoctor" : Me.clReceta.Name = "clReceta"
        Me.Eliminar.Name = "Eliminar" : Me.clBtnSeries.Name = "clBtnSeries" : Me.clBtnLotes.Name = "clBtnLotes" : Me.clBtnTallas.Name = "clBtnTallas"
        For Each vColumna As DataGridViewColumn In vColumnas
            vColumna.HeaderText = vColumna.Name.Substring(2)
            vColumna.Visible = False
        Next
        For Each vColumna As DataGridViewColumn In New DataGridViewColumn() {Me.clIdentificador, Me.clProducto, Me.clCantidad, Me.clPrecioFinal,
                Me.clPorcentajeDescuento, Me.clDescuento, Me.clIVA, Me.clTotal, Me.clUnidadMedida, Me.Eliminar}
            vColumna.Visible = True
        Next
        Me.clProducto.Width = 320
        Me.clPrecioFinal.HeaderText = "Precio"
        Me.Eliminar.HeaderText = "" : Me.Eliminar.Text = "Eliminar" : Me.Eliminar.UseColumnTextForButtonValue = True
        Me.clBtnSeries.Text = "Series" : Me.clBtnSeries.UseColumnTextForButtonValue = True
        Me.clBtnLotes.Text = "Lotes" : Me.clBtnLotes.UseColumnTextForButtonValue = True
        Me.clBtnTallas.Text = "Tallas" : Me.clBtnTallas.UseColumnTextForButtonValue = True
        Me.dgDetalle.Columns.AddRange(vColumnas)
        '
        'Panel táctil: familias, subfamilias, productos y los que se van a agregar
        '
        Me.PanelTouch.Location = New System.Drawing.Point(8, 202)
        Me.PanelTouch.Size = New System.Drawing.Size(1180, 330)
        Me.PanelTouch.Name = "PanelTouch"
        Me.PanelTouch.Visible = False
        Me.PanelTouch.BorderStyle = BorderStyle.FixedSingle
        Me.PanelFamilias.Location = New System.Drawing.Point(4, 4) : Me.PanelFamilias.Size = New System.Drawing.Size(1170, 60)
        Me.PanelFamilias.AutoScroll = True : Me.PanelFamilias.Name = "PanelFamilias"
        Me.lblSubFamilia.Location = New System.Drawing.Point(4, 66) : Me.lblSubFamilia.AutoSize = True : Me.lblSubFamilia.Name = "lblSubFamilia"
        Me.panelSubFamilias.Location = New System.Drawing.Point(4, 82) : Me.panelSubFamilias.Size = New System.Drawing.Size(760, 60)
        Me.panelSubFamilias.AutoScroll = True : Me.panelSubFamilias.Visible = False : Me.panelSubFamilias.Name = "panelSubFamilias"
        Me.lblProductos.Location = New System.Drawing.Point(4, 146) : Me.lblProductos.AutoSize = True : Me.lblProductos.Name = "lblProductos"
        Me.PanelProductos.Location = New System.Drawing.Point(4, 162) : Me.PanelProductos.Size = New System.Drawing.Size(760, 160)
        Me.PanelProductos.AutoScroll = True : Me.PanelProductos.Name = "PanelProductos"
        Me.dgPanelProductos.Location = New System.Drawing.Point(772, 82) : Me.dgPanelProductos.Size = New System.Drawing.Size(400, 200)
        Me.dgPanelProductos.AllowUserToAddRows = False : Me.dgPanelProductos.Name = "dgPanelProductos"
        Me.clPanelidProducto.Name = "clPanelidProducto" : Me.clPanelidProducto.Visible = False
        Me.clPanelCantidad.Name = "clPanelCantidad" : Me.clPanelCantidad.HeaderText = "Cantidad"
        Me.clPanelProducto.Name = "clPanelProducto" : Me.clPanelProducto.HeaderText = "Producto" : Me.clPanelProducto.Width = 200
        Me.clPanelEliminar.Name = "clPanelEliminar" : Me.clPanelEliminar.Text = "Quitar" : Me.clPanelEliminar.UseColumnTextForButtonValue = True
        Me.dgPanelProductos.Columns.AddRange(New DataGridViewColumn() {Me.clPanelidProducto, Me.clPanelCantidad, Me.clPanelProducto, Me.clPanelEliminar})
        Me.btnRestarProducto.Location = New System.Drawing.Point(772, 290) : Me.btnRestarProducto.Size = New System.Drawing.Size(40, 30) : Me.btnRestarProducto.Text = "-"
        Me.txtCantidadPanel.Location = New System.Drawing.Point(816, 294) : Me.txtCantidadPanel.Size = New System.Drawing.Size(60, 20) : Me.txtCantidadPanel.Text = "1"
        Me.btnSumarProducto.Location = New System.Drawing.Point(880, 290) : Me.btnSumarProducto.Size = New System.Drawing.Size(40, 30) : Me.btnSumarProducto.Text = "+"
        Me.RadButton1.Location = New System.Drawing.Point(1000, 290) : Me.RadButton1.Size = New System.Drawing.Size(170, 30) : Me.RadButton1.Text = "Agregar al ticket"
        Me.btnRestarProducto.Name = "btnRestarProducto" : Me.txtCantidadPanel.Name = "txtCantidadPanel" : Me.btnSumarProducto.Name = "btnSumarProducto" : Me.RadButton1.Name = "RadButton1"
        Me.PanelTouch.Controls.AddRange(New Control() {Me.PanelFamilias, Me.lblSubFamilia, Me.panelSubFamilias, Me.lblProductos, Me.PanelProductos,
            Me.dgPanelProductos, Me.btnRestarProducto, Me.txtCantidadPanel, Me.btnSumarProducto, Me.RadButton1})
        '
        'Totales
        '
        Me.panelPie.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.panelPie.Size = New System.Drawing.Size(1200, 70)
        Me.panelPie.Name = "panelPie"
        vX = 8
        For Each vPar As Control() In New Control()() {
            New Control() {Me.Label16, Me.txtSubTotalSinDesc}, New Control() {Me.Label15, Me.txtTotalDescuento}, New Control() {Me.Label14, Me.txtSubTotalConDesc},
            New Control() {Me.Label13, Me.txtTotalIVA}, New Control() {Me.lblTotalIEPS, Me.txtTotalIEPS}, New Control() {Me.lblTotal, Me.txtTotal},
            New Control() {Me.lblCambio, Me.txtUltimoCambioEntregado}}
            vPar(0).Location = New System.Drawing.Point(vX, 4) : vPar(0).AutoSize = True
            vPar(1).Location = New System.Drawing.Point(vX, 20) : vPar(1).Size = New System.Drawing.Size(120, 20)
            CType(vPar(1), TextBox).ReadOnly = True
            CType(vPar(1), TextBox).TextAlign = HorizontalAlignment.Right
            Me.panelPie.Controls.Add(vPar(0)) : Me.panelPie.Controls.Add(vPar(1))
            vX += 130
        Next
        Me.Label16.Text = "Subtotal" : Me.Label15.Text = "Descuento" : Me.Label14.Text = "Subtotal con desc." : Me.Label13.Text = "IVA"
        Me.lblTotalIEPS.Text = "IEPS" : Me.lblTotal.Text = "Total" : Me.lblCambio.Text = "Último cambio"
        Me.txtSubTotalSinDesc.Name = "txtSubTotalSinDesc" : Me.txtTotalDescuento.Name = "txtTotalDescuento" : Me.txtSubTotalConDesc.Name = "txtSubTotalConDesc"
        Me.txtTotalIVA.Name = "txtTotalIVA" : Me.txtTotalIEPS.Name = "txtTotalIEPS" : Me.txtTotal.Name = "txtTotal" : Me.txtUltimoCambioEntregado.Name = "txtUltimoCambioEntregado"
        Me.txtTotal.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblCantidadProductos.Location = New System.Drawing.Point(vX, 20) : Me.lblCantidadProductos.AutoSize = True : Me.lblCantidadProductos.Name = "lblCantidadProductos"
        Me.lblCantidadLetras.Location = New System.Drawing.Point(8, 46) : Me.lblCantidadLetras.Size = New System.Drawing.Size(900, 18) : Me.lblCantidadLetras.Name = "lblCantidadLetras"
        Me.PictureBox1.Location = New System.Drawing.Point(1000, 2) : Me.PictureBox1.Size = New System.Drawing.Size(66, 66)
        Me.PictureBox1.SizeMode = PictureBoxSizeMode.Zoom : Me.PictureBox1.Name = "PictureBox1"
        Me.panelPie.Controls.AddRange(New Control() {Me.lblCantidadProductos, Me.lblCantidadLetras, Me.PictureBox1})
        '
        'Botones
        '
        Me.RadPanelBar3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RadPanelBar3.Size = New System.Drawing.Size(1200, 82)
        Me.RadPanelBar3.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadPanelBarGroupElement3})
        Me.RadPanelBar3.Name = "RadPanelBar3"
        Me.RadPanelBarGroupElement3.Caption = "Punto de venta"
        Me.RadPanelBarGroupElement3.Expanded = True
        Me.RadPanelBarGroupElement3.Name = "RadPanelBarGroupElement3"
        vX = 8
        For Each vBoton As Telerik.WinControls.UI.RadButton In New Telerik.WinControls.UI.RadButton() {Me.btnGuardar, Me.btnLimpiar, Me.btnEliminar,
                Me.btnImprimir, Me.btnPedidos, Me.btnImprimirCuenta, Me.btnCFDi, Me.btnCobros, Me.btnTouch, Me.btnSimilares, Me.btnRecargas,
                Me.btnCalculadora, Me.btnAyuda}
            vBoton.Location = New System.Drawing.Point(vX, 37)
            vBoton.Size = New System.Drawing.Size(80, 35)
            vBoton.Cursor = System.Windows.Forms.Cursors.Hand
            Me.RadPanelBar3.Controls.Add(vBoton)
            vX += 84
        Next
        Me.btnGuardar.Text = "&Cobrar" : Me.btnLimpiar.Text = "&Limpiar" : Me.btnEliminar.Text = "Cancelar" : Me.btnImprimir.Text = "Reimprimir"
        Me.btnPedidos.Text = "Pedido" : Me.btnImprimirCuenta.Text = "Cuenta" : Me.btnCFDi.Text = "Facturar" : Me.btnCobros.Text = "Cobros"
        Me.btnTouch.Text = "Táctil" : Me.btnSimilares.Text = "Similares" : Me.btnRecargas.Text = "Recargas" : Me.btnCalculadora.Text = "Calculadora"
        Me.btnAyuda.Text = "Ayuda" : Me.btnCerrar.Text = "Cerrar reporte"
        Me.btnGuardar.Name = "btnGuardar" : Me.btnLimpiar.Name = "btnLimpiar" : Me.btnEliminar.Name = "btnEliminar" : Me.btnImprimir.Name = "btnImprimir"
        Me.btnPedidos.Name = "btnPedidos" : Me.btnImprimirCuenta.Name = "btnImprimirCuenta" : Me.btnCFDi.Name = "btnCFDi" : Me.btnCobros.Name = "btnCobros"
        Me.btnTouch.Name = "btnTouch" : Me.btnSimilares.Name = "btnSimilares" : Me.btnRecargas.Name = "btnRecargas" : Me.btnCalculadora.Name = "btnCalculadora"
        Me.btnAyuda.Name = "btnAyuda" : Me.btnCerrar.Name = "btnCerrar"
        '
        'Datos de trabajo (ocultos) y el visor de reportes
        '
        For Each vOculto As Control In New Control() {Me.txtidEmpresa, Me.txtidFactura, Me.txtFechaSat, Me.txtidTicketPendiente, Me.txtRutaXML, Me.txtFacturado, Me.RadLabelElement1}
            vOculto.Visible = False
            Me.Controls.Add(vOculto)
        Next
        Me.txtidEmpresa.Name = "txtidEmpresa" : Me.txtidFactura.Name = "txtidFactura" : Me.txtFechaSat.Name = "txtFechaSat"
        Me.txtidTicketPendiente.Name = "txtidTicketPendiente" : Me.txtRutaXML.Name = "txtRutaXML" : Me.txtFacturado.Name = "txtFacturado"
        Me.crFactura.Name = "crFactura" : Me.crFactura.Visible = False
        ' Cierra el reporte mostrado en crFactura; la venta se cierra desde su contenedor.
        Me.btnCerrar.Location = New System.Drawing.Point(1100, 190) : Me.btnCerrar.Size = New System.Drawing.Size(80, 30) : Me.btnCerrar.Visible = False
        Me.Timer1.Interval = 500
        '
        'frmPuntodeVenta
        '
        Me.ClientSize = New System.Drawing.Size(1200, 700)
        Me.Controls.Add(Me.btnCerrar)
        Me.Controls.Add(Me.PanelTouch)
        Me.Controls.Add(Me.dgProductoPresentacion)
        Me.Controls.Add(Me.dgProductos)
        Me.Controls.Add(Me.dgClientes)
        Me.Controls.Add(Me.crFactura)
        Me.Controls.Add(Me.dgDetalle)
        Me.Controls.Add(Me.panelCaptura)
        Me.Controls.Add(Me.panelEncabezado)
        Me.Controls.Add(Me.panelPie)
        Me.Controls.Add(Me.RadPanelBar3)
        Me.KeyPreview = True
        Me.Name = "frmPuntodeVenta"
        Me.Text = "Punto de venta"
        CType(Me.dgDetalle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgClientes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgProductos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgProductoPresentacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgPanelProductos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents panelEncabezado As Telerik.WinControls.UI.RadPanel
    Friend WithEvents panelCaptura As Telerik.WinControls.UI.RadPanel
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents crFactura As CrystalDecisions.Windows.Forms.CrystalReportViewer
    Friend WithEvents PanelTouch As Telerik.WinControls.UI.RadPanel
    Friend WithEvents PanelFamilias As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents panelSubFamilias As System.Windows.Forms.Panel
    Friend WithEvents lblSubFamilia As System.Windows.Forms.Label
    Friend WithEvents PanelProductos As System.Windows.Forms.Panel
    Friend WithEvents lblProductos As System.Windows.Forms.Label
    Friend WithEvents btnSumarProducto As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnRestarProducto As Telerik.WinControls.UI.RadButton
    Friend WithEvents RadButton1 As Telerik.WinControls.UI.RadButton
    Friend WithEvents lblFechaProximoPago As System.Windows.Forms.Label
    Friend WithEvents lblDatosEnvio As System.Windows.Forms.Label
    Friend WithEvents lblIdentificador As System.Windows.Forms.Label
    Friend WithEvents lblCantidad As System.Windows.Forms.Label
    Friend WithEvents lblPrecio As System.Windows.Forms.Label
    Friend WithEvents txtPrecio As System.Windows.Forms.TextBox
    Friend WithEvents lblPorcentajeDescuento As System.Windows.Forms.Label
    Friend WithEvents lblIVA As System.Windows.Forms.Label
    Friend WithEvents txtIVA As System.Windows.Forms.TextBox
    Friend WithEvents lblIEPS As System.Windows.Forms.Label
    Friend WithEvents lblTara As System.Windows.Forms.Label
    Friend WithEvents lblPlacas As System.Windows.Forms.Label
    Friend WithEvents txtPlacas As System.Windows.Forms.TextBox
    Friend WithEvents lblFolioHolograma As System.Windows.Forms.Label
    Friend WithEvents txtFolioHolograma As System.Windows.Forms.TextBox
    Friend WithEvents chkIVA As System.Windows.Forms.CheckBox
    Friend WithEvents lblTotalIEPS As System.Windows.Forms.Label
    Friend WithEvents lblTotal As System.Windows.Forms.Label
    Friend WithEvents lblCambio As System.Windows.Forms.Label
    Friend WithEvents btnAyuda As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnTouch As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnRecargas As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnSimilares As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnCalculadora As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnPedidos As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnCFDi As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnCobros As Telerik.WinControls.UI.RadButton
    Friend WithEvents txtRutaXML As System.Windows.Forms.TextBox
    Friend WithEvents clExistenciaFinal As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clPresentacion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clidDoctor As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clReceta As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clPanelidProducto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clPanelCantidad As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clPanelProducto As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
