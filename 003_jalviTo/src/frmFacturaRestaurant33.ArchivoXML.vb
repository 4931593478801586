Imports System.Data.SqlClient
Imports System.Xml
Imports System.Xml.Serialization
Imports System.IO
Imports ClassCFDi_RALNEZO_V32
Imports ClassCFDiv33

''' <summary>
''' The restaurant invoice's clearing, saving, CFDI building, stamping and printing, with the
''' handlers of their buttons; the CFDI is built from the lines as the split invoice builds it,
''' without the tip, which is no part of the voucher.
''' </summary>
Partial Public Class frmFacturaRestaurant33

    Private Sub btnLimpiar_Click(sender As Object, e As EventArgs) Handles btnLimpiar.Click
        LimpiaTodo()
        cbTipoDocumento.Focus()
    End Sub

    ''' <summary>Leaves the screen ready for a new invoice.</summary>
    Public Sub LimpiaTodo()
        Buscando = True
        dgDetalle.Rows.Clear()
        arrDatosCliente = fnLeerDatosCliente33("0")
        For Each vCaja As Control In New Control() {txtidFactura, txtFolio, txtSerie, txtUUID, txtCodigoCliente, txtDatosEnvio, txtRutaXML, txtCadenaOriginal, txtSelloDigital, txtCadenaOriginalTFD, txtidCliente}
            vCaja.Text = ""
        Next
        txtTipoRelacion.Text = "0"
        txtPropina.Text = "0"
        txtTipoCambio.Text = "1"
        lblNombreCliente.Text = ""
        txtFecha.Text = Format(Now, "dd/MM/yyyy")
        LimpiaCamposDetalle()
        DatosCFDiRelacionados = {}
        btnGuardar.Enabled = True
        btnTimbrar.Enabled = False
        btnImprimir.Enabled = False
        btnMail.Enabled = False
        HuboCambios = False
        Buscando = False
        ActualizaTotal()
    End Sub

    ''' <summary>Saves the restaurant invoice: header, its lines and the related CFDIs, with the next folio.</summary>
    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        If Not ValidaCamposEncabezado() Then
            ShowErrorMessage("Información incompleta en los datos de la factura.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        If dgDetalle.Rows.Count = 0 And TipoComprobante33 <> "P" Then
            ShowErrorMessage("Debe agregar al comprobante al menos un concepto.", DatosEmpresa.Nombre)
            txtIdentificador.Focus()
            Exit Sub
        End If
        If cbUsoCfdi.SelectedValue Is Nothing OrElse CStr(cbUsoCfdi.SelectedValue) = "0" Then
            ShowErrorMessage("Debe seleccionar uso del CFDi", DatosEmpresa.Nombre)
            cbUsoCfdi.Focus()
            Exit Sub
        End If
        ActualizaTotal()
        Dim vSerie As String = If(cbSerie.Items.Count > 0, CStr(cbSerie.SelectedValue), "")
        Dim enc As Dictionary(Of String, Object) = fnEncabezadoFacturaVar(cbTipoDocumento.SelectedValue, arrDatosCliente(0), vSerie, CDate(txtFecha.Text), TipoComprobante33)
        enc("idFormaPago") = CStr(cbFormaPago.SelectedValue)
        enc("idMetodoPago") = CStr(cbMetodoPago.SelectedValue)
        enc("idCondicionesPago") = Val(cbCondicionesPago.SelectedValue)
        enc("usoCFDi") = CStr(cbUsoCfdi.SelectedValue)
        enc("SubTotalAntesDescuento") = fnImporteVar(txtSubTotalSinDescuento.Text)
        enc("ImporteDescuento") = fnImporteVar(txtTotalDescuento.Text)
        enc("SubTotalConDescuento") = fnImporteVar(txtSubTotal.Text)
        enc("ImporteIVA") = fnImporteVar(txtTotalIVA.Text)
        enc("ImporteRetIVA") = fnImporteVar(txtTotalRetIVA.Text)
        enc("ImporteISR") = fnImporteVar(txtTotalISR.Text)
        enc("ImporteISSH") = fnImporteVar(txtTotalISSH.Text)
        enc("Propina") = fnImporteVar(txtTotalPropina.Text)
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
                {"DescripcionProducto", CStr(r.Cells("clProducto").Value)}, {"Cantidad", c("clCantidad")}, {"PrecioInicial", c("clPrecioInicial")}, {"PrecioFinal", c("clPrecioInicial")},
                {"PorcentajeDescuento", c("clPorcentajeDescuento")}, {"DescuentoDetalle", c("clDescuento")}, {"ImporteIVA", c("clIVA")}, {"RetIVA", c("clRetIva")}, {"ISR", c("clRetISR")},
                {"ISSH", c("clISSH")}, {"SubTotalSinDescuentoDetalle", c("clSubTotalConDesc") + c("clDescuento")}, {"SubTotalConDescuentoDetalle", c("clSubTotalConDesc")},
                {"TotalDetalle", c("clTotal")}, {"Observaciones", CStr(If(r.Cells("clObservaciones").Value, ""))}, {"PorcientoIVA", c("clPorcientoIVA")},
                {"PorcientoRetIVA", c("clPorcientoRetIVA")}, {"PorcientoISR", c("clPorcientoISR")}, {"Exento", c("clExento")}, {"FactorExistencia", 1}})
        Next
        Try
            txtidFactura.Text = fnGuardarFacturaVar(enc, detalles, DatosCFDiRelacionados)
        Catch ex As Exception
            ShowErrorMessage("No se pudo guardar la factura: " & ex.Message, DatosEmpresa.Nombre)
            Exit Sub
        End Try
        txtSerie.Text = vSerie
        txtFolio.Text = enc("Folio")
        Dim vMes As String = fnMesActual(CDate(txtFecha.Text))
        If Not IO.Directory.Exists(RutaArchivos & vMes) Then IO.Directory.CreateDirectory(RutaArchivos & vMes)
        txtRutaXML.Text = RutaArchivos & vMes & cbTipoDocumento.Text & "_" & DatosEmpresa.RFC & "_" & vSerie & txtFolio.Text & ".xml"
        fnGuardarRutaXMLVar(txtidFactura.Text, txtRutaXML.Text)
        btnGuardar.Enabled = False
        btnTimbrar.Enabled = EsCFD
        btnImprimir.Enabled = True
        HuboCambios = False
        ShowValidationMessage("Guardado correctamente.", DatosEmpresa.Nombre)
    End Sub

    ''' <summary>Builds the saved invoice's CFDI, seals it with the company's key and stamps it.</summary>
    Private Sub btnTimbrar_Click(sender As Object, e As EventArgs) Handles btnTimbrar.Click
        If txtidFactura.Text = "" Then Exit Sub
        IO.File.WriteAllText(RutaAplicacion & "pkey.key.pem", DatosEmpresaCertificado.LlavePrivada)
        If Not CrearArchivoXML(txtRutaXML.Text) Then
            ShowErrorMessage("Error al crear archivo XML", DatosEmpresa.Nombre)
            Exit Sub
        End If
        txtCadenaOriginal.Text = GeneraCadenaOriginal33(txtRutaXML.Text, RutaAplicacion & "cadenaoriginal_3_3.xslt")
        txtSelloDigital.Text = CrearSello33().Replace(vbLf, "")
        AplicarSello33(txtRutaXML.Text, txtSelloDigital.Text)
        Using cn As New SqlConnection(StringConection)
            Using cmd As New SqlCommand("Update Facturas Set CadenaOriginal = @CadenaOriginal, SelloDigital = @SelloDigital Where idFactura = @idFactura", cn)
                cmd.Parameters.AddWithValue("@CadenaOriginal", txtCadenaOriginal.Text)
                cmd.Parameters.AddWithValue("@SelloDigital", txtSelloDigital.Text)
                cmd.Parameters.AddWithValue("@idFactura", CInt(txtidFactura.Text))
                cn.Open()
                cmd.ExecuteNonQuery()
            End Using
        End Using
        If TimbradoRALNEZO() Then
            btnTimbrar.Enabled = False
            btnMail.Enabled = True
            btnImprimir.PerformClick()
        End If
    End Sub

    Private Sub btnImprimir_Click(sender As Object, e As EventArgs) Handles btnImprimir.Click
        If txtidFactura.Text = "" Then Exit Sub
        Dim fImp As New frmImprimirFacturaRestaurant33(CInt(txtidFactura.Text), If(txtUUID.Text <> "", txtRutaXML.Text.Replace(".xml", ".pdf"), ""), txtUUID.Text <> "")
        fImp.StartPosition = FormStartPosition.CenterScreen
        fImp.ShowDialog()
    End Sub

    Private Function CrearArchivoXML(ByVal vArchivoXML As String) As Boolean
        Dim ArrConcep() As String
        Dim vUnidad As String
        Dim Comprobante As Comprobante
        Dim Concepto As ComprobanteConcepto
        Dim Emisor As ComprobanteEmisor
        Dim Receptor As ComprobanteReceptor
        Dim ComplementoGeneral As ComprobanteComplemento
        Dim Complementos As List(Of ComprobanteComplemento)

        Dim vTotal As Double
        Dim vTotalDescuento As Double
        Dim vSubTotalSinDesc As Double
        Dim vSubTotalConDesc As Double
        Dim vDescuentoMotivo As String

        Dim CfdiRelacionado As ComprobanteCfdiRelacionados
        Dim Relacionados As List(Of ComprobanteCfdiRelacionadosCfdiRelacionado)
        Dim cnnCloud As SqlConnection
        Dim cmdCloud As SqlCommand
        Dim drCloud As SqlDataReader
        Dim UnCFDiRelacionado As ComprobanteCfdiRelacionadosCfdiRelacionado

        vTotalDescuento = CDbl(txtTotalDescuento.Text.Replace(",", "").Replace("$", ""))

        vTotal = fnImporteVar(txtTotal.Text) - fnImporteVar(txtTotalPropina.Text)
        vSubTotalSinDesc = fnImporteVar(txtSubTotalSinDescuento.Text)
        vSubTotalConDesc = fnImporteVar(txtSubTotal.Text)

        If cbCondicionesPago.SelectedValue > 0 Then
            vDescuentoMotivo = cbCondicionesPago.Text
        Else
            vDescuentoMotivo = ""
        End If
        Comprobante = New Comprobante()

        Comprobante.Version = "3.3"

        Comprobante.TipoDeComprobante = CType([Enum].Parse(GetType(c_TipoDeComprobante), TipoComprobante33), c_TipoDeComprobante)

        Comprobante.NoCertificado = DatosEmpresaCertificado.Serie
        Comprobante.Certificado = DatosEmpresaCertificado.Certificado


        If vDescuentoMotivo <> "" And arrDatosCliente(4) <> "XAXX010101000" Then
            Comprobante.CondicionesDePago = vDescuentoMotivo
        End If

        If vTotalDescuento <> 0.0 Then
            Comprobante.Descuento = CDec(Format(vTotalDescuento, "0.00"))
            Comprobante.DescuentoSpecified = True
        Else
            Comprobante.DescuentoSpecified = False
        End If

        Comprobante.Fecha = CDate(txtFechaSat.Text)
        Comprobante.Folio = txtFolio.Text

        If txtSerie.Text.Length > 0 Then
            Comprobante.Serie = txtSerie.Text
        End If

        If cbFormaPago.SelectedValue <> "0" Then
            Comprobante.FormaPago = cbFormaPago.SelectedValue
            Comprobante.FormaPagoSpecified = True
        Else
            Comprobante.FormaPagoSpecified = False
        End If

        Comprobante.LugarExpedicion = DatosEmpresa.CodigoPostal

        If cbMetodoPago.SelectedValue <> "0" Then
            Comprobante.MetodoPago = cbMetodoPago.SelectedValue
            Comprobante.MetodoPagoSpecified = True
        Else
            Comprobante.MetodoPagoSpecified = False
        End If

        If TipoComprobante33 <> "P" Then
            Comprobante.Moneda = cbMoneda.Text
            Comprobante.Sello = ""
            Comprobante.SubTotal = CDec(Format(vSubTotalSinDesc, "0.00"))
            Comprobante.Total = CDec(Format(vTotal, "0.00"))
        Else
            Comprobante.Moneda = "XXX"
            Comprobante.Sello = ""
            Comprobante.SubTotal = CDec(Format(0, "0"))
            Comprobante.Total = CDec(Format(0, "0"))
        End If

        If (cbMoneda.Text <> "MXN" And TipoComprobante33 <> "P") Then

            Comprobante.TipoCambio = CDec(Format(CDbl(txtTipoCambio.Text), "0.000000"))
            Comprobante.TipoCambioSpecified = True
        Else
            Comprobante.TipoCambioSpecified = False
        End If
        
        If txtTipoRelacion.Text.Trim() <> "0" Then
            CfdiRelacionado = New ComprobanteCfdiRelacionados()
            CfdiRelacionado.TipoRelacion = txtTipoRelacion.Text.Trim()
            Relacionados = New List(Of ComprobanteCfdiRelacionadosCfdiRelacionado)
            cnnCloud = New SqlConnection(StringConection)
            Using cnnCloud
                Try
                    cmdCloud = New SqlCommand
                    Using cmdCloud
                        With cmdCloud
                            .CommandType = CommandType.Text
                            .CommandText = "SELECT UUID  " & _
                                " FROM FacturasCFDiRelacionados  " & _
                                " where idFactura = @idFact  "
                            .Parameters.AddWithValue("@idFact", txtidFactura.Text)
                            .Connection = cnnCloud
                            If .Connection.State = ConnectionState.Closed Then
                                .Connection.Open()
                            End If
                            drCloud = .ExecuteReader()
                            Using drCloud
                                While drCloud.Read()
                                    UnCFDiRelacionado = New ComprobanteCfdiRelacionadosCfdiRelacionado
                                    UnCFDiRelacionado.UUID = drCloud.Item("UUID")
                                    Relacionados.Add(UnCFDiRelacionado)
                                End While
                            End Using
                        End With
                    End Using
                Catch ex As Exception
                    MessageBox.Show(ex.Message)
                    Return False
                Finally
                    If cnnCloud.State = ConnectionState.Open Then cnnCloud.Close()
                End Try
            End Using

            CfdiRelacionado.CfdiRelacionado = Relacionados.ToArray
            Comprobante.CfdiRelacionados = CfdiRelacionado

        End If

        Emisor = New ComprobanteEmisor
        Emisor.Rfc = DatosEmpresa.RFC

        If DatosEmpresa.Nombre.Trim() <> "" Then
            Emisor.Nombre = DatosEmpresa.Nombre.Replace(".", "").Replace("(", "").Replace(")", "").Replace("/", "")
        End If

        Emisor.RegimenFiscal = DatosEmpresa.ClaveRegimenFiscal

        Comprobante.Emisor = Emisor

        Receptor = New ComprobanteReceptor
        Receptor.Rfc = arrDatosCliente(4)
        Receptor.Nombre = arrDatosCliente(3).Replace(".", "").Replace("(", "").Replace(")", "").Replace("/", "")

        If TipoComprobante33 = "P" Then
            Receptor.UsoCFDI = "P01"
        Else
            Receptor.UsoCFDI = cbUsoCfdi.SelectedValue
        End If

        If arrDatosCliente(4) = "XEXX010101000" Then
            If arrDatosCliente(26) <> "" Then Receptor.NumRegIdTrib = arrDatosCliente(26)
            Receptor.ResidenciaFiscal = arrDatosCliente(25)
            Receptor.ResidenciaFiscalSpecified = True
        End If

        Comprobante.Receptor = Receptor

        Dim Conceptos As New List(Of ComprobanteConcepto)
        Dim PorcientoIEPS As Double
        If TipoComprobante33 = "P" Then
            Concepto = New ComprobanteConcepto
            Concepto.Cantidad = CDec(Format(1, "0"))
            Concepto.ClaveProdServ = "84111506"
            Concepto.ClaveUnidad = "ACT"
            Concepto.Descripcion = "Pago"
            Concepto.ValorUnitario = CDec(Format(0, "0"))
            Concepto.Importe = CDec(Format(0, "0"))

            Conceptos.Add(Concepto)

        Else
            For i As Integer = 0 To dgDetalle.Rows.Count - 1
                Concepto = New ComprobanteConcepto

                ArrConcep = dgDetalle.Rows(i).Cells("clUnidadMedida").Value.ToString().Split("|"c)
                vUnidad = ArrConcep(0)
                Dim vUnidadTexto As String = ""
                If ArrConcep.Length > 1 Then vUnidadTexto = ArrConcep(1)

                If arrDatosCliente(4) <> "XAXX010101000" Then
                    Concepto.Unidad = vUnidadTexto
                End If

                Concepto.Cantidad = CDec(Format(CDbl(dgDetalle.Rows(i).Cells("clCantidad").Value), CantidadCerosParaFormatCantidad))
                Concepto.ClaveProdServ = dgDetalle.Rows(i).Cells("clClaveProdServ").Value
                Concepto.ClaveUnidad = ArrConcep(0).Trim()
                Dim vProducto As String
                vProducto = dgDetalle.Rows(i).Cells("clProducto").Value.ToString() + " " + dgDetalle.Rows(i).Cells("clObservaciones").Value.ToString()
                If vProducto.Length > 1000 Then
                    vProducto = vProducto.Substring(0, 999)
                End If
                Concepto.Descripcion = vProducto
                Concepto.Importe = CDec(Format(CDbl((Val(dgDetalle.Rows(i).Cells("clSubTotalConDesc").Value) + Val(dgDetalle.Rows(i).Cells("clDescuento").Value))), "0.00"))
                Concepto.NoIdentificacion = dgDetalle.Rows(i).Cells("clIdentificador").Value

                Dim vPrecioUnitario As Double = Math.Round(Concepto.Importe / Concepto.Cantidad, 6)
                Concepto.ValorUnitario = CDec(Format(vPrecioUnitario, CantidadCerosParaFormatPrecio))

                If TipoComprobante33 = "I" Or TipoComprobante33 = "E" Then
                    Dim vDescuento As Double = CDbl(dgDetalle.Rows(i).Cells("clDescuento").Value)
                    If vDescuento <> 0.0 Then
                        Concepto.Descuento = CDec(Format(vDescuento, "0.00"))
                        Concepto.DescuentoSpecified = True
                    Else
                        Concepto.DescuentoSpecified = False
                    End If

                    Dim ConcepImpuestos As New ComprobanteConceptoImpuestos

                    Dim Trasladados As New List(Of ComprobanteConceptoImpuestosTraslado)

                    If CDbl(dgDetalle.Rows(i).Cells("clSubTotalConDesc").Value) > 0.0 And ContaConfiguracion.AplicaIVA = 1 Then
                        If CDbl(dgDetalle.Rows(i).Cells("clExento").Value) = 0.0 Then
                            Dim vTasa As Double = CDbl(dgDetalle.Rows(i).Cells("clPorcientoIVA").Value)
                            Dim Traslado As New ComprobanteConceptoImpuestosTraslado
                            Traslado.Impuesto = "002"
                            Traslado.Base = CDec(Format(CDbl(dgDetalle.Rows(i).Cells("clSubTotalConDesc").Value) + CDbl(0), "0.00"))
                            Traslado.Importe = CDec(Format(CDbl(dgDetalle.Rows(i).Cells("clIVA").Value), "0.00"))
                            Traslado.ImporteSpecified = True
                            Traslado.TasaOCuota = Format(vTasa, "0.000000")
                            Traslado.TasaOCuotaSpecified = True
                            Traslado.TipoFactor = c_TipoFactor.Tasa
                            Trasladados.Add(Traslado)
                        Else
                            Dim Traslado As New ComprobanteConceptoImpuestosTraslado
                            Traslado.Impuesto = "002"
                            Traslado.Base = CDec(Format(CDbl(dgDetalle.Rows(i).Cells("clSubTotalConDesc").Value) + CDbl(0), "0.00"))
                            Traslado.TipoFactor = c_TipoFactor.Exento
                            Trasladados.Add(Traslado)
                        End If
                    End If

                    If CDbl(0) > 0.0 Then

                        PorcientoIEPS = CDbl(0)
                        Dim Traslado As New ComprobanteConceptoImpuestosTraslado
                        Traslado.Impuesto = "003"
                        Traslado.Base = CDec(Format(CDbl(dgDetalle.Rows(i).Cells("clSubTotalConDesc").Value), "0.00"))
                        Traslado.Importe = CDec(Format(CDbl(0), "0.00"))
                        Traslado.ImporteSpecified = True
                        Traslado.TasaOCuota = Format(PorcientoIEPS, "0.000000")
                        Traslado.TasaOCuotaSpecified = True
                        Traslado.TipoFactor = c_TipoFactor.Tasa

                        Trasladados.Add(Traslado)
                    End If


                    If Trasladados.Count > 0 Then ConcepImpuestos.Traslados = Trasladados.ToArray


                    Dim Retenidos As New List(Of ComprobanteConceptoImpuestosRetencion)

                    If CDbl(dgDetalle.Rows(i).Cells("clRetIva").Value) > 0.0 Then
                        Dim Retenido As New ComprobanteConceptoImpuestosRetencion
                        Retenido.Impuesto = "002"
                        Retenido.Base = CDec(Format(CDbl(dgDetalle.Rows(i).Cells("clSubTotalConDesc").Value), "0.00"))
                        Retenido.Importe = CDec(Format(CDbl(dgDetalle.Rows(i).Cells("clRetIva").Value), "0.00"))
                        Retenido.TasaOCuota = CDec(Format(CDbl(dgDetalle.Rows(i).Cells("clPorcientoRetIVA").Value), "0.000000"))
                        Retenido.TipoFactor = c_TipoFactor.Tasa
                        Retenidos.Add(Retenido)
                    End If

                    If CDbl(dgDetalle.Rows(i).Cells("clRetISR").Value) > 0.0 Then
                        Dim Retenido As New ComprobanteConceptoImpuestosRetencion
                        Retenido.Impuesto = "001"
                        Retenido.Base = CDec(Format(CDbl(dgDetalle.Rows(i).Cells("clSubTotalConDesc").Value), "0.00"))
                        Retenido.Importe = CDec(Format(CDbl(dgDetalle.Rows(i).Cells("clRetISR").Value), "0.00"))
                        Retenido.TasaOCuota = CDec(Format(CDbl(dgDetalle.Rows(i).Cells("clPorcientoISR").Value), "0.000000"))
                        Retenido.TipoFactor = c_TipoFactor.Tasa
                        Retenidos.Add(Retenido)
                    End If

                    If Retenidos.Count > 0 Then ConcepImpuestos.Retenciones = Retenidos.ToArray

                    If Not ConcepImpuestos.Retenciones Is Nothing Or Not ConcepImpuestos.Traslados Is Nothing Then
                        Concepto.Impuestos = ConcepImpuestos
                    End If

                    Dim cantidadPartes As Integer = CInt(0)

                    If cantidadPartes > 0 Then
                        Dim Conceptoparte As ComprobanteConceptoParte
                        Dim Conceptosparte As New List(Of ComprobanteConceptoParte)

                        For j As Integer = 0 To cantidadPartes - 1
                            i += 1
                            Conceptoparte = New ComprobanteConceptoParte
                            Conceptoparte.ClaveProdServ = dgDetalle.Rows(i).Cells("clClaveProdServ").Value
                            Conceptoparte.NoIdentificacion = dgDetalle.Rows(i).Cells("clIdentificador").Value
                            Conceptoparte.Cantidad = CDec(Format(CDbl(dgDetalle.Rows(i).Cells("clCantidad").Value), "0.000000"))
                            Conceptoparte.Unidad = vUnidadTexto
                            Dim vConParteProducto As String
                            vConParteProducto = dgDetalle.Rows(i).Cells("clProducto").Value.ToString().Replace(".", "").Replace("(", "").Replace(")", "").Replace("/", "").Replace("®", "").Replace("™", "")
                            If vConParteProducto.Length > 1000 Then
                                vConParteProducto = vConParteProducto.Substring(0, 999)
                            End If
                            Conceptoparte.Descripcion = vConParteProducto

                            If CDbl(dgDetalle.Rows(i).Cells("clPrecioInicial").Value) <> 0.0 Then
                                Conceptoparte.ValorUnitario = CDec(Format(CDbl(dgDetalle.Rows(i).Cells("clPrecioInicial").Value), "0.00"))
                                Conceptoparte.ValorUnitarioSpecified = True
                            Else
                                Conceptoparte.ValorUnitarioSpecified = False
                            End If

                            If CDbl((Val(dgDetalle.Rows(i).Cells("clSubTotalConDesc").Value) + Val(dgDetalle.Rows(i).Cells("clDescuento").Value))) <> 0.0 Then
                                Conceptoparte.Importe = CDec(Format(CDbl((Val(dgDetalle.Rows(i).Cells("clSubTotalConDesc").Value) + Val(dgDetalle.Rows(i).Cells("clDescuento").Value))), "0.00"))
                                Conceptoparte.ImporteSpecified = True
                            Else
                                Conceptoparte.ImporteSpecified = False
                            End If

                            Conceptosparte.Add(Conceptoparte)
                        Next

                        Concepto.Parte = Conceptosparte.ToArray

                    End If
                End If

                If vPrecioUnitario <> 0 Or TipoComprobante33 = "T" Then
                    Conceptos.Add(Concepto)
                End If

            Next

        End If
        Comprobante.Conceptos = Conceptos.ToArray

        If TipoComprobante33 = "I" Or TipoComprobante33 = "E" Then
            Dim ComImpuestos As New ComprobanteImpuestos

            Dim vTotalTraslados As Double = dameTotalTrasladados()
            Dim vTotalRetenidos As Double = 0.0
            Dim vExisteIVA As Boolean = False

            Dim Trasladados As New List(Of ComprobanteImpuestosTraslado)

            If ContaConfiguracion.AplicaIVA = 1 Then
                Using cnnCloud2 As New SqlConnection(StringConection)
                    Try
                        Using cmdCloud2 As New SqlCommand
                            With cmdCloud2
                                .CommandType = CommandType.Text
                                .CommandText = "SELECT sum(importeiva) as Importe, isnull(PorcientoIva,0) as tasa  " & _
                                    " FROM FacturasDetalle  " & _
                                    " where idFactura = @idFact and isnull(Exento,0) = 0 and isnull(esPaquete,0) <> -1 and PrecioInicial<> 0 and TotalDetalle <> 0 " & _
                                    " group by isnull(PorcientoIva,0) "
                                .Parameters.AddWithValue("@idFact", txtidFactura.Text)
                                .Connection = cnnCloud2
                                If .Connection.State = ConnectionState.Closed Then
                                    .Connection.Open()
                                End If
                                Using dr2 As SqlDataReader = .ExecuteReader()
                                    Dim vKey As Double
                                    While dr2.Read()
                                        vKey = dr2.Item("tasa")
                                        Dim Traslado As New ComprobanteImpuestosTraslado
                                        Traslado.Importe = CDec(Format(dameImporteIVA(vKey), "0.00"))
                                        Traslado.Impuesto = "002"
                                        Traslado.TasaOCuota = Format(vKey, "0.000000")
                                        Traslado.TipoFactor = c_TipoFactor.Tasa
                                        Trasladados.Add(Traslado)
                                        vExisteIVA = True
                                    End While
                                End Using
                            End With
                        End Using
                    Catch ex As Exception
                        MessageBox.Show(ex.Message)
                        Return False
                    Finally
                        If cnnCloud2.State = ConnectionState.Open Then cnnCloud2.Close()
                    End Try
                End Using
            End If

            If Trasladados.Count > 0 Then ComImpuestos.Traslados = Trasladados.ToArray

            If vExisteIVA = True And ContaConfiguracion.AplicaIVA = 1 Then
                ComImpuestos.TotalImpuestosTrasladados = CDec(Format(vTotalTraslados, "0.00"))
                ComImpuestos.TotalImpuestosTrasladadosSpecified = True
            Else
                ComImpuestos.TotalImpuestosTrasladadosSpecified = False
            End If

            Dim Retenidos As New List(Of ComprobanteImpuestosRetencion)
            For Each c As ComprobanteConcepto In Comprobante.Conceptos
                If c.Impuestos Is Nothing OrElse c.Impuestos.Retenciones Is Nothing Then Continue For
                For Each r As ComprobanteConceptoImpuestosRetencion In c.Impuestos.Retenciones
                    Dim vRet As ComprobanteImpuestosRetencion = Nothing
                    For Each x As ComprobanteImpuestosRetencion In Retenidos
                        If x.Impuesto = r.Impuesto Then vRet = x
                    Next
                    If vRet Is Nothing Then
                        vRet = New ComprobanteImpuestosRetencion
                        vRet.Impuesto = r.Impuesto
                        vRet.Importe = 0
                        Retenidos.Add(vRet)
                    End If
                    vRet.Importe += r.Importe
                    vTotalRetenidos += r.Importe
                Next
            Next
            If Retenidos.Count > 0 Then
                ComImpuestos.Retenciones = Retenidos.ToArray
                ComImpuestos.TotalImpuestosRetenidos = CDec(Format(vTotalRetenidos, "0.00"))
                ComImpuestos.TotalImpuestosRetenidosSpecified = True
            End If

            If Not ComImpuestos.Retenciones Is Nothing Or Not ComImpuestos.Traslados Is Nothing Or ComImpuestos.TotalImpuestosTrasladadosSpecified = True Or ComImpuestos.TotalImpuestosRetenidosSpecified = True Then
                Comprobante.Impuestos = ComImpuestos
            End If
        End If

        Complementos = New List(Of ComprobanteComplemento)
        ComplementoGeneral = New ComprobanteComplemento()
        Complementos.Add(ComplementoGeneral)

        Comprobante.Complemento = Complementos.ToArray

        Try

            Dim AttrSerializer As New System.Xml.Serialization.XmlSerializerNamespaces
            AttrSerializer.Add("cfdi", "http://www.sat.gob.mx/cfd/3")
            AttrSerializer.Add("xsi", "http://www.w3.org/2001/XMLSchema-instance")

            Dim DatosXML As New System.Xml.Serialization.XmlSerializer(GetType(Comprobante))
            Using sw As New System.IO.StreamWriter(vArchivoXML)
                DatosXML.Serialize(sw, Comprobante, AttrSerializer)
                sw.Close()
            End Using

            CrearArchivoXML = True
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            CrearArchivoXML = False
        End Try

    End Function

    ''' <summary>The VAT of the lines that are not exempt; -1 when the sum is negative.</summary>
    Private Function dameTotalTrasladados() As Double
        Dim vTrasladosIVA As Double = 0.0
        For i As Integer = 0 To dgDetalle.Rows.Count - 1
            If Val(dgDetalle.Rows(i).Cells("clExento").Value) = 0 Then vTrasladosIVA += Val(dgDetalle.Rows(i).Cells("clIVA").Value)
        Next
        Return If(vTrasladosIVA >= 0.0, vTrasladosIVA, -1)
    End Function

    ''' <summary>The VAT of the lines taxed at this rate; -1 when the sum is negative.</summary>
    Private Function dameImporteIVA(ByVal Tasa As Double) As Double
        Dim dTot As Double = 0.0
        For i As Integer = 0 To dgDetalle.Rows.Count - 1
            If Val(dgDetalle.Rows(i).Cells("clExento").Value) = 0 And Val(dgDetalle.Rows(i).Cells("clPorcientoIVA").Value) = Tasa Then dTot += Val(dgDetalle.Rows(i).Cells("clIVA").Value)
        Next
        Return If(dTot >= 0, dTot, -1)
    End Function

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
        If fnCancelarCFDiVar(txtidFactura.Text, txtCodigoCliente.Text, txtTotal.Text, txtUUID.Text, txtRutaXML.Text, txtFecha.Text) Then
            CancelacionInternaBD(motivo)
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
        EsCFD = fnVerificarSiEsCFD(r("idTipoDocumento"))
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
        txtPropina.Text = Val(fnValorVar(r, "Propina"))
        For Each d As DataRow In det.Rows
            Dim w = Function(c As String) As Object
                        Return fnValorVar(d, c)
                    End Function
            Dim i As Integer = dgDetalle.Rows.Add()
            With dgDetalle.Rows(i)
                .Cells("clidProducto").Value = w("idProducto") : .Cells("clIdentificador").Value = w("IdentificadorProducto") : .Cells("clProducto").Value = w("DescripcionProducto")
                .Cells("clCantidad").Value = Val(w("Cantidad")) : .Cells("clPrecioInicial").Value = Val(w("PrecioInicial")) : .Cells("clSubTotalConDesc").Value = Val(w("SubTotalConDescuentoDetalle"))
                .Cells("clIVA").Value = Val(w("ImporteIVA")) : .Cells("clTotal").Value = Val(w("TotalDetalle")) : .Cells("clUnidadMedida").Value = w("UnidadMedida")
                .Cells("clObservaciones").Value = w("Observaciones") : .Cells("clPorcentajeDescuento").Value = Val(w("PorcentajeDescuento")) : .Cells("clDescuento").Value = Val(w("DescuentoDetalle"))
                .Cells("clRetIva").Value = Val(w("RetIVA")) : .Cells("clRetISR").Value = Val(w("ISR")) : .Cells("clISSH").Value = Val(w("ISSH")) : .Cells("clPorcientoIVA").Value = Val(w("PorcientoIVA"))
                .Cells("clClaveProdServ").Value = w("ClaveProdServ") : .Cells("clPorcientoRetIVA").Value = Val(w("PorcientoRetIVA")) : .Cells("clPorcientoISR").Value = Val(w("PorcientoISR")) : .Cells("clExento").Value = Val(w("Exento"))
            End With
        Next
        ActualizaTotal()
        Dim vCancelada As Boolean = CStr(fnValorVar(r, "Estatus")) = "C"
        lblEstatus.Text = If(vCancelada, "Cancelada", If(txtUUID.Text <> "", "Timbrada", ""))
        btnGuardar.Enabled = False
        btnTimbrar.Enabled = EsCFD And txtUUID.Text = "" And Not vCancelada
        btnImprimir.Enabled = True
        btnMail.Enabled = txtUUID.Text <> ""
        btnEliminar.Enabled = Not vCancelada
        Buscando = False
    End Sub

    Private Sub btnCalculadora_Click(sender As Object, e As EventArgs) Handles btnCalculadora.Click
        Process.Start(New ProcessStartInfo("Calc"))
    End Sub

End Class
