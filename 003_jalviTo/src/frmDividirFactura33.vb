' Builds a CFDI 3.3 invoice (Comprobante) from this form's text boxes, combo boxes and detail
' grid, plus shared data such as DatosEmpresa, DatosEmpresaCertificado, arrDatosCliente,
' TipoComprobante33 and ContaConfiguracion, and writes it as XML to a given path. CrearArchivoXML
' fills the header, related UUIDs, issuer, receiver and line concepts in that order. It then
' totals taxes at header level from the concepts just built, from a FacturasDetalle query and from
' dameImporteIVA, and serializes the result. dameTotalTrasladados walks the same grid
' independently to give a combined IVA plus IEPS figure.
Imports Telerik.WinControls
Imports Telerik.WinControls.Enumerations
Imports Telerik.WinControls.UI
Imports System.Data.SqlClient
Imports System.Net.Mail
Imports System.Xml
Imports ClassCFDi_RALNEZO_V32
Imports ClassCFDiv33

Partial Public Class frmDividirFactura33
    Inherits Telerik.WinControls.UI.ShapedForm

    ''' <summary>
    ''' Returns True only after the file is written; a failing related-UUID query, header IVA query
    ''' or serialization shows a message box and returns False. Conversion errors in the opening
    ''' parses and inside the grid loop are not caught here and reach the caller.
    ''' </summary>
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

        ' Totals are read back from the formatted text boxes by stripping thousands separators and
        ' the currency sign, e.g. "$1,234.50" becomes "1234.50" and then 1234.5 through CDbl with
        ' the current culture.
        vTotalDescuento = CDbl(txtTotalDescuento.Text.Replace(",", "").Replace("$", ""))

        vTotal = CDbl(txtTotal.Text.Replace(",", "").Replace("$", ""))
        vSubTotalSinDesc = CDbl(txtSubTotalSinDesc.Text.Replace(",", "").Replace("$", ""))
        vSubTotalConDesc = CDbl(txtSubTotalConDesc.Text.Replace(",", "").Replace("$", ""))

        If cbCondicionesPago.SelectedValue > 0 Then
            vDescuentoMotivo = cbCondicionesPago.Text
        Else
            vDescuentoMotivo = ""
        End If
        '=============================================================================================================
        ''Inicia elaboracion del comprobante para la creaccion del XML 
        Comprobante = New Comprobante()

        ' CREAMOS VERSION DEL COMPROBANTE (OBLIGATORIO)
        Comprobante.Version = "3.3"

        'OBTENEMOS EL TIPO DE COMPROBANTE
        Comprobante.TipoDeComprobante = CType([Enum].Parse(GetType(c_TipoDeComprobante), TipoComprobante33), c_TipoDeComprobante)

        ' NUMERO DE CERTIFICADO DIGITAL USADO PARA ESTA FACTURA (OBLIGATORIO)
        Comprobante.NoCertificado = DatosEmpresaCertificado.Serie
        Comprobante.Certificado = DatosEmpresaCertificado.Certificado


        If vDescuentoMotivo <> "" And arrDatosCliente(4) <> "XAXX010101000" Then
            Comprobante.CondicionesDePago = vDescuentoMotivo
        End If

        ' IMPORTE DE LOS DESCUENTOS APLICABLE SIN IMPUESTOS Y COMA (OPCIONAL)
        If vTotalDescuento <> 0.0 Then
            ' Amounts go through Format(..., "0.00") before CDec so each decimal carries exactly
            ' two places, e.g. 12.345 becomes "12.35" and then 12.35.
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

        ' "0" is the combo's no-selection value; leaving the Specified flag False keeps the
        ' attribute out of the serialized XML.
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

        ' Type "P" documents carry currency XXX and zero SubTotal and Total, whatever the text
        ' boxes hold. Sello is left empty in the written file, and nothing in this method fills
        ' it.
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

        ' The exchange rate is written with six decimals, e.g. 17.2 becomes "17.200000", and only
        ' for non-MXN currencies on documents other than "P".
        If (cbMoneda.Text <> "MXN" And TipoComprobante33 <> "P") Then

            Comprobante.TipoCambio = CDec(Format(CDbl(txtTipoCambio.Text), "0.000000"))
            Comprobante.TipoCambioSpecified = True
        Else
            Comprobante.TipoCambioSpecified = False
        End If
        
        ' Relacion de CFDi's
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
                    ' The Finally closes the connection even when the Catch has already returned
                    ' False.
                    If cnnCloud.State = ConnectionState.Open Then cnnCloud.Close()
                End Try
            End Using

            CfdiRelacionado.CfdiRelacionado = Relacionados.ToArray
            Comprobante.CfdiRelacionados = CfdiRelacionado

        End If
        '============================================================================================
        'CREAMOS EMISOR

        Emisor = New ComprobanteEmisor
        Emisor.Rfc = DatosEmpresa.RFC

        If DatosEmpresa.Nombre.Trim() <> "" Then
            Emisor.Nombre = DatosEmpresa.Nombre.Replace(".", "").Replace("(", "").Replace(")", "").Replace("/", "")
        End If

        Emisor.RegimenFiscal = DatosEmpresa.ClaveRegimenFiscal

        Comprobante.Emisor = Emisor

        '==============================================================================================
        'CREAMOS RECEPTOR
        Receptor = New ComprobanteReceptor
        Receptor.Rfc = arrDatosCliente(4)
        Receptor.Nombre = arrDatosCliente(3).Replace(".", "").Replace("(", "").Replace(")", "").Replace("/", "")

        ' Type "P" forces UsoCFDI to P01 and ignores the combo.
        If TipoComprobante33 = "P" Then
            Receptor.UsoCFDI = "P01"
        Else
            Receptor.UsoCFDI = cbUsoCfdi.SelectedValue
        End If

        ' Only for the RFC XEXX010101000 are the receiver's tax residence (index 25) and, when not
        ' empty, its registration id (index 26) copied from arrDatosCliente.
        If arrDatosCliente(4) = "XEXX010101000" Then
            If arrDatosCliente(26) <> "" Then Receptor.NumRegIdTrib = arrDatosCliente(26)
            Receptor.ResidenciaFiscal = arrDatosCliente(25)
            Receptor.ResidenciaFiscalSpecified = True
        End If

        Comprobante.Receptor = Receptor

        '======================================================================================
        'CREAMOS CONCEPTOS
        Dim Conceptos As New List(Of ComprobanteConcepto)
        Dim PorcientoIEPS As Double
        ' A "P" document gets a single fixed concept with quantity 1 and zero value and amount
        ' instead of the grid rows.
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

                ' clUnidadMedida holds "key|text": the key becomes ClaveUnidad, and the text, when
                ' present, becomes Unidad and is also reused for every part of this row.
                ArrConcep = dgDetalle.Rows(i).Cells("clUnidadMedida").Value.ToString().Split("|"c)
                vUnidad = ArrConcep(0)
                Dim vUnidadTexto As String = ""
                If ArrConcep.Length > 1 Then vUnidadTexto = ArrConcep(1)

                ''14072023 eliminar la unidad de medida de PUBLICO GENERAL
                If arrDatosCliente(4) <> "XAXX010101000" Then
                    Concepto.Unidad = vUnidadTexto
                End If

                Concepto.Cantidad = CDec(Format(CDbl(dgDetalle.Rows(i).Cells("clCantidad").Value), CantidadCerosParaFormatCantidad))
                Concepto.ClaveProdServ = dgDetalle.Rows(i).Cells("clClaveProdServ").Value
                Concepto.ClaveUnidad = ArrConcep(0).Trim()
                Dim vProducto As String
                ' Description is product plus observations joined by a space; text longer than
                ' 1000 characters is cut to its first 999.
                vProducto = dgDetalle.Rows(i).Cells("clProducto").Value.ToString() + " " + dgDetalle.Rows(i).Cells("clObservaciones").Value.ToString()
                If vProducto.Length > 1000 Then
                    vProducto = vProducto.Substring(0, 999)
                End If
                Concepto.Descripcion = vProducto
                Concepto.Importe = CDec(Format(CDbl(dgDetalle.Rows(i).Cells("clSubTotalSinDesc").Value), "0.00"))
                Concepto.NoIdentificacion = dgDetalle.Rows(i).Cells("clIdentificador").Value

                'ACTUALIZADO 12/07/2015 Para determinar el valor unitario 
                ' Debe dividir el Importe/Cantidad
                ' Poner a 6 decimales dicho valor para no generar problemas de redondeo al validar el xml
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

                    ' An IVA transfer exists only when the discounted subtotal is positive and
                    ' ContaConfiguracion.AplicaIVA is 1. Its base adds IEPS to that subtotal, e.g.
                    ' 100.00 + 8.00 gives 108.00. The amount is taken as stored in clIVA rather
                    ' than recomputed from the rate.
                    If CDbl(dgDetalle.Rows(i).Cells("clSubTotalConDesc").Value) > 0.0 And ContaConfiguracion.AplicaIVA = 1 Then
                        If CDbl(dgDetalle.Rows(i).Cells("clExento").Value) = 0.0 Then
                            Dim vTasa As Double = CDbl(dgDetalle.Rows(i).Cells("clPorcientoIVA").Value)
                            Dim Traslado As New ComprobanteConceptoImpuestosTraslado
                            Traslado.Impuesto = "002"
                            Traslado.Base = CDec(Format(CDbl(dgDetalle.Rows(i).Cells("clSubTotalConDesc").Value) + CDbl(dgDetalle.Rows(i).Cells("clIEPS").Value), "0.00"))
                            'SE TOMA EL IVA GUARDADO EN LA FACTURA
                            Traslado.Importe = CDec(Format(CDbl(dgDetalle.Rows(i).Cells("clIVA").Value), "0.00"))
                            Traslado.ImporteSpecified = True
                            Traslado.TasaOCuota = Format(vTasa, "0.000000")
                            Traslado.TasaOCuotaSpecified = True
                            Traslado.TipoFactor = c_TipoFactor.Tasa
                            Trasladados.Add(Traslado)
                        Else
                            'EXENTO
                            Dim Traslado As New ComprobanteConceptoImpuestosTraslado
                            Traslado.Impuesto = "002"
                            Traslado.Base = CDec(Format(CDbl(dgDetalle.Rows(i).Cells("clSubTotalConDesc").Value) + CDbl(dgDetalle.Rows(i).Cells("clIEPS").Value), "0.00"))
                            Traslado.TipoFactor = c_TipoFactor.Exento
                            Trasladados.Add(Traslado)
                        End If
                    End If

                    ' The IEPS transfer ("003") uses the discounted subtotal alone as its base,
                    ' unlike the IVA base above, and its rate is written with six decimals.
                    If CDbl(dgDetalle.Rows(i).Cells("clIEPS").Value) > 0.0 Then

                        PorcientoIEPS = CDbl(dgDetalle.Rows(i).Cells("clPorcientoIEPS").Value)
                        Dim Traslado As New ComprobanteConceptoImpuestosTraslado
                        Traslado.Impuesto = "003"
                        Traslado.Base = CDec(Format(CDbl(dgDetalle.Rows(i).Cells("clSubTotalConDesc").Value), "0.00"))
                        Traslado.Importe = CDec(Format(CDbl(dgDetalle.Rows(i).Cells("clIEPS").Value), "0.00"))
                        Traslado.ImporteSpecified = True
                        Traslado.TasaOCuota = Format(PorcientoIEPS, "0.000000")
                        Traslado.TasaOCuotaSpecified = True
                        Traslado.TipoFactor = c_TipoFactor.Tasa

                        Trasladados.Add(Traslado)
                    End If


                    If Trasladados.Count > 0 Then ConcepImpuestos.Traslados = Trasladados.ToArray

                    '-------------------- Retenciones

                    Dim Retenidos As New List(Of ComprobanteConceptoImpuestosRetencion)

                    ' Retentions are built independently of AplicaIVA: "002" from the
                    ' clRetencionIVA columns and "001" from the clISR columns, each on the
                    ' discounted subtotal.
                    If CDbl(dgDetalle.Rows(i).Cells("clRetencionIVA").Value) > 0.0 Then
                        Dim Retenido As New ComprobanteConceptoImpuestosRetencion
                        Retenido.Impuesto = "002"
                        Retenido.Base = CDec(Format(CDbl(dgDetalle.Rows(i).Cells("clSubTotalConDesc").Value), "0.00"))
                        Retenido.Importe = CDec(Format(CDbl(dgDetalle.Rows(i).Cells("clRetencionIVA").Value), "0.00"))
                        Retenido.TasaOCuota = CDec(Format(CDbl(dgDetalle.Rows(i).Cells("clPorcientoRetIVA").Value), "0.000000"))
                        Retenido.TipoFactor = c_TipoFactor.Tasa
                        Retenidos.Add(Retenido)
                    End If

                    If CDbl(dgDetalle.Rows(i).Cells("clISR").Value) > 0.0 Then
                        Dim Retenido As New ComprobanteConceptoImpuestosRetencion
                        Retenido.Impuesto = "001"
                        Retenido.Base = CDec(Format(CDbl(dgDetalle.Rows(i).Cells("clSubTotalConDesc").Value), "0.00"))
                        Retenido.Importe = CDec(Format(CDbl(dgDetalle.Rows(i).Cells("clISR").Value), "0.00"))
                        Retenido.TasaOCuota = CDec(Format(CDbl(dgDetalle.Rows(i).Cells("clPorcientoISR").Value), "0.000000"))
                        Retenido.TipoFactor = c_TipoFactor.Tasa
                        Retenidos.Add(Retenido)
                    End If

                    If Retenidos.Count > 0 Then ConcepImpuestos.Retenciones = Retenidos.ToArray

                    ' Impuestos is attached only when at least one transfer or retention was
                    ' built, so a row without taxes has no Impuestos element.
                    If Not ConcepImpuestos.Retenciones Is Nothing Or Not ConcepImpuestos.Traslados Is Nothing Then
                        Concepto.Impuestos = ConcepImpuestos
                    End If

                    Dim cantidadPartes As Integer = CInt(dgDetalle.Rows(i).Cells("clesPaquete").Value)

                    If cantidadPartes > 0 Then
                        Dim Conceptoparte As ComprobanteConceptoParte
                        Dim Conceptosparte As New List(Of ComprobanteConceptoParte)

                        For j As Integer = 0 To cantidadPartes - 1
                            i += 1
                            Conceptoparte = New ComprobanteConceptoParte
                            'población
                            Conceptoparte.ClaveProdServ = dgDetalle.Rows(i).Cells("clClaveProdServ").Value
                            Conceptoparte.NoIdentificacion = dgDetalle.Rows(i).Cells("clIdentificador").Value
                            ' Part quantities always use six decimals, regardless of the pattern
                            ' used for the parent concept's quantity.
                            Conceptoparte.Cantidad = CDec(Format(CDbl(dgDetalle.Rows(i).Cells("clCantidad").Value), "0.000000"))
                            Conceptoparte.Unidad = vUnidadTexto
                            Dim vConParteProducto As String
                            ' Part descriptions additionally lose the registered and trademark
                            ' signs before the same 999-character cut.
                            vConParteProducto = dgDetalle.Rows(i).Cells("clProducto").Value.ToString().Replace(".", "").Replace("(", "").Replace(")", "").Replace("/", "").Replace("®", "").Replace("™", "")
                            If vConParteProducto.Length > 1000 Then
                                vConParteProducto = vConParteProducto.Substring(0, 999)
                            End If
                            Conceptoparte.Descripcion = vConParteProducto

                            ' A part's unit value and amount are emitted only when the grid value
                            ' is non-zero; otherwise the Specified flag keeps the attribute out.
                            If CDbl(dgDetalle.Rows(i).Cells("clPrecioInicial").Value) <> 0.0 Then
                                Conceptoparte.ValorUnitario = CDec(Format(CDbl(dgDetalle.Rows(i).Cells("clPrecioInicial").Value), "0.00"))
                                Conceptoparte.ValorUnitarioSpecified = True
                            Else
                                Conceptoparte.ValorUnitarioSpecified = False
                            End If

                            If CDbl(dgDetalle.Rows(i).Cells("clSubTotalSinDesc").Value) <> 0.0 Then
                                Conceptoparte.Importe = CDec(Format(CDbl(dgDetalle.Rows(i).Cells("clSubTotalSinDesc").Value), "0.00"))
                                Conceptoparte.ImporteSpecified = True
                            Else
                                Conceptoparte.ImporteSpecified = False
                            End If

                            Conceptosparte.Add(Conceptoparte)
                        Next

                        Concepto.Parte = Conceptosparte.ToArray

                    End If
                End If

                ' Concepts whose rounded unit price is zero are dropped except on type "T"
                ' documents. Since the header taxes below are totaled from Comprobante.Conceptos,
                ' a dropped row's IEPS and retentions do not reach the header.
                If vPrecioUnitario <> 0 Or TipoComprobante33 = "T" Then
                    Conceptos.Add(Concepto)
                End If

            Next

        End If
        Comprobante.Conceptos = Conceptos.ToArray

        '-------------------- Impuestos
        If TipoComprobante33 = "I" Or TipoComprobante33 = "E" Then
            Dim ComImpuestos As New ComprobanteImpuestos

            ' This total is the IVA of non-exempt rows plus the IEPS of every grid row, part rows
            ' included. It is replaced below by the sum of the header Traslados list.
            Dim vTotalTraslados As Double = dameTotalTrasladados()
            Dim vTotalRetenidos As Double = 0.0
            Dim vExisteIVA As Boolean = False

            '***************IMPUESTOS TRASLADADOS
            Dim Trasladados As New List(Of ComprobanteImpuestosTraslado)

            ' Header IVA comes from FacturasDetalle grouped by rate, skipping exempt rows, rows
            ' with esPaquete -1 and rows with zero PrecioInicial or TotalDetalle. The query
            ' supplies the distinct rates, and the amount for each rate comes from dameImporteIVA.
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
                                        ' The rate is formatted to six decimals, e.g. 0.16 becomes
                                        ' "0.160000", the same text form used for concept rates.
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

            ' IEPS de los conceptos, agrupado por tasa
            For Each c As ComprobanteConcepto In Comprobante.Conceptos
                If c.Impuestos Is Nothing OrElse c.Impuestos.Traslados Is Nothing Then Continue For
                For Each t As ComprobanteConceptoImpuestosTraslado In c.Impuestos.Traslados
                    If t.Impuesto <> "003" Then Continue For
                    Dim vIEPS As ComprobanteImpuestosTraslado = Nothing
                    For Each x As ComprobanteImpuestosTraslado In Trasladados
                        ' At most one entry per code and rate can exist, because a new one is
                        ' added only when none was found.
                        If x.Impuesto = t.Impuesto And x.TasaOCuota = t.TasaOCuota Then vIEPS = x
                    Next
                    If vIEPS Is Nothing Then
                        vIEPS = New ComprobanteImpuestosTraslado
                        vIEPS.Impuesto = t.Impuesto
                        vIEPS.TasaOCuota = t.TasaOCuota
                        vIEPS.TipoFactor = t.TipoFactor
                        vIEPS.Importe = 0
                        Trasladados.Add(vIEPS)
                    End If
                    vIEPS.Importe += t.Importe
                Next
            Next

            vTotalTraslados = 0.0
            ' The header transfer total is the sum of every IVA entry from the query plus every
            ' merged IEPS entry, e.g. 16.00 + 12.00 gives 28.00.
            For Each vTras As ComprobanteImpuestosTraslado In Trasladados
                vTotalTraslados += vTras.Importe
            Next

            If Trasladados.Count > 0 Then ComImpuestos.Traslados = Trasladados.ToArray

            ' TotalImpuestosTrasladados is written only when the header Traslados list is not empty.
            If Trasladados.Count > 0 Then
                ComImpuestos.TotalImpuestosTrasladados = CDec(Format(vTotalTraslados, "0.00"))
                ComImpuestos.TotalImpuestosTrasladadosSpecified = True
            Else
                ComImpuestos.TotalImpuestosTrasladadosSpecified = False
            End If

            '************IMPUESTOS RETENIDOS
            Dim Retenidos As New List(Of ComprobanteImpuestosRetencion)
            ' Retentions are merged by tax code only, so header entries carry no rate or factor.
            ' For example, "002" retentions of 10.67 and 5.33 on two concepts become one 16.00
            ' entry, while vTotalRetenidos sums every retention.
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

            ' The Impuestos block is attached only when it has a list or a written total;
            ' otherwise the header has no Impuestos element.
            If Not ComImpuestos.Retenciones Is Nothing Or Not ComImpuestos.Traslados Is Nothing Or ComImpuestos.TotalImpuestosTrasladadosSpecified = True Or ComImpuestos.TotalImpuestosRetenidosSpecified = True Then
                Comprobante.Impuestos = ComImpuestos
            End If
        End If

        '==============================================================================================
        'Creamos el complemento:
        Complementos = New List(Of ComprobanteComplemento)
        ' The Complemento array holds one empty ComprobanteComplemento.
        ComplementoGeneral = New ComprobanteComplemento()
        Complementos.Add(ComplementoGeneral)

        'A Nivel global
        Comprobante.Complemento = Complementos.ToArray

        '==================================================================================================
        ' Generamos el archivo XML generado
        ' para efectos de poder revisarlo
        Try

            ' The namespace map makes the root use the cfdi prefix for the SAT namespace and
            ' declares the xsi prefix.
            Dim AttrSerializer As New System.Xml.Serialization.XmlSerializerNamespaces
            ' Generamos atributos del elemento RAIZ
            AttrSerializer.Add("cfdi", "http://www.sat.gob.mx/cfd/3")
            AttrSerializer.Add("xsi", "http://www.w3.org/2001/XMLSchema-instance")

            ' Serializamos el archivo XML y generamos el archivo XML
            Dim DatosXML As New System.Xml.Serialization.XmlSerializer(GetType(Comprobante))
            ' The StreamWriter creates or overwrites the file at vArchivoXML, and the Using block
            ' disposes it even if Serialize throws.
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
    ''' <summary>
    ''' Sums clIVA over rows whose clExento is 0 and clIEPS over every row, part rows included, and
    ''' returns their total; e.g. IVA 16.00 and IEPS 8.00 give 24.00. A non-numeric clExento, clIVA
    ''' or clIEPS makes the conversion throw.
    ''' </summary>
    Private Function dameTotalTrasladados() As Double
        Dim vTrasladosIVA As Double = 0.0
        Dim vTrasladosIEPS As Double = 0.0
        For i As Integer = 0 To dgDetalle.Rows.Count() - 1
            If CInt(dgDetalle.Rows(i).Cells("clExento").Value) = 0 Then
                vTrasladosIVA += CDbl(dgDetalle.Rows(i).Cells("clIVA").Value)
            End If
            vTrasladosIEPS += CDbl(dgDetalle.Rows(i).Cells("clIEPS").Value)
        Next

        ' The sum is returned whenever the IVA total is zero or more or the IEPS total is
        ' positive; e.g. IVA 0 and IEPS 0 return 0. Only a negative IVA total with no positive
        ' IEPS falls through to -1.
        If vTrasladosIVA >= 0.0 Or vTrasladosIEPS > 0.0 Then
            Return (vTrasladosIVA + vTrasladosIEPS)
        End If

        Return -1
    End Function
End Class
