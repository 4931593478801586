' Builds a version 3.3 Comprobante object for the invoice open in the form and serializes it to an
' XML file. Header values come from the total text boxes, combos, arrDatosCliente and the
' ModuleGenerales company data. Concepts come from the rows of dgDetalle. Related UUIDs and
' document-level tax sums are read from FacturasCFDiRelacionados and FacturasDetalle by
' txtidFactura. TipoComprobante33 decides the shape: "P" gets zero amounts and one fixed concept,
' while "I" and "E" also get discounts, customs, property, education and tax nodes. Every query or
' write failure shows its message and returns False.
Imports System.Data.SqlClient
Imports System.Math
Imports System.Xml
Imports System.Xml.Serialization
Imports ClassCFDi


Partial Public Class frmFactura33
    Inherits Telerik.WinControls.UI.ShapedForm

    ''' <summary>
    ''' Fills the object graph step by step and writes it to the path in vArchivoXML, overwriting
    ''' any existing file. Returns True only after serialization succeeds. An exception in any query
    ''' returns False at once, so nothing is written in that case.
    ''' </summary>
    Private Function CrearArchivoXML(ByVal vArchivoXML As String) As Boolean

        Dim myComprobante As Comprobante
        Dim mylstConceptos As List(Of ComprobanteConcepto)
        Dim myConceptos As ComprobanteConcepto
        Dim myComprobanteEmisor As ComprobanteEmisor
        Dim myComprobanteReceptor As ComprobanteReceptor
        Dim mylstComplementos As List(Of ComprobanteComplemento)
        Dim myComplemento As ComprobanteComplemento
        ' Amount text boxes hold formatted currency, so commas and the dollar sign are stripped
        ' before CDbl. For example, "$1,234.50" becomes "1234.50" and then 1234.5.
        Dim cTotal As Double = CDbl(txtTotal.Text.Replace(",", "").Replace("$", ""))
        Dim cSubTotal, cSubTotalConDesc As Double
        Dim cTotalDescuento As Double = CDbl(txtTotalDescuento.Text.Replace(",", "").Replace("$", ""))

        cSubTotal = CDbl(txtSubTotalSinDesc.Text.Replace(",", "").Replace("$", ""))
        cSubTotalConDesc = CDbl(txtSubTotalConDesc.Text.Replace(",", "").Replace("$", ""))

        Dim myCondPagoTexto As String
        Dim myCfdiRelacionados As ComprobanteCfdiRelacionados
        Dim mycfdiRelacionado As ComprobanteCfdiRelacionadosCfdiRelacionado

        ' A positive selected value means real payment terms were chosen; zero or less leaves the
        ' text empty so the attribute is skipped below.
        If cbCondicionesPago.SelectedValue > 0 Then
            myCondPagoTexto = cbCondicionesPago.Text
        Else
            myCondPagoTexto = ""

        End If

        myComprobante = New Comprobante()

        myComprobante.Version = "3.3"
        ' The type letter in TipoComprobante33 ("I", "E", "P" or "T" in this code) must match a
        ' member name of c_TipoDeComprobante, or Enum.Parse throws outside any Try here.
        myComprobante.TipoDeComprobante = [Enum].Parse(GetType(c_TipoDeComprobante), TipoComprobante33)
        myComprobante.NoCertificado = ModuleGenerales.DatosEmpresaCertificado.Serie
        myComprobante.Certificado = ModuleGenerales.DatosEmpresaCertificado.Certificado
        ' Payment conditions go out only when text exists and the client RFC is not XAXX010101000.
        ' Both sides of And are evaluated.
        If myCondPagoTexto <> "" And arrDatosCliente(4) <> "XAXX010101000" Then
            myComprobante.CondicionesDePago = myCondPagoTexto
        End If

        ' Each optional numeric attribute has a matching Specified flag. With the flag False the
        ' serializer omits the attribute, so a zero discount leaves no Descuento at all instead of
        ' writing 0.00.
        If cTotalDescuento <> 0 Then
            myComprobante.Descuento = Format(cTotalDescuento, "0.00")
            myComprobante.DescuentoSpecified = True
        Else
            myComprobante.DescuentoSpecified = False
        End If

        ' CDate parses the text with the current culture, so txtFechaSat must hold a date that
        ' culture can read.
        myComprobante.Fecha = CDate(txtFechaSat.Text)

        myComprobante.Folio = txtFolio.Text

        If txtSerie.Text.Length > 0 Then
            myComprobante.Serie = txtSerie.Text
        End If

        ' The combos use "0" as their "nothing chosen" value. In that case only the Specified flag
        ' is cleared, and FormaPago is left unset and omitted.
        If cbFormaPago.SelectedValue <> "0" Then
            myComprobante.FormaPago = cbFormaPago.SelectedValue
            myComprobante.FormaPagoSpecified = True
        Else
            myComprobante.FormaPagoSpecified = False
        End If

        myComprobante.LugarExpedicion = ModuleGenerales.DatosEmpresa.CodigoPostal
        If cbMetodoPago.SelectedValue <> "0" Then
            myComprobante.MetodoPago = cbMetodoPago.SelectedValue
            myComprobante.MetodoPagoSpecified = True
        Else
            myComprobante.MetodoPagoSpecified = False
        End If
        ' Payment documents ("P") carry currency "XXX" and plain zero subtotal and total. Every
        ' other type uses the form totals with two decimals.
        If TipoComprobante33 <> "P" Then
            myComprobante.Moneda = cbMoneda.Text
            myComprobante.Sello = ""
            myComprobante.SubTotal = Format(cSubTotal, "0.00")
            myComprobante.Total = Format(cTotal, "0.00")
        Else
            myComprobante.Moneda = "XXX"
            myComprobante.Sello = ""
            myComprobante.SubTotal = Format(0, "0")
            myComprobante.Total = Format(0, "0")
        End If

        ' An exchange rate is written only for a currency other than MXN on a non-payment
        ' document, with six decimals. For example, 17.5 becomes "17.500000".
        If cbMoneda.Text <> "MXN" And TipoComprobante33 <> "P" Then
            myComprobante.TipoCambio = Format(CDbl(txtTipoCambio.Text), "0.000000")
            myComprobante.TipoCambioSpecified = True
        Else
            myComprobante.TipoCambioSpecified = False
        End If

        ' A relation type other than "0" triggers loading the related UUIDs for this invoice. With
        ' no matching rows the related node is still created with an empty array.
        If txtTipoRelacion.Text.Trim <> "0" Then
            myCfdiRelacionados = New ComprobanteCfdiRelacionados()
            myCfdiRelacionados.TipoRelacion = txtTipoRelacion.Text.Trim
            Dim lstCfdiRelacionado As New List(Of ComprobanteCfdiRelacionadosCfdiRelacionado)

            'Facturas relacionadas
            Using con = New SqlConnection(StringConection)

                Try

                    Using cmd = New SqlCommand()
                        With cmd

                            .CommandType = CommandType.Text
                            .CommandText = "SELECT UUID  " & _
                                           " FROM FacturasCFDiRelacionados  " & _
                                           " where idFactura = @idFact  "

                            ' The id is passed as text through AddWithValue, so the database
                            ' converts it when comparing with idFactura.
                            .Parameters.AddWithValue("@idFact", txtidFactura.Text)

                            .Connection = con
                            If .Connection.State = ConnectionState.Closed Then
                                .Connection.Open()
                            End If

                            Using resultado = .ExecuteReader()
                                While resultado.Read()
                                    mycfdiRelacionado = New ComprobanteCfdiRelacionadosCfdiRelacionado
                                    mycfdiRelacionado.UUID = resultado("UUID")
                                    lstCfdiRelacionado.Add(mycfdiRelacionado)
                                End While
                            End Using
                        End With
                    End Using

                Catch ex As Exception
                    ' A read failure aborts the whole build here. The Finally block still runs and
                    ' closes the connection before the False result leaves the method.
                    MessageBox.Show(ex.Message)
                    Return False
                Finally

                    If con.State = ConnectionState.Open Then
                        con.Close()
                    End If

                End Try

            End Using


            myCfdiRelacionados.CfdiRelacionado = lstCfdiRelacionado.ToArray
            myComprobante.CfdiRelacionados = myCfdiRelacionados
        End If

        myComprobanteEmisor = New ComprobanteEmisor

        myComprobanteEmisor.Rfc = ModuleGenerales.DatosEmpresa.RFC

        If ModuleGenerales.DatosEmpresa.Nombre.Trim <> "" Then
            ' The issuer name has dots, parentheses and slashes removed. For example, "Comercial
            ' S.A. (Norte)" becomes "Comercial SA Norte". A blank name is not written.
            myComprobanteEmisor.Nombre = ModuleGenerales.DatosEmpresa.Nombre.Replace(".", "").Replace("(", "").Replace(")", "").Replace("/", "")
        End If
        myComprobanteEmisor.RegimenFiscal = ModuleGenerales.DatosEmpresa.ClaveRegimenFiscal

        myComprobante.Emisor = myComprobanteEmisor

        myComprobanteReceptor = New ComprobanteReceptor

        ' arrDatosCliente is read by position: index 4 is used as the RFC, index 3 as the name,
        ' and indexes 25 and 26 for foreign residence data. The array must be filled that far
        ' before this runs.
        myComprobanteReceptor.Rfc = arrDatosCliente(4)
        myComprobanteReceptor.Nombre = arrDatosCliente(3).Replace(".", "").Replace("(", "").Replace(")", "").Replace("/", "")

        ' Payment documents always use P01 as UsoCFDI. Other types take the code selected in
        ' cbUsoCfdi.
        If TipoComprobante33 = "P" Then
            myComprobanteReceptor.UsoCFDI = "P01"
        Else
            myComprobanteReceptor.UsoCFDI = cbUsoCfdi.SelectedValue
        End If
        ' Only for RFC XEXX010101000 are tax residence and, when present, the foreign tax id
        ' added. ResidenciaFiscalSpecified must be set or the residence is not written.
        If arrDatosCliente(4) = "XEXX010101000" Then
            If arrDatosCliente(26) <> "" Then
                myComprobanteReceptor.NumRegIdTrib = arrDatosCliente(26)
            End If
            myComprobanteReceptor.ResidenciaFiscal = arrDatosCliente(25)
            myComprobanteReceptor.ResidenciaFiscalSpecified = True
        End If

        myComprobante.Receptor = myComprobanteReceptor

        mylstConceptos = New List(Of ComprobanteConcepto)

        ' A payment document ignores the grid and gets exactly one concept with fixed codes,
        ' quantity 1 and zero amounts.
        If TipoComprobante33 = "P" Then
            myConceptos = New ComprobanteConcepto
            myConceptos.Cantidad = Format(1, "0")
            myConceptos.ClaveProdServ = "84111506"
            myConceptos.ClaveUnidad = "ACT"
            myConceptos.Descripcion = "Pago"
            myConceptos.ValorUnitario = Format(0, "0")
            myConceptos.Importe = Format(0, "0")
            mylstConceptos.Add(myConceptos)
        Else
            For i As Integer = 0 To dgDetalle.Rows.Count - 1
                myConceptos = New ComprobanteConcepto
                ' The unit cell holds "code|text". The part before the bar is the unit code and
                ' the optional part after it is the display text. For example, "XYZ|Caja" gives
                ' code "XYZ" and text "Caja". A value with no bar leaves the text empty. Longer
                ' texts are truncated.
                Dim unidades() As String = dgDetalle.Rows(i).Cells("clUnidadMedida").Value.ToString.Split("|")
                Dim vUnidad As String = unidades(0)
                Dim vUnidadTexto As String = ""
                If unidades.Length > 1 Then
                    vUnidadTexto = unidades(1)
                    If vUnidadTexto.Length > 20 Then
                        vUnidadTexto = vUnidadTexto.Substring(0, 19)
                    End If
                End If

                ' The unit text is left out for the RFC XAXX010101000. The unit code below is
                ' still always written.
                If arrDatosCliente(4) <> "XAXX010101000" Then
                    myConceptos.Unidad = vUnidadTexto
                End If

                ' Quantity is formatted with the configured number of decimals. The unit value
                ' below is derived from this formatted string, so its rounding carries into that
                ' division.
                myConceptos.Cantidad = Format(CDbl(dgDetalle.Rows(i).Cells("clCantidad").Value), ModuleGenerales.CantidadCerosParaFormatCantidad)
                myConceptos.ClaveProdServ = dgDetalle.Rows(i).Cells("clClaveProdServ").Value
                myConceptos.ClaveUnidad = unidades(0).Trim()
                ' Product name and observations are joined with one space and then truncated to
                ' the length limit. An empty observation leaves a trailing space.
                Dim myDescripcion As String = dgDetalle.Rows(i).Cells("clProducto").Value.ToString & " " & dgDetalle.Rows(i).Cells("clObservaciones").Value.ToString
                If myDescripcion.Length > 1000 Then
                    myDescripcion = myDescripcion.Substring(0, 999)
                End If

                myConceptos.Descripcion = myDescripcion
                ' The line amount is the subtotal before discount. The discount is sent separately
                ' in Descuento for types "I" and "E".
                myConceptos.Importe = Format(CDbl(dgDetalle.Rows(i).Cells("clSubTotalSinDesc").Value), "0.00")
                myConceptos.NoIdentificacion = dgDetalle.Rows(i).Cells("clIdentificador").Value
                Dim vVlrUnitario As Double
                ' Unit value is amount divided by quantity, rounded to six places. The strings are
                ' converted implicitly to numbers for the division. For example, Importe "100.00"
                ' and Cantidad "3" give 33.333333. A zero quantity gives 0 instead of dividing.
                vVlrUnitario = If(CDbl(myConceptos.Cantidad) = 0, 0, Math.Round((myConceptos.Importe / myConceptos.Cantidad), 6))
                myConceptos.ValorUnitario = Format(vVlrUnitario, CantidadCerosParaFormatPrecio)

                ' Discounts, customs numbers, property account, education complement and line
                ' taxes are built only for income ("I") and expense ("E") types.
                If TipoComprobante33 = "I" Or TipoComprobante33 = "E" Then
                    Dim vDescto As Double

                    vDescto = dgDetalle.Rows(i).Cells("clDescuento").Value
                    If vDescto <> 0 Then
                        myConceptos.Descuento = Format(vDescto, "0.00")
                        myConceptos.DescuentoSpecified = True
                    Else
                        myConceptos.DescuentoSpecified = False
                    End If

                    Dim numPedimento As String = dgDetalle.Rows(i).Cells("clComplementoPedimento").Value
                    If numPedimento <> "" Then
                        Dim lstInformacionAduanera As New List(Of ComprobanteConceptoInformacionAduanera)

                        ' Several customs numbers may share one cell separated by commas, and each
                        ' becomes its own InformacionAduanera entry. For example, "A,B" gives two
                        ' entries. Pieces are not trimmed, so spaces after commas stay in the
                        ' numbers.
                        For Each pedimento As String In numPedimento.Split(",")
                            Dim myInformacionAduanera As ComprobanteConceptoInformacionAduanera = New ComprobanteConceptoInformacionAduanera
                            myInformacionAduanera.NumeroPedimento = pedimento
                            lstInformacionAduanera.Add(myInformacionAduanera)

                        Next
                        myConceptos.InformacionAduanera = lstInformacionAduanera.ToArray
                    End If

                    'Predial
                    Dim numPredial As String = dgDetalle.Rows(i).Cells("clPredial").Value
                    If numPredial <> "" Then
                        Dim myCuentaPredial As ComprobanteConceptoCuentaPredial = New ComprobanteConceptoCuentaPredial
                        myCuentaPredial.Numero = numPredial
                        myConceptos.CuentaPredial = myCuentaPredial
                    End If

                    'Colegiaturas
                    Dim nombreAlumno As String = dgDetalle.Rows(i).Cells("clNombreAlumno").Value
                    If nombreAlumno <> "" Then
                        'Complemento IEDU
                        Dim lstComplementosConcepto As New List(Of XmlElement)

                        Dim Nombre As String = dgDetalle.Rows(i).Cells("clNombreAlumno").Value
                        Dim Curp As String = dgDetalle.Rows(i).Cells("clCURP").Value
                        Dim nivelEducativo As String = dgDetalle.Rows(i).Cells("clnivelEducativo").Value
                        Dim autRVOE As String = dgDetalle.Rows(i).Cells("clautRVOE").Value

                        ' When a student name exists, AgregarComplementoIEDU builds an XmlElement
                        ' from the four grid values. That element is placed raw in
                        ' ComplementoConcepto.Any, so the serializer copies it as is.
                        Dim myXMLComplementoIEDU As XmlElement = AgregarComplementoIEDU(Nombre, Curp, nivelEducativo, autRVOE)

                        lstComplementosConcepto.Add(myXMLComplementoIEDU)

                        Dim vComplementoConcepto As New ComprobanteConceptoComplementoConcepto
                        vComplementoConcepto.Any = lstComplementosConcepto.ToArray
                        myConceptos.ComplementoConcepto = vComplementoConcepto
                    End If

                    Dim cImpuestos As New ComprobanteConceptoImpuestos
                    Dim lstTraslados As New List(Of ComprobanteConceptoImpuestosTraslado)

                    ' An IVA transfer is added only when the discounted subtotal is positive and
                    ' the configuration has AplicaIVA = 1. A nonzero clExento gives an Exento
                    ' entry with just a base, and no amount or rate.
                    If CDbl(dgDetalle.Rows(i).Cells("clSubTotalConDesc").Value) > 0 And ContaConfiguracion.AplicaIVA = 1 Then
                        If CDbl(dgDetalle.Rows(i).Cells("clExento").Value) = 0 Then
                            Dim vPorcentajeIVA As Double = dgDetalle.Rows(i).Cells("clPorcientoIVA").Value
                            Dim cTraslado_IVA As New ComprobanteConceptoImpuestosTraslado
                            cTraslado_IVA.Impuesto = "002"
                            ' The IVA base includes the line's IEPS. For example, a discounted
                            ' subtotal of 100 with IEPS 8 gives a base of "108.00".
                            cTraslado_IVA.Base = Format((CDbl(dgDetalle.Rows(i).Cells("clSubTotalConDesc").Value) + CDbl(dgDetalle.Rows(i).Cells("clIEPS").Value)), "0.00")
                            cTraslado_IVA.Importe = Format(CDbl(dgDetalle.Rows(i).Cells("clIVA").Value), "0.00")
                            cTraslado_IVA.ImporteSpecified = True
                            cTraslado_IVA.TasaOCuota = Format(vPorcentajeIVA, "0.000000")
                            cTraslado_IVA.TasaOCuotaSpecified = True
                            cTraslado_IVA.TipoFactor = c_TipoFactor.Tasa
                            lstTraslados.Add(cTraslado_IVA)
                        Else
                            Dim cTraslado_IVA_Exento As New ComprobanteConceptoImpuestosTraslado
                            cTraslado_IVA_Exento.Impuesto = "002"
                            cTraslado_IVA_Exento.Base = Format((CDbl(dgDetalle.Rows(i).Cells("clSubTotalConDesc").Value) + CDbl(dgDetalle.Rows(i).Cells("clIEPS").Value)), "0.00")
                            cTraslado_IVA_Exento.TipoFactor = c_TipoFactor.Exento
                            lstTraslados.Add(cTraslado_IVA_Exento)
                        End If
                    End If

                    ' IEPS is a separate transfer with code 003 whenever the line has IEPS. Its
                    ' base is the discounted subtotal alone, without the IVA adjustment above.
                    If CDbl(dgDetalle.Rows(i).Cells("clIEPS").Value) > 0 Then
                        Dim vPorcentajeIEPS As Double = dgDetalle.Rows(i).Cells("clPorcientoIEPS").Value
                        Dim cTraslado_IEPS As New ComprobanteConceptoImpuestosTraslado
                        cTraslado_IEPS.Impuesto = "003"
                        cTraslado_IEPS.Base = Format(CDbl(dgDetalle.Rows(i).Cells("clSubTotalConDesc").Value), "0.00")
                        cTraslado_IEPS.Importe = Format(CDbl(dgDetalle.Rows(i).Cells("clIEPS").Value), "0.00")
                        cTraslado_IEPS.ImporteSpecified = True
                        cTraslado_IEPS.TasaOCuota = Format(vPorcentajeIEPS, "0.000000")
                        cTraslado_IEPS.TasaOCuotaSpecified = True
                        cTraslado_IEPS.TipoFactor = c_TipoFactor.Tasa
                        lstTraslados.Add(cTraslado_IEPS)
                    End If


                    If lstTraslados.Count > 0 Then
                        cImpuestos.Traslados = lstTraslados.ToArray
                    End If

                    ' Retentions use code 002 for the IVA entry and 001 for the ISR entry. Both
                    ' use the discounted subtotal as base and are added only when their amount is
                    ' positive.
                    Dim lstRetenciones As New List(Of ComprobanteConceptoImpuestosRetencion)

                    If CDbl(dgDetalle.Rows(i).Cells("clRetencionIVA").Value) > 0 Then
                        Dim cRetencion_IVA As New ComprobanteConceptoImpuestosRetencion
                        cRetencion_IVA.Impuesto = "002"
                        cRetencion_IVA.Base = Format(CDbl(dgDetalle.Rows(i).Cells("clSubTotalConDesc").Value), "0.00")
                        cRetencion_IVA.Importe = Format(CDbl(dgDetalle.Rows(i).Cells("clRetencionIVA").Value), "0.00")
                        cRetencion_IVA.TasaOCuota = Format(CDbl(dgDetalle.Rows(i).Cells("clPorcientoRetIVA").Value), "0.000000")
                        cRetencion_IVA.TipoFactor = c_TipoFactor.Tasa
                        lstRetenciones.Add(cRetencion_IVA)
                    End If

                    If CDbl(dgDetalle.Rows(i).Cells("clISR").Value) > 0 Then
                        Dim cRetencion_ISR As New ComprobanteConceptoImpuestosRetencion
                        cRetencion_ISR.Impuesto = "001"
                        cRetencion_ISR.Base = Format(CDbl(dgDetalle.Rows(i).Cells("clSubTotalConDesc").Value), "0.00")
                        cRetencion_ISR.Importe = Format(CDbl(dgDetalle.Rows(i).Cells("clISR").Value), "0.00")
                        cRetencion_ISR.TasaOCuota = Format(CDbl(dgDetalle.Rows(i).Cells("clPorcientoISR").Value), "0.000000")
                        cRetencion_ISR.TipoFactor = c_TipoFactor.Tasa
                        lstRetenciones.Add(cRetencion_ISR)
                    End If

                    If lstRetenciones.Count > 0 Then
                        cImpuestos.Retenciones = lstRetenciones.ToArray
                    End If

                    ' The line Impuestos node is attached only if some transfer or retention was
                    ' collected, so untaxed lines carry no empty tax element.
                    If cImpuestos.Retenciones IsNot Nothing Or cImpuestos.Traslados IsNot Nothing Then
                        myConceptos.Impuestos = cImpuestos
                    End If

                End If

                ' Lines whose unit value came out as zero are dropped from the document. Type "T"
                ' is the exception and keeps every row.
                If vVlrUnitario <> 0 Or TipoComprobante33 = "T" Then
                    mylstConceptos.Add(myConceptos)
                End If

            Next
        End If
        myComprobante.Conceptos = mylstConceptos.ToArray

        ' Document-level tax totals apply only to "I" and "E". The grand transferred total comes
        ' from dameTotalTrasladados, and the retained total from the sum of the two retention text
        ' boxes.
        If TipoComprobante33 = "I" Or TipoComprobante33 = "E" Then
            Dim cImpuestos As New ComprobanteImpuestos
            Dim TotalTrasladosReporte As Double = dameTotalTrasladados()
            Dim TotalRetenidosReporte As Double = CDbl(txtTotalRetIVA.Text.Replace(",", "").Replace("$", "")) + CDbl(txtTotalISR.Text.Replace(",", "").Replace("$", ""))

            Dim EstaPresenteTraslados As Boolean = False

            Dim lstTraslados As New List(Of ComprobanteImpuestosTraslado)
            If ContaConfiguracion.AplicaIVA = 1 Then
                Using con = New SqlConnection(StringConection)

                    Try

                        Using cmd = New SqlCommand()
                            With cmd

                                .CommandType = CommandType.Text
                                ' IVA is grouped by rate, with the same exclusions as the query
                                ' shows (exempt, esPaquete -1, zero prices or totals). The summed
                                ' column is read by the query, but the amount written for each
                                ' rate is taken from dameImporteIVA(vTasa).
                                .CommandText = "SELECT sum(importeiva) as Importe, isnull(PorcientoIva,0) as tasa  " & _
                                               " FROM FacturasDetalle  " & _
                                               " where idFactura = @idFact and isnull(Exento,0) = 0" & _
                                               " and isnull(esPaquete,0) <> -1" & _
                                               " and PrecioInicial<> 0" & _
                                               " and TotalDetalle <> 0 " & _
                                               " group by isnull(PorcientoIva,0) " & _
                                               " "

                                .Parameters.AddWithValue("@idFact", txtidFactura.Text)
                                .Connection = con
                                If .Connection.State = ConnectionState.Closed Then
                                    .Connection.Open()
                                End If


                                Using resultado = .ExecuteReader()
                                    While resultado.Read()
                                        Dim vTasa As Double = resultado("tasa")
                                        Dim cTrasladoIVA As New ComprobanteImpuestosTraslado
                                        cTrasladoIVA.Importe = Format(dameImporteIVA(vTasa), "0.00")
                                        cTrasladoIVA.Impuesto = "002"
                                        cTrasladoIVA.TasaOCuota = Format(vTasa, "0.000000")
                                        cTrasladoIVA.TipoFactor = c_TipoFactor.Tasa
                                        lstTraslados.Add(cTrasladoIVA)
                                        EstaPresenteTraslados = True
                                    End While
                                End Using
                            End With
                        End Using

                    Catch ex As Exception
                        MessageBox.Show(ex.Message)
                        Return False
                    Finally

                        If con.State = ConnectionState.Open Then
                            con.Close()
                        End If

                    End Try

                End Using

            End If

            ' The IEPS query runs only when the form's IEPS total is positive. It groups by rate
            ' and writes the summed, rounded IEPS amounts straight from the query.
            If CDbl(txtTotalIEPS.Text.Replace(",", "").Replace("$", "")) > 0 Then
                Using con = New SqlConnection(StringConection)

                    Try
                        Using cmd = New SqlCommand()
                            With cmd

                                .CommandType = CommandType.Text
                                .CommandText = "SELECT sum(round(IEPS,2))  as Importe, isnull(PorcientoIEPS,0) as tasa  " & _
                                               " FROM FacturasDetalle  " & _
                                               " where IEPS>0 and idFactura = @idFact " & _
                                               " group by isnull(PorcientoIEPS,0) " & _
                                               " "

                                .Parameters.AddWithValue("@idFact", txtidFactura.Text)
                                .Connection = con
                                If .Connection.State = ConnectionState.Closed Then
                                    .Connection.Open()
                                End If


                                Using resultado = .ExecuteReader()
                                    While resultado.Read()
                                        Dim vTasa As Double = resultado("tasa")
                                        Dim cTrasladoIEPS As New ComprobanteImpuestosTraslado
                                        cTrasladoIEPS.Importe = Format(CDbl(resultado("Importe")), "0.00")
                                        cTrasladoIEPS.Impuesto = "003"
                                        cTrasladoIEPS.TasaOCuota = Format(vTasa, "0.000000")
                                        cTrasladoIEPS.TipoFactor = c_TipoFactor.Tasa
                                        lstTraslados.Add(cTrasladoIEPS)
                                        EstaPresenteTraslados = True
                                    End While
                                End Using
                            End With
                        End Using

                    Catch ex As Exception
                        MessageBox.Show(ex.Message)
                        Return False
                    Finally

                        If con.State = ConnectionState.Open Then
                            con.Close()
                        End If

                    End Try

                End Using

            End If

            If lstTraslados.Count > 0 Then
                cImpuestos.Traslados = lstTraslados.ToArray
            End If

            ' The transferred total is written only when at least one IVA or IEPS rate row was
            ' found and AplicaIVA = 1. An IEPS-only invoice with AplicaIVA off gets rate entries
            ' but no total.
            If EstaPresenteTraslados And ContaConfiguracion.AplicaIVA = 1 Then
                cImpuestos.TotalImpuestosTrasladados = Format(TotalTrasladosReporte, "0.00")
                cImpuestos.TotalImpuestosTrasladadosSpecified = True
            Else
                cImpuestos.TotalImpuestosTrasladadosSpecified = False
            End If

            If TotalRetenidosReporte > 0 Then
                cImpuestos.TotalImpuestosRetenidos = Format(TotalRetenidosReporte, "0.00")
                cImpuestos.TotalImpuestosRetenidosSpecified = True
            Else
                cImpuestos.TotalImpuestosRetenidosSpecified = False
            End If
            ' Document retentions carry only code and amount, with no rate or base. Each query is
            ' an ungrouped SUM, so it yields a single row per tax.
            If TotalRetenidosReporte > 0 Then
                Dim lstRetenciones As New List(Of ComprobanteImpuestosRetencion)
                If CDbl(txtTotalRetIVA.Text.Replace(",", "").Replace("$", "")) > 0 Then
                    Using con = New SqlConnection(StringConection)

                        Try
                            Using cmd = New SqlCommand()
                                With cmd

                                    .CommandType = CommandType.Text
                                    .CommandText = "SELECT sum(RetIva) as Importe  " & _
                                                   " FROM FacturasDetalle  " & _
                                                   " where idFactura =   @idFact "

                                    .Parameters.AddWithValue("@idFact", txtidFactura.Text)
                                    .Connection = con
                                    If .Connection.State = ConnectionState.Closed Then
                                        .Connection.Open()
                                    End If


                                    Using resultado = .ExecuteReader()
                                        While resultado.Read()
                                            Dim cRetencionIVA As New ComprobanteImpuestosRetencion
                                            cRetencionIVA.Importe = Format(CDbl(resultado("Importe")), "0.00")
                                            cRetencionIVA.Impuesto = "002"
                                            lstRetenciones.Add(cRetencionIVA)
                                        End While
                                    End Using
                                End With
                            End Using

                        Catch ex As Exception
                            MessageBox.Show(ex.Message)
                            Return False
                        Finally

                            If con.State = ConnectionState.Open Then
                                con.Close()
                            End If

                        End Try

                    End Using

                End If
                If CDbl(txtTotalISR.Text.Replace(",", "").Replace("$", "")) > 0 Then
                    Using con = New SqlConnection(StringConection)

                        Try
                            Using cmd = New SqlCommand()
                                With cmd

                                    .CommandType = CommandType.Text
                                    .CommandText = "SELECT sum(ISR) as Importe  " & _
                                                   " FROM FacturasDetalle  " & _
                                                   " where idFactura =   @idFact "

                                    .Parameters.AddWithValue("@idFact", txtidFactura.Text)
                                    .Connection = con
                                    If .Connection.State = ConnectionState.Closed Then
                                        .Connection.Open()
                                    End If


                                    Using resultado = .ExecuteReader()
                                        While resultado.Read()
                                            Dim cRetencionISR As New ComprobanteImpuestosRetencion
                                            cRetencionISR.Importe = Format(CDbl(resultado("Importe")), "0.00")
                                            cRetencionISR.Impuesto = "001"
                                            lstRetenciones.Add(cRetencionISR)

                                        End While

                                    End Using

                                End With
                            End Using


                        Catch ex As Exception
                            MessageBox.Show(ex.Message)
                            Return False
                        Finally
                            If con.State = ConnectionState.Open Then
                                con.Close()
                            End If
                        End Try
                    End Using

                End If

                If lstRetenciones.Count > 0 Then
                    cImpuestos.Retenciones = lstRetenciones.ToArray
                End If

            End If

            ' The document Impuestos node is attached when any list or total flag is set.
            ' Otherwise it stays absent from the XML.
            If cImpuestos.Retenciones IsNot Nothing Or cImpuestos.Traslados IsNot Nothing Or cImpuestos.TotalImpuestosTrasladadosSpecified Or cImpuestos.TotalImpuestosRetenidosSpecified Then
                myComprobante.Impuestos = cImpuestos
            End If

        End If

        ''''''''''' Al final es lo Correcto 
        mylstComplementos = New List(Of ComprobanteComplemento)

        ' One empty Complemento entry is always added, so the document always has a complement
        ' collection even for plain invoices.
        myComplemento = New ComprobanteComplemento

        mylstComplementos.Add(myComplemento)

        myComprobante.Complemento = mylstComplementos.ToArray

        ' The serializer maps the cfdi and xsi prefixes to their namespaces so the root and
        ' children are written with those prefixes. Sello was set to an empty string above and
        ' stays empty in this file.
        Try
            Dim namespaces As XmlSerializerNamespaces = New XmlSerializerNamespaces()
            namespaces.Add("cfdi", "http://www.sat.gob.mx/cfd/3")
            namespaces.Add("xsi", "http://www.w3.org/2001/XMLSchema-instance")

            Dim serializer As New XmlSerializer(GetType(Comprobante))
            Using writer As New System.IO.StreamWriter(vArchivoXML)
                serializer.Serialize(writer, myComprobante, namespaces)
                writer.Close()
            End Using

            ' Assigning the function name sets the return value without leaving. The method then
            ' ends with True.
            CrearArchivoXML = True

        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Return False
        End Try

    End Function

End Class
