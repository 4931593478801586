Imports System.IO

''' <summary>
''' The split invoice's start, capture, totals, saving, stamping and printing ("Generar"), with
''' the same rules as the customs invoice.
''' </summary>
Partial Public Class frmDividirFactura33
    Private Buscando As Boolean
    Private EsCFD As Boolean

    Private Sub frmDividirFactura33_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txtidEmpresa.Text = DatosEmpresa.idEmpresa
        txtLlavePrivada.Text = DatosEmpresaCertificado.LlavePrivada
        txtRutaCertificado.Text = DatosEmpresaCertificado.RutaCertificado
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
        If Buscando OrElse cbTipoDocumento.SelectedValue Is Nothing Then Exit Sub
        TipoComprobante33 = fnTipoComprobanteDocumento33(cbTipoDocumento.SelectedValue)
        FillSeries(cbSerie, Val(cbTipoDocumento.SelectedValue))
        cbSerie.Visible = cbSerie.Items.Count > 1
        lblSeleccione.Visible = cbSerie.Visible
        EsCFD = fnVerificarSiEsCFD(cbTipoDocumento.SelectedValue)
        If txtidFactura.Text = "" Then
            txtFecha.Text = Format(fnFechaServidor(), "dd/MM/yyyy")
            txtFechaSat.Text = Format(Now, "yyyy-MM-ddTHH:mm:ss")
        End If
        If TipoComprobante33 = "T" Or TipoComprobante33 = "P" Then
            cbFormaPago.SelectedValue = 0
            cbMetodoPago.SelectedValue = "0"
            cbCondicionesPago.SelectedValue = 0
            cbUsoCfdi.SelectedValue = "P01"
        Else
            cbFormaPago.SelectedValue = ContaConfiguracion.idFormaPagoDefault
            cbMetodoPago.SelectedValue = ContaConfiguracion.idMetodoPagoDefault
            cbCondicionesPago.SelectedValue = ContaConfiguracion.idCondicionesPagoDefault
        End If
    End Sub

    Private Sub btnBuscarCliente_Click(sender As Object, e As EventArgs) Handles btnBuscarCliente.Click
        If Not btnGuardar.Enabled Then Exit Sub
        Dim objCliente As New frmClientes
        objCliente.StartPosition = FormStartPosition.CenterScreen
        objCliente.txtRFC.Text = txtCodigoCliente.Text
        objCliente.ShowDialog()
        If objCliente.txtidCliente.Text = "" Then Exit Sub
        txtCodigoCliente.Text = objCliente.txtRFC.Text
        arrDatosCliente = fnDatosCliente(objCliente.txtidCliente.Text)
        FillusoCFDi(cbUsoCfdi, txtCodigoCliente.Text.Length)
        If arrDatosCliente(30).Trim <> "" And arrDatosCliente(30).Trim <> "0" Then cbUsoCfdi.SelectedValue = arrDatosCliente(30) Else cbUsoCfdi.SelectedValue = ContaConfiguracion.idUsoCFDiDefault
        dgClientes.Visible = False
    End Sub

    Private Sub btnBuscarProducto_Click(sender As Object, e As EventArgs) Handles btnBuscarProducto.Click
        If Not btnGuardar.Enabled Then Exit Sub
        Dim objProductos As New frmProductos
        objProductos.StartPosition = FormStartPosition.CenterScreen
        objProductos.ShowDialog()
        txtIdentificador.Text = objProductos.txtIdentificador.Text
        txtIdentificador.Focus()
    End Sub

    Private Sub txtIdentificador_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtIdentificador.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            arrDatosProducto = fnDatosProducto(txtIdentificador.Text)
            If arrDatosProducto(0) <> "" Then txtCantidad.Focus()
        End If
    End Sub

    ''' <summary>Adds the captured product to the cart: quantity by price less the discount, with its VAT.</summary>
    Private Sub btnAgregar_Click(sender As Object, e As EventArgs) Handles btnAgregar.Click
        If Not btnGuardar.Enabled Then
            ShowErrorMessage("Esta factura ya está guardada, no se puede modificar.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        If arrDatosCliente Is Nothing OrElse arrDatosCliente(0) = "" OrElse Val(cbTipoDocumento.SelectedValue) = 0 Then
            ShowErrorMessage("Información incompleta en los datos de la factura.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        If arrDatosProducto Is Nothing OrElse arrDatosProducto(0) = "" OrElse arrDatosProducto(2) <> txtIdentificador.Text.Trim Then arrDatosProducto = fnDatosProducto(txtIdentificador.Text.Trim)
        If arrDatosProducto(0) = "" Then
            ShowErrorMessage("Seleccione un producto.", DatosEmpresa.Nombre)
            txtIdentificador.Focus()
            Exit Sub
        End If
        For Each vCaja As TextBox In New TextBox() {txtCantidad, txtPrecio, txtPorcentajeDescuento, txtIVA}
            If vCaja.Text.Trim = "" Then vCaja.Text = "0"
            If Not IsNumeric(vCaja.Text) Then
                ShowErrorMessage("Cantidad, precio, descuento e IVA deben ser números.", DatosEmpresa.Nombre)
                vCaja.Focus()
                Exit Sub
            End If
        Next
        Dim vCantidad As Double = CDbl(txtCantidad.Text)
        Dim vPrecio As Double = CDbl(txtPrecio.Text)
        Dim vPorcDesc As Double = CDbl(txtPorcentajeDescuento.Text)
        If vCantidad <= 0 Or vPorcDesc < 0 Or vPorcDesc > 100 Then
            ShowErrorMessage("La cantidad debe ser mayor a cero y el descuento entre 0 y 100.", DatosEmpresa.Nombre)
            txtCantidad.Focus()
            Exit Sub
        End If
        Dim vPorcIVA As Double = CDbl(txtIVA.Text) / 100
        Dim vSinDesc As Double = Math.Round(vCantidad * vPrecio, 2)
        Dim vDescuento As Double = Math.Round(vSinDesc * vPorcDesc / 100, 2)
        Dim vConDesc As Double = vSinDesc - vDescuento
        Dim vIVA As Double = Math.Round(vConDesc * vPorcIVA, 2)
        dgDetalle.Rows.Add(arrDatosProducto(0), arrDatosProducto(2), arrDatosProducto(12), arrDatosProducto(3), vCantidad, vPrecio, Math.Round(vPrecio * (1 - vPorcDesc / 100), 6), vPorcDesc,
                           vDescuento, 0, vSinDesc, vConDesc, vIVA, vConDesc + vIVA, arrDatosProducto(7), 0, 0, 0, 0, "", "", "", "", "", "", "", "", "", 0, 0, "", "", 0,
                           "", arrDatosProducto(24), vPorcIVA, 0, 0, arrDatosProducto(26), arrDatosProducto(20), "", "", 1)
        ActualizaTotal()
        txtIdentificador.Text = ""
        txtCantidad.Text = "1"
        lblNombreProducto.Text = ""
        txtIdentificador.Focus()
    End Sub

    ''' <summary>Sums the cart into the footer totals and writes the total in words.</summary>
    Private Sub ActualizaTotal()
        Dim SinDesc, Descuento, ConDesc, IVA, Total As Double
        For Each r As DataGridViewRow In dgDetalle.Rows
            SinDesc += Val(r.Cells("clSubTotalSinDesc").Value)
            Descuento += Val(r.Cells("clDescuento").Value)
            ConDesc += Val(r.Cells("clSubTotalConDesc").Value)
            IVA += Val(r.Cells("clIVA").Value)
            Total += Val(r.Cells("clTotal").Value)
        Next
        txtSubTotalSinDesc.Text = Format(Math.Round(SinDesc, 2), "c")
        txtTotalDescuento.Text = Format(Math.Round(Descuento, 2), "c")
        txtSubTotalConDesc.Text = Format(Math.Round(ConDesc, 2), "c")
        txtTotalIVA.Text = Format(Math.Round(IVA, 2), "c")
        txtTotal.Text = Format(Math.Round(Total, 2), "c")
        lblCantidadLetras.Text = Numalet.ToCardinal(Math.Round(Total, 2)).ToUpper
    End Sub

    ''' <summary>Leaves the screen ready for a new invoice.</summary>
    Private Sub LimpiaTodo()
        Buscando = True
        dgDetalle.Rows.Clear()
        arrDatosCliente = fnLeerDatosCliente33("0")
        arrDatosProducto = fnLeerDatosProducto33("0")
        For Each vCaja As Control In New Control() {txtidFactura, txtFolio, txtSerie, txtUUID, txtCodigoCliente, txtDatosEnvio, txtRutaXML, txtCadenaOriginal, txtSelloDigital, txtCadenaOriginalTFD, txtidCliente, txtIdentificador}
            vCaja.Text = ""
        Next
        txtTipoRelacion.Text = "0"
        txtTipoCambio.Text = "1"
        txtDescuento.Text = "0"
        txtCantidad.Text = "1"
        lblNombreCliente.Text = ""
        lblNombreProducto.Text = ""
        lblEstatus.Text = ""
        txtFecha.Text = Format(Now, "dd/MM/yyyy")
        btnGuardar.Enabled = True
        btnTimbrar.Enabled = False
        btnImprimir.Enabled = False
        btnMail.Enabled = False
        ActualizaTotal()
        Buscando = False
    End Sub

    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        If Not IsDate(txtFecha.Text) OrElse arrDatosCliente(0) = "" OrElse Val(cbTipoDocumento.SelectedValue) = 0 Then
            ShowErrorMessage("Información incompleta en los datos de la factura.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        If dgDetalle.Rows.Count = 0 Then
            ShowErrorMessage("Debe agregar al comprobante al menos un concepto.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        If txtFechaSat.Text = "" Then txtFechaSat.Text = Format(Now, "yyyy-MM-ddTHH:mm:ss")
        Dim vSerie As String = If(cbSerie.Items.Count > 0, CStr(cbSerie.SelectedValue), "")
        Dim enc As Dictionary(Of String, Object) = fnEncabezadoFacturaVar(cbTipoDocumento.SelectedValue, arrDatosCliente(0), vSerie, CDate(txtFecha.Text), TipoComprobante33)
        enc("idFormaPago") = CStr(cbFormaPago.SelectedValue)
        enc("idMetodoPago") = CStr(cbMetodoPago.SelectedValue)
        enc("idCondicionesPago") = Val(cbCondicionesPago.SelectedValue)
        enc("usoCFDi") = CStr(cbUsoCfdi.SelectedValue)
        enc("SubTotalAntesDescuento") = fnImporteVar(txtSubTotalSinDesc.Text)
        enc("ImporteDescuento") = fnImporteVar(txtTotalDescuento.Text)
        enc("SubTotalConDescuento") = fnImporteVar(txtSubTotalConDesc.Text)
        enc("ImporteIVA") = fnImporteVar(txtTotalIVA.Text)
        enc("Total") = fnImporteVar(txtTotal.Text)
        enc("TotalLetras") = lblCantidadLetras.Text
        enc("DatosEnvio") = txtDatosEnvio.Text
        enc("idMoneda") = Val(cbMoneda.SelectedValue)
        enc("TipoCambio") = Val(txtTipoCambio.Text)
        enc("Facturado") = EsCFD
        enc("idPAC") = 3
        enc("TipoRelacion") = txtTipoRelacion.Text
        Dim detalles As New List(Of Dictionary(Of String, Object))
        For Each r As DataGridViewRow In dgDetalle.Rows
            Dim c = Function(n As String) As Double
                        Return Val(CStr(If(r.Cells(n).Value, "0")).Replace("$", "").Replace(",", ""))
                    End Function
            detalles.Add(New Dictionary(Of String, Object) From {{"idProducto", CInt(c("clidProducto"))}, {"IdentificadorProducto", CStr(r.Cells("clIdentificador").Value)},
                {"DescripcionProducto", CStr(r.Cells("clProducto").Value)}, {"Cantidad", c("clCantidad")}, {"PrecioInicial", c("clPrecioInicial")}, {"PrecioFinal", c("clPrecioFinal")},
                {"PorcentajeDescuento", c("clPorcentajeDescuento")}, {"DescuentoDetalle", c("clDescuento")}, {"ImporteIVA", c("clIVA")}, {"SubTotalSinDescuentoDetalle", c("clSubTotalSinDesc")},
                {"SubTotalConDescuentoDetalle", c("clSubTotalConDesc")}, {"TotalDetalle", c("clTotal")}, {"Observaciones", CStr(If(r.Cells("clObservaciones").Value, ""))},
                {"PorcientoIVA", c("clPorcientoIVA")}, {"Exento", c("clExento")}, {"FactorExistencia", 1}})
        Next
        Try
            txtidFactura.Text = fnGuardarFacturaVar(enc, detalles, Nothing)
        Catch ex As Exception
            ShowErrorMessage("No se pudo guardar la factura: " & ex.Message, DatosEmpresa.Nombre)
            Exit Sub
        End Try
        txtSerie.Text = vSerie
        txtFolio.Text = enc("Folio")
        Dim vMes As String = fnMesActual(CDate(txtFecha.Text))
        If Not Directory.Exists(RutaArchivos & vMes) Then Directory.CreateDirectory(RutaArchivos & vMes)
        txtRutaXML.Text = RutaArchivos & vMes & cbTipoDocumento.Text & "_" & DatosEmpresa.RFC & "_" & vSerie & txtFolio.Text & ".xml"
        fnGuardarRutaXMLVar(txtidFactura.Text, txtRutaXML.Text)
        btnGuardar.Enabled = False
        btnTimbrar.Enabled = EsCFD
        btnImprimir.Enabled = True
        ShowValidationMessage("Guardado correctamente.", DatosEmpresa.Nombre)
    End Sub

    Private Sub btnTimbrar_Click(sender As Object, e As EventArgs) Handles btnTimbrar.Click
        If txtidFactura.Text = "" Then Exit Sub
        If Not CrearArchivoXML(txtRutaXML.Text) Then
            ShowErrorMessage("Error al crear archivo XML", DatosEmpresa.Nombre)
            Exit Sub
        End If
        txtUUID.Text = fnSellarYTimbrarVar(txtidFactura.Text, txtRutaXML.Text)
        If txtUUID.Text <> "" Then
            btnTimbrar.Enabled = False
            btnMail.Enabled = True
            btnImprimir.PerformClick()
        End If
    End Sub

    ''' <summary>"Generar": the invoice in the viewer and, once stamped, its PDF beside the XML.</summary>
    Private Sub btnImprimir_Click(sender As Object, e As EventArgs) Handles btnImprimir.Click
        If txtidFactura.Text = "" Then Exit Sub
        Dim fImp As New frmImprimirFactura33(CInt(txtidFactura.Text), If(txtUUID.Text <> "", txtRutaXML.Text.Replace(".xml", ".pdf"), ""), txtUUID.Text <> "")
        fImp.FormatoReporte = ContaConfiguracion.idFormatoCFDi
        fImp.StartPosition = FormStartPosition.CenterScreen
        fImp.ShowDialog()
    End Sub

End Class
