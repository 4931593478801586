' Builds a CFDI version 3.3 Comprobante object and serializes it with XmlSerializer to the path it
' is given. The data comes from the invoice form's text boxes, combo boxes and detail grid, the
' arrDatosCliente array, and several queries against the invoice's stored related-UUID and detail
' rows. The object is filled in a set order: header fields, emitter and receiver, then one concept
' per grid row (or one fixed concept for type "P"), then invoice-level tax totals grouped by rate
' from the database. In the grid, each package row must come directly before its part rows,
' because the loop moves its index past them. Any query or write exception shows its message and
' returns False.
Partial Public Class frmFacturaAduana33
    Inherits Telerik.WinControls.UI.ShapedForm

    ''' <summary>
    ''' Returns True only after the object has been written to vArchivoXML. Each database block
    ''' returns False on an exception, before the output file is opened.
    ''' </summary>
    Private Function CrearArchivoXML(ByVal vArchivoXML As String) As Boolean
        ' Totals are read back from formatted text boxes by stripping thousands separators and the
        ' dollar sign before CDbl, so "$1,234.50" becomes 1234.5. Text holding any other symbol,
        ' or empty text, makes CDbl throw outside any Try here.
        Dim Descuento As Double = CDbl(txtTotalDescuento.Text.Replace(",", "").Replace("$", ""))

        ' Total and SubTotalSinDesc are cleaned the same way and later written with two decimals
        ' to the header.
        Dim Total As Double = CDbl(txtTotal.Text.Replace(",", "").Replace("$", ""))
        Dim SubTotalSinDesc As Double = CDbl(txtSubTotalSinDesc.Text.Replace(",", "").Replace("$", ""))

        Dim xCondicionesPago As String

        ' SelectedValue is compared numerically here, so a value of 0 or less leaves the payment
        ' conditions out of the XML.
        If cbCondicionesPago.SelectedValue > 0 Then
            xCondicionesPago = cbCondicionesPago.Text
        Else
            xCondicionesPago = ""
        End If

        Dim oComprobante As New Comprobante
        oComprobante.Version = "3.3"

        ' TipoComprobante33 must be text that matches a c_TipoDeComprobante member name, or
        ' Enum.Parse throws. The same letter ("I", "E" or "P") picks most of the branches below.
        oComprobante.TipoDeComprobante = System.Enum.Parse(GetType(c_TipoDeComprobante), TipoComprobante33)

        '*********** DATOS DE CERTIFICADO *********************************************************
        oComprobante.NoCertificado = DatosEmpresaCertificado.Serie
        ' The certificate serial and body are copied from DatosEmpresaCertificado as they are,
        ' with no checks.
        oComprobante.Certificado = DatosEmpresaCertificado.Certificado
        ''****************** Condiciones de pago *****************************************
        If xCondicionesPago <> "" Then
            oComprobante.CondicionesDePago = xCondicionesPago
        End If

        ' The ...Specified flags tell XmlSerializer whether to emit the optional attribute. A
        ' discount of 0 omits the attribute instead of writing "0.00".
        If Descuento <> 0 Then
            oComprobante.Descuento = Format(CDbl(Descuento), "0.00")
            oComprobante.DescuentoSpecified = True
        Else
            oComprobante.DescuentoSpecified = False
        End If


        ' CDate parses txtFechaSat with the current culture, so the text must be in a format that
        ' culture accepts.
        oComprobante.Fecha = CDate(txtFechaSat.Text)
        oComprobante.Folio = txtFolio.Text

        ' Serie is set only when the box is not empty; otherwise it stays unset and is not
        ' written.
        If txtSerie.Text.Length > 0 Then
            oComprobante.Serie = txtSerie.Text
        End If

        ''****************** Forma de pago *****************************************
        If cbFormaPago.SelectedValue <> "0" Then
            oComprobante.FormaPago = cbFormaPago.SelectedValue
            oComprobante.FormaPagoSpecified = True
        Else
            oComprobante.FormaPagoSpecified = False
        End If
        ' LugarExpedicion is always the company's postal code.
        oComprobante.LugarExpedicion = DatosEmpresa.CodigoPostal

        '****************** Metodo pago *****************************************
        If cbMetodoPago.SelectedValue <> "0" Then
            oComprobante.MetodoPago = cbMetodoPago.SelectedValue
            oComprobante.MetodoPagoSpecified = True
        Else
            oComprobante.MetodoPagoSpecified = False
        End If


        ' For type "P" the amounts are fixed: currency "XXX", and SubTotal and Total formatted as
        ' "0" with no decimals. Other types take the currency from the combo and write both totals
        ' with two decimals. Sello is left empty in both branches.
        If TipoComprobante33 <> "P" Then
            oComprobante.Moneda = cbMoneda.Text
            oComprobante.Sello = ""
            oComprobante.SubTotal = Format(CDbl(SubTotalSinDesc), "0.00")
            oComprobante.Total = Format(CDbl(Total), "0.00")
        Else
            oComprobante.Moneda = "XXX"
            oComprobante.Sello = ""
            oComprobante.SubTotal = Format(0, "0")
            oComprobante.Total = Format(0, "0")
        End If

        '****************** Tipo Camio ******************************************
        If cbMoneda.Text <> "MXN" And TipoComprobante33 <> "P" Then
            oComprobante.TipoCambio = Format(CDbl(txtTipoCambio.Text), "0.000000")
            oComprobante.TipoCambioSpecified = True
        Else
            oComprobante.TipoCambioSpecified = False
        End If

        ' A relation type other than "0" collects every UUID stored for this invoice id. If none
        ' are stored, the relation node is still attached, with an empty array.
        If txtTipoRelacion.Text.Trim <> "0" Then

            Dim relacionados As New ComprobanteCfdiRelacionados
            ' The relation type is written exactly as typed, after trimming.
            relacionados.TipoRelacion = txtTipoRelacion.Text.Trim

            Dim arrRelacionado As New List(Of ComprobanteCfdiRelacionadosCfdiRelacionado)

            ' Any failure in this block, including opening the connection, shows the message and
            ' stops the whole build with False.
            Using cnn As New SqlClient.SqlConnection(StringConection)
                Try
                    Using cmd As New SqlClient.SqlCommand
                        With cmd
                            .CommandType = CommandType.Text
                            .CommandText = "SELECT UUID   FROM FacturasCFDiRelacionados   where idFactura = @idFact  "
                            ' The invoice id is passed as text from txtidFactura. Every query
                            ' below uses the same parameter pattern.
                            .Parameters.AddWithValue("@idFact", txtidFactura.Text)
                            .Connection = cnn
                            If .Connection.State = ConnectionState.Closed Then
                                .Connection.Open()
                            End If
                            Dim odrFact As SqlClient.SqlDataReader = .ExecuteReader
                            Using odrFact
                                Do While odrFact.Read

                                    Dim cfdiRelacionado As New ComprobanteCfdiRelacionadosCfdiRelacionado
                                    ' Each row's UUID is copied as read, so a UUID stored twice
                                    ' for the invoice appears twice.
                                    cfdiRelacionado.UUID = odrFact("UUID")
                                    arrRelacionado.Add(cfdiRelacionado)

                                Loop

                            End Using
                        End With
                    End Using
                Catch ex As Exception
                    MessageBox.Show(ex.Message)
                    Return False

                Finally
                    If cnn.State = ConnectionState.Open Then
                        cnn.Close()
                    End If
                End Try
            End Using

            relacionados.CfdiRelacionado = arrRelacionado.ToArray

            oComprobante.CfdiRelacionados = relacionados

        End If

        ' The emitter name has ".", "(", ")" and "/" removed, so "Foo S.A. (Norte)" becomes "Foo
        ' SA Norte". An empty or blank name leaves Nombre unset.
        Dim oEmisor As New ComprobanteEmisor()
        oEmisor.Rfc = DatosEmpresa.RFC
        If DatosEmpresa.Nombre.Trim <> "" Then
            oEmisor.Nombre = DatosEmpresa.Nombre.Replace(".", "").Replace("(", "").Replace(")", "").Replace("/", "")
        End If

        oEmisor.RegimenFiscal = DatosEmpresa.ClaveRegimenFiscal

        oComprobante.Emisor = oEmisor

        Dim oReceptor As New ComprobanteReceptor()
        ' arrDatosCliente is read by position. Index 3 is the name, stripped the same way as the
        ' emitter name. Index 4 is the RFC, and indexes 25 and 26 are used in the foreign-customer
        ' branch below.
        oReceptor.Nombre = arrDatosCliente(3).Replace(".", "").Replace("(", "").Replace(")", "").Replace("/", "")
        oReceptor.Rfc = arrDatosCliente(4)

        ' Type "P" always gets UsoCFDI "P01". Other types use the combo's selected value directly.
        If TipoComprobante33 = "P" Then
            oReceptor.UsoCFDI = "P01"
        Else
            oReceptor.UsoCFDI = cbUsoCfdi.SelectedValue
        End If

        ' When the customer RFC equals this fixed value, the residence from index 25 is always
        ' written. The registration number from index 26 is written only when it is not empty.
        If arrDatosCliente(4) = "XEXX010101000" Then
            If arrDatosCliente(26) <> "" Then
                oReceptor.NumRegIdTrib = arrDatosCliente(26)
            End If

            oReceptor.ResidenciaFiscal = arrDatosCliente(25)
            oReceptor.ResidenciaFiscalSpecified = True

        End If

        oComprobante.Receptor = oReceptor

        ' Concepts are gathered in a list and assigned as one array after the loop.
        Dim arrConceptos As New List(Of ComprobanteConcepto)

        ' Type "P" gets exactly one concept with quantity 1, fixed keys and zero amounts. The grid
        ' rows are ignored.
        If TipoComprobante33 = "P" Then

            Dim oConcepto As New ComprobanteConcepto
            oConcepto.Cantidad = 1
            oConcepto.ClaveProdServ = "84111506"
            oConcepto.ClaveUnidad = "ACT"
            oConcepto.Descripcion = "Pago"
            oConcepto.ValorUnitario = Format(0, "0")
            oConcepto.Importe = Format(0, "0")

            arrConceptos.Add(oConcepto)

        Else
            ' The loop variable i is also advanced inside the package branch. Part rows that
            ' follow a package row are consumed there and never become concepts of their own.
            For i = 0 To dgDetalle.Rows.Count - 1
                Dim oConcepto As New ComprobanteConcepto

                ' clUnidadMedida holds "key|name". The text before "|" becomes ClaveUnidad
                ' (trimmed) and the text after it, if any, becomes Unidad. "ABC|Box" gives "ABC"
                ' and "Box"; a value with no "|" gives an empty Unidad.
                Dim arrUnidad() As String = dgDetalle.Rows(i).Cells("clUnidadMedida").Value.ToString.Split("|")
                Dim ClaveUnidad As String = arrUnidad(0)
                Dim Unidad As String = ""
                If arrUnidad.Length > 1 Then
                    Unidad = arrUnidad(1)
                End If
                oConcepto.Unidad = Unidad
                ' Quantity is written with six decimals, so 2 becomes "2.000000". ValorUnitario
                ' below divides by this formatted text.
                oConcepto.Cantidad = Format(CDbl(dgDetalle.Rows(i).Cells("clCantidad").Value), "0.000000")
                oConcepto.ClaveProdServ = (dgDetalle.Rows(i).Cells("clClaveProdServ").Value)
                oConcepto.ClaveUnidad = arrUnidad(0).Trim
                Dim vConcepto As String = dgDetalle.Rows(i).Cells("clProducto").Value.ToString
                ' Descriptions longer than 1000 characters are cut to their first 999 characters.
                If vConcepto.Length > 1000 Then
                    vConcepto = vConcepto.Substring(0, 999)
                End If
                oConcepto.Descripcion = vConcepto
                ' Importe is the row's subtotal before discount, with two decimals.
                oConcepto.Importe = Format(CDbl(dgDetalle.Rows(i).Cells("clSubTotalSinDesc").Value), "0.00")
                oConcepto.NoIdentificacion = (dgDetalle.Rows(i).Cells("clIdentificador").Value)

                Dim ValorUnitario As Double
                ' The unit value is derived, not read. The formatted Importe is divided by the
                ' formatted Cantidad, rounded to 6 places, and formatted with
                ' CantidadCerosParaFormatPrecio. For example, "150.00" over "4.000000" gives 37.5.
                ValorUnitario = Math.Round(oConcepto.Importe / oConcepto.Cantidad, 6)
                oConcepto.ValorUnitario = Format(ValorUnitario, CantidadCerosParaFormatPrecio)

                ' Discount, customs data, property account, education complement, taxes and
                ' package parts are built only for types "I" and "E". Other types keep only the
                ' basic concept fields.
                If TipoComprobante33 = "I" Or TipoComprobante33 = "E" Then

                    Dim DescuentoPorcent As Double = CDbl(dgDetalle.Rows(i).Cells("clDescuento").Value)

                    ' The clDescuento cell value is written as the concept's discount with two
                    ' decimals. A zero value omits the attribute.
                    If DescuentoPorcent <> 0 Then
                        oConcepto.Descuento = Format(CDbl(DescuentoPorcent), "0.00")
                        oConcepto.DescuentoSpecified = True

                    Else
                        oConcepto.DescuentoSpecified = False

                    End If
                    ' clComplementoPedimento may hold several customs numbers separated by commas,
                    ' and each becomes one InformacionAduanera entry, so "A,B" gives two. The
                    ' parts are not trimmed, so a space after a comma stays in the number.
                    Dim InfoAduaneraPedimento As String = CStr(dgDetalle.Rows(i).Cells("clComplementoPedimento").Value)
                    If InfoAduaneraPedimento <> "" Then
                        Dim arrInfoAduanera As New List(Of ComprobanteConceptoInformacionAduanera)
                        Dim PedimentosAduana() As String = InfoAduaneraPedimento.Split(",")
                        For a As Integer = 0 To PedimentosAduana.Length - 1
                            Dim infoAduanera As New ComprobanteConceptoInformacionAduanera
                            infoAduanera.NumeroPedimento = PedimentosAduana(a)
                            arrInfoAduanera.Add(infoAduanera)
                        Next

                        oConcepto.InformacionAduanera = arrInfoAduanera.ToArray
                    End If
                    ' A non-empty clPredial cell adds a CuentaPredial node holding that number.
                    Dim Predial As String = CStr(dgDetalle.Rows(i).Cells("clPredial").Value)
                    If Predial <> "" Then

                        Dim oCuentaPredial As New ComprobanteConceptoCuentaPredial()
                        oCuentaPredial.Numero = Predial

                        oConcepto.CuentaPredial = oCuentaPredial
                    End If

                    Dim cNombreAlumno As String = CStr(dgDetalle.Rows(i).Cells("clNombreAlumno").Value)

                    ' A student name triggers the education complement. AgregarComplementoIEDU
                    ' builds one XmlElement from the name, CURP, level and authorization cells,
                    ' and it becomes the only element of ComplementoConcepto.Any.
                    If cNombreAlumno <> "" Then
                        Dim arrAny As New List(Of Xml.XmlElement)
                        'terminamos el complemento
                        Dim NombreAlumno As String = dgDetalle.Rows(i).Cells("clNombreAlumno").Value

                        Dim curp As String = dgDetalle.Rows(i).Cells("clCURP").Value
                        Dim nivelEdu As String = dgDetalle.Rows(i).Cells("clnivelEducativo").Value
                        Dim autRVOE As String = dgDetalle.Rows(i).Cells("clautRVOE").Value

                        Dim xmlIeimextranjero As Xml.XmlElement = AgregarComplementoIEDU(NombreAlumno, curp, nivelEdu, autRVOE)
                        arrAny.Add(xmlIeimextranjero)

                        Dim oComplemento As New ComprobanteConceptoComplementoConcepto
                        oComplemento.Any = arrAny.ToArray
                        oConcepto.ComplementoConcepto = oComplemento

                    End If

                    ' Concept taxes are built only when the discounted subtotal is positive. A
                    ' zero-amount row gets no Impuestos node at all.
                    If CDbl(dgDetalle.Rows(i).Cells("clSubTotalConDesc").Value) > 0 Then

                        Dim oImpuesto As New ComprobanteConceptoImpuestos
                        Dim Traslados As New List(Of ComprobanteConceptoImpuestosTraslado)

                        ' A clExento value of 0 means a taxed line: IVA is added with factor Tasa,
                        ' its amount and its rate. Any other value takes the exempt branch.
                        If CDbl(dgDetalle.Rows(i).Cells("clExento").Value) = 0 Then

                            Dim TasaIva As Double
                            TasaIva = CDbl(dgDetalle.Rows(i).Cells("clPorcientoIVA").Value)
                            Dim rTrasladoIVA As New ComprobanteConceptoImpuestosTraslado
                            rTrasladoIVA.Impuesto = "002"
                            ' The IVA base adds the IEPS amount to the discounted subtotal, so
                            ' 100.00 plus 8.00 of IEPS gives a base of "108.00".
                            rTrasladoIVA.Base = Format(CDbl(dgDetalle.Rows(i).Cells("clSubTotalConDesc").Value) + CDbl(dgDetalle.Rows(i).Cells("clIEPS").Value), "0.00")
                            rTrasladoIVA.Importe = Format(CDbl(dgDetalle.Rows(i).Cells("clIVA").Value), "0.00")
                            rTrasladoIVA.ImporteSpecified = True
                            ' The rate cell is written with six decimals, so 0.16 becomes
                            ' "0.160000".
                            rTrasladoIVA.TasaOCuota = Format(TasaIva, "0.000000")
                            rTrasladoIVA.TasaOCuotaSpecified = True
                            rTrasladoIVA.TipoFactor = c_TipoFactor.Tasa
                            Traslados.Add(rTrasladoIVA)
                        Else


                            Dim rTrasladoIVA As New ComprobanteConceptoImpuestosTraslado
                            rTrasladoIVA.Impuesto = "002"
                            rTrasladoIVA.Base = Format(CDbl(dgDetalle.Rows(i).Cells("clSubTotalConDesc").Value) + CDbl(dgDetalle.Rows(i).Cells("clIEPS").Value), "0.00")

                            ' Exempt transfers carry only Impuesto, Base and factor Exento.
                            ' Importe and TasaOCuota stay unspecified, so those attributes are
                            ' omitted.
                            rTrasladoIVA.TipoFactor = c_TipoFactor.Exento
                            Traslados.Add(rTrasladoIVA)


                        End If

                        ' IEPS is added as a second transfer only when it is positive. Its base is
                        ' the discounted subtotal alone, without IEPS.
                        If CDbl(dgDetalle.Rows(i).Cells("clIEPS").Value) > 0 Then

                            Dim TasaIeps As Double
                            TasaIeps = CDbl(dgDetalle.Rows(i).Cells("clPorcientoIEPS").Value)
                            Dim rTrasladoIeps As New ComprobanteConceptoImpuestosTraslado
                            rTrasladoIeps.Impuesto = "003"
                            rTrasladoIeps.Base = Format(CDbl(dgDetalle.Rows(i).Cells("clSubTotalConDesc").Value), "0.00")

                            rTrasladoIeps.Importe = Format(CDbl(dgDetalle.Rows(i).Cells("clIEPS").Value), "0.00")
                            rTrasladoIeps.ImporteSpecified = True
                            rTrasladoIeps.TasaOCuota = Format(TasaIeps, "0.000000")
                            rTrasladoIeps.TasaOCuotaSpecified = True
                            rTrasladoIeps.TipoFactor = c_TipoFactor.Tasa
                            Traslados.Add(rTrasladoIeps)

                        End If

                        ' Both IVA branches add one entry, so Traslados is never empty when this
                        ' check runs.
                        If Traslados.Count > 0 Then
                            oImpuesto.Traslados = Traslados.ToArray
                        End If

                        ' IVA retention and ISR retention are each added only when positive, both
                        ' on the discounted subtotal. If neither applies, Retenciones stays
                        ' Nothing and is not written.
                        Dim arrRetenciones As New List(Of ComprobanteConceptoImpuestosRetencion)

                        If CDbl(dgDetalle.Rows(i).Cells("clRetencionIVA").Value) > 0 Then
                            Dim rRet As New ComprobanteConceptoImpuestosRetencion
                            rRet.Impuesto = "002"
                            rRet.Base = Format(CDbl(dgDetalle.Rows(i).Cells("clSubTotalConDesc").Value), "0.00")
                            rRet.Importe = Format(CDbl(dgDetalle.Rows(i).Cells("clRetencionIVA").Value), "0.00")
                            rRet.TasaOCuota = Format(CDbl(dgDetalle.Rows(i).Cells("clPorcientoRetIVA").Value), "0.000000")
                            rRet.TipoFactor = c_TipoFactor.Tasa
                            arrRetenciones.Add(rRet)

                        End If

                        If CDbl(dgDetalle.Rows(i).Cells("clISR").Value) > 0 Then
                            Dim rRet As New ComprobanteConceptoImpuestosRetencion
                            rRet.Impuesto = "001"
                            rRet.Base = Format(CDbl(dgDetalle.Rows(i).Cells("clSubTotalConDesc").Value), "0.00")
                            rRet.Importe = Format(CDbl(dgDetalle.Rows(i).Cells("clISR").Value), "0.00")
                            rRet.TasaOCuota = Format(CDbl(dgDetalle.Rows(i).Cells("clPorcientoISR").Value), "0.000000")
                            rRet.TipoFactor = c_TipoFactor.Tasa
                            arrRetenciones.Add(rRet)

                        End If

                        If arrRetenciones.Count > 0 Then
                            oImpuesto.Retenciones = arrRetenciones.ToArray
                        End If

                        oConcepto.Impuestos = oImpuesto

                    End If

                    ' clesPaquete on a row is the number of part rows that follow it. For each
                    ' one, i is advanced and that row becomes a Parte. A value of 2 on row 5 turns
                    ' rows 6 and 7 into parts, and the outer loop resumes at row 8.
                    Dim esPaquete As Integer = dgDetalle.Rows(i).Cells("clesPaquete").Value
                    If esPaquete > 0 Then

                        Dim arrPartes As New List(Of ComprobanteConceptoParte)

                        For j = 0 To esPaquete - 1
                            i = i + 1
                            Dim oParte As New ComprobanteConceptoParte
                            oParte.ClaveProdServ = dgDetalle.Rows(i).Cells("clClaveProdServ").Value
                            oParte.NoIdentificacion = dgDetalle.Rows(i).Cells("clIdentificador").Value
                            oParte.Cantidad = Format(CDbl(dgDetalle.Rows(i).Cells("clCantidad").Value), "0.000000")
                            ' Parts reuse the parent row's Unidad, not a unit from their own row.
                            oParte.Unidad = Unidad
                            Dim Producto As String
                            ' Part descriptions have ".", "(", ")", "/", "®" and "™" removed
                            ' before the same 999-character cut.
                            Producto = dgDetalle.Rows(i).Cells("clProducto").Value.ToString.Replace(".", "").Replace("(", "").Replace(")", "").Replace("/", "").Replace("®", "").Replace("™", "")
                            If Producto.Length > 1000 Then
                                Producto = Producto.Substring(0, 999)
                            End If

                            oParte.Descripcion = Producto

                            ' A part's ValorUnitario and Importe are emitted only when non-zero;
                            ' otherwise their Specified flags stay false.
                            If CDbl(dgDetalle.Rows(i).Cells("clPrecioInicial").Value) <> 0 Then
                                oParte.ValorUnitario = Format(CDbl(dgDetalle.Rows(i).Cells("clPrecioInicial").Value), "0.00")
                                oParte.ValorUnitarioSpecified = True
                            Else

                                oParte.ValorUnitarioSpecified = False

                            End If

                            If CDbl(dgDetalle.Rows(i).Cells("clSubTotalSinDesc").Value) <> 0 Then
                                oParte.Importe = Format(CDbl(dgDetalle.Rows(i).Cells("clSubTotalSinDesc").Value), "0.00")
                                oParte.ImporteSpecified = True
                            Else

                                oParte.ImporteSpecified = False

                            End If


                            arrPartes.Add(oParte)
                        Next

                        ' The parts array is attached to the package concept, which itself goes
                        ' into the list below.
                        oConcepto.Parte = arrPartes.ToArray

                    End If

                End If


                arrConceptos.Add(oConcepto)

            Next
        End If

        oComprobante.Conceptos = arrConceptos.ToArray

        ' Invoice-level taxes apply only to types "I" and "E". The transferred total comes from
        ' dameTotalTrasladados, and the withheld total is the sum of the two retention text boxes.
        If TipoComprobante33 = "I" Or TipoComprobante33 = "E" Then
            Dim oImpuestos As New ComprobanteImpuestos
            'Traslado
            Dim SumaImportesTraslados As Double = dameTotalTrasladados()
            Dim SumaImportesRetenciones As Double = CDbl(txtTotalRetIVA.Text.Replace(",", "").Replace("$", "")) + CDbl(txtTotalISR.Text.Replace(",", "").Replace("$", ""))
            ' Each total is emitted only when positive.
            If SumaImportesTraslados > 0 Then
                oImpuestos.TotalImpuestosTrasladados = Format(SumaImportesTraslados, "0.00")
                oImpuestos.TotalImpuestosTrasladadosSpecified = True
            Else
                oImpuestos.TotalImpuestosTrasladadosSpecified = False
            End If

            If SumaImportesRetenciones > 0 Then

                oImpuestos.TotalImpuestosRetenidos = Format(SumaImportesRetenciones, "0.00")
                oImpuestos.TotalImpuestosRetenidosSpecified = True
            Else

                oImpuestos.TotalImpuestosRetenidosSpecified = False
            End If


            Dim arrTraslados As New List(Of ComprobanteImpuestosTraslado)

            ' The IVA breakdown is read from stored FacturasDetalle rows, not from the grid, so
            ' the saved detail must match what the concepts above were built from. The query skips
            ' exempt rows and rows whose esPaquete is -1, and returns one row per distinct rate,
            ' with a missing rate counted as 0. Rows of 16.00 and 8.00 at 0.16 give one transfer
            ' of "24.00" at "0.160000".
            If CDbl(txtTotalIVA.Text.Replace(",", "").Replace("$", "")) > 0 Then

                Using cnn As New SqlClient.SqlConnection(StringConection)
                    Try
                        Using cmd As New SqlClient.SqlCommand
                            With cmd
                                .CommandType = CommandType.Text
                                .CommandText = "SELECT sum(importeiva) as Importe, isnull(PorcientoIva,0) as tasa  " & _
                                                " FROM FacturasDetalle  " & _
                                                " where idFactura = @idFact and isnull(Exento,0) = 0 and isnull(esPaquete,0) <> -1 " & _
                                                " group by isnull(PorcientoIva,0)  "

                                .Parameters.AddWithValue("@idFact", txtidFactura.Text)
                                .Connection = cnn
                                If .Connection.State = ConnectionState.Closed Then
                                    .Connection.Open()
                                End If
                                Dim odrFact As SqlClient.SqlDataReader = .ExecuteReader
                                Using odrFact
                                    Do While odrFact.Read

                                        Dim Tasa As Double = odrFact("tasa")

                                        Dim oTrasladoIva As New ComprobanteImpuestosTraslado
                                        ' Each grouped sum becomes one "002" transfer with factor
                                        ' Tasa. No Base is set at this level.
                                        oTrasladoIva.Importe = Format(CDbl(odrFact("Importe")), "0.00")
                                        oTrasladoIva.Impuesto = "002"
                                        oTrasladoIva.TasaOCuota = Format(Tasa, "0.000000")
                                        oTrasladoIva.TipoFactor = c_TipoFactor.Tasa
                                        arrTraslados.Add(oTrasladoIva)

                                    Loop

                                End Using
                            End With
                        End Using
                    Catch ex As Exception
                        MessageBox.Show(ex.Message)
                        Return False

                    Finally
                        If cnn.State = ConnectionState.Open Then
                            cnn.Close()
                        End If
                    End Try
                End Using

            End If

            ' The IEPS breakdown works the same way: stored rows with IEPS above 0 are grouped by
            ' IEPS rate, giving one "003" transfer per rate.
            If CDbl(txtTotalIEPS.Text.Replace(",", "").Replace("$", "")) > 0 Then

                Using cnn As New SqlClient.SqlConnection(StringConection)
                    Try
                        Using cmd As New SqlClient.SqlCommand
                            With cmd
                                .CommandType = CommandType.Text
                                .CommandText = "SELECT sum(IEPS) as Importe, isnull(PorcientoIEPS,0) as tasa  " & _
                                                " FROM FacturasDetalle  " & _
                                                " where IEPS>0 and idFactura = @idFact " & _
                                                " group by isnull(PorcientoIEPS,0)  "

                                .Parameters.AddWithValue("@idFact", txtidFactura.Text)
                                .Connection = cnn
                                If .Connection.State = ConnectionState.Closed Then
                                    .Connection.Open()
                                End If
                                Dim odrFact As SqlClient.SqlDataReader = .ExecuteReader
                                Using odrFact
                                    Do While odrFact.Read

                                        Dim Tasa As Double = odrFact("tasa")

                                        Dim oTrasladoIeps As New ComprobanteImpuestosTraslado
                                        oTrasladoIeps.Importe = Format(CDbl(odrFact("Importe")), "0.00")
                                        oTrasladoIeps.Impuesto = "003"
                                        oTrasladoIeps.TasaOCuota = Format(Tasa, "0.000000")
                                        oTrasladoIeps.TipoFactor = c_TipoFactor.Tasa
                                        arrTraslados.Add(oTrasladoIeps)

                                    Loop

                                End Using
                            End With
                        End Using
                    Catch ex As Exception
                        MessageBox.Show(ex.Message)
                        Return False

                    Finally
                        If cnn.State = ConnectionState.Open Then
                            cnn.Close()
                        End If
                    End Try
                End Using

            End If

            If arrTraslados.Count > 0 Then
                ' IVA and IEPS transfers share one array, IVA first, in the order the queries
                ' return them.
                oImpuestos.Traslados = arrTraslados.ToArray
            End If

            ' The retention breakdown is built only when the combined retention total is positive.
            ' Each of the two queries sums over all the invoice's detail rows without grouping, so
            ' each adds one entry with an amount and a tax code but no rate.
            If SumaImportesRetenciones > 0 Then
                Dim arrRetenciones As New List(Of ComprobanteImpuestosRetencion)

                If CDbl(txtTotalRetIVA.Text.Replace(",", "").Replace("$", "")) > 0 Then

                    Using cnn As New SqlClient.SqlConnection(StringConection)
                        Try
                            Using cmd As New SqlClient.SqlCommand
                                With cmd
                                    .CommandType = CommandType.Text
                                    .CommandText = "SELECT sum(RetIva) as Importe  " & _
                                                    " FROM FacturasDetalle  " & _
                                                    " where idFactura =   @idFact "

                                    .Parameters.AddWithValue("@idFact", txtidFactura.Text)
                                    .Connection = cnn
                                    If .Connection.State = ConnectionState.Closed Then
                                        .Connection.Open()
                                    End If
                                    Dim odrFact As SqlClient.SqlDataReader = .ExecuteReader
                                    Using odrFact
                                        Do While odrFact.Read

                                            Dim oRetencion02 As New ComprobanteImpuestosRetencion
                                            oRetencion02.Importe = Format(CDbl(odrFact("Importe")), "0.00")
                                            oRetencion02.Impuesto = "002"
                                            arrRetenciones.Add(oRetencion02)

                                        Loop

                                    End Using
                                End With
                            End Using
                        Catch ex As Exception
                            MessageBox.Show(ex.Message)
                            Return False

                        Finally
                            If cnn.State = ConnectionState.Open Then
                                cnn.Close()
                            End If
                        End Try
                    End Using

                End If

                If CDbl(txtTotalISR.Text.Replace(",", "").Replace("$", "")) > 0 Then

                    Using cnn As New SqlClient.SqlConnection(StringConection)
                        Try
                            Using cmd As New SqlClient.SqlCommand
                                With cmd
                                    .CommandType = CommandType.Text
                                    .CommandText = "SELECT sum(ISR) as Importe  " & _
                                                    " FROM FacturasDetalle  " & _
                                                    " where idFactura =   @idFact "

                                    .Parameters.AddWithValue("@idFact", txtidFactura.Text)
                                    .Connection = cnn
                                    If .Connection.State = ConnectionState.Closed Then
                                        .Connection.Open()
                                    End If
                                    Dim odrFact As SqlClient.SqlDataReader = .ExecuteReader
                                    Using odrFact
                                        Do While odrFact.Read

                                            Dim oRetencion01 As New ComprobanteImpuestosRetencion
                                            oRetencion01.Importe = Format(CDbl(odrFact("Importe")), "0.00")
                                            oRetencion01.Impuesto = "001"
                                            arrRetenciones.Add(oRetencion01)

                                        Loop

                                    End Using
                                End With
                            End Using
                        Catch ex As Exception
                            MessageBox.Show(ex.Message)
                            Return False

                        Finally
                            If cnn.State = ConnectionState.Open Then
                                cnn.Close()
                            End If
                        End Try
                    End Using

                End If

                If arrRetenciones.Count > 0 Then
                    oImpuestos.Retenciones = arrRetenciones.ToArray
                End If

            End If

            ' The invoice-level Impuestos node is attached only if at least one breakdown array
            ' was filled. Otherwise the totals set above are dropped.
            If oImpuestos.Retenciones IsNot Nothing Or oImpuestos.Traslados IsNot Nothing Then
                oComprobante.Impuestos = oImpuestos
            End If

        End If

        ' One ComprobanteComplemento with no content is always appended.
        Dim arrComplementos As New List(Of ComprobanteComplemento)

        '****************** Agregamos el ultimo complemento *****************************************
        Dim cpOtros As New ComprobanteComplemento


        arrComplementos.Add(cpOtros)

        oComprobante.Complemento = arrComplementos.ToArray


        ' The "cfdi" and "xsi" prefixes are registered so that the output uses them. StreamWriter
        ' opened on a path creates or overwrites that file. Any failure while writing also shows
        ' the message and returns False.
        Try
            Dim myns As New Xml.Serialization.XmlSerializerNamespaces
            myns.Add("cfdi", "http://www.sat.gob.mx/cfd/3")
            myns.Add("xsi", "http://www.w3.org/2001/XMLSchema-instance")

            Dim mySerializer As New Xml.Serialization.XmlSerializer(GetType(Comprobante))
            Using myWriter As New IO.StreamWriter(vArchivoXML)
                mySerializer.Serialize(myWriter, oComprobante, myns)
                myWriter.Close()
            End Using

            ' Reaching this line means the whole object was serialized and the writer was closed.
            Return True
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Return False
        End Try
    End Function


End Class
