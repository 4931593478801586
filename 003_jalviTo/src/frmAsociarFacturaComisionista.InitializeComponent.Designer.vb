Partial Class frmAsociarFacturaComisionista
    Inherits Telerik.WinControls.UI.ShapedForm

    ''' <summary>
    ''' Builds the screen the declarations of the other pieces name: the invoice (document type,
    ''' series and folio), its lines and totals, five commission agent slots (code, name, base,
    ''' percentage, commission, comments, amount paid, and the pick list of each), and the buttons.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cbTipoDocumento = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtSerie = New Telerik.WinControls.UI.RadTextBox()
        Me.txtFolio = New Telerik.WinControls.UI.RadTextBox()
        Me.btnBuscarFactura = New Telerik.WinControls.UI.RadButton()
        Me.txtStatus = New Telerik.WinControls.UI.RadTextBox()
        Me.txtidFactura = New Telerik.WinControls.UI.RadTextBox()
        Me.txtRutaXML = New Telerik.WinControls.UI.RadTextBox()
        Me.txtidFacturaComisionista = New Telerik.WinControls.UI.RadTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtCliente = New Telerik.WinControls.UI.RadTextBox()
        Me.lblAccion = New System.Windows.Forms.Label()
        Me.dgDetalle = New System.Windows.Forms.DataGridView()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtCodigoComisionista = New System.Windows.Forms.TextBox()
        Me.btnBuscarComisionista = New Telerik.WinControls.UI.RadButton()
        Me.lblNombreComisionista = New Telerik.WinControls.UI.RadLabel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtMontoBase = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtPorcentajeComision = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtImporteComision = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.lblSaldo = New System.Windows.Forms.Label()
        Me.txtComentarios = New Telerik.WinControls.UI.RadTextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtCodigoComisionista2 = New System.Windows.Forms.TextBox()
        Me.btnBuscarComisionista2 = New Telerik.WinControls.UI.RadButton()
        Me.lblNombreComisionista2 = New Telerik.WinControls.UI.RadLabel()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtMontoBase2 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtPorcentajeComision2 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtImporteComision2 = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.lblSaldo2 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txtComentarios2 = New Telerik.WinControls.UI.RadTextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtCodigoComisionista3 = New System.Windows.Forms.TextBox()
        Me.btnBuscarComisionista3 = New Telerik.WinControls.UI.RadButton()
        Me.lblNombreComisionista3 = New Telerik.WinControls.UI.RadLabel()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.txtMontoBase3 = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.txtPorcentajeComision3 = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.txtImporteComision3 = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.lblSaldo3 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.txtComentarios3 = New Telerik.WinControls.UI.RadTextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.txtCodigoComisionista4 = New System.Windows.Forms.TextBox()
        Me.btnBuscarComisionista4 = New Telerik.WinControls.UI.RadButton()
        Me.lblNombreComisionista4 = New Telerik.WinControls.UI.RadLabel()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.txtMontoBase4 = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.txtPorcentajeComision4 = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.txtImporteComision4 = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.lblSaldo4 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.txtComentarios4 = New Telerik.WinControls.UI.RadTextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.txtCodigoComisionista5 = New System.Windows.Forms.TextBox()
        Me.btnBuscarComisionista5 = New Telerik.WinControls.UI.RadButton()
        Me.lblNombreComisionista5 = New Telerik.WinControls.UI.RadLabel()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.txtMontoBase5 = New System.Windows.Forms.TextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.txtPorcentajeComision5 = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.txtImporteComision5 = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.lblSaldo5 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.txtComentarios5 = New Telerik.WinControls.UI.RadTextBox()
        Me.dgComisionistas = New System.Windows.Forms.DataGridView()
        Me.dgComisionistas2 = New System.Windows.Forms.DataGridView()
        Me.dgComisionistas3 = New System.Windows.Forms.DataGridView()
        Me.dgComisionistas4 = New System.Windows.Forms.DataGridView()
        Me.dgComisionistas5 = New System.Windows.Forms.DataGridView()
        Me.panelPie = New Telerik.WinControls.UI.RadPanel()
        Me.lblCantidadLetras = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtSubTotalConDesc = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtTotalIVA = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtTotal = New System.Windows.Forms.TextBox()
        Me.RadPanelBar1 = New Telerik.WinControls.UI.RadPanelBar()
        Me.btnGuardar = New Telerik.WinControls.UI.RadButton()
        Me.btnEliminar = New Telerik.WinControls.UI.RadButton()
        Me.btnBuscar = New Telerik.WinControls.UI.RadButton()
        Me.btnLimpiar = New Telerik.WinControls.UI.RadButton()
        Me.btnPagos = New Telerik.WinControls.UI.RadButton()
        Me.btnImprimir = New Telerik.WinControls.UI.RadButton()
        Me.btnCerrar = New Telerik.WinControls.UI.RadButton()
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
        Me.RadPanelBarGroupElement1 = New Telerik.WinControls.UI.RadPanelBarGroupElement()
        CType(Me.txtSerie, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFolio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnBuscarFactura, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtidFactura, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRutaXML, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtidFacturaComisionista, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCliente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgDetalle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnBuscarComisionista, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNombreComisionista, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtComentarios, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnBuscarComisionista2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNombreComisionista2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtComentarios2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnBuscarComisionista3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNombreComisionista3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtComentarios3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnBuscarComisionista4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNombreComisionista4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtComentarios4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnBuscarComisionista5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNombreComisionista5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtComentarios5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgComisionistas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgComisionistas2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgComisionistas3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgComisionistas4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgComisionistas5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.panelPie, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadPanelBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnEliminar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnBuscar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnLimpiar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnPagos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnImprimir, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(12, 12)
        Me.Label3.Size = New System.Drawing.Size(80, 20)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Documento:"
        '
        'cbTipoDocumento
        '
        Me.cbTipoDocumento.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbTipoDocumento.Location = New System.Drawing.Point(95, 9)
        Me.cbTipoDocumento.Size = New System.Drawing.Size(200, 22)
        Me.cbTipoDocumento.Name = "cbTipoDocumento"
        Me.cbTipoDocumento.TabIndex = 1
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(305, 12)
        Me.Label9.Size = New System.Drawing.Size(80, 20)
        Me.Label9.Name = "Label9"
        Me.Label9.TabIndex = 2
        Me.Label9.Text = "Serie / folio:"
        '
        'txtSerie
        '
        Me.txtSerie.Location = New System.Drawing.Point(390, 9)
        Me.txtSerie.Size = New System.Drawing.Size(60, 22)
        Me.txtSerie.Name = "txtSerie"
        Me.txtSerie.TabIndex = 3
        '
        'txtFolio
        '
        Me.txtFolio.Location = New System.Drawing.Point(455, 9)
        Me.txtFolio.Size = New System.Drawing.Size(90, 22)
        Me.txtFolio.Name = "txtFolio"
        Me.txtFolio.TabIndex = 4
        '
        'btnBuscarFactura
        '
        Me.btnBuscarFactura.Location = New System.Drawing.Point(550, 6)
        Me.btnBuscarFactura.Size = New System.Drawing.Size(90, 28)
        Me.btnBuscarFactura.Name = "btnBuscarFactura"
        Me.btnBuscarFactura.TabIndex = 5
        Me.btnBuscarFactura.Text = "&Factura"
        '
        'txtStatus
        '
        Me.txtStatus.Location = New System.Drawing.Point(650, 9)
        Me.txtStatus.Size = New System.Drawing.Size(120, 22)
        Me.txtStatus.Name = "txtStatus"
        Me.txtStatus.TabIndex = 6
        Me.txtStatus.ReadOnly = True
        '
        'txtidFactura
        '
        Me.txtidFactura.Location = New System.Drawing.Point(780, 9)
        Me.txtidFactura.Size = New System.Drawing.Size(40, 22)
        Me.txtidFactura.Name = "txtidFactura"
        Me.txtidFactura.TabIndex = 7
        Me.txtidFactura.Visible = False
        '
        'txtRutaXML
        '
        Me.txtRutaXML.Location = New System.Drawing.Point(825, 9)
        Me.txtRutaXML.Size = New System.Drawing.Size(40, 22)
        Me.txtRutaXML.Name = "txtRutaXML"
        Me.txtRutaXML.TabIndex = 8
        Me.txtRutaXML.Visible = False
        '
        'txtidFacturaComisionista
        '
        Me.txtidFacturaComisionista.Location = New System.Drawing.Point(870, 9)
        Me.txtidFacturaComisionista.Size = New System.Drawing.Size(40, 22)
        Me.txtidFacturaComisionista.Name = "txtidFacturaComisionista"
        Me.txtidFacturaComisionista.TabIndex = 9
        Me.txtidFacturaComisionista.Visible = False
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 40)
        Me.Label1.Size = New System.Drawing.Size(80, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "Cliente:"
        '
        'txtCliente
        '
        Me.txtCliente.Location = New System.Drawing.Point(95, 37)
        Me.txtCliente.Size = New System.Drawing.Size(500, 22)
        Me.txtCliente.Name = "txtCliente"
        Me.txtCliente.TabIndex = 11
        Me.txtCliente.ReadOnly = True
        '
        'lblAccion
        '
        Me.lblAccion.Location = New System.Drawing.Point(610, 40)
        Me.lblAccion.Size = New System.Drawing.Size(300, 20)
        Me.lblAccion.Name = "lblAccion"
        Me.lblAccion.TabIndex = 12
        '
        'dgDetalle
        '
        Me.dgDetalle.AllowUserToAddRows = False
        Me.dgDetalle.ReadOnly = True
        Me.dgDetalle.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgDetalle.Location = New System.Drawing.Point(12, 65)
        Me.dgDetalle.Size = New System.Drawing.Size(936, 130)
        Me.dgDetalle.Name = "dgDetalle"
        Me.dgDetalle.TabIndex = 13
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(12, 208)
        Me.Label2.Size = New System.Drawing.Size(95, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 14
        Me.Label2.Text = "Comisionista 1:"
        '
        'txtCodigoComisionista
        '
        Me.txtCodigoComisionista.Location = New System.Drawing.Point(110, 205)
        Me.txtCodigoComisionista.Size = New System.Drawing.Size(90, 22)
        Me.txtCodigoComisionista.Name = "txtCodigoComisionista"
        Me.txtCodigoComisionista.TabIndex = 15
        '
        'btnBuscarComisionista
        '
        Me.btnBuscarComisionista.Location = New System.Drawing.Point(205, 203)
        Me.btnBuscarComisionista.Size = New System.Drawing.Size(30, 26)
        Me.btnBuscarComisionista.Name = "btnBuscarComisionista"
        Me.btnBuscarComisionista.TabIndex = 16
        Me.btnBuscarComisionista.Text = "..."
        '
        'lblNombreComisionista
        '
        Me.lblNombreComisionista.Location = New System.Drawing.Point(240, 208)
        Me.lblNombreComisionista.Size = New System.Drawing.Size(260, 20)
        Me.lblNombreComisionista.Name = "lblNombreComisionista"
        Me.lblNombreComisionista.TabIndex = 17
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(505, 208)
        Me.Label4.Size = New System.Drawing.Size(40, 20)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 18
        Me.Label4.Text = "Base:"
        '
        'txtMontoBase
        '
        Me.txtMontoBase.Location = New System.Drawing.Point(548, 205)
        Me.txtMontoBase.Size = New System.Drawing.Size(90, 22)
        Me.txtMontoBase.Name = "txtMontoBase"
        Me.txtMontoBase.TabIndex = 19
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(645, 208)
        Me.Label5.Size = New System.Drawing.Size(20, 20)
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 20
        Me.Label5.Text = "%:"
        '
        'txtPorcentajeComision
        '
        Me.txtPorcentajeComision.Location = New System.Drawing.Point(668, 205)
        Me.txtPorcentajeComision.Size = New System.Drawing.Size(50, 22)
        Me.txtPorcentajeComision.Name = "txtPorcentajeComision"
        Me.txtPorcentajeComision.TabIndex = 21
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(725, 208)
        Me.Label6.Size = New System.Drawing.Size(65, 20)
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 22
        Me.Label6.Text = "Comisión:"
        '
        'txtImporteComision
        '
        Me.txtImporteComision.Location = New System.Drawing.Point(792, 205)
        Me.txtImporteComision.Size = New System.Drawing.Size(90, 22)
        Me.txtImporteComision.Name = "txtImporteComision"
        Me.txtImporteComision.TabIndex = 23
        Me.txtImporteComision.ReadOnly = True
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(110, 232)
        Me.Label30.Size = New System.Drawing.Size(50, 20)
        Me.Label30.Name = "Label30"
        Me.Label30.TabIndex = 24
        Me.Label30.Text = "Pagado:"
        '
        'lblSaldo
        '
        Me.lblSaldo.Location = New System.Drawing.Point(162, 232)
        Me.lblSaldo.Size = New System.Drawing.Size(90, 20)
        Me.lblSaldo.Name = "lblSaldo"
        Me.lblSaldo.TabIndex = 25
        Me.lblSaldo.Text = "$0.00"
        Me.lblSaldo.Cursor = System.Windows.Forms.Cursors.Hand
        '
        'txtComentarios
        '
        Me.txtComentarios.Location = New System.Drawing.Point(305, 230)
        Me.txtComentarios.Size = New System.Drawing.Size(577, 22)
        Me.txtComentarios.Name = "txtComentarios"
        Me.txtComentarios.TabIndex = 26
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(12, 260)
        Me.Label7.Size = New System.Drawing.Size(95, 20)
        Me.Label7.Name = "Label7"
        Me.Label7.TabIndex = 27
        Me.Label7.Text = "Comisionista 2:"
        '
        'txtCodigoComisionista2
        '
        Me.txtCodigoComisionista2.Location = New System.Drawing.Point(110, 257)
        Me.txtCodigoComisionista2.Size = New System.Drawing.Size(90, 22)
        Me.txtCodigoComisionista2.Name = "txtCodigoComisionista2"
        Me.txtCodigoComisionista2.TabIndex = 28
        '
        'btnBuscarComisionista2
        '
        Me.btnBuscarComisionista2.Location = New System.Drawing.Point(205, 255)
        Me.btnBuscarComisionista2.Size = New System.Drawing.Size(30, 26)
        Me.btnBuscarComisionista2.Name = "btnBuscarComisionista2"
        Me.btnBuscarComisionista2.TabIndex = 29
        Me.btnBuscarComisionista2.Text = "..."
        '
        'lblNombreComisionista2
        '
        Me.lblNombreComisionista2.Location = New System.Drawing.Point(240, 260)
        Me.lblNombreComisionista2.Size = New System.Drawing.Size(260, 20)
        Me.lblNombreComisionista2.Name = "lblNombreComisionista2"
        Me.lblNombreComisionista2.TabIndex = 30
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(505, 260)
        Me.Label10.Size = New System.Drawing.Size(40, 20)
        Me.Label10.Name = "Label10"
        Me.Label10.TabIndex = 31
        Me.Label10.Text = "Base:"
        '
        'txtMontoBase2
        '
        Me.txtMontoBase2.Location = New System.Drawing.Point(548, 257)
        Me.txtMontoBase2.Size = New System.Drawing.Size(90, 22)
        Me.txtMontoBase2.Name = "txtMontoBase2"
        Me.txtMontoBase2.TabIndex = 32
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(645, 260)
        Me.Label11.Size = New System.Drawing.Size(20, 20)
        Me.Label11.Name = "Label11"
        Me.Label11.TabIndex = 33
        Me.Label11.Text = "%:"
        '
        'txtPorcentajeComision2
        '
        Me.txtPorcentajeComision2.Location = New System.Drawing.Point(668, 257)
        Me.txtPorcentajeComision2.Size = New System.Drawing.Size(50, 22)
        Me.txtPorcentajeComision2.Name = "txtPorcentajeComision2"
        Me.txtPorcentajeComision2.TabIndex = 34
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(725, 260)
        Me.Label12.Size = New System.Drawing.Size(65, 20)
        Me.Label12.Name = "Label12"
        Me.Label12.TabIndex = 35
        Me.Label12.Text = "Comisión:"
        '
        'txtImporteComision2
        '
        Me.txtImporteComision2.Location = New System.Drawing.Point(792, 257)
        Me.txtImporteComision2.Size = New System.Drawing.Size(90, 22)
        Me.txtImporteComision2.Name = "txtImporteComision2"
        Me.txtImporteComision2.TabIndex = 36
        Me.txtImporteComision2.ReadOnly = True
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(110, 284)
        Me.Label18.Size = New System.Drawing.Size(50, 20)
        Me.Label18.Name = "Label18"
        Me.Label18.TabIndex = 37
        Me.Label18.Text = "Pagado:"
        '
        'lblSaldo2
        '
        Me.lblSaldo2.Location = New System.Drawing.Point(162, 284)
        Me.lblSaldo2.Size = New System.Drawing.Size(90, 20)
        Me.lblSaldo2.Name = "lblSaldo2"
        Me.lblSaldo2.TabIndex = 38
        Me.lblSaldo2.Text = "$0.00"
        Me.lblSaldo2.Cursor = System.Windows.Forms.Cursors.Hand
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(258, 284)
        Me.Label19.Size = New System.Drawing.Size(45, 20)
        Me.Label19.Name = "Label19"
        Me.Label19.TabIndex = 39
        Me.Label19.Text = "Notas:"
        '
        'txtComentarios2
        '
        Me.txtComentarios2.Location = New System.Drawing.Point(305, 282)
        Me.txtComentarios2.Size = New System.Drawing.Size(577, 22)
        Me.txtComentarios2.Name = "txtComentarios2"
        Me.txtComentarios2.TabIndex = 40
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(12, 312)
        Me.Label8.Size = New System.Drawing.Size(95, 20)
        Me.Label8.Name = "Label8"
        Me.Label8.TabIndex = 41
        Me.Label8.Text = "Comisionista 3:"
        '
        'txtCodigoComisionista3
        '
        Me.txtCodigoComisionista3.Location = New System.Drawing.Point(110, 309)
        Me.txtCodigoComisionista3.Size = New System.Drawing.Size(90, 22)
        Me.txtCodigoComisionista3.Name = "txtCodigoComisionista3"
        Me.txtCodigoComisionista3.TabIndex = 42
        '
        'btnBuscarComisionista3
        '
        Me.btnBuscarComisionista3.Location = New System.Drawing.Point(205, 307)
        Me.btnBuscarComisionista3.Size = New System.Drawing.Size(30, 26)
        Me.btnBuscarComisionista3.Name = "btnBuscarComisionista3"
        Me.btnBuscarComisionista3.TabIndex = 43
        Me.btnBuscarComisionista3.Text = "..."
        '
        'lblNombreComisionista3
        '
        Me.lblNombreComisionista3.Location = New System.Drawing.Point(240, 312)
        Me.lblNombreComisionista3.Size = New System.Drawing.Size(260, 20)
        Me.lblNombreComisionista3.Name = "lblNombreComisionista3"
        Me.lblNombreComisionista3.TabIndex = 44
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(505, 312)
        Me.Label21.Size = New System.Drawing.Size(40, 20)
        Me.Label21.Name = "Label21"
        Me.Label21.TabIndex = 45
        Me.Label21.Text = "Base:"
        '
        'txtMontoBase3
        '
        Me.txtMontoBase3.Location = New System.Drawing.Point(548, 309)
        Me.txtMontoBase3.Size = New System.Drawing.Size(90, 22)
        Me.txtMontoBase3.Name = "txtMontoBase3"
        Me.txtMontoBase3.TabIndex = 46
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(645, 312)
        Me.Label23.Size = New System.Drawing.Size(20, 20)
        Me.Label23.Name = "Label23"
        Me.Label23.TabIndex = 47
        Me.Label23.Text = "%:"
        '
        'txtPorcentajeComision3
        '
        Me.txtPorcentajeComision3.Location = New System.Drawing.Point(668, 309)
        Me.txtPorcentajeComision3.Size = New System.Drawing.Size(50, 22)
        Me.txtPorcentajeComision3.Name = "txtPorcentajeComision3"
        Me.txtPorcentajeComision3.TabIndex = 48
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(725, 312)
        Me.Label24.Size = New System.Drawing.Size(65, 20)
        Me.Label24.Name = "Label24"
        Me.Label24.TabIndex = 49
        Me.Label24.Text = "Comisión:"
        '
        'txtImporteComision3
        '
        Me.txtImporteComision3.Location = New System.Drawing.Point(792, 309)
        Me.txtImporteComision3.Size = New System.Drawing.Size(90, 22)
        Me.txtImporteComision3.Name = "txtImporteComision3"
        Me.txtImporteComision3.TabIndex = 50
        Me.txtImporteComision3.ReadOnly = True
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(110, 336)
        Me.Label27.Size = New System.Drawing.Size(50, 20)
        Me.Label27.Name = "Label27"
        Me.Label27.TabIndex = 51
        Me.Label27.Text = "Pagado:"
        '
        'lblSaldo3
        '
        Me.lblSaldo3.Location = New System.Drawing.Point(162, 336)
        Me.lblSaldo3.Size = New System.Drawing.Size(90, 20)
        Me.lblSaldo3.Name = "lblSaldo3"
        Me.lblSaldo3.TabIndex = 52
        Me.lblSaldo3.Text = "$0.00"
        Me.lblSaldo3.Cursor = System.Windows.Forms.Cursors.Hand
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(258, 336)
        Me.Label28.Size = New System.Drawing.Size(45, 20)
        Me.Label28.Name = "Label28"
        Me.Label28.TabIndex = 53
        Me.Label28.Text = "Notas:"
        '
        'txtComentarios3
        '
        Me.txtComentarios3.Location = New System.Drawing.Point(305, 334)
        Me.txtComentarios3.Size = New System.Drawing.Size(577, 22)
        Me.txtComentarios3.Name = "txtComentarios3"
        Me.txtComentarios3.TabIndex = 54
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(12, 364)
        Me.Label29.Size = New System.Drawing.Size(95, 20)
        Me.Label29.Name = "Label29"
        Me.Label29.TabIndex = 55
        Me.Label29.Text = "Comisionista 4:"
        '
        'txtCodigoComisionista4
        '
        Me.txtCodigoComisionista4.Location = New System.Drawing.Point(110, 361)
        Me.txtCodigoComisionista4.Size = New System.Drawing.Size(90, 22)
        Me.txtCodigoComisionista4.Name = "txtCodigoComisionista4"
        Me.txtCodigoComisionista4.TabIndex = 56
        '
        'btnBuscarComisionista4
        '
        Me.btnBuscarComisionista4.Location = New System.Drawing.Point(205, 359)
        Me.btnBuscarComisionista4.Size = New System.Drawing.Size(30, 26)
        Me.btnBuscarComisionista4.Name = "btnBuscarComisionista4"
        Me.btnBuscarComisionista4.TabIndex = 57
        Me.btnBuscarComisionista4.Text = "..."
        '
        'lblNombreComisionista4
        '
        Me.lblNombreComisionista4.Location = New System.Drawing.Point(240, 364)
        Me.lblNombreComisionista4.Size = New System.Drawing.Size(260, 20)
        Me.lblNombreComisionista4.Name = "lblNombreComisionista4"
        Me.lblNombreComisionista4.TabIndex = 58
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(505, 364)
        Me.Label32.Size = New System.Drawing.Size(40, 20)
        Me.Label32.Name = "Label32"
        Me.Label32.TabIndex = 59
        Me.Label32.Text = "Base:"
        '
        'txtMontoBase4
        '
        Me.txtMontoBase4.Location = New System.Drawing.Point(548, 361)
        Me.txtMontoBase4.Size = New System.Drawing.Size(90, 22)
        Me.txtMontoBase4.Name = "txtMontoBase4"
        Me.txtMontoBase4.TabIndex = 60
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(645, 364)
        Me.Label33.Size = New System.Drawing.Size(20, 20)
        Me.Label33.Name = "Label33"
        Me.Label33.TabIndex = 61
        Me.Label33.Text = "%:"
        '
        'txtPorcentajeComision4
        '
        Me.txtPorcentajeComision4.Location = New System.Drawing.Point(668, 361)
        Me.txtPorcentajeComision4.Size = New System.Drawing.Size(50, 22)
        Me.txtPorcentajeComision4.Name = "txtPorcentajeComision4"
        Me.txtPorcentajeComision4.TabIndex = 62
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(725, 364)
        Me.Label34.Size = New System.Drawing.Size(65, 20)
        Me.Label34.Name = "Label34"
        Me.Label34.TabIndex = 63
        Me.Label34.Text = "Comisión:"
        '
        'txtImporteComision4
        '
        Me.txtImporteComision4.Location = New System.Drawing.Point(792, 361)
        Me.txtImporteComision4.Size = New System.Drawing.Size(90, 22)
        Me.txtImporteComision4.Name = "txtImporteComision4"
        Me.txtImporteComision4.TabIndex = 64
        Me.txtImporteComision4.ReadOnly = True
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(110, 388)
        Me.Label37.Size = New System.Drawing.Size(50, 20)
        Me.Label37.Name = "Label37"
        Me.Label37.TabIndex = 65
        Me.Label37.Text = "Pagado:"
        '
        'lblSaldo4
        '
        Me.lblSaldo4.Location = New System.Drawing.Point(162, 388)
        Me.lblSaldo4.Size = New System.Drawing.Size(90, 20)
        Me.lblSaldo4.Name = "lblSaldo4"
        Me.lblSaldo4.TabIndex = 66
        Me.lblSaldo4.Text = "$0.00"
        Me.lblSaldo4.Cursor = System.Windows.Forms.Cursors.Hand
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(258, 388)
        Me.Label38.Size = New System.Drawing.Size(45, 20)
        Me.Label38.Name = "Label38"
        Me.Label38.TabIndex = 67
        Me.Label38.Text = "Notas:"
        '
        'txtComentarios4
        '
        Me.txtComentarios4.Location = New System.Drawing.Point(305, 386)
        Me.txtComentarios4.Size = New System.Drawing.Size(577, 22)
        Me.txtComentarios4.Name = "txtComentarios4"
        Me.txtComentarios4.TabIndex = 68
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(12, 416)
        Me.Label39.Size = New System.Drawing.Size(95, 20)
        Me.Label39.Name = "Label39"
        Me.Label39.TabIndex = 69
        Me.Label39.Text = "Comisionista 5:"
        '
        'txtCodigoComisionista5
        '
        Me.txtCodigoComisionista5.Location = New System.Drawing.Point(110, 413)
        Me.txtCodigoComisionista5.Size = New System.Drawing.Size(90, 22)
        Me.txtCodigoComisionista5.Name = "txtCodigoComisionista5"
        Me.txtCodigoComisionista5.TabIndex = 70
        '
        'btnBuscarComisionista5
        '
        Me.btnBuscarComisionista5.Location = New System.Drawing.Point(205, 411)
        Me.btnBuscarComisionista5.Size = New System.Drawing.Size(30, 26)
        Me.btnBuscarComisionista5.Name = "btnBuscarComisionista5"
        Me.btnBuscarComisionista5.TabIndex = 71
        Me.btnBuscarComisionista5.Text = "..."
        '
        'lblNombreComisionista5
        '
        Me.lblNombreComisionista5.Location = New System.Drawing.Point(240, 416)
        Me.lblNombreComisionista5.Size = New System.Drawing.Size(260, 20)
        Me.lblNombreComisionista5.Name = "lblNombreComisionista5"
        Me.lblNombreComisionista5.TabIndex = 72
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(505, 416)
        Me.Label41.Size = New System.Drawing.Size(40, 20)
        Me.Label41.Name = "Label41"
        Me.Label41.TabIndex = 73
        Me.Label41.Text = "Base:"
        '
        'txtMontoBase5
        '
        Me.txtMontoBase5.Location = New System.Drawing.Point(548, 413)
        Me.txtMontoBase5.Size = New System.Drawing.Size(90, 22)
        Me.txtMontoBase5.Name = "txtMontoBase5"
        Me.txtMontoBase5.TabIndex = 74
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(645, 416)
        Me.Label42.Size = New System.Drawing.Size(20, 20)
        Me.Label42.Name = "Label42"
        Me.Label42.TabIndex = 75
        Me.Label42.Text = "%:"
        '
        'txtPorcentajeComision5
        '
        Me.txtPorcentajeComision5.Location = New System.Drawing.Point(668, 413)
        Me.txtPorcentajeComision5.Size = New System.Drawing.Size(50, 22)
        Me.txtPorcentajeComision5.Name = "txtPorcentajeComision5"
        Me.txtPorcentajeComision5.TabIndex = 76
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(725, 416)
        Me.Label43.Size = New System.Drawing.Size(65, 20)
        Me.Label43.Name = "Label43"
        Me.Label43.TabIndex = 77
        Me.Label43.Text = "Comisión:"
        '
        'txtImporteComision5
        '
        Me.txtImporteComision5.Location = New System.Drawing.Point(792, 413)
        Me.txtImporteComision5.Size = New System.Drawing.Size(90, 22)
        Me.txtImporteComision5.Name = "txtImporteComision5"
        Me.txtImporteComision5.TabIndex = 78
        Me.txtImporteComision5.ReadOnly = True
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(110, 440)
        Me.Label44.Size = New System.Drawing.Size(50, 20)
        Me.Label44.Name = "Label44"
        Me.Label44.TabIndex = 79
        Me.Label44.Text = "Pagado:"
        '
        'lblSaldo5
        '
        Me.lblSaldo5.Location = New System.Drawing.Point(162, 440)
        Me.lblSaldo5.Size = New System.Drawing.Size(90, 20)
        Me.lblSaldo5.Name = "lblSaldo5"
        Me.lblSaldo5.TabIndex = 80
        Me.lblSaldo5.Text = "$0.00"
        Me.lblSaldo5.Cursor = System.Windows.Forms.Cursors.Hand
        '
        'Label45
        '
        Me.Label45.Location = New System.Drawing.Point(258, 440)
        Me.Label45.Size = New System.Drawing.Size(45, 20)
        Me.Label45.Name = "Label45"
        Me.Label45.TabIndex = 81
        Me.Label45.Text = "Notas:"
        '
        'txtComentarios5
        '
        Me.txtComentarios5.Location = New System.Drawing.Point(305, 438)
        Me.txtComentarios5.Size = New System.Drawing.Size(577, 22)
        Me.txtComentarios5.Name = "txtComentarios5"
        Me.txtComentarios5.TabIndex = 82
        '
        'dgComisionistas
        '
        Me.dgComisionistas.AllowUserToAddRows = False
        Me.dgComisionistas.ReadOnly = True
        Me.dgComisionistas.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgComisionistas.Visible = False
        Me.dgComisionistas.Location = New System.Drawing.Point(110, 229)
        Me.dgComisionistas.Size = New System.Drawing.Size(700, 150)
        Me.dgComisionistas.Name = "dgComisionistas"
        Me.dgComisionistas.TabIndex = 83
        '
        'dgComisionistas2
        '
        Me.dgComisionistas2.AllowUserToAddRows = False
        Me.dgComisionistas2.ReadOnly = True
        Me.dgComisionistas2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgComisionistas2.Visible = False
        Me.dgComisionistas2.Location = New System.Drawing.Point(110, 281)
        Me.dgComisionistas2.Size = New System.Drawing.Size(700, 150)
        Me.dgComisionistas2.Name = "dgComisionistas2"
        Me.dgComisionistas2.TabIndex = 84
        '
        'dgComisionistas3
        '
        Me.dgComisionistas3.AllowUserToAddRows = False
        Me.dgComisionistas3.ReadOnly = True
        Me.dgComisionistas3.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgComisionistas3.Visible = False
        Me.dgComisionistas3.Location = New System.Drawing.Point(110, 333)
        Me.dgComisionistas3.Size = New System.Drawing.Size(700, 150)
        Me.dgComisionistas3.Name = "dgComisionistas3"
        Me.dgComisionistas3.TabIndex = 85
        '
        'dgComisionistas4
        '
        Me.dgComisionistas4.AllowUserToAddRows = False
        Me.dgComisionistas4.ReadOnly = True
        Me.dgComisionistas4.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgComisionistas4.Visible = False
        Me.dgComisionistas4.Location = New System.Drawing.Point(110, 385)
        Me.dgComisionistas4.Size = New System.Drawing.Size(700, 150)
        Me.dgComisionistas4.Name = "dgComisionistas4"
        Me.dgComisionistas4.TabIndex = 86
        '
        'dgComisionistas5
        '
        Me.dgComisionistas5.AllowUserToAddRows = False
        Me.dgComisionistas5.ReadOnly = True
        Me.dgComisionistas5.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgComisionistas5.Visible = False
        Me.dgComisionistas5.Location = New System.Drawing.Point(110, 437)
        Me.dgComisionistas5.Size = New System.Drawing.Size(700, 150)
        Me.dgComisionistas5.Name = "dgComisionistas5"
        Me.dgComisionistas5.TabIndex = 87
        '
        'panelPie
        '
        Me.panelPie.Location = New System.Drawing.Point(12, 470)
        Me.panelPie.Size = New System.Drawing.Size(936, 70)
        Me.panelPie.Name = "panelPie"
        Me.panelPie.TabIndex = 88
        '
        'lblCantidadLetras
        '
        Me.lblCantidadLetras.Location = New System.Drawing.Point(10, 8)
        Me.lblCantidadLetras.Size = New System.Drawing.Size(560, 40)
        Me.lblCantidadLetras.Name = "lblCantidadLetras"
        Me.lblCantidadLetras.TabIndex = 89
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(600, 4)
        Me.Label13.Size = New System.Drawing.Size(120, 18)
        Me.Label13.Name = "Label13"
        Me.Label13.TabIndex = 90
        Me.Label13.Text = "Subtotal:"
        '
        'txtSubTotalConDesc
        '
        Me.txtSubTotalConDesc.Location = New System.Drawing.Point(725, 2)
        Me.txtSubTotalConDesc.Size = New System.Drawing.Size(120, 20)
        Me.txtSubTotalConDesc.Name = "txtSubTotalConDesc"
        Me.txtSubTotalConDesc.TabIndex = 91
        Me.txtSubTotalConDesc.ReadOnly = True
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(600, 25)
        Me.Label16.Size = New System.Drawing.Size(120, 18)
        Me.Label16.Name = "Label16"
        Me.Label16.TabIndex = 92
        Me.Label16.Text = "IVA:"
        '
        'txtTotalIVA
        '
        Me.txtTotalIVA.Location = New System.Drawing.Point(725, 23)
        Me.txtTotalIVA.Size = New System.Drawing.Size(120, 20)
        Me.txtTotalIVA.Name = "txtTotalIVA"
        Me.txtTotalIVA.TabIndex = 93
        Me.txtTotalIVA.ReadOnly = True
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(600, 46)
        Me.Label17.Size = New System.Drawing.Size(120, 18)
        Me.Label17.Name = "Label17"
        Me.Label17.TabIndex = 94
        Me.Label17.Text = "Total:"
        '
        'txtTotal
        '
        Me.txtTotal.Location = New System.Drawing.Point(725, 44)
        Me.txtTotal.Size = New System.Drawing.Size(120, 20)
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.TabIndex = 95
        Me.txtTotal.ReadOnly = True
        '
        'RadPanelBar1
        '
        Me.RadPanelBar1.Location = New System.Drawing.Point(12, 548)
        Me.RadPanelBar1.Size = New System.Drawing.Size(936, 44)
        Me.RadPanelBar1.Name = "RadPanelBar1"
        Me.RadPanelBar1.TabIndex = 96
        '
        'btnGuardar
        '
        Me.btnGuardar.Location = New System.Drawing.Point(8, 6)
        Me.btnGuardar.Size = New System.Drawing.Size(92, 32)
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.TabIndex = 97
        Me.btnGuardar.Text = "&Guardar"
        '
        'btnEliminar
        '
        Me.btnEliminar.Location = New System.Drawing.Point(108, 6)
        Me.btnEliminar.Size = New System.Drawing.Size(92, 32)
        Me.btnEliminar.Name = "btnEliminar"
        Me.btnEliminar.TabIndex = 98
        Me.btnEliminar.Text = "&Eliminar"
        '
        'btnBuscar
        '
        Me.btnBuscar.Location = New System.Drawing.Point(208, 6)
        Me.btnBuscar.Size = New System.Drawing.Size(92, 32)
        Me.btnBuscar.Name = "btnBuscar"
        Me.btnBuscar.TabIndex = 99
        Me.btnBuscar.Text = "&Buscar"
        '
        'btnLimpiar
        '
        Me.btnLimpiar.Location = New System.Drawing.Point(308, 6)
        Me.btnLimpiar.Size = New System.Drawing.Size(92, 32)
        Me.btnLimpiar.Name = "btnLimpiar"
        Me.btnLimpiar.TabIndex = 100
        Me.btnLimpiar.Text = "&Limpiar"
        '
        'btnPagos
        '
        Me.btnPagos.Location = New System.Drawing.Point(408, 6)
        Me.btnPagos.Size = New System.Drawing.Size(92, 32)
        Me.btnPagos.Name = "btnPagos"
        Me.btnPagos.TabIndex = 101
        Me.btnPagos.Text = "&Pagos"
        '
        'btnImprimir
        '
        Me.btnImprimir.Location = New System.Drawing.Point(508, 6)
        Me.btnImprimir.Size = New System.Drawing.Size(92, 32)
        Me.btnImprimir.Name = "btnImprimir"
        Me.btnImprimir.TabIndex = 102
        Me.btnImprimir.Text = "&Imprimir"
        '
        'btnCerrar
        '
        Me.btnCerrar.Location = New System.Drawing.Point(608, 6)
        Me.btnCerrar.Size = New System.Drawing.Size(92, 32)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.TabIndex = 103
        Me.btnCerrar.Text = "&Cerrar"
        '
        'dgDetalle columns
        '
        Me.clidProducto.HeaderText = "idProducto"
        Me.clidProducto.Name = "clidProducto"
        Me.clProducto.HeaderText = "Producto"
        Me.clProducto.Name = "clProducto"
        Me.clCantidad.HeaderText = "Cantidad"
        Me.clCantidad.Name = "clCantidad"
        Me.clPrecioInicial.HeaderText = "Precio"
        Me.clPrecioInicial.Name = "clPrecioInicial"
        Me.clPrecioFinal.HeaderText = "Precio final"
        Me.clPrecioFinal.Name = "clPrecioFinal"
        Me.clPorcentajeDescuento.HeaderText = "% Desc."
        Me.clPorcentajeDescuento.Name = "clPorcentajeDescuento"
        Me.clDescuento.HeaderText = "Descuento"
        Me.clDescuento.Name = "clDescuento"
        Me.clIEPS.HeaderText = "IEPS"
        Me.clIEPS.Name = "clIEPS"
        Me.clSubTotalSinDesc.HeaderText = "Subtotal"
        Me.clSubTotalSinDesc.Name = "clSubTotalSinDesc"
        Me.clSubTotalConDesc.HeaderText = "Subtotal c/desc."
        Me.clSubTotalConDesc.Name = "clSubTotalConDesc"
        Me.clIVA.HeaderText = "IVA"
        Me.clIVA.Name = "clIVA"
        Me.clTotal.HeaderText = "Total"
        Me.clTotal.Name = "clTotal"
        Me.clUnidadMedida.HeaderText = "Unidad"
        Me.clUnidadMedida.Name = "clUnidadMedida"
        Me.clRetencionIVA.HeaderText = "Ret. IVA"
        Me.clRetencionIVA.Name = "clRetencionIVA"
        Me.clISR.HeaderText = "ISR"
        Me.clISR.Name = "clISR"
        Me.clIMCD.HeaderText = "IMCD"
        Me.clIMCD.Name = "clIMCD"
        Me.clISSH.HeaderText = "ISSH"
        Me.clISSH.Name = "clISSH"
        Me.clObservaciones.HeaderText = "Observaciones"
        Me.clObservaciones.Name = "clObservaciones"
        Me.clidProducto.Visible = False
        Me.dgDetalle.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.clidProducto, Me.clProducto, Me.clCantidad, Me.clPrecioInicial, Me.clPrecioFinal, Me.clPorcentajeDescuento, Me.clDescuento, Me.clIEPS, Me.clSubTotalSinDesc, Me.clSubTotalConDesc, Me.clIVA, Me.clTotal, Me.clUnidadMedida, Me.clRetencionIVA, Me.clISR, Me.clIMCD, Me.clISSH, Me.clObservaciones})
        Me.RadPanelBarGroupElement1.Caption = "Asociar factura a comisionista"
        Me.panelPie.Controls.Add(Me.lblCantidadLetras)
        Me.panelPie.Controls.Add(Me.Label13)
        Me.panelPie.Controls.Add(Me.txtSubTotalConDesc)
        Me.panelPie.Controls.Add(Me.Label16)
        Me.panelPie.Controls.Add(Me.txtTotalIVA)
        Me.panelPie.Controls.Add(Me.Label17)
        Me.panelPie.Controls.Add(Me.txtTotal)
        Me.RadPanelBar1.Controls.Add(Me.btnGuardar)
        Me.RadPanelBar1.Controls.Add(Me.btnEliminar)
        Me.RadPanelBar1.Controls.Add(Me.btnBuscar)
        Me.RadPanelBar1.Controls.Add(Me.btnLimpiar)
        Me.RadPanelBar1.Controls.Add(Me.btnPagos)
        Me.RadPanelBar1.Controls.Add(Me.btnImprimir)
        Me.RadPanelBar1.Controls.Add(Me.btnCerrar)
        Me.Controls.Add(Me.dgComisionistas)
        Me.Controls.Add(Me.dgComisionistas2)
        Me.Controls.Add(Me.dgComisionistas3)
        Me.Controls.Add(Me.dgComisionistas4)
        Me.Controls.Add(Me.dgComisionistas5)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.cbTipoDocumento)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.txtSerie)
        Me.Controls.Add(Me.txtFolio)
        Me.Controls.Add(Me.btnBuscarFactura)
        Me.Controls.Add(Me.txtStatus)
        Me.Controls.Add(Me.txtidFactura)
        Me.Controls.Add(Me.txtRutaXML)
        Me.Controls.Add(Me.txtidFacturaComisionista)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtCliente)
        Me.Controls.Add(Me.lblAccion)
        Me.Controls.Add(Me.dgDetalle)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtCodigoComisionista)
        Me.Controls.Add(Me.btnBuscarComisionista)
        Me.Controls.Add(Me.lblNombreComisionista)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtMontoBase)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtPorcentajeComision)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtImporteComision)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.lblSaldo)
        Me.Controls.Add(Me.txtComentarios)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txtCodigoComisionista2)
        Me.Controls.Add(Me.btnBuscarComisionista2)
        Me.Controls.Add(Me.lblNombreComisionista2)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.txtMontoBase2)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.txtPorcentajeComision2)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.txtImporteComision2)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.lblSaldo2)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.txtComentarios2)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txtCodigoComisionista3)
        Me.Controls.Add(Me.btnBuscarComisionista3)
        Me.Controls.Add(Me.lblNombreComisionista3)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.txtMontoBase3)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.txtPorcentajeComision3)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.txtImporteComision3)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.lblSaldo3)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.txtComentarios3)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.txtCodigoComisionista4)
        Me.Controls.Add(Me.btnBuscarComisionista4)
        Me.Controls.Add(Me.lblNombreComisionista4)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.txtMontoBase4)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.txtPorcentajeComision4)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.txtImporteComision4)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.lblSaldo4)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.txtComentarios4)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.txtCodigoComisionista5)
        Me.Controls.Add(Me.btnBuscarComisionista5)
        Me.Controls.Add(Me.lblNombreComisionista5)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.txtMontoBase5)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.txtPorcentajeComision5)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.txtImporteComision5)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.lblSaldo5)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.txtComentarios5)
        Me.Controls.Add(Me.panelPie)
        Me.Controls.Add(Me.RadPanelBar1)
        '
        'frmAsociarFacturaComisionista
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(960, 600)
        Me.CancelButton = Me.btnCerrar
        Me.KeyPreview = True
        Me.Name = "frmAsociarFacturaComisionista"
        Me.Text = "Asociar factura a comisionista"
        CType(Me.txtSerie, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFolio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnBuscarFactura, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtidFactura, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRutaXML, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtidFacturaComisionista, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCliente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgDetalle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnBuscarComisionista, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNombreComisionista, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtComentarios, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnBuscarComisionista2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNombreComisionista2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtComentarios2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnBuscarComisionista3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNombreComisionista3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtComentarios3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnBuscarComisionista4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNombreComisionista4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtComentarios4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnBuscarComisionista5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNombreComisionista5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtComentarios5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgComisionistas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgComisionistas2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgComisionistas3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgComisionistas4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgComisionistas5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.panelPie, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadPanelBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnGuardar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnEliminar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnBuscar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnLimpiar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnPagos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnImprimir, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
