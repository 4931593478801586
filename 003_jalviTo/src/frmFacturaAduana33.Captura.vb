Imports System.Data.SqlClient
Imports System.IO
Imports System.Xml

''' <summary>
''' The customs-agency invoice's start, look-ups, lines, totals, checks, clearing and saving, the
''' complements its stamping adds and the handlers of its buttons, as in the core invoice screen.
''' </summary>
Partial Public Class frmFacturaAduana33

    ''' <summary>Related CFDIs picked in frmCFDiRelacionadosAduana33 while the invoice has no id yet.</summary>
    Public DatosCFDiRelacionados() As TDatosCFDiRelacionados = {}
    ''' <summary>The screen sells tickets (point of sale); the agency invoice never does.</summary>
    Private TieneTicket As Boolean = False

    Private Sub frmFacturaAduana33_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Buscando = True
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
        If DatosUsuario.CancelarFacturas = "0" Then btnEliminar.Enabled = False
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub cbTipoDocumento_Leave(sender As Object, e As EventArgs) Handles cbTipoDocumento.Leave
        If Buscando OrElse cbTipoDocumento.SelectedValue Is Nothing Then Exit Sub
        arrMoneda = fnDatosMoneda(cbMoneda.SelectedValue)
        If txtidFactura.Text = "" Then
            txtFecha.Text = Format(fnFechaServidor(), "dd/MM/yyyy")
            txtFechaSat.Text = Format(Now, "yyyy-MM-ddTHH:mm:ss")
        End If
        TipoComprobante33 = fnTipoComprobanteDocumento33(cbTipoDocumento.SelectedValue)
        TipoComprobante = Choose(InStr("IETP", TipoComprobante33), "ingreso", "egreso", "traslado", "pago")
        FillSeries(cbSerie, Val(cbTipoDocumento.SelectedValue))
        cbSerie.Visible = cbSerie.Items.Count > 1
        lblSeleccione.Visible = cbSerie.Visible
        EsCFD = fnVerificarSiEsCFD(cbTipoDocumento.SelectedValue)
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

    ''' <summary>The client's data (fnLeerDatosCliente33); shows the client's name, discount and balance.</summary>
    Public Function fnDatosCliente(ByVal idCli As String) As String()
        Dim arrCte() As String = fnLeerDatosCliente33(idCli)
        If arrCte(0) <> "" Then
            lblNombreCliente.Text = arrCte(3)
            txtDescuento.Text = If(arrCte(23) = "", "0", arrCte(23))
            txtidCliente.Text = arrCte(0)
            lblSaldo.Text = "Saldo: " & Format(Val(arrCte(21)), "c")
        End If
        Return arrCte
    End Function

    ''' <summary>The product's data by id or identifier; fills price, discount and tax rates for the line.</summary>
    Public Function fnDatosProducto(ByVal idProd As String) As String()
        Dim arrProd() As String = fnLeerDatosProducto33(idProd)
        If arrProd(0) = "" Then Return arrProd
        lblNombreProducto.Text = arrProd(3)
        txtPorcentajeDescuento.Text = If(Val(arrProd(25)) <> 0, arrProd(25), If(txtDescuento.Text = "", "0", txtDescuento.Text))
        arrProd(4) = fnPrecioLista33(arrProd, If(arrDatosCliente Is Nothing, "0", arrDatosCliente(20)))
        txtPrecio.Text = arrProd(4)
        txtIVA.Text = Val(DatosEmpresaImpuestos.IVA) * Val(arrProd(11))
        txtIEPS.Text = arrProd(10)
        txtPorcientoIEPS.Text = arrProd(22)
        Return arrProd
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
        dgClientes.Visible = False
    End Sub

    Private Sub btnBuscarProducto_Click(sender As Object, e As EventArgs) Handles btnBuscarProducto.Click
        If Not btnGuardar.Enabled Then
            ShowErrorMessage("Esta factura ya está guardada, no se puede modificar.", DatosEmpresa.Nombre)
            Exit Sub
        End If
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

    Private Sub txtCantidad_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtCantidad.KeyPress
        NumConFracTextBox(sender, e)
        If e.KeyChar = ChrW(Keys.Enter) Then btnAgregar.PerformClick()
    End Sub

    ''' <summary>
    ''' Adds the captured product as a line: quantity by price less the discount percentage, and
    ''' the IEPS, VAT, withheld VAT and ISR of the rates on screen; rates are kept as fractions.
    ''' </summary>
    Private Sub btnAgregar_Click(sender As Object, e As EventArgs) Handles btnAgregar.Click
        If Not btnGuardar.Enabled Then
            ShowErrorMessage("Esta factura ya está guardada, no se puede modificar.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        If TipoComprobante33 = "P" Then
            ShowErrorMessage("Este es un CFDi de Pagos. No agregue conceptos el sistema lo hace por usted.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        If Not ValidaCamposEncabezado() Then
            ShowErrorMessage("Información incompleta en los datos de la factura.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        If arrDatosProducto Is Nothing OrElse arrDatosProducto(0) = "" OrElse arrDatosProducto(2) <> txtIdentificador.Text.Trim Then arrDatosProducto = fnDatosProducto(txtIdentificador.Text.Trim)
        If arrDatosProducto(0) = "" Then
            ShowErrorMessage("Seleccione un producto.", DatosEmpresa.Nombre)
            txtIdentificador.Focus()
            Exit Sub
        End If
        For Each vCaja As TextBox In New TextBox() {txtCantidad, txtPrecio, txtPorcentajeDescuento, txtIVA, txtIEPS, txtRetIVA, txtISR}
            If vCaja.Text.Trim = "" Then vCaja.Text = "0"
            If Not IsNumeric(vCaja.Text) Then
                ShowErrorMessage("Cantidad, precio, descuento e impuestos deben ser números.", DatosEmpresa.Nombre)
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
        Dim vPorcIEPS As Double = Val(txtPorcientoIEPS.Text) / 100
        Dim vPorcRIVA As Double = CDbl(txtRetIVA.Text) / 100
        Dim vPorcRISR As Double = CDbl(txtISR.Text) / 100
        Dim vSinDesc As Double = Math.Round(vCantidad * vPrecio, 2)
        Dim vDescuento As Double = Math.Round(vSinDesc * vPorcDesc / 100, 2)
        Dim vConDesc As Double = vSinDesc - vDescuento
        Dim vIEPS As Double = Math.Round(vConDesc * vPorcIEPS, 2)
        Dim vIVA As Double = Math.Round((vConDesc + vIEPS) * vPorcIVA, 2)
        Dim vRetIVA As Double = Math.Round(vConDesc * vPorcRIVA, 2)
        Dim vISR As Double = Math.Round(vConDesc * vPorcRISR, 2)
        Dim vTotal As Double = vConDesc + vIEPS + vIVA - vRetIVA - vISR
        dgDetalle.Rows.Add(arrDatosProducto(0), arrDatosProducto(2), arrDatosProducto(12), arrDatosProducto(3), vCantidad, vPrecio, Math.Round(vPrecio * (1 - vPorcDesc / 100), 6), vPorcDesc,
                           vDescuento, vIEPS, vSinDesc, vConDesc, vIVA, vTotal, arrDatosProducto(7), vRetIVA, vISR, 0, 0, "", "", "", "", "", "", "", "", "", 0, 0, "", "", vPorcIEPS,
                           txtDescripcionImpuestoLocal.Text, arrDatosProducto(24), vPorcIVA, vPorcRIVA, vPorcRISR, arrDatosProducto(26), arrDatosProducto(20))
        ActualizaTotal()
        LimpiaCamposDetalle()
        txtIdentificador.Focus()
    End Sub

    Private Sub btnAduana_Click(sender As Object, e As EventArgs) Handles btnAduana.Click
        Dim f As New frmAduanaDetalle33(txtidFactura.Text)
        f.StartPosition = FormStartPosition.CenterScreen
        f.ShowDialog()
    End Sub

    Private Sub btnCFDiRelacionados_Click(sender As Object, e As EventArgs) Handles btnCFDiRelacionados.Click
        Dim f As New frmCFDiRelacionadosAduana33(txtidFactura.Text, txtTipoRelacion.Text.Trim, TipoComprobante33)
        f.StartPosition = FormStartPosition.CenterScreen
        f.ShowDialog()
    End Sub

    ''' <summary>Sums the lines into the footer totals and writes the total in words; transfers and payments show zero.</summary>
    Public Sub ActualizaTotal()
        Dim SubTotalSinDesc, Descuento, SubTotalConDesc, IVA, IEPS, RetIVA, ISR, IMCD, Total As Double
        For Each r As DataGridViewRow In dgDetalle.Rows
            If r.IsNewRow Then Continue For
            SubTotalSinDesc += Val(r.Cells("clSubTotalSinDesc").Value)
            Descuento += Val(r.Cells("clDescuento").Value)
            SubTotalConDesc += Val(r.Cells("clSubTotalConDesc").Value)
            IVA += Val(r.Cells("clIVA").Value)
            IEPS += Val(r.Cells("clIEPS").Value)
            RetIVA += Val(r.Cells("clRetencionIVA").Value)
            ISR += Val(r.Cells("clISR").Value)
            IMCD += Val(r.Cells("clIMCD").Value)
            Total += Val(r.Cells("clTotal").Value)
        Next
        If TipoComprobante33 = "T" Or TipoComprobante33 = "P" Then
            SubTotalSinDesc = 0 : Descuento = 0 : SubTotalConDesc = 0 : IVA = 0 : IEPS = 0 : RetIVA = 0 : ISR = 0 : IMCD = 0 : Total = 0
        End If
        txtSubTotalSinDesc.Text = Format(Math.Round(SubTotalSinDesc, 2), "c")
        txtTotalDescuento.Text = Format(Math.Round(Descuento, 2), "c")
        txtSubTotalConDesc.Text = Format(Math.Round(SubTotalConDesc, 2), "c")
        txtTotalIVA.Text = Format(Math.Round(IVA, 2), "c")
        txtTotalIEPS.Text = Format(Math.Round(IEPS, 2), "c")
        txtTotalRetIVA.Text = Format(Math.Round(RetIVA, 2), "c")
        txtTotalISR.Text = Format(Math.Round(ISR, 2), "c")
        txtTotalIMCD.Text = Format(Math.Round(IMCD, 2), "c")
        txtTotal.Text = Format(Math.Round(Total, 2), "c")
        lblCantidadProductos.Text = dgDetalle.Rows.Count
        lblCantidadLetras.Text = Numalet.ToCardinal(Math.Round(Total, 2)).ToUpper
        HuboCambios = True
    End Sub

    Private Function ValidaCamposEncabezado() As Boolean
        If Not IsDate(txtFecha.Text) Then Return False
        If arrDatosCliente Is Nothing OrElse arrDatosCliente(0) = "" Then Return False
        If cbTipoDocumento.SelectedValue Is Nothing OrElse Val(cbTipoDocumento.SelectedValue) = 0 Then Return False
        If txtFechaSat.Text = "" Then txtFechaSat.Text = Format(Now, "yyyy-MM-ddTHH:mm:ss")
        If txtTipoCambio.Text = "" Then txtTipoCambio.Text = 1
        Return True
    End Function

    Private Sub LimpiaCamposDetalle()
        txtIdentificador.Text = ""
        txtCantidad.Text = "1"
        txtPrecio.Text = "0"
        txtPorcentajeDescuento.Text = If(txtDescuento.Text = "", "0", txtDescuento.Text)
        txtIEPS.Text = "0"
        lblNombreProducto.Text = ""
        arrDatosProducto = fnLeerDatosProducto33("0")
    End Sub

    ''' <summary>Leaves the screen ready for a new invoice.</summary>
    Public Sub LimpiaTodo()
        Buscando = True
        dgDetalle.Rows.Clear()
        arrDatosCliente = fnLeerDatosCliente33("0")
        For Each vCaja As Control In New Control() {txtidFactura, txtFolio, txtSerie, txtUUID, txtCodigoCliente, txtDatosEnvio, txtRutaXML, txtCadenaOriginal, txtSelloDigital, txtCadenaOriginalTFD, txtidCliente, txtFacturado}
            vCaja.Text = ""
        Next
        txtTipoRelacion.Text = "0"
        lblNombreCliente.Text = ""
        lblEstatus.Text = ""
        lblSaldo.Text = ""
        txtDescuento.Text = "0"
        txtTipoCambio.Text = "1"
        txtRetIVA.Text = "0"
        txtISR.Text = "0"
        txtFecha.Text = Format(Now, "dd/MM/yyyy")
        LimpiaCamposDetalle()
        vidNotaVenta = 0
        vidNotasDeVentaFacturar = ""
        DatosCFDiRelacionados = {}
        btnGuardar.Enabled = True
        btnTimbrar.Enabled = False
        btnImprimir.Enabled = False
        btnMail.Enabled = False
        btnCobros.Enabled = False
        btnAduana.Enabled = False
        HuboCambios = False
        ActualizaTotal()
        HuboCambios = False
        Buscando = False
    End Sub

    ''' <summary>The stock updates of the lots of every line (ProductosDetalle.ExistenciaDetalle), by the operation's sign.</summary>
    Private Function ActualizaExistenciaLotes(ByVal Operacion As Integer) As ArrayList
        Dim arrSql As New ArrayList
        For Each r As DataGridViewRow In dgDetalle.Rows
            Dim vCadena As String = CStr(r.Cells("clidProductoLotes").Value)
            If String.IsNullOrEmpty(vCadena) OrElse Not vCadena.Contains(";") Then Continue For
            Dim arrPartes() As String = vCadena.Split(";"c)
            Dim arrIds() As String = arrPartes(0).Replace("(", "").Replace(")", "").Split(","c)
            Dim arrCant() As String = arrPartes(1).Replace("(", "").Replace(")", "").Split(","c)
            For i As Integer = 0 To Math.Min(arrIds.Length, arrCant.Length) - 1
                If arrIds(i).Trim = "" Then Continue For
                arrSql.Add("UPDATE ProductosDetalle SET ExistenciaDetalle = isnull(ExistenciaDetalle,0) + " & (Val(arrCant(i)) * Operacion).ToString(Globalization.CultureInfo.InvariantCulture) & " Where idProductoDetalle = " & CLng(Val(arrIds(i))))
            Next
        Next
        Return arrSql
    End Function

    ''' <summary>
    ''' Saves the header (SPInsertFactura), its lines (GuardarDetalle), the stock it moves, the
    ''' related CFDIs and the new folio in one transaction; shows the id, series, folio and XML path.
    ''' </summary>
    Private Function GuardarFactura() As Boolean
        Dim vSerie As String = If(cbSerie.Items.Count > 0, CStr(cbSerie.SelectedValue), "")
        Dim enc As Dictionary(Of String, Object) = fnEncabezadoFacturaVar(cbTipoDocumento.SelectedValue, arrDatosCliente(0), vSerie, CDate(txtFecha.Text), TipoComprobante33)
        enc("idFormaPago") = CStr(cbFormaPago.SelectedValue)
        enc("idMetodoPago") = CStr(cbMetodoPago.SelectedValue)
        enc("idCondicionesPago") = Val(cbCondicionesPago.SelectedValue)
        enc("usoCFDi") = CStr(cbUsoCfdi.SelectedValue)
        enc("PorcentajeDescuento") = Val(txtDescuento.Text)
        enc("SubTotalAntesDescuento") = fnImporteVar(txtSubTotalSinDesc.Text)
        enc("ImporteDescuento") = fnImporteVar(txtTotalDescuento.Text)
        enc("SubTotalConDescuento") = fnImporteVar(txtSubTotalConDesc.Text)
        enc("ImporteIVA") = fnImporteVar(txtTotalIVA.Text)
        enc("ImporteIEPS") = fnImporteVar(txtTotalIEPS.Text)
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
        enc("idNotaVenta") = vidNotaVenta
        enc("idVendedor") = Val(cbComisionista.SelectedValue)
        enc("DescImpLocalTrasladado") = txtDescripcionImpuestoLocal.Text
        enc("TipoRelacion") = txtTipoRelacion.Text
        Dim vidFactura As Integer
        Try
            vidFactura = fnGuardarFacturaVar(enc, New List(Of Dictionary(Of String, Object)), DatosCFDiRelacionados)
            Dim vSentencias As New List(Of String)
            For Each s As Object In GuardarDetalle(vidFactura)
                vSentencias.Add(CStr(s))
            Next
            If vidNotaVenta = 0 And TipoComprobante33 <> "T" And TipoComprobante33 <> "P" Then
                Dim vOperacion As Integer = If(TipoComprobante33 = "E", 1, -1)
                For Each s As Object In ActualizaExistencias(vOperacion)
                    vSentencias.Add(CStr(s))
                Next
                For Each s As Object In ActualizaExistenciaLotes(vOperacion)
                    vSentencias.Add(CStr(s))
                Next
                For Each s As Object In InactivarSeries(vidFactura)
                    vSentencias.Add(CStr(s))
                Next
            End If
            Using cn As New SqlConnection(StringConection)
                cn.Open()
                Using tr As SqlTransaction = cn.BeginTransaction()
                    For Each s As String In vSentencias
                        If s.Trim = "" Then Continue For
                        Using cmd As New SqlCommand(s, cn, tr)
                            cmd.ExecuteNonQuery()
                        End Using
                    Next
                    tr.Commit()
                End Using
            End Using
        Catch ex As Exception
            If vidFactura <> 0 Then
                ' The header was saved apart from its lines; it goes when they fail.
                Using cn As New SqlConnection(StringConection)
                    Using cmd As New SqlCommand("DELETE FROM FacturasDetalle WHERE idFactura = @id; DELETE FROM FacturasCFDiRelacionados WHERE idFactura = @id; DELETE FROM Facturas WHERE idFactura = @id", cn)
                        cmd.Parameters.AddWithValue("@id", vidFactura)
                        cn.Open()
                        cmd.ExecuteNonQuery()
                    End Using
                End Using
            End If
            MessageBox.Show(ex.Message)
            Return False
        End Try
        Dim vMes As String = fnMesActual(CDate(txtFecha.Text))
        If Not Directory.Exists(RutaArchivos & vMes) Then Directory.CreateDirectory(RutaArchivos & vMes)
        txtidFactura.Text = vidFactura
        txtSerie.Text = vSerie
        txtFolio.Text = enc("Folio")
        txtRutaXML.Text = RutaArchivos & vMes & cbTipoDocumento.Text & "_" & DatosEmpresa.RFC & "_" & vSerie & txtFolio.Text & ".xml"
        fnGuardarRutaXMLVar(vidFactura, txtRutaXML.Text)
        Return True
    End Function

    ''' <summary>The iedu:instEducativas complement of a school line (student, CURP, level, RVOE), in its own document.</summary>
    Private Function AgregarComplementoIEDU(ByVal vNombreAlumno As String, ByVal vCURP As String, ByVal vnivelEducativo As String, ByVal vautRVOE As String) As XmlElement
        Dim documento As New XmlDocument
        Dim elemento As XmlElement = documento.CreateElement("iedu", "instEducativas", "http://www.sat.gob.mx/iedu")
        Dim Atributo As XmlAttribute = documento.CreateAttribute("xsi", "schemaLocation", "http://www.w3.org/2001/XMLSchema-instance")
        Atributo.Value = "http://www.sat.gob.mx/iedu http://www.sat.gob.mx/sitio_internet/cfd/iedu/iedu.xsd"
        elemento.Attributes.Append(Atributo)
        elemento.SetAttribute("version", "1.0")
        elemento.SetAttribute("nombreAlumno", vNombreAlumno)
        elemento.SetAttribute("CURP", vCURP)
        elemento.SetAttribute("nivelEducativo", vnivelEducativo)
        elemento.SetAttribute("autRVOE", vautRVOE)
        Return elemento
    End Function

    Private Function AgregarComplementoPagos(ByVal vArchivoXML As String) As Boolean
        Return AgregarComplementoPagosVar(txtidFactura.Text, txtRutaXML.Text)
    End Function

    Private Sub btnCalculadora_Click(sender As Object, e As EventArgs) Handles btnCalculadora.Click
        Process.Start(New ProcessStartInfo("Calc"))
    End Sub

End Class
