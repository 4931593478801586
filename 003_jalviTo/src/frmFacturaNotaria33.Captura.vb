Imports System.Data.SqlClient
Imports System.IO
Imports System.Xml

''' <summary>
''' The notary's invoice: its start, look-ups, totals, checks, clearing and saving (with the
''' notaries' complement data and the provision), the CFDI 3.3 file and the notaries' complement
''' that stamping adds, and the handlers of its buttons.
''' </summary>
Partial Public Class frmFacturaNotaria33

    ''' <summary>Related CFDIs picked in frmCFDiRelacionadosNotaria33.</summary>
    Public DatosCFDiRelacionados() As TDatosCFDiRelacionados = {}
    ''' <summary>The provision of the deed (frmFacturaNotariaProvision33).</summary>
    Public DatosProvisionList As New List(Of TDatosProvision)

    Private Const NsNotarios As String = "http://www.sat.gob.mx/notariospublicos"

    Private Sub frmFacturaNotaria33_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        FillTipoDocumento(cbTipoDocumento)
        FillFormaPago33(cbFormaPago)
        FillMetodoPago33(cbMetodoPago)
        FillusoCFDi(cbUsoCfdi, 13)
        FillCondicionesPago(cbCondicionesPago)
        FillMonedas(cbMoneda)
        LimpiaTodo()
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub btnLimpiar_Click(sender As Object, e As EventArgs) Handles btnLimpiar.Click
        LimpiaTodo()
        cbTipoDocumento.Focus()
    End Sub

    Private Sub cbTipoDocumento_Leave(sender As Object, e As EventArgs) Handles cbTipoDocumento.Leave
        If Buscando OrElse cbTipoDocumento.SelectedValue Is Nothing OrElse Val(cbTipoDocumento.SelectedValue) = 0 Then Exit Sub
        TipoComprobante33 = fnTipoComprobanteDocumento33(cbTipoDocumento.SelectedValue)
        FillSeries(cbSerie, Val(cbTipoDocumento.SelectedValue))
        cbSerie.Visible = cbSerie.Items.Count > 1
        lblSeleccione.Visible = cbSerie.Visible
        EsCFD = fnVerificarSiEsCFD(cbTipoDocumento.SelectedValue)
        If TipoComprobante33 = "T" Or TipoComprobante33 = "P" Then
            cbFormaPago.SelectedValue = "0"
            cbMetodoPago.SelectedValue = "0"
            cbCondicionesPago.SelectedValue = 0
        Else
            cbFormaPago.SelectedValue = ContaConfiguracion.idFormaPagoDefault
            cbMetodoPago.SelectedValue = ContaConfiguracion.idMetodoPagoDefault
            cbCondicionesPago.SelectedValue = ContaConfiguracion.idCondicionesPagoDefault
        End If
    End Sub

    ''' <summary>The client's data (fnLeerDatosCliente33); shows the client's name.</summary>
    Private Function fnDatosCliente(ByVal idCli As String) As String()
        Dim arrCte() As String = fnLeerDatosCliente33(idCli)
        lblNombreCliente.Text = arrCte(3)
        txtidCliente.Text = arrCte(0)
        If arrCte(0) <> "" Then
            FillusoCFDi(cbUsoCfdi, arrCte(4).Length)
            cbUsoCfdi.SelectedValue = If(arrCte(30).Trim <> "" And arrCte(30).Trim <> "0", arrCte(30), ContaConfiguracion.idUsoCFDiDefault)
        End If
        Return arrCte
    End Function

    ''' <summary>Enter in the RFC box finds the company's client of that RFC.</summary>
    Private Sub txtCodigoCliente_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtCodigoCliente.KeyPress
        If e.KeyChar <> ChrW(Keys.Enter) Then Exit Sub
        Dim id As Object = fnEjecutaINV("SELECT TOP 1 idCliente FROM Cliente WHERE RFC = @RFC AND idEmpresa = @idEmpresa", "@RFC", txtCodigoCliente.Text.Trim.ToUpper, "@idEmpresa", DatosEmpresa.idEmpresa)
        arrDatosCliente = fnDatosCliente(If(id, 0).ToString)
        If arrDatosCliente(0) = "" Then ShowErrorMessage("No existe el cliente de ese RFC.", DatosEmpresa.Nombre) Else txtIdentificador.Focus()
    End Sub

    Private Sub btnBuscarCliente_Click(sender As Object, e As EventArgs) Handles btnBuscarCliente.Click
        Dim objCliente As New frmClientes
        objCliente.StartPosition = FormStartPosition.CenterScreen
        objCliente.ShowDialog()
        If objCliente.txtidCliente.Text = "" Then Exit Sub
        txtCodigoCliente.Text = objCliente.txtRFC.Text
        arrDatosCliente = fnDatosCliente(objCliente.txtidCliente.Text)
    End Sub

    Private Sub btnBuscarProducto_Click(sender As Object, e As EventArgs) Handles btnBuscarProducto.Click
        Dim objProductos As New frmProductos
        objProductos.StartPosition = FormStartPosition.CenterScreen
        objProductos.ShowDialog()
        txtIdentificador.Text = objProductos.txtIdentificador.Text
        txtIdentificador.Focus()
    End Sub

    ''' <summary>Enter in the code box reads the product: name, price with its VAT and the VAT rate.</summary>
    Private Sub txtIdentificador_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtIdentificador.KeyPress
        If e.KeyChar <> ChrW(Keys.Enter) Then Exit Sub
        arrDatosProducto = fnLeerDatosProducto33(txtIdentificador.Text.Trim)
        lblNombreProducto.Text = arrDatosProducto(3)
        If arrDatosProducto(0) = "" Then
            ShowErrorMessage("No existe el producto.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        txtPrecio.Text = Math.Round(CDbl(arrDatosProducto(4)) * (1 + Val(DatosEmpresaImpuestos.IVA) * Val(arrDatosProducto(11)) / 100), 2)
        txtIVA.Text = Val(DatosEmpresaImpuestos.IVA) * Val(arrDatosProducto(11))
        txtCantidad.Focus()
    End Sub

    Private Sub txtCantidad_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtCantidad.KeyPress
        NumConFracTextBox(sender, e)
        If e.KeyChar = ChrW(Keys.Enter) Then btnAgregar.PerformClick()
    End Sub

    Private Function ValidaCamposDetalle() As Boolean
        If arrDatosProducto Is Nothing OrElse arrDatosProducto(0) = "" Then
            ShowErrorMessage("Seleccione un producto.", DatosEmpresa.Nombre)
            Return False
        End If
        For Each vCaja As TextBox In New TextBox() {txtCantidad, txtPrecio, txtPorcentajeDescuento, txtIVA, txtRetIVA, txtISR, txtIMCD}
            If vCaja.Text.Trim = "" Then vCaja.Text = "0"
            If Not IsNumeric(vCaja.Text) Then
                ShowErrorMessage("Cantidad, precio, descuento e impuestos deben ser números.", DatosEmpresa.Nombre)
                vCaja.Focus()
                Return False
            End If
        Next
        Return CDbl(txtPrecio.Text) > 0 And CDbl(txtPorcentajeDescuento.Text) >= 0 And CDbl(txtPorcentajeDescuento.Text) <= 100
    End Function

    ''' <summary>Sums the lines into the footer totals and writes the total in words.</summary>
    Public Sub ActualizaTotal()
        Dim SubTotalSinDesc, Descuento, SubTotalConDesc, IVA, RetIVA, ISR, IMCD As Double
        For Each r As DataGridViewRow In dgDetalle.Rows
            If r.IsNewRow Then Continue For
            SubTotalSinDesc += Val(r.Cells("clSubTotalSinDesc").Value)
            Descuento += Val(r.Cells("clDescuento").Value)
            SubTotalConDesc += Val(r.Cells("clSubTotalConDesc").Value)
            IVA += Val(r.Cells("clIVA").Value)
            RetIVA += Val(r.Cells("clRetencionIVA").Value)
            ISR += Val(r.Cells("clISR").Value)
            IMCD += Val(r.Cells("clIMCD").Value)
        Next
        If TipoComprobante33 = "T" Or TipoComprobante33 = "P" Then
            SubTotalSinDesc = 0 : Descuento = 0 : SubTotalConDesc = 0 : IVA = 0 : RetIVA = 0 : ISR = 0 : IMCD = 0
        End If
        Dim Total As Double = Math.Round(SubTotalConDesc, 2) + Math.Round(IVA, 2) - Math.Round(RetIVA, 2) - Math.Round(ISR, 2) - Math.Round(IMCD, 2)
        txtSubTotalSinDesc.Text = Format(Math.Round(SubTotalSinDesc, 2), "c")
        txtTotalDescuento.Text = Format(Math.Round(Descuento, 2), "c")
        txtSubTotalConDesc.Text = Format(Math.Round(SubTotalConDesc, 2), "c")
        txtTotalIVA.Text = Format(Math.Round(IVA, 2), "c")
        txtTotalRetIVA.Text = Format(Math.Round(RetIVA, 2), "c")
        txtTotalISR.Text = Format(Math.Round(ISR, 2), "c")
        txtTotalIMCD.Text = Format(Math.Round(IMCD, 2), "c")
        txtTotal.Text = Format(Total, "c")
        lblCantidadProductos.Text = dgDetalle.Rows.Count
        lblCantidadLetras.Text = Numalet.ToCardinal(Math.Round(Total, 2)).ToUpper
        HuboCambios = True
    End Sub

    Private Function ValidaCamposEncabezado() As Boolean
        If Not IsDate(txtFecha.Text) Then Return False
        If arrDatosCliente Is Nothing OrElse arrDatosCliente(0) = "" Then Return False
        If cbTipoDocumento.SelectedValue Is Nothing OrElse Val(cbTipoDocumento.SelectedValue) = 0 Then Return False
        If TipoComprobante33 = "" Then cbTipoDocumento_Leave(cbTipoDocumento, EventArgs.Empty)
        If txtFechaSat.Text = "" Then txtFechaSat.Text = Format(Now, "yyyy-MM-ddTHH:mm:ss")
        If txtTipoCambio.Text = "" Then txtTipoCambio.Text = "1"
        Return True
    End Function

    Private Sub LimpiaCamposDetalle()
        txtIdentificador.Text = ""
        txtCantidad.Text = "1"
        txtPrecio.Text = "0"
        txtPorcentajeDescuento.Text = "0"
        lblNombreProducto.Text = ""
        arrDatosProducto = fnLeerDatosProducto33("0")
    End Sub

    ''' <summary>Leaves the screen ready for a new invoice.</summary>
    Public Sub LimpiaTodo()
        Buscando = True
        dgDetalle.Rows.Clear()
        arrDatosCliente = fnLeerDatosCliente33("0")
        For Each vCaja As Control In New Control() {txtidFacturaNotaria, txtFolio, txtSerie, txtUUID, txtCodigoCliente, txtDatosEnvio, txtRutaXML, txtCadenaOriginal, txtSelloDigital, txtCadenaOriginalTFD, txtidCliente, txtEscritura, lblNombreCliente, lblEstatus}
            vCaja.Text = ""
        Next
        txtidEmpresa.Text = DatosEmpresa.idEmpresa
        txtLlavePrivada.Text = DatosEmpresaCertificado.LlavePrivada
        txtRutaCertificado.Text = DatosEmpresaCertificado.RutaCertificado
        txtTipoRelacion.Text = "0"
        txtTipoCambio.Text = "1"
        For Each vCaja As TextBox In New TextBox() {txtIVA, txtRetIVA, txtISR, txtIMCD}
            vCaja.Text = "0"
        Next
        txtIVA.Text = Val(DatosEmpresaImpuestos.IVA)
        txtFecha.Text = Format(Now, "dd/MM/yyyy")
        txtFechaSat.Text = ""
        LimpiaCamposDetalle()
        DatosCFDiRelacionados = {}
        DatosProvisionList = New List(Of TDatosProvision)
        DatosOperacionList = New List(Of TDatosOperacion)
        DatosInmuebleList = New List(Of TDescripcionInmueble)
        DatosEnajenanteList = New List(Of TDatosEnajenante)
        DatosAdquirienteList = New List(Of TDatosAdquiriente)
        btnGuardar.Enabled = True
        btnProvision.Enabled = True
        btnTimbrar.Enabled = False
        btnImprimir.Enabled = False
        btnMail.Enabled = False
        btnCobros.Enabled = False
        btnComplementos.Enabled = False
        ActualizaTotal()
        HuboCambios = False
        Buscando = False
    End Sub

    Private Sub LimpiarToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LimpiarToolStripMenuItem.Click
        If Not btnGuardar.Enabled Then Exit Sub
        dgDetalle.Rows.Clear()
        ActualizaTotal()
    End Sub

    Private Sub EliminarSeleccionadoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EliminarSeleccionadoToolStripMenuItem.Click
        If Not btnGuardar.Enabled Then Exit Sub
        For Each vRenglon As DataGridViewRow In dgDetalle.SelectedRows
            If Not vRenglon.IsNewRow Then dgDetalle.Rows.Remove(vRenglon)
        Next
        ActualizaTotal()
    End Sub

    Private Function TieneComplementoPagos(ByVal id As String) As Boolean
        Return CInt(fnEjecutaINV("SELECT COUNT(0) FROM FacturasComplementoPagos WHERE idFactura = @idFact", "@idFact", CInt(Val(id)))) > 0
    End Function

    ''' <summary>
    ''' Saves the header and lines (fnGuardarFacturaVar), then the deed's complement data and
    ''' provision; shows the id, series, folio and the XML path.
    ''' </summary>
    Private Function GuardarFactura() As Boolean
        Dim vSerie As String = If(cbSerie.Items.Count > 0, CStr(cbSerie.SelectedValue), "")
        Dim enc As Dictionary(Of String, Object) = fnEncabezadoFacturaVar(cbTipoDocumento.SelectedValue, arrDatosCliente(0), vSerie, CDate(txtFecha.Text), TipoComprobante33)
        enc("idFormaPago") = CStr(cbFormaPago.SelectedValue)
        enc("idMetodoPago") = CStr(cbMetodoPago.SelectedValue)
        enc("idCondicionesPago") = Val(cbCondicionesPago.SelectedValue)
        enc("usoCFDi") = CStr(cbUsoCfdi.SelectedValue)
        enc("PorcentajeDescuento") = 0
        enc("SubTotalAntesDescuento") = fnImporteVar(txtSubTotalSinDesc.Text)
        enc("ImporteDescuento") = fnImporteVar(txtTotalDescuento.Text)
        enc("SubTotalConDescuento") = fnImporteVar(txtSubTotalConDesc.Text)
        enc("ImporteIVA") = fnImporteVar(txtTotalIVA.Text)
        enc("ImporteRetIVA") = fnImporteVar(txtTotalRetIVA.Text)
        enc("ImporteISR") = fnImporteVar(txtTotalISR.Text)
        enc("ImporteIMCD") = fnImporteVar(txtTotalIMCD.Text)
        enc("Total") = fnImporteVar(txtTotal.Text)
        enc("TotalLetras") = lblCantidadLetras.Text
        enc("DatosEnvio") = txtDatosEnvio.Text
        enc("idMoneda") = Val(cbMoneda.SelectedValue)
        enc("TipoCambio") = Val(txtTipoCambio.Text)
        enc("Facturado") = False
        enc("idPAC") = 3
        enc("NotariaEscritura") = txtEscritura.Text.Trim
        enc("TipoRelacion") = txtTipoRelacion.Text
        Dim vLineas As New List(Of Dictionary(Of String, Object))
        For Each r As DataGridViewRow In dgDetalle.Rows
            If r.IsNewRow Then Continue For
            Dim d As New Dictionary(Of String, Object)
            Dim vColumnas() As String = {"idProducto", "IdentificadorProducto", "DescripcionProducto", "Cantidad", "PrecioInicial", "PrecioFinal", "PorcentajeDescuento", "DescuentoDetalle",
                "SubTotalSinDescuentoDetalle", "SubTotalConDescuentoDetalle", "ImporteIVA", "TotalDetalle", "RetIVA", "ISR", "IMCD", "Observaciones", "PorcientoIVA", "PorcientoRetIVA", "PorcientoISR", "Exento"}
            Dim vCeldas() As String = {"clidProducto", "clIdentificador", "clProducto", "clCantidad", "clPrecioInicial", "clPrecioFinal", "clPorcentajeDescuento", "clDescuento",
                "clSubTotalSinDesc", "clSubTotalConDesc", "clIVA", "clTotal", "clRetencionIVA", "clISR", "clIMCD", "clObservaciones", "clPorcientoIVA", "clPorcientoRetIVA", "clPorcientoISR", "clExento"}
            For k As Integer = 0 To vColumnas.Length - 1
                d(vColumnas(k)) = r.Cells(vCeldas(k)).Value
            Next
            d("Exento") = CInt(Val(CStr(If(d("Exento"), "0"))))
            vLineas.Add(d)
        Next
        Dim vidFactura As Integer
        Try
            vidFactura = fnGuardarFacturaVar(enc, vLineas, DatosCFDiRelacionados)
            GuardarDatosNotaria(vidFactura)
        Catch ex As Exception
            ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Return False
        End Try
        txtidFacturaNotaria.Text = vidFactura
        txtSerie.Text = vSerie
        txtFolio.Text = enc("Folio")
        txtRutaXML.Text = RutaArchivos & fnMesActual(CDate(txtFecha.Text)) & cbTipoDocumento.Text & "_" & DatosEmpresa.RFC & "_" & vSerie & txtFolio.Text & ".xml"
        fnGuardarRutaXMLVar(vidFactura, txtRutaXML.Text)
        Return True
    End Function

    ''' <summary>The complement data (property, operation, seller, buyer) and the provision of the invoice.</summary>
    Private Sub GuardarDatosNotaria(ByVal idFactura As Integer)
        For Each i As TDescripcionInmueble In DatosInmuebleList
            fnEjecutaINV("INSERT INTO FacturasNotaria_DescInmueble (idFactura, ClaveInmueble, Calle, NoExterior, NoInterior, Colonia, Localidad, Referencia, Municipio, Estado, Pais, CodigoPostal) VALUES (@idFactura, @Clave, @Calle, @NoExterior, @NoInterior, @Colonia, @Localidad, @Referencia, @Municipio, @Estado, @Pais, @CodigoPostal)",
                         "@idFactura", idFactura, "@Clave", i.TipoInmueble, "@Calle", i.Calle, "@NoExterior", i.NumeroExterior, "@NoInterior", i.NumeroInterior, "@Colonia", i.Colonia, "@Localidad", i.Localidad,
                         "@Referencia", i.Referencia, "@Municipio", i.Municipio, "@Estado", i.Estado, "@Pais", i.Pais, "@CodigoPostal", i.CodigoPostal)
        Next
        For Each o As TDatosOperacion In DatosOperacionList
            fnEjecutaINV("INSERT INTO FacturasNotaria_DatosOperacion (idFactura, NumInstrumentoNotarial, FechaInstNotarial, MontoOperacion, SubTotal, IVA) VALUES (@idFactura, @Num, @Fecha, @Monto, @SubTotal, @IVA)",
                         "@idFactura", idFactura, "@Num", CInt(Val(o.NumInstrumentoNotarial)), "@Fecha", CDate(o.FechaInstNotarial), "@Monto", Val(o.MontoOperacion), "@SubTotal", Val(o.SubTotal), "@IVA", Val(o.IVA))
        Next
        For Each p As TDatosEnajenante In DatosEnajenanteList
            fnEjecutaINV("INSERT INTO FacturasNotaria_DatosEnajenante (idFactura, RFC, ApellidoMaterno, ApellidoPaterno, CURP, Nombre, Porcentaje) VALUES (@idFactura, @RFC, @Materno, @Paterno, @CURP, @Nombre, @Porcentaje)",
                         "@idFactura", idFactura, "@RFC", p.RFC, "@Materno", p.ApellidoMaterno, "@Paterno", p.ApellidoPaterno, "@CURP", p.CURP, "@Nombre", p.Nombre, "@Porcentaje", Val(p.Porcentaje))
        Next
        For Each p As TDatosAdquiriente In DatosAdquirienteList
            fnEjecutaINV("INSERT INTO FacturasNotaria_DatosAdquiriente (idFactura, RFC, ApellidoMaterno, ApellidoPaterno, CURP, Nombre, Porcentaje) VALUES (@idFactura, @RFC, @Materno, @Paterno, @CURP, @Nombre, @Porcentaje)",
                         "@idFactura", idFactura, "@RFC", p.RFC, "@Materno", p.ApellidoMaterno, "@Paterno", p.ApellidoPaterno, "@CURP", p.CURP, "@Nombre", p.Nombre, "@Porcentaje", Val(p.Porcentaje))
        Next
        For Each p As TDatosProvision In DatosProvisionList
            fnEjecutaINV("INSERT INTO FacturasNotaria_DatosProvision (idFactura, Derecho_Reg_Pub_Propiedad, Avaluos_Gastos, Impuesto_Traslado_Dominio, ISR, IVA, Total) VALUES (@idFactura, @Derecho, @Avaluos, @Traslado, @ISR, @IVA, @Total)",
                         "@idFactura", idFactura, "@Derecho", Val(p.Derecho_Reg_Pub_Propiedad), "@Avaluos", Val(p.Avaluos_Gastos), "@Traslado", Val(p.Impuesto_Traslado_Dominio), "@ISR", Val(p.ISR), "@IVA", Val(p.IVA), "@Total", Val(p.Total))
        Next
    End Sub

    ''' <summary>The CFDI 3.3 file of the invoice on screen, with an empty Complemento, unsealed.</summary>
    Private Function CrearArchivoXML(ByVal vArchivoXML As String) As Boolean
        Dim oComprobante As New Comprobante
        oComprobante.Version = "3.3"
        oComprobante.TipoDeComprobante = System.Enum.Parse(GetType(c_TipoDeComprobante), TipoComprobante33)
        oComprobante.NoCertificado = DatosEmpresaCertificado.Serie
        oComprobante.Certificado = DatosEmpresaCertificado.Certificado
        oComprobante.Sello = ""
        If Val(cbCondicionesPago.SelectedValue) > 0 Then oComprobante.CondicionesDePago = cbCondicionesPago.Text
        Dim Descuento As Double = fnImporteVar(txtTotalDescuento.Text)
        oComprobante.DescuentoSpecified = Descuento <> 0
        If Descuento <> 0 Then oComprobante.Descuento = Format(Descuento, "0.00")
        oComprobante.Fecha = CDate(txtFechaSat.Text)
        oComprobante.Folio = txtFolio.Text
        If txtSerie.Text.Length > 0 Then oComprobante.Serie = txtSerie.Text
        oComprobante.FormaPagoSpecified = CStr(cbFormaPago.SelectedValue) <> "0"
        If oComprobante.FormaPagoSpecified Then oComprobante.FormaPago = cbFormaPago.SelectedValue
        oComprobante.MetodoPagoSpecified = CStr(cbMetodoPago.SelectedValue) <> "0"
        If oComprobante.MetodoPagoSpecified Then oComprobante.MetodoPago = cbMetodoPago.SelectedValue
        oComprobante.LugarExpedicion = DatosEmpresa.CodigoPostal
        oComprobante.Moneda = If(TipoComprobante33 = "P", "XXX", cbMoneda.Text)
        oComprobante.SubTotal = Format(If(TipoComprobante33 = "P", 0, fnImporteVar(txtSubTotalSinDesc.Text)), "0.00")
        oComprobante.Total = Format(If(TipoComprobante33 = "P", 0, fnImporteVar(txtTotal.Text)), "0.00")
        oComprobante.TipoCambioSpecified = cbMoneda.Text <> "MXN" And TipoComprobante33 <> "P"
        If oComprobante.TipoCambioSpecified Then oComprobante.TipoCambio = Format(CDbl(txtTipoCambio.Text), "0.000000")
        If txtTipoRelacion.Text.Trim <> "0" And DatosCFDiRelacionados.Length > 0 Then
            Dim relacionados As New ComprobanteCfdiRelacionados
            relacionados.TipoRelacion = txtTipoRelacion.Text.Trim
            relacionados.CfdiRelacionado = DatosCFDiRelacionados.Select(Function(r) New ComprobanteCfdiRelacionadosCfdiRelacionado With {.UUID = r.UUID}).ToArray
            oComprobante.CfdiRelacionados = relacionados
        End If
        Dim oEmisor As New ComprobanteEmisor
        oEmisor.Rfc = DatosEmpresa.RFC
        oEmisor.Nombre = DatosEmpresa.Nombre
        oEmisor.RegimenFiscal = DatosEmpresa.ClaveRegimenFiscal
        oComprobante.Emisor = oEmisor
        Dim oReceptor As New ComprobanteReceptor
        oReceptor.Rfc = arrDatosCliente(4)
        oReceptor.Nombre = arrDatosCliente(3)
        oReceptor.UsoCFDI = If(TipoComprobante33 = "P", "P01", cbUsoCfdi.SelectedValue)
        oComprobante.Receptor = oReceptor
        Dim arrConceptos As New List(Of ComprobanteConcepto)
        Dim TrasladosIVA As New Dictionary(Of Double, Double)
        For Each r As DataGridViewRow In dgDetalle.Rows
            If r.IsNewRow Then Continue For
            Dim oConcepto As New ComprobanteConcepto
            Dim arrUnidad() As String = CStr(r.Cells("clUnidadMedida").Value).Split("|"c)
            oConcepto.ClaveUnidad = arrUnidad(0).Trim
            If arrUnidad.Length > 1 Then oConcepto.Unidad = arrUnidad(1)
            oConcepto.ClaveProdServ = r.Cells("clClaveProdServ").Value
            oConcepto.NoIdentificacion = r.Cells("clIdentificador").Value
            oConcepto.Descripcion = r.Cells("clProducto").Value
            oConcepto.Cantidad = Format(CDbl(r.Cells("clCantidad").Value), "0.000000")
            oConcepto.Importe = Format(CDbl(r.Cells("clSubTotalSinDesc").Value), "0.00")
            oConcepto.ValorUnitario = Format(Math.Round(CDbl(r.Cells("clSubTotalSinDesc").Value) / CDbl(r.Cells("clCantidad").Value), 6), CantidadCerosParaFormatPrecio)
            Dim vDescuento As Double = Math.Round(Val(r.Cells("clDescuento").Value), 2)
            oConcepto.DescuentoSpecified = vDescuento <> 0
            If vDescuento <> 0 Then oConcepto.Descuento = Format(vDescuento, "0.00")
            Dim vBase As String = Format(CDbl(r.Cells("clSubTotalConDesc").Value), "0.00")
            If (TipoComprobante33 = "I" Or TipoComprobante33 = "E") And CDbl(vBase) > 0 Then
                Dim oImpuesto As New ComprobanteConceptoImpuestos
                Dim t As New ComprobanteConceptoImpuestosTraslado
                t.Impuesto = "002"
                t.Base = vBase
                If Val(r.Cells("clExento").Value) = 0 Then
                    Dim vTasa As Double = CDbl(r.Cells("clPorcientoIVA").Value)
                    t.Importe = Format(CDbl(r.Cells("clIVA").Value), "0.00")
                    t.ImporteSpecified = True
                    t.TasaOCuota = Format(vTasa, "0.000000")
                    t.TasaOCuotaSpecified = True
                    t.TipoFactor = c_TipoFactor.Tasa
                    TrasladosIVA(vTasa) = If(TrasladosIVA.ContainsKey(vTasa), TrasladosIVA(vTasa), 0) + Math.Round(CDbl(r.Cells("clIVA").Value), 2)
                Else
                    t.TipoFactor = c_TipoFactor.Exento
                End If
                oImpuesto.Traslados = {t}
                Dim arrRetenciones As New List(Of ComprobanteConceptoImpuestosRetencion)
                For Each ret As String() In New String()() {New String() {"002", "clRetencionIVA", "clPorcientoRetIVA"}, New String() {"001", "clISR", "clPorcientoISR"}}
                    If Val(r.Cells(ret(1)).Value) > 0 Then
                        Dim rRet As New ComprobanteConceptoImpuestosRetencion
                        rRet.Impuesto = ret(0)
                        rRet.Base = vBase
                        rRet.Importe = Format(CDbl(r.Cells(ret(1)).Value), "0.00")
                        rRet.TasaOCuota = Format(CDbl(r.Cells(ret(2)).Value), "0.000000")
                        rRet.TipoFactor = c_TipoFactor.Tasa
                        arrRetenciones.Add(rRet)
                    End If
                Next
                If arrRetenciones.Count > 0 Then oImpuesto.Retenciones = arrRetenciones.ToArray
                oConcepto.Impuestos = oImpuesto
            End If
            arrConceptos.Add(oConcepto)
        Next
        If TipoComprobante33 = "P" Then
            arrConceptos.Clear()
            arrConceptos.Add(New ComprobanteConcepto With {.Cantidad = 1, .ClaveProdServ = "84111506", .ClaveUnidad = "ACT", .Descripcion = "Pago", .ValorUnitario = 0, .Importe = 0})
        End If
        oComprobante.Conceptos = arrConceptos.ToArray
        If TipoComprobante33 = "I" Or TipoComprobante33 = "E" Then
            Dim oImpuestos As New ComprobanteImpuestos
            Dim vRetIVA As Double = fnImporteVar(txtTotalRetIVA.Text), vISR As Double = fnImporteVar(txtTotalISR.Text)
            If TrasladosIVA.Count > 0 Then
                oImpuestos.Traslados = TrasladosIVA.Select(Function(kv) New ComprobanteImpuestosTraslado With {.Impuesto = "002", .TipoFactor = c_TipoFactor.Tasa, .TasaOCuota = Format(kv.Key, "0.000000"), .Importe = Format(kv.Value, "0.00")}).ToArray
                oImpuestos.TotalImpuestosTrasladados = Format(TrasladosIVA.Values.Sum, "0.00")
                oImpuestos.TotalImpuestosTrasladadosSpecified = True
            End If
            Dim arrRet As New List(Of ComprobanteImpuestosRetencion)
            If vRetIVA > 0 Then arrRet.Add(New ComprobanteImpuestosRetencion With {.Impuesto = "002", .Importe = Format(vRetIVA, "0.00")})
            If vISR > 0 Then arrRet.Add(New ComprobanteImpuestosRetencion With {.Impuesto = "001", .Importe = Format(vISR, "0.00")})
            If arrRet.Count > 0 Then
                oImpuestos.Retenciones = arrRet.ToArray
                oImpuestos.TotalImpuestosRetenidos = Format(vRetIVA + vISR, "0.00")
                oImpuestos.TotalImpuestosRetenidosSpecified = True
            End If
            If oImpuestos.Retenciones IsNot Nothing Or oImpuestos.Traslados IsNot Nothing Then oComprobante.Impuestos = oImpuestos
        End If
        oComprobante.Complemento = {New ComprobanteComplemento}
        Try
            Dim myns As New Xml.Serialization.XmlSerializerNamespaces
            myns.Add("cfdi", "http://www.sat.gob.mx/cfd/3")
            myns.Add("xsi", "http://www.w3.org/2001/XMLSchema-instance")
            Using myWriter As New StreamWriter(vArchivoXML)
                Dim mySerializer As New Xml.Serialization.XmlSerializer(GetType(Comprobante))
                mySerializer.Serialize(myWriter, oComprobante, myns)
            End Using
            Return True
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Appends the notaries' complement (notariospublicos 1.0) to the invoice's cfdi:Complemento:
    ''' the property, the operation, the notary of the company (NOTARIA_DatosNotario), the seller and the buyer.
    ''' </summary>
    Private Function AgregarComplementoNotario(ByVal vArchivoXML As String) As Boolean
        Dim notario As DataTable = fnConsultaINV("SELECT NumNotaria, EntidadFederativa, Adscripcion, CURP FROM NOTARIA_DatosNotario WHERE idEmpresa = @idEmpresa", "@idEmpresa", DatosEmpresa.idEmpresa)
        If notario.Rows.Count = 0 Then
            ShowErrorMessage("Capture los datos del notario (Catálogos, Datos del notario).", DatosEmpresa.Nombre)
            Return False
        End If
        Dim doc As New XmlDocument
        doc.Load(vArchivoXML)
        Dim Nodo = Function(padre As XmlElement, nombre As String, atributos As String()) As XmlElement
                       Dim el As XmlElement = doc.CreateElement("notariospublicos", nombre, NsNotarios)
                       For k As Integer = 0 To atributos.Length - 2 Step 2
                           If atributos(k + 1) <> "" Then el.SetAttribute(atributos(k), atributos(k + 1))
                       Next
                       If padre IsNot Nothing Then padre.AppendChild(el)
                       Return el
                   End Function
        Dim raiz As XmlElement = Nodo(Nothing, "NotariosPublicos", {"Version", "1.0"})
        Dim esquema As XmlAttribute = doc.CreateAttribute("xsi", "schemaLocation", "http://www.w3.org/2001/XMLSchema-instance")
        esquema.Value = NsNotarios & " http://www.sat.gob.mx/sitio_internet/cfd/notariospublicos/notariospublicos.xsd"
        raiz.Attributes.Append(esquema)
        Dim inmuebles As XmlElement = Nodo(raiz, "DescInmuebles", {})
        For Each i As TDescripcionInmueble In DatosInmuebleList
            Nodo(inmuebles, "DescInmueble", {"TipoInmueble", i.TipoInmueble, "Calle", i.Calle, "NoExterior", i.NumeroExterior, "NoInterior", i.NumeroInterior, "Colonia", i.Colonia,
                 "Localidad", i.Localidad, "Referencia", i.Referencia, "Municipio", i.Municipio, "Estado", i.Estado, "Pais", i.Pais, "CodigoPostal", i.CodigoPostal})
        Next
        Dim o As TDatosOperacion = DatosOperacionList(0)
        Nodo(raiz, "DatosOperacion", {"NumInstrumentoNotarial", o.NumInstrumentoNotarial, "FechaInstNotarial", o.FechaInstNotarial, "MontoOperacion", Format(Val(o.MontoOperacion), "0.00"),
             "Subtotal", Format(Val(o.SubTotal), "0.00"), "IVA", Format(Val(o.IVA), "0.00")})
        Dim n As DataRow = notario.Rows(0)
        Nodo(raiz, "DatosNotario", {"CURP", n("CURP").ToString, "NumNotaria", n("NumNotaria").ToString, "EntidadFederativa", n("EntidadFederativa").ToString, "Adscripcion", n("Adscripcion").ToString})
        Dim enajenante As XmlElement = Nodo(raiz, "DatosEnajenante", {"CoproSocConyugalE", If(DatosEnajenanteList.Count > 1, "Si", "No")})
        For Each p As TDatosEnajenante In DatosEnajenanteList
            Nodo(enajenante, If(DatosEnajenanteList.Count > 1, "DatosEnajenanteCopSC", "DatosUnEnajenante"), {"Nombre", p.Nombre, "ApellidoPaterno", p.ApellidoPaterno, "ApellidoMaterno", p.ApellidoMaterno,
                 "RFC", p.RFC, "CURP", p.CURP, "Porcentaje", If(DatosEnajenanteList.Count > 1, Format(Val(p.Porcentaje), "0.00"), "")})
        Next
        Dim adquiriente As XmlElement = Nodo(raiz, "DatosAdquiriente", {"CoproSocConyugalE", If(DatosAdquirienteList.Count > 1, "Si", "No")})
        For Each p As TDatosAdquiriente In DatosAdquirienteList
            Nodo(adquiriente, If(DatosAdquirienteList.Count > 1, "DatosAdquirienteCopSC", "DatosUnAdquiriente"), {"Nombre", p.Nombre, "ApellidoPaterno", p.ApellidoPaterno, "ApellidoMaterno", p.ApellidoMaterno,
                 "RFC", p.RFC, "CURP", p.CURP, "Porcentaje", If(DatosAdquirienteList.Count > 1, Format(Val(p.Porcentaje), "0.00"), "")})
        Next
        doc.GetElementsByTagName("cfdi:Complemento")(0).AppendChild(raiz)
        doc.Save(vArchivoXML)
        Return True
    End Function

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        Dim f As New frmBuscarFacturaAduana33(AddressOf CargarFactura)
        f.StartPosition = FormStartPosition.CenterScreen
        f.ShowDialog()
    End Sub

    ''' <summary>Shows a saved invoice with its lines and deed data; only an unstamped one can still be stamped.</summary>
    Private Sub CargarFactura(ByVal idFactura As Integer)
        Dim enc As DataTable = fnConsultaINV("SELECT F.*, C.RFC FROM Facturas F LEFT JOIN Cliente C ON C.idCliente = F.idCliente WHERE F.idFactura = @id", "@id", idFactura)
        If enc.Rows.Count = 0 Then Exit Sub
        LimpiaTodo()
        Buscando = True
        Dim r As DataRow = enc.Rows(0)
        Dim Texto = Function(c As String) If(IsDBNull(r(c)), "", r(c).ToString)
        cbTipoDocumento.SelectedValue = CInt(Val(Texto("idTipoDocumento")))
        TipoComprobante33 = fnTipoComprobanteDocumento33(Texto("idTipoDocumento"))
        EsCFD = fnVerificarSiEsCFD(Texto("idTipoDocumento"))
        txtidFacturaNotaria.Text = idFactura
        txtSerie.Text = Texto("Serie") : txtFolio.Text = Texto("Folio") : txtUUID.Text = Texto("UUID") : txtRutaXML.Text = Texto("RutaXML")
        txtCadenaOriginal.Text = Texto("CadenaOriginal") : txtSelloDigital.Text = Texto("SelloDigital") : txtEscritura.Text = Texto("NotariaEscritura")
        txtDatosEnvio.Text = Texto("DatosEnvio") : txtTipoRelacion.Text = If(Texto("TipoRelacion") = "", "0", Texto("TipoRelacion"))
        If IsDate(Texto("Fecha")) Then txtFecha.Text = Format(CDate(r("Fecha")), "dd/MM/yyyy")
        If IsDate(Texto("FechaSAT")) Then txtFechaSat.Text = Format(CDate(r("FechaSAT")), "yyyy-MM-ddTHH:mm:ss")
        txtCodigoCliente.Text = Texto("RFC")
        arrDatosCliente = fnDatosCliente(Texto("idCliente"))
        cbFormaPago.SelectedValue = Texto("idFormaPago")
        cbMetodoPago.SelectedValue = Texto("idMetodoPago")
        cbCondicionesPago.SelectedValue = CInt(Val(Texto("idCondicionesPago")))
        cbUsoCfdi.SelectedValue = Texto("UsoCFDi")
        cbMoneda.SelectedValue = CInt(Val(Texto("idMoneda")))
        For Each d As DataRow In fnConsultaINV("SELECT FD.*, isnull(P.Modelo,'') as Modelo, isnull(UM.ClaveUnidadMedida,'') + '|' + isnull(UM.UnidadMedida,'') as UnidadMedida, isnull(P.ClaveProdServ,'') as ClaveProdServ " &
                                               "FROM FacturasDetalle FD LEFT JOIN Productos P ON P.idProducto = FD.idProducto LEFT JOIN UnidadMedida UM ON UM.idUnidadMedida = P.idUnidadMedida WHERE FD.idFactura = @id ORDER BY FD.idFacturaDetalle", "@id", idFactura).Rows
            dgDetalle.Rows.Add(d("idProducto"), d("IdentificadorProducto"), d("Modelo"), d("DescripcionProducto"), d("Cantidad"), d("PrecioInicial"), d("PrecioFinal"), d("PorcentajeDescuento"), d("DescuentoDetalle"),
                               d("SubTotalSinDescuentoDetalle"), d("SubTotalConDescuentoDetalle"), d("ImporteIVA"), d("TotalDetalle"), d("UnidadMedida"), d("RetIVA"), d("ISR"), d("IMCD"), d("Observaciones"),
                               d("ClaveProdServ"), d("PorcientoIVA"), d("PorcientoRetIVA"), d("PorcientoISR"), d("Exento"))
        Next
        For Each d As DataRow In fnConsultaINV("SELECT * FROM FacturasNotaria_DescInmueble WHERE idFactura = @id", "@id", idFactura).Rows
            DatosInmuebleList.Add(New TDescripcionInmueble With {.TipoInmueble = d("ClaveInmueble").ToString, .Calle = d("Calle").ToString, .NumeroExterior = d("NoExterior").ToString, .NumeroInterior = d("NoInterior").ToString,
                                  .Colonia = d("Colonia").ToString, .Localidad = d("Localidad").ToString, .Referencia = d("Referencia").ToString, .Municipio = d("Municipio").ToString, .Estado = d("Estado").ToString,
                                  .Pais = d("Pais").ToString, .CodigoPostal = d("CodigoPostal").ToString})
        Next
        For Each d As DataRow In fnConsultaINV("SELECT * FROM FacturasNotaria_DatosOperacion WHERE idFactura = @id", "@id", idFactura).Rows
            DatosOperacionList.Add(New TDatosOperacion With {.NumInstrumentoNotarial = d("NumInstrumentoNotarial").ToString, .FechaInstNotarial = If(IsDBNull(d("FechaInstNotarial")), "", Format(CDate(d("FechaInstNotarial")), "yyyy-MM-dd")),
                                   .MontoOperacion = d("MontoOperacion").ToString, .SubTotal = d("SubTotal").ToString, .IVA = d("IVA").ToString})
        Next
        For Each d As DataRow In fnConsultaINV("SELECT * FROM FacturasNotaria_DatosEnajenante WHERE idFactura = @id", "@id", idFactura).Rows
            DatosEnajenanteList.Add(New TDatosEnajenante With {.Nombre = d("Nombre").ToString, .ApellidoPaterno = d("ApellidoPaterno").ToString, .ApellidoMaterno = d("ApellidoMaterno").ToString, .RFC = d("RFC").ToString, .CURP = d("CURP").ToString, .Porcentaje = d("Porcentaje").ToString})
        Next
        For Each d As DataRow In fnConsultaINV("SELECT * FROM FacturasNotaria_DatosAdquiriente WHERE idFactura = @id", "@id", idFactura).Rows
            DatosAdquirienteList.Add(New TDatosAdquiriente With {.Nombre = d("Nombre").ToString, .ApellidoPaterno = d("ApellidoPaterno").ToString, .ApellidoMaterno = d("ApellidoMaterno").ToString, .RFC = d("RFC").ToString, .CURP = d("CURP").ToString, .Porcentaje = d("Porcentaje").ToString})
        Next
        ActualizaTotal()
        lblEstatus.Text = If(Texto("Estatus") = "C", "Cancelada", If(txtUUID.Text <> "", "Timbrada", ""))
        btnGuardar.Enabled = False
        btnProvision.Enabled = False
        btnTimbrar.Enabled = EsCFD And txtUUID.Text = "" And Texto("Estatus") <> "C"
        btnComplementos.Enabled = btnTimbrar.Enabled
        btnImprimir.Enabled = True
        btnMail.Enabled = txtUUID.Text <> ""
        btnCobros.Enabled = Texto("Estatus") <> "C"
        HuboCambios = False
        Buscando = False
    End Sub

    ''' <summary>
    ''' Cancels the invoice: a stamped one through the cancellation service (with its acuse), then
    ''' in the database; one already collected is refused.
    ''' </summary>
    Private Sub btnEliminar_Click(sender As Object, e As EventArgs) Handles btnEliminar.Click
        If txtidFacturaNotaria.Text = "" Then
            ShowErrorMessage("Debe seleccionar una factura.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        If CInt(fnEjecutaINV("SELECT COUNT(0) FROM Cobros WHERE idFactura = @id AND isnull(idNotaVenta,0) = 0", "@id", CInt(txtidFacturaNotaria.Text))) > 0 Then
            ShowErrorMessage("No se puede cancelar porque ya está registrada como cobrado.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        Dim motivo As String = InputBox("Seguro desea cancelar este " & cbTipoDocumento.Text & "?", "Motivo de cancelación")
        If motivo = "" Then
            ShowErrorMessage("Factura NO cancelada. Debe escribir un motivo. Reintente.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        If txtUUID.Text <> "" Then
            If Not CancelacionRALNEZO(txtCodigoCliente.Text, txtUUID.Text, txtRutaXML.Text) Then Exit Sub
            AcuseCancelacionRALNEZO(txtFecha.Text, txtRutaXML.Text, txtUUID.Text)
        End If
        CancelacionInternaBD(motivo)
        btnTimbrar.Enabled = False
        btnEliminar.Enabled = False
        btnCobros.Enabled = False
    End Sub

    Private Sub btnImprimir_Click(sender As Object, e As EventArgs) Handles btnImprimir.Click
        If txtidFacturaNotaria.Text = "" Then
            ShowErrorMessage("Debe guardar el documento antes de imprimirlo.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        Dim Ruta As String = If(txtUUID.Text = "", "", txtRutaXML.Text.Replace(".xml", ".pdf"))
        If txtUUID.Text <> "" Then
            txtCadenaOriginalTFD.Text = GeneraCadenaOriginal33(txtRutaXML.Text, RutaAplicacion & "cadenaoriginal_TFD_1_1.xslt")
            fnEjecutaINV("UPDATE Facturas SET CadenaOriginalTFD = @Cadena WHERE idFactura = @idFactura", "@Cadena", txtCadenaOriginalTFD.Text, "@idFactura", CInt(txtidFacturaNotaria.Text))
        End If
        Dim f As New frmImprimirFactura33(CInt(txtidFacturaNotaria.Text), Ruta, EsCFD)
        f.StartPosition = FormStartPosition.CenterScreen
        f.ShowDialog()
        btnMail.Enabled = txtUUID.Text <> ""
    End Sub

    Private Sub btnMail_Click(sender As Object, e As EventArgs) Handles btnMail.Click
        Dim f As New frmMail33(txtRutaXML.Text, CInt(Val(txtidFacturaNotaria.Text)))
        f.StartPosition = FormStartPosition.CenterScreen
        f.ShowDialog()
    End Sub

    Private Sub btnCobros_Click(sender As Object, e As EventArgs) Handles btnCobros.Click
        Dim f As New frmCobros(arrDatosCliente(3), txtidFacturaNotaria.Text, txtTotal.Text, False)
        f.StartPosition = FormStartPosition.CenterScreen
        f.ShowDialog()
    End Sub

End Class
