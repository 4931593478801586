' Builds a CFDI 3.3 Comprobante object for this invoice form and serializes it to an XML file.
' Amounts come from the form's text boxes and combos, issuer and certificate data from
' DatosEmpresa and DatosEmpresaCertificado, and receiver data from arrDatosCliente. Related UUIDs
' are read from the database when a relation type is set. CrearArchivoXML returns True once the
' file is written and False after showing a message when the query or the serialization fails. The
' button handler opens the related-CFDI dialog, and the Leave handler recomputes totals through
' ActualizaTotal.
Imports System.Data.SqlClient
Imports System.IO
Imports System.Security.Cryptography.X509Certificates
Imports System.Security.Cryptography
Imports System.Xml.Serialization
Imports ClassCFDiv33

Partial Public Class frmFacturaConstConDetalle33
    Inherits Telerik.WinControls.UI.ShapedForm

    ''' <summary>
    ''' Index 3 is used as the receiver name and index 4 as its RFC. It must be filled before
    ''' CrearArchivoXML runs, or a null or short array throws.
    ''' </summary>
    Public arrDatosCliente() As String

    ''' <summary>
    ''' txtRetIVA holds the retention rate as a percentage. txtRetIVAGeneral holds the retained
    ''' amount, and its value above zero decides whether retention nodes are written.
    ''' </summary>
    Friend WithEvents txtRetIVA As System.Windows.Forms.TextBox
    Friend WithEvents txtRetIVAGeneral As System.Windows.Forms.TextBox

    ''' <summary>
    ''' The Sello attribute is left empty in every branch, so the file written here carries no seal.
    ''' </summary>
    Private Function CrearArchivoXML(ByVal vArchivoXML As String) As Boolean
        ' Totals are parsed from display text by stripping commas and "$" and then converting
        ' implicitly, so "$1,234.50" becomes 1234.5. Text that is not numeric throws before any
        ' Try block is reached, and the exception propagates to the caller.
        Dim SubTotal As Double = txtSubTotalSinDescuento.Text.Replace(",", "").Replace("$", "")
        Dim TotalDescuento As Double = txtTotalDescuento.Text.Replace(",", "").Replace("$", "")
        Dim SubTotalConDesc As Double = txtSubTotalConDesc.Text.Replace(",", "").Replace("$", "")
        Dim TotalIVA As Double = txtIVAGeneral.Text.Replace(",", "").Replace("$", "")
        Dim TotalRetIVA As Double = txtRetIVAGeneral.Text.Replace(",", "").Replace("$", "")
        Dim Total As Double = txtTotalGeneral.Text.Replace(",", "").Replace("$", "")
        Dim vCondicionesPago As String
        ' A positive SelectedValue means a real condition was picked. Otherwise the string stays
        ' empty and CondicionesDePago is never set.
        If cbCondicionesPago.SelectedValue > 0 Then
            vCondicionesPago = cbCondicionesPago.Text
        Else
            vCondicionesPago = ""
        End If
        Dim comprobante As New Comprobante
        comprobante.Version = "3.3"
        ' TipoComprobante33 must match a member name of c_TipoDeComprobante, such as "I" or "P",
        ' or Enum.Parse throws.
        comprobante.TipoDeComprobante = [Enum].Parse(GetType(c_TipoDeComprobante), TipoComprobante33)
        comprobante.NoCertificado = DatosEmpresaCertificado.Serie
        comprobante.Certificado = DatosEmpresaCertificado.Certificado
        If vCondicionesPago <> "" Then
            comprobante.CondicionesDePago = vCondicionesPago
        End If

        ' The Specified flags tell XmlSerializer whether to write each optional attribute. A zero
        ' discount omits Descuento entirely instead of writing "0.00".
        If TotalDescuento <> 0 Then
            comprobante.Descuento = Format(TotalDescuento, "0.00")
            comprobante.DescuentoSpecified = True
        Else
            comprobante.DescuentoSpecified = False
        End If

        ' The date text is copied unchanged, so txtFechaSat must already hold the format the
        ' schema expects.
        comprobante.Fecha = txtFechaSat.Text
        comprobante.Folio = txtFolio.Text
        If txtSerie.Text.Length > 0 Then
            comprobante.Serie = txtSerie.Text
        End If
        ' "0" is the placeholder selection in the payment combos, and choosing it leaves the
        ' attribute out.
        If cbFormaPago.SelectedValue <> "0" Then
            comprobante.FormaPago = cbFormaPago.SelectedValue
            comprobante.FormaPagoSpecified = True
        Else
            comprobante.FormaPagoSpecified = False
        End If
        comprobante.LugarExpedicion = DatosEmpresa.CodigoPostal
        If cbMetodoPago.SelectedValue <> "0" Then
            comprobante.MetodoPago = cbMetodoPago.SelectedValue
            comprobante.MetodoPagoSpecified = True
        Else
            comprobante.MetodoPagoSpecified = False
        End If
        ' Type "P" gets fixed placeholders: "XXX" for Moneda and "0" for SubTotal and Total. Other
        ' types get two-decimal amounts, so 1500 becomes "1500.00".
        If TipoComprobante33 <> "P" Then
            comprobante.Moneda = "MXN"
            comprobante.Sello = ""
            comprobante.SubTotal = Format(SubTotal, "0.00")
            comprobante.Total = Format(Total, "0.00")
        Else
            comprobante.Moneda = "XXX" 'Cambiar en métodos
            comprobante.Sello = ""
            comprobante.SubTotal = Format(0, "0") 'Cambiar en métodos
            comprobante.Total = Format(0, "0") 'Cambiar en métodos
        End If


        comprobante.TipoCambioSpecified = False
        ' "0" means no relation type. Otherwise the UUIDs come from FacturasCFDiRelacionados for
        ' this invoice id. A failing query is shown to the user and reported as False.
        If txtTipoRelacion.Text.Trim <> "0" Then
            Dim ComprobanteCfdiRelacionados As New ComprobanteCfdiRelacionados
            ComprobanteCfdiRelacionados.TipoRelacion = txtTipoRelacion.Text.Trim
            Dim arrCFDiRelacionados As New List(Of ComprobanteCfdiRelacionadosCfdiRelacionado)
            Using SqlConnection1 As New SqlClient.SqlConnection(StringConection)
                Try
                    Using cmd As New SqlCommand
                        With cmd
                            .CommandType = CommandType.Text
                            ' The invoice id is passed as a parameter, so its text is never
                            ' concatenated into the SQL.
                            .CommandText = "SELECT UUID   FROM FacturasCFDiRelacionados   where idFactura = @idFact  "
                            .Parameters.AddWithValue("@idFact", txtidFactura.Text)
                            .Connection = SqlConnection1
                            If .Connection.State = ConnectionState.Closed Then
                                .Connection.Open()
                            End If
                            Using reader As SqlDataReader = .ExecuteReader()
                                Do While reader.Read()
                                    Dim cfdiRelacionado As New ComprobanteCfdiRelacionadosCfdiRelacionado
                                    cfdiRelacionado.UUID = reader("UUID")
                                    arrCFDiRelacionados.Add(cfdiRelacionado)
                                Loop
                            End Using
                        End With
                    End Using
                Catch ex As Exception
                    MessageBox.Show(ex.Message)
                    Return False
                Finally
                    ' The Finally block also runs on the Return False path, so the connection is
                    ' closed before the function exits.
                    If SqlConnection1.State = ConnectionState.Open Then SqlConnection1.Close()
                End Try
            End Using
            ' When the query returns no rows, CfdiRelacionados is still attached, holding an empty
            ' array.
            ComprobanteCfdiRelacionados.CfdiRelacionado = arrCFDiRelacionados.ToArray
            comprobante.CfdiRelacionados = ComprobanteCfdiRelacionados
        End If

        Dim Emisor As New ComprobanteEmisor
        Emisor.Rfc = DatosEmpresa.RFC
        If DatosEmpresa.Nombre.Trim <> "" Then
            ' Periods, parentheses and slashes are removed, so "Foo S.A. (Norte)" becomes "Foo SA
            ' Norte". A blank name leaves Nombre unset.
            Emisor.Nombre = DatosEmpresa.Nombre.Replace(".", "").Replace("(", "").Replace(")", "").Replace("/", "")
        End If
        Emisor.RegimenFiscal = DatosEmpresa.ClaveRegimenFiscal
        comprobante.Emisor = Emisor

        Dim Receptor As New ComprobanteReceptor
        ' The same punctuation stripping applies to the receiver name, and it runs without any
        ' blank check.
        Receptor.Nombre = arrDatosCliente(3).Replace(".", "").Replace("(", "").Replace(")", "").Replace("/", "")
        Receptor.Rfc = arrDatosCliente(4)
        ' Payment documents use a fixed usage code, while every other type takes the code from the
        ' combo.
        If TipoComprobante33 = "P" Then
            Receptor.UsoCFDI = "P01"
        Else
            Receptor.UsoCFDI = cbUsoCfdi.SelectedValue
        End If
        comprobante.Receptor = Receptor

        Dim arrConceptos As New List(Of ComprobanteConcepto)
        ' Payments get one fixed concept with zero amounts and no tax section. Every other type
        ' gets a single concept built from the form.
        If TipoComprobante33 = "P" Then
            Dim concepto As New ComprobanteConcepto

            concepto.Cantidad = 1
            concepto.ClaveProdServ = "84111506"
            concepto.ClaveUnidad = "ACT"
            concepto.Descripcion = "Pago"
            concepto.ValorUnitario = Format(0, "0")
            concepto.Importe = Format(0, "0")
            arrConceptos.Add(concepto)
            comprobante.Conceptos = arrConceptos.ToArray
        Else
            Dim concepto As New ComprobanteConcepto

            concepto.Cantidad = 1
            concepto.ClaveProdServ = txtClaveProdServ.Text
            concepto.ClaveUnidad = cbUnidadMedida.SelectedValue
            Dim varDesc As String = txtDescripcion.Text
            ' A description longer than 1000 characters is cut to its first 999.
            If varDesc.Length > 1000 Then
                varDesc = varDesc.Substring(0, 999)
            End If
            concepto.Descripcion = varDesc
            ' Both values equal the pre-discount subtotal because Cantidad is always 1.
            concepto.Importe = Format(SubTotal, "0.00")
            concepto.ValorUnitario = Format(SubTotal, "0.00")

            ' Only types "I" and "E" carry a concept-level discount and taxes. The document-level
            ' Impuestos block below is still built for every type other than "P".
            If TipoComprobante33 = "I" Or TipoComprobante33 = "E" Then

                If TotalDescuento <> 0 Then
                    concepto.Descuento = Format(TotalDescuento, "0.00")
                    concepto.DescuentoSpecified = True
                Else
                    concepto.DescuentoSpecified = False
                End If

                Dim ConceptoImpuestos As New ComprobanteConceptoImpuestos
                Dim ArrTraslados1 As New List(Of ComprobanteConceptoImpuestosTraslado)
                Dim vTasaIVA As Double = 0
                ' The box holds a percentage, so 16 becomes 0.16 and is written as "0.160000".
                vTasaIVA = txtIVA.Text / 100

                Dim Traslados1 As New ComprobanteConceptoImpuestosTraslado
                Traslados1.Impuesto = "002"
                ' Base is the subtotal after discount. Importe is TotalIVA taken from the form and
                ' is not recomputed as Base times rate.
                Traslados1.Base = Format(SubTotalConDesc, "")
                Traslados1.Importe = Format(TotalIVA, "0.00")
                Traslados1.ImporteSpecified = True
                Traslados1.TasaOCuota = Format(vTasaIVA, "0.000000")
                Traslados1.TasaOCuotaSpecified = True
                Traslados1.TipoFactor = c_TipoFactor.Tasa
                ArrTraslados1.Add(Traslados1)
                If ArrTraslados1.Count > 0 Then
                    ConceptoImpuestos.Traslados = ArrTraslados1.ToArray
                End If
                '
                'Retencion de IVA por General
                '
                If txtRetIVAGeneral.Text > 0 Then
                    Dim vTasaRetIVA As Double = 0
                    ' Same percentage rule as IVA: 4 becomes 0.04 and is written as "0.040000".
                    vTasaRetIVA = txtRetIVA.Text / 100

                    Dim ArrRetencion1 As New List(Of ComprobanteConceptoImpuestosRetencion)
                    Dim Retencion1 As New ComprobanteConceptoImpuestosRetencion

                    Retencion1.Impuesto = "002"
                    Retencion1.Base = Format(SubTotalConDesc, "")
                    Retencion1.Importe = Format(TotalRetIVA, "0.00")
                    Retencion1.TasaOCuota = Format(vTasaRetIVA, "0.000000")
                    Retencion1.TipoFactor = c_TipoFactor.Tasa
                    ArrRetencion1.Add(Retencion1)
                    If ArrRetencion1.Count > 0 Then
                        ConceptoImpuestos.Retenciones = ArrRetencion1.ToArray
                    End If
                End If
                concepto.Impuestos = ConceptoImpuestos

            End If
            arrConceptos.Add(concepto)
            comprobante.Conceptos = arrConceptos.ToArray

            ' The document-level summary repeats the form totals. TotalImpuestosRetenidos is
            ' always written, even when it is 0.00.
            Dim comprobanteImpuestos As New ComprobanteImpuestos
            comprobanteImpuestos.TotalImpuestosTrasladados = Format(TotalIVA, "0.00")
            comprobanteImpuestos.TotalImpuestosTrasladadosSpecified = True
            comprobanteImpuestos.TotalImpuestosRetenidos = Format(TotalRetIVA, "0.00")
            comprobanteImpuestos.TotalImpuestosRetenidosSpecified = True
            Dim arrTraslado As New List(Of ComprobanteImpuestosTraslado)
            Dim vTasaIVAFact As Double = 0
            ' The document-level rate comes from company configuration, not from txtIVA. When
            ' AplicaIVA is not 1 the rate is written as "0.000000" while Importe is still
            ' TotalIVA.
            If ContaConfiguracion.AplicaIVA = 1 Then
                vTasaIVAFact = DatosEmpresaImpuestos.IVA / 100
            End If

            Dim Traslado As New ComprobanteImpuestosTraslado
            Traslado.Importe = Format(TotalIVA, "0.00")
            Traslado.Impuesto = "002"
            Traslado.TasaOCuota = Format(vTasaIVAFact, "0.000000")
            Traslado.TipoFactor = c_TipoFactor.Tasa
            arrTraslado.Add(Traslado)

            comprobanteImpuestos.Traslados = arrTraslado.ToArray

            ' This is the same test used at concept level, so for "I" and "E" the concept-level
            ' and document-level retentions are emitted together.
            If txtRetIVAGeneral.Text > 0 Then
                Dim arrRet As New List(Of ComprobanteImpuestosRetencion)
                Dim Ret As New ComprobanteImpuestosRetencion
                Ret.Importe = Format(TotalRetIVA, "0.00")
                Ret.Impuesto = "002"
                arrRet.Add(Ret)
                comprobanteImpuestos.Retenciones = arrRet.ToArray
            End If
            comprobante.Impuestos = comprobanteImpuestos

        End If
        ' One empty Complemento element is always attached, whatever the document type.
        Dim arrComplemento As New List(Of ComprobanteComplemento)()
        Dim Complemento As New ComprobanteComplemento
        arrComplemento.Add(Complemento)
        comprobante.Complemento = arrComplemento.ToArray

        Try
            Dim ns As New XmlSerializerNamespaces
            ' These namespace mappings make the output use the "cfdi" and "xsi" prefixes instead
            ' of the serializer's default prefixes.
            ns.Add("cfdi", "http://www.sat.gob.mx/cfd/3")
            ns.Add("xsi", "http://www.w3.org/2001/XMLSchema-instance")
            Dim xmlSerial As New XmlSerializer(GetType(Comprobante))
            ' StreamWriter overwrites any existing file at the path, and IO errors are caught by
            ' the handler below.
            Using writer As New StreamWriter(vArchivoXML)
                xmlSerial.Serialize(writer, comprobante, ns)
                writer.Close()
            End Using
            Return True
        Catch excep As Exception
            MessageBox.Show(excep.Message)
            Return False
        End Try
    End Function

    Private Sub btnCFDiRelacionados_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCFDiRelacionados.Click
        ' The dialog receives the invoice id, the trimmed relation type and the document type.
        ' ShowDialog blocks until the user closes it.
        Dim fActRe As New frmCFDiRelacionadosEstimaciones33(txtidFactura.Text, txtTipoRelacion.Text.Trim, TipoComprobante33)
        fActRe.StartPosition = FormStartPosition.CenterScreen
        fActRe.ShowDialog()
    End Sub

    ''' <summary>
    ''' One handler serves both the subtotal and IVA boxes, so totals are recomputed after leaving
    ''' either one.
    ''' </summary>
    Private Sub txtSubTotalSinDescuento_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSubTotalSinDescuento.Leave, txtIVA.Leave
        ActualizaTotal()
    End Sub

End Class
