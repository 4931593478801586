Imports System.Data.SqlClient

''' <summary>
''' The construction estimate's start, client look-up, field checks, clearing, saving and
''' printing, and the handlers of its buttons.
''' </summary>
Partial Public Class frmFacturaConstConDetalle33

    ''' <summary>Related CFDIs picked in frmCFDiRelacionadosEstimaciones33 while the estimate has no id yet.</summary>
    Public DatosCFDiRelacionados() As TDatosCFDiRelacionados = {}

    ''' <summary>The QR code image of the stamped estimate.</summary>
    Private imagen As Bitmap

    Private Sub frmFacturaConstConDetalle33_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txtidEmpresa.Text = DatosEmpresa.idEmpresa
        txtLLavePrivada.Text = DatosEmpresaCertificado.LlavePrivada
        txtRutaCertificado.Text = DatosEmpresaCertificado.RutaCertificado
        FillTipoDocumento(cbTipoDocumento)
        FillFormaPago33(cbFormaPago)
        FillMetodoPago33(cbMetodoPago)
        FillusoCFDi(cbUsoCfdi, 13)
        FillCondicionesPago(cbCondicionesPago)
        FillUnidadMedida(cbUnidadMedida)
        LimpiaTodo()
    End Sub

    Private Sub cbTipoDocumento_Leave(sender As Object, e As EventArgs) Handles cbTipoDocumento.Leave
        If Buscando OrElse cbTipoDocumento.SelectedValue Is Nothing Then Exit Sub
        TipoComprobante33 = fnTipoComprobanteDocumento33(cbTipoDocumento.SelectedValue)
        FillSeries(cbSerie, Val(cbTipoDocumento.SelectedValue))
        cbSerie.Visible = cbSerie.Items.Count > 1
        lblSeleccione.Visible = cbSerie.Visible
        If txtidFactura.Text = "" Then txtFecha.Text = Format(fnFechaServidor(), "dd/MM/yyyy")
        If TipoComprobante33 = "T" Or TipoComprobante33 = "P" Then
            cbUsoCfdi.SelectedValue = "P01"
        Else
            cbFormaPago.SelectedValue = ContaConfiguracion.idFormaPagoDefault
            cbMetodoPago.SelectedValue = ContaConfiguracion.idMetodoPagoDefault
            cbCondicionesPago.SelectedValue = ContaConfiguracion.idCondicionesPagoDefault
        End If
    End Sub

    ''' <summary>The client's data (fnLeerDatosCliente33); shows the client's name.</summary>
    Public Function fnDatosCliente(ByVal idCli As String) As String()
        Dim arrCte() As String = fnLeerDatosCliente33(idCli)
        If arrCte(0) <> "" Then
            lblNombreCliente.Text = arrCte(3)
            txtidCliente.Text = arrCte(0)
        End If
        Return arrCte
    End Function

    Private Sub btnBuscarCliente_Click(sender As Object, e As EventArgs) Handles btnBuscarCliente.Click
        If Not btnGuardar.Enabled Then
            ShowErrorMessage("Esta factura ya está guardada, no se puede modificar.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        Dim objCliente As New frmClientes
        objCliente.StartPosition = FormStartPosition.CenterScreen
        objCliente.txtRFC.Text = txtCodigoCliente.Text
        objCliente.ShowDialog()
        If objCliente.txtidCliente.Text = "" Then Exit Sub
        txtCodigoCliente.Text = objCliente.txtRFC.Text
        arrDatosCliente = fnDatosCliente(objCliente.txtidCliente.Text)
        FillusoCFDi(cbUsoCfdi, txtCodigoCliente.Text.Length)
        If arrDatosCliente(30).Trim <> "" And arrDatosCliente(30).Trim <> "0" Then cbUsoCfdi.SelectedValue = arrDatosCliente(30) Else cbUsoCfdi.SelectedValue = ContaConfiguracion.idUsoCFDiDefault
    End Sub

    Private Sub txtCodigoCliente_MouseEnter(sender As Object, e As EventArgs) Handles txtCodigoCliente.MouseEnter
        If arrDatosCliente Is Nothing OrElse arrDatosCliente(0) = "" Then
            ToolTip1.SetToolTip(txtCodigoCliente, "Teclee RFC del cliente.")
        Else
            ToolTip1.SetToolTip(txtCodigoCliente, "Nombre    : " & arrDatosCliente(3) & vbCr & "RFC       : " & arrDatosCliente(4) & vbCr & "Calle     : " & arrDatosCliente(5) & " " & arrDatosCliente(6) & vbCr & "Colonia   : " & arrDatosCliente(8) & vbCr & "Municipio : " & arrDatosCliente(11) & vbCr & "C.Postal  : " & arrDatosCliente(14))
        End If
    End Sub

    Private Sub Grid_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles dgDetalle.MouseDown
        rowIndexFromMouseDown = dgDetalle.HitTest(e.X, e.Y).RowIndex
        If rowIndexFromMouseDown <> -1 Then
            Dim dragSize As Size = SystemInformation.DragSize
            dragBoxFromMouseDown = New Rectangle(New Point(e.X - (dragSize.Width \ 2), e.Y - (dragSize.Height \ 2)), dragSize)
        Else
            dragBoxFromMouseDown = Rectangle.Empty
        End If
    End Sub

    Private Function ValidaCamposEncabezado() As Boolean
        If Not IsDate(txtFecha.Text) Then Return False
        If arrDatosCliente Is Nothing OrElse arrDatosCliente(0) = "" Then Return False
        If cbTipoDocumento.SelectedValue Is Nothing OrElse Val(cbTipoDocumento.SelectedValue) = 0 Then Return False
        If txtFechaSat.Text = "" Then txtFechaSat.Text = Format(Now, "yyyy-MM-ddTHH:mm:ss")
        Return True
    End Function

    Private Sub LimpiaCamposDetalle()
        txtConcepto.Text = ""
        txtImporte.Text = ""
        lblConcepto.Text = ""
        chkDescuento.Checked = False
        chkRetenido.Checked = False
        chkTrasladado.Checked = False
    End Sub

    ''' <summary>Leaves the screen ready for a new estimate.</summary>
    Public Sub LimpiaTodo()
        Buscando = True
        dgDetalle.Rows.Clear()
        arrDatosCliente = fnLeerDatosCliente33("0")
        For Each vCaja As Control In New Control() {txtidFactura, txtFolio, txtSerie, txtUUID, txtCodigoCliente, txtDatosEnvio, txtRutaXML, txtCadenaOriginal, txtSelloDigital, txtCadenaOriginalTFD, txtidCliente, txtidPAC, txtFacturado, txtDescripcion}
            vCaja.Text = ""
        Next
        txtTipoRelacion.Text = "0"
        txtSubTotalSinDescuento.Text = "0"
        txtSubTotalConDesc.Text = "0"
        lblNombreCliente.Text = ""
        lblEstatus.Text = ""
        txtFecha.Text = Format(Now, "dd/MM/yyyy")
        LimpiaCamposDetalle()
        DatosCFDiRelacionados = {}
        btnGuardar.Enabled = True
        btnTimbrar.Enabled = False
        btnImprimir.Enabled = False
        btnMail.Enabled = False
        btnCobros.Enabled = False
        Buscando = False
        ActualizaTotal()
    End Sub

    Private Sub btnLimpiar_Click(sender As Object, e As EventArgs) Handles btnLimpiar.Click
        LimpiaTodo()
        cbTipoDocumento.Focus()
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    ''' <summary>Whether the document has payments complement rows (FacturasComplementoPagos).</summary>
    Private Function TieneComplementoPagos(ByVal id As String) As Boolean
        Using cn As New SqlConnection(StringConection)
            Using cmd As New SqlCommand("SELECT Count(0) FROM FacturasComplementoPagos Where idFactura = @idFact", cn)
                cmd.Parameters.AddWithValue("@idFact", Val(id))
                cn.Open()
                Return CInt(cmd.ExecuteScalar) > 0
            End Using
        End Using
    End Function

    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        If Not ValidaCamposEncabezado() Then
            ShowErrorMessage("Información incompleta en los datos de la factura.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        If fnImporteVar(txtSubTotalSinDescuento.Text) <= 0 Then
            ShowErrorMessage("Capture el importe de la estimación.", DatosEmpresa.Nombre)
            txtSubTotalSinDescuento.Focus()
            Exit Sub
        End If
        ActualizaTotal()
        Dim enc As Dictionary(Of String, Object) = fnEncabezadoFacturaVar(cbTipoDocumento.SelectedValue, arrDatosCliente(0), If(cbSerie.Items.Count > 0, CStr(cbSerie.SelectedValue), ""), CDate(txtFecha.Text), TipoComprobante33)
        enc("idFormaPago") = cbFormaPago.SelectedValue
        enc("idMetodoPago") = cbMetodoPago.SelectedValue
        enc("idCondicionesPago") = cbCondicionesPago.SelectedValue
        enc("usoCFDi") = cbUsoCfdi.SelectedValue
        enc("SubTotalAntesDescuento") = fnImporteVar(txtSubTotalSinDescuento.Text)
        enc("ImporteDescuento") = fnImporteVar(txtTotalDescuento.Text)
        enc("SubTotalConDescuento") = fnImporteVar(txtSubTotalConDesc.Text)
        enc("ImporteIVA") = fnImporteVar(txtIVAGeneral.Text)
        enc("ImporteRetIVA") = fnImporteVar(txtRetIVAGeneral.Text)
        enc("Total") = fnImporteVar(txtTotalGeneral.Text)
        enc("TotalLetras") = lblCantidadLetras.Text
        enc("DatosEnvio") = txtDatosEnvio.Text
        enc("Facturado") = fnVerificarSiEsCFD(cbTipoDocumento.SelectedValue)
        enc("TipoRelacion") = txtTipoRelacion.Text
        enc("TipoCambio") = 1
        ' The estimate itself is the first line; each concept follows, its flags in DescImpLocalTrasladado
        ' (R withheld, T transferred local tax, D deduction) and its rates in PorcientoRetIVA and PorcientoIVA.
        Dim detalles As New List(Of Dictionary(Of String, Object))
        detalles.Add(New Dictionary(Of String, Object) From {{"idProducto", 0}, {"DescripcionProducto", txtDescripcion.Text}, {"Cantidad", 1},
            {"PrecioInicial", enc("SubTotalAntesDescuento")}, {"PrecioFinal", enc("SubTotalConDescuento")}, {"SubTotalSinDescuentoDetalle", enc("SubTotalAntesDescuento")},
            {"SubTotalConDescuentoDetalle", enc("SubTotalConDescuento")}, {"DescuentoDetalle", enc("ImporteDescuento")}, {"ImporteIVA", enc("ImporteIVA")}, {"RetIVA", enc("ImporteRetIVA")},
            {"PorcientoIVA", Val(txtIVA.Text)}, {"PorcientoRetIVA", Val(txtRetIVA.Text)}, {"TotalDetalle", enc("Total")}, {"Observaciones", txtClaveProdServ.Text}})
        For Each r As DataGridViewRow In dgDetalle.Rows
            detalles.Add(New Dictionary(Of String, Object) From {{"idProducto", 0}, {"IdentificadorProducto", CStr(r.Cells("clidConcepto").Value)}, {"DescripcionProducto", CStr(r.Cells("clConcepto").Value)},
                {"Cantidad", 1}, {"PrecioInicial", Val(r.Cells("clImporte").Value)}, {"SubTotalSinDescuentoDetalle", Val(r.Cells("clImporte").Value)}, {"TotalDetalle", Val(r.Cells("clImporte").Value)},
                {"PorcientoRetIVA", Val(r.Cells("clTasaRetenido").Value)}, {"PorcientoIVA", Val(r.Cells("clTasaTrasladado").Value)},
                {"DescImpLocalTrasladado", If(CStr(r.Cells("clImpuestoRetenido").Value) = "1", "R", "") & If(CStr(r.Cells("clImpuestoTrasladado").Value) = "1", "T", "") & If(CStr(r.Cells("clDescuento").Value) = "1", "D", "")}})
        Next
        Try
            txtidFactura.Text = fnGuardarFacturaVar(enc, detalles, DatosCFDiRelacionados)
        Catch ex As Exception
            ShowErrorMessage("No se pudo guardar la factura: " & ex.Message, DatosEmpresa.Nombre)
            Exit Sub
        End Try
        txtFolio.Text = enc("Folio")
        txtSerie.Text = enc("Serie")
        txtRutaXML.Text = RutaArchivos & fnMesActual(Now) & cbTipoDocumento.Text & "_" & DatosEmpresa.RFC & "_" & txtSerie.Text & txtFolio.Text & ".xml"
        fnGuardarRutaXMLVar(txtidFactura.Text, txtRutaXML.Text)
        btnGuardar.Enabled = False
        btnTimbrar.Enabled = CBool(enc("Facturado"))
        btnImprimir.Enabled = True
        btnMail.Enabled = True
        btnCobros.Enabled = True
        ShowValidationMessage("Guardado correctamente.", DatosEmpresa.Nombre)
    End Sub

    Private Sub btnImprimir_Click(sender As Object, e As EventArgs) Handles btnImprimir.Click
        If txtidFactura.Text = "" Then Exit Sub
        Dim fImp As New frmImprimirFacturaConst33(CInt(txtidFactura.Text), If(txtUUID.Text <> "", txtRutaXML.Text.Replace(".xml", ".pdf"), ""), txtUUID.Text <> "")
        fImp.StartPosition = FormStartPosition.CenterScreen
        fImp.ShowDialog()
    End Sub

    Private Sub btnEliminar_Click(sender As Object, e As EventArgs) Handles btnEliminar.Click
        If txtidFactura.Text = "" Then
            ShowErrorMessage("Debe seleccionar una factura.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        Dim motivo As String = InputBox("Seguro desea cancelar este " & cbTipoDocumento.Text & "?", "Motivo de cancelación")
        If motivo = "" Then
            ShowErrorMessage("Factura NO cancelada. Debe escribir un motivo. Reintente.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        If fnCancelarCFDiVar(txtidFactura.Text, txtCodigoCliente.Text, txtTotalGeneral.Text, txtUUID.Text, txtRutaXML.Text, txtFecha.Text) Then
            fnCancelacionInternaVar(txtidFactura.Text)
            lblEstatus.Text = "Cancelada"
            btnTimbrar.Enabled = False
            btnEliminar.Enabled = False
        End If
    End Sub

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        Dim f As New frmBuscarFacturaAduana33(AddressOf CargarFactura)
        f.StartPosition = FormStartPosition.CenterScreen
        f.ShowDialog()
    End Sub

    ''' <summary>Shows a saved invoice: header, lines, stamp and status; it can be stamped when it is not yet.</summary>
    Friend Sub CargarFactura(ByVal idFactura As Integer)
        Dim det As DataTable = Nothing
        Dim r As DataRow = fnLeerFacturaVar(idFactura, det)
        If r Is Nothing Then Exit Sub
        LimpiaTodo()
        Buscando = True
        cbTipoDocumento.SelectedValue = r("idTipoDocumento")
        TipoComprobante33 = fnTipoComprobanteDocumento33(r("idTipoDocumento"))
        txtCodigoCliente.Text = CStr(fnValorVar(r, "RFC"))
        arrDatosCliente = fnDatosCliente(CStr(fnValorVar(r, "idCliente")))
        cbFormaPago.SelectedValue = fnValorVar(r, "idFormaPago")
        cbMetodoPago.SelectedValue = fnValorVar(r, "idMetodoPago")
        cbCondicionesPago.SelectedValue = fnValorVar(r, "idCondicionesPago")
        cbUsoCfdi.SelectedValue = fnValorVar(r, "UsoCFDi")
        txtidFactura.Text = idFactura
        txtSerie.Text = CStr(fnValorVar(r, "Serie"))
        txtFolio.Text = CStr(fnValorVar(r, "Folio"))
        If IsDate(fnValorVar(r, "Fecha")) Then txtFecha.Text = Format(CDate(r("Fecha")), "dd/MM/yyyy")
        txtDatosEnvio.Text = CStr(fnValorVar(r, "DatosEnvio"))
        txtRutaXML.Text = CStr(fnValorVar(r, "RutaXML"))
        txtUUID.Text = CStr(fnValorVar(r, "UUID"))
        txtCadenaOriginal.Text = CStr(fnValorVar(r, "CadenaOriginal"))
        txtSelloDigital.Text = CStr(fnValorVar(r, "SelloDigital"))
        txtTipoRelacion.Text = If(CStr(fnValorVar(r, "TipoRelacion")) = "", "0", CStr(fnValorVar(r, "TipoRelacion")))
        For i As Integer = 0 To det.Rows.Count - 1
            Dim d As DataRow = det.Rows(i)
            If i = 0 Then
                txtDescripcion.Text = CStr(fnValorVar(d, "DescripcionProducto"))
                txtClaveProdServ.Text = CStr(fnValorVar(d, "Observaciones"))
                txtSubTotalSinDescuento.Text = Val(fnValorVar(d, "SubTotalSinDescuentoDetalle"))
                txtIVA.Text = Val(fnValorVar(d, "PorcientoIVA"))
                txtRetIVA.Text = Val(fnValorVar(d, "PorcientoRetIVA"))
            Else
                Dim vTipo As String = CStr(fnValorVar(d, "DescImpLocalTrasladado"))
                dgDetalle.Rows.Add(fnValorVar(d, "IdentificadorProducto"), fnValorVar(d, "DescripcionProducto"), Val(fnValorVar(d, "SubTotalSinDescuentoDetalle")), If(vTipo.Contains("R"), 1, 0), Val(fnValorVar(d, "PorcientoRetIVA")), If(vTipo.Contains("T"), 1, 0), Val(fnValorVar(d, "PorcientoIVA")), If(vTipo.Contains("D"), 1, 0))
            End If
        Next
        ActualizaTotal()
        Dim vCancelada As Boolean = CStr(fnValorVar(r, "Estatus")) = "C"
        lblEstatus.Text = If(vCancelada, "Cancelada", If(txtUUID.Text <> "", "Timbrada", ""))
        btnGuardar.Enabled = False
        btnTimbrar.Enabled = fnVerificarSiEsCFD(r("idTipoDocumento")) And txtUUID.Text = "" And Not vCancelada
        btnImprimir.Enabled = True
        btnMail.Enabled = txtUUID.Text <> ""
        btnEliminar.Enabled = Not vCancelada
        btnCobros.Enabled = Not vCancelada
        Buscando = False
    End Sub

End Class
