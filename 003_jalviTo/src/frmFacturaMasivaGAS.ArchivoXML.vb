' Creates, seals, stamps and prints a batch of invoices, one for each checked row of dgDetalle.
' btnTimbrar_Click writes the company private key to a pem file and reads the template data once.
' For each checked row it builds the XML with CrearArchivoXML, which draws its concepts from the
' dgPlantilla rows. It then derives the original string and seal, stores them in Facturas, stamps
' the file and records the UUID and XML path in FacturaMasivaDetalle. btnImprimir_Click must come
' afterwards: it reads the form-level EsCFD and the clUUID cells that stamping filled in. For
' stamped rows it adds the TFD original string and a QR image, then prints through ImprimirCFDI,
' which chooses a stored procedure from fnTipoDoc.
Imports System.Data
Imports System.Data.SqlClient
Imports System.IO
Imports System.Math
Imports System.Xml
Imports System.Xml.XPath
Imports System.Xml.Serialization
Imports System.Text.RegularExpressions
Imports System.Security.Cryptography
Imports Telerik.WinControls
Imports ThoughtWorks
Imports ThoughtWorks.QRCode
Imports System.Net.Mail
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports CrystalDecisions.ReportSource
Imports ClassDatos
Imports ClassDatos.datos
Imports ClassCFDi_RALNEZO_V32.CFDi32
Imports ClassCFDiv33
Imports ClassCFDiv33.CFDv33

Partial Public Class frmFacturaMasivaGAS
    Inherits Telerik.WinControls.UI.ShapedForm

    ''' <summary>
    ''' Builds one CFDI 3.3 Comprobante for a customer and serializes it to vArchivoXML. It
    ''' returns True only when the file was written. A failure in the tax query further down is
    ''' reported, and no file is written.
    ''' </summary>
    Private Function CrearArchivoXML(ByVal vArchivoXML As String, ByVal vidFactura As String, ByVal vFolio As String, ByVal vSerie As String, RFCCliente As String, NombreCliente As String, ByVal datosPlantilla As String(), ByVal Importe As String) As Boolean

        ' Copied from TasaIvaNeto further down, so the general TotalImpuestosTrasladados is
        ' written as 0.00 whenever a rate group is found.
        Dim vIVADetalles As Double
        Dim vTotalImpuestoTrasladados As Double

        Dim NuevoCFDI As Comprobante
        Dim XMLconceptos As List(Of ComprobanteConcepto)
        Dim conceptos As ComprobanteConcepto
        Dim XMLEmisor As ComprobanteEmisor
        Dim XMLconceptosImpuestosGeneral As ComprobanteImpuestos
        Dim ImpuestoTrasladosDetalle As ComprobanteImpuestosTraslado
        Dim XMLListaImpuestosT As List(Of ComprobanteImpuestosTraslado)
        Dim XMLReceptor As ComprobanteReceptor
        Dim XMLcomplemento As List(Of ComprobanteComplemento)
        Dim XMLDetalleIMpuestos As ComprobanteConceptoImpuestos
        Dim XMLListaImpuestosTrasladosDetalle As List(Of ComprobanteConceptoImpuestosTraslado)
        Dim ImpuestoTraslados As ComprobanteConceptoImpuestosTraslado

        Dim Complemento As ComprobanteComplemento

        Dim textoConcepto As String
        Dim cve As String()

        Dim ImporteConcepto As Double
        Dim tasaIva As Double
        Dim precioSinIva As Double
        Dim vHayIva As Boolean
        Dim tasaTraslado As Double

        Dim TasaIvaNeto As Double

        Dim ClaveUnidadADM As String
        Dim vUnidadTexto As String


        ' Importe arrives as text and is converted implicitly. Text that is not numeric throws
        ' here, outside any Try, so the exception reaches btnTimbrar_Click.
        ImporteConcepto = Importe
        ' With TasaIvaNeto fixed at zero, precioSinIva equals Importe. SubTotal and Total
        ' therefore carry the same figure, and every IVA importe written below is 0.00. Example:
        ' Importe "1160" gives SubTotal 1160.00 and Total 1160.00.
        TasaIvaNeto = 0.0
        precioSinIva = Importe - TasaIvaNeto

        NuevoCFDI = New Comprobante()
        NuevoCFDI.Version = "3.3"
        NuevoCFDI.TipoDeComprobante = c_TipoDeComprobante.I
        NuevoCFDI.NoCertificado = DatosEmpresaCertificado.Serie
        NuevoCFDI.Certificado = DatosEmpresaCertificado.Certificado

        NuevoCFDI.DescuentoSpecified = False
        ' Local clock time to the second, with no time-zone offset.
        NuevoCFDI.Fecha = Format(Now, "yyyy-MM-ddTHH:mm:ss") 'Fecha 
        NuevoCFDI.Folio = vFolio 'Folio y serie
        ' Serie stays Nothing for an empty value, so the serializer leaves the attribute out.
        If Not vSerie = "" Then
            NuevoCFDI.Serie = vSerie
        End If


        ' The template array is positional: index 1 feeds FormaPago, 2 feeds MetodoPago and 5
        ' feeds UsoCFDI.
        NuevoCFDI.FormaPago = datosPlantilla(1)
        NuevoCFDI.FormaPagoSpecified = True
        NuevoCFDI.LugarExpedicion = DatosEmpresa.CodigoPostal 'Lugar de expedicion 
        NuevoCFDI.MetodoPago = datosPlantilla(2)
        NuevoCFDI.MetodoPagoSpecified = True
        NuevoCFDI.Moneda = "MXN"
        NuevoCFDI.Sello = ""

        NuevoCFDI.SubTotal = Format(precioSinIva, "0.00")  'SubTotal
        NuevoCFDI.Total = Format(ImporteConcepto, "0.00")  'total

        NuevoCFDI.TipoCambioSpecified = False

        XMLEmisor = New ComprobanteEmisor()
        XMLEmisor.Rfc = DatosEmpresa.RFC
        ' The issuer name is only set when it is non-blank. Periods, parentheses and slashes are
        ' stripped before it is set.
        If Not DatosEmpresa.Nombre.Trim = "" Then
            XMLEmisor.Nombre = DatosEmpresa.Nombre.Replace(".", "").Replace("(", "").Replace(")", "").Replace("/", "")
        End If
        XMLEmisor.RegimenFiscal = DatosEmpresa.ClaveRegimenFiscal
        NuevoCFDI.Emisor = XMLEmisor

        XMLReceptor = New ComprobanteReceptor()

        XMLReceptor.Rfc = RFCCliente
        ' The receiver name gets the same character stripping, but it has no blank check, so a
        ' Nothing name throws here.
        XMLReceptor.Nombre = NombreCliente.Replace(".", "").Replace("(", "").Replace(")", "").Replace("/", "")
        XMLReceptor.UsoCFDI = datosPlantilla(5)

        NuevoCFDI.Receptor = XMLReceptor

        XMLconceptos = New List(Of ComprobanteConcepto)

        ' One concept is emitted per template row. Each takes the share of Importe that its row
        ' has in the template's subtotal, and the last one the remainder, so the concepts add up
        ' to SubTotal.
        Dim totalPlantilla As Double = dgPlantilla.Rows.Cast(Of DataGridViewRow)().Sum(Function(f) CDbl(f.Cells("clSubTotalConDesc").Value))
        ' restante starts at the full subtotal and shrinks by each allocated row, so the last row
        ' absorbs every rounding difference.
        Dim restante As Double = precioSinIva
        For r As Integer = 0 To dgPlantilla.Rows.Count - 1

            conceptos = New ComprobanteConcepto
            ' The unit cell holds "clave|texto". Without a pipe, Unidad is empty and only the
            ' clave is used. Example: "ABC|Texto" gives ClaveUnidad "ABC" and Unidad "Texto".
            cve = dgPlantilla.Rows(r).Cells("clUnidadMedida").Value.ToString().Split("|")
            ClaveUnidadADM = cve(0)
            vUnidadTexto = ""
            If cve.Length > 1 Then
                vUnidadTexto = cve(1)
            End If
            conceptos.Unidad = vUnidadTexto
            ' The cell must be numeric. The format string comes from the form-level
            ' CantidadCerosParaFormatCantidad.
            conceptos.Cantidad = Format(CDbl(dgPlantilla.Rows(r).Cells("clCantidad").Value), CantidadCerosParaFormatCantidad)
            conceptos.ClaveProdServ = dgPlantilla.Rows(r).Cells("clClaveProdServ").Value 'ClaveProdServ
            conceptos.ClaveUnidad = cve(0).Trim
            textoConcepto = dgPlantilla.Rows(r).Cells("clProducto").Value.ToString & " " & dgPlantilla.Rows(r).Cells("clObservaciones").Value.ToString
            ' A description longer than 1000 characters is cut to its first 999.
            If textoConcepto.Length > 1000 Then
                textoConcepto = textoConcepto.Substring(0, 999)
            End If
            conceptos.Descripcion = textoConcepto
            ' Worked example: precioSinIva 100 and three rows with subtotals 10, 20 and 30 (total
            ' 60). Row 0 gets Round(100*10/60, 2) = 16.67 and row 1 gets 33.33. The last row gets
            ' the remaining 50.00, so the rows sum to 100.00. If the template total is 0, row 0
            ' takes everything and the remaining rows get 0.00.
            Dim importeRenglon As Double = If(r < dgPlantilla.Rows.Count - 1 AndAlso totalPlantilla <> 0, Round(precioSinIva * CDbl(dgPlantilla.Rows(r).Cells("clSubTotalConDesc").Value) / totalPlantilla, 2), Round(restante, 2))
            restante -= importeRenglon
            conceptos.Importe = Format(importeRenglon, "0.00")
            conceptos.NoIdentificacion = dgPlantilla.Rows(r).Cells("clIdentificador").Value 'Identificador

            ' The unit value is computed from the already formatted Importe and Cantidad,
            ' converted back to numbers and rounded to six decimals. Example: 16.67 / 3 gives
            ' 5.556667.
            Dim valorU As Double = CDbl(Round((conceptos.Importe / conceptos.Cantidad), 6))
            conceptos.ValorUnitario = Format(valorU, "0.000000")
            conceptos.DescuentoSpecified = False

            XMLDetalleIMpuestos = New ComprobanteConceptoImpuestos
            XMLListaImpuestosTrasladosDetalle = New List(Of ComprobanteConceptoImpuestosTraslado)
            ' The row's IVA rate is written with six decimals, so 0.16 becomes "0.160000".
            tasaIva = dgPlantilla.Rows(r).Cells("clPorcientoIVA").Value
            ImpuestoTraslados = New ComprobanteConceptoImpuestosTraslado
            ImpuestoTraslados.Impuesto = "002"
            ' Base is this row's allocated share. Importe is TasaIvaNeto, so each concept's
            ' traslado shows 0.00 whatever its rate.
            ImpuestoTraslados.Base = Format(importeRenglon, "0.00")
            ImpuestoTraslados.Importe = Format(TasaIvaNeto, "0.00")
            ImpuestoTraslados.ImporteSpecified = True
            ImpuestoTraslados.TasaOCuota = Format(tasaIva, "0.000000")
            ImpuestoTraslados.TasaOCuotaSpecified = True
            ImpuestoTraslados.TipoFactor = c_TipoFactor.Tasa
            XMLListaImpuestosTrasladosDetalle.Add(ImpuestoTraslados)

            ' Exactly one traslado was added just above, so this condition holds on every pass.
            If XMLListaImpuestosTrasladosDetalle.Count > 0 Then
                XMLDetalleIMpuestos.Traslados = XMLListaImpuestosTrasladosDetalle.ToArray
            End If
            conceptos.Impuestos = XMLDetalleIMpuestos
            XMLconceptos.Add(conceptos)
        Next
        NuevoCFDI.Conceptos = XMLconceptos.ToArray

        XMLconceptosImpuestosGeneral = New ComprobanteImpuestos()

        vIVADetalles = TasaIvaNeto
        vTotalImpuestoTrasladados = 0.0
        vHayIva = False

        XMLListaImpuestosT = New List(Of ComprobanteImpuestosTraslado)

        ' Each IVA rate group for the invoice adds one general traslado, with the group's
        ' rate and importe 0.00. If the query fails, no file is written. If it returns no
        ' rows, no general Impuestos node is written.
        Using sqlcon As New SqlConnection(StringConection)
            Try
                Using sqlcmd As New SqlCommand()
                    With sqlcmd
                        .CommandType = CommandType.Text
                        ' The query groups the invoice's non-exempt detail lines by rate. It skips
                        ' lines with esPaquete -1 and lines with a zero PrecioInicial or
                        ' TotalDetalle. Only the tasa column is read below; the general traslado
                        ' amount comes from TasaIvaNeto.
                        .CommandText = "SELECT sum(importeiva) as Importe, isnull(PorcientoIva,0) as tasa  " _
                                    + " FROM FacturasDetalle  " _
                                    + " where idFactura = @idFact and isnull(Exento,0) = 0 and isnull(esPaquete,0) <> -1 and PrecioInicial<> 0 and TotalDetalle <> 0 " _
                                    + " group by isnull(PorcientoIva,0)  "
                        .Parameters.AddWithValue("@idFact", vidFactura)
                        .Connection = sqlcon
                        ' The connection is new, so it is opened here for the reader.
                        If .Connection.State = ConnectionState.Closed Then
                            .Connection.Open()
                        End If
                        Using sdr As SqlDataReader = .ExecuteReader
                            While sdr.Read
                                tasaTraslado = CDbl(sdr("tasa"))

                                ImpuestoTrasladosDetalle = New ComprobanteImpuestosTraslado
                                ImpuestoTrasladosDetalle.Importe = Format(TasaIvaNeto, "0.00")
                                ImpuestoTrasladosDetalle.Impuesto = "002"
                                ImpuestoTrasladosDetalle.TasaOCuota = Format(tasaTraslado, "0.000000")
                                ImpuestoTrasladosDetalle.TipoFactor = c_TipoFactor.Tasa
                                XMLListaImpuestosT.Add(ImpuestoTrasladosDetalle)
                                vHayIva = True
                            End While
                        End Using
                    End With
                End Using
            Catch ex As Exception
                ' Finally closes the connection before the False is returned. The caller then
                ' skips the whole row.
                MessageBox.Show(ex.Message)
                Return False
            Finally
                If sqlcon.State = ConnectionState.Open Then
                    sqlcon.Close()
                End If
            End Try
        End Using

        ' With no rate groups, Traslados stays Nothing and vHayIva stays False.
        If XMLListaImpuestosT.Count > 0 Then
            XMLconceptosImpuestosGeneral.Traslados = XMLListaImpuestosT.ToArray
        End If

        ' The total is written only when at least one rate group was read; otherwise the Specified
        ' flag keeps it out of the XML.
        If vHayIva = True Then
            XMLconceptosImpuestosGeneral.TotalImpuestosTrasladados = Format(vIVADetalles, "0.00")
            XMLconceptosImpuestosGeneral.TotalImpuestosTrasladadosSpecified = True
        Else
            XMLconceptosImpuestosGeneral.TotalImpuestosTrasladadosSpecified = False
        End If

        ' Retenciones is never set here. The general Impuestos node is therefore attached only
        ' when traslados or their total exist.
        If Not (XMLconceptosImpuestosGeneral.Retenciones Is Nothing And XMLconceptosImpuestosGeneral.Traslados Is Nothing And XMLconceptosImpuestosGeneral.TotalImpuestosTrasladadosSpecified = False And XMLconceptosImpuestosGeneral.TotalImpuestosRetenidosSpecified = False) Then
            NuevoCFDI.Impuestos = XMLconceptosImpuestosGeneral
        End If

        ' One empty Complemento element is included in every file.
        XMLcomplemento = New List(Of ComprobanteComplemento)
        Complemento = New ComprobanteComplemento
        XMLcomplemento.Add(Complemento)

        NuevoCFDI.Complemento = XMLcomplemento.ToArray

        Try
            ' Maps the cfdi and xsi prefixes so the serialized elements use those prefixes.
            Dim lNameSpace As New XmlSerializerNamespaces()
            lNameSpace.Add("cfdi", "http://www.sat.gob.mx/cfd/3")
            lNameSpace.Add("xsi", "http://www.w3.org/2001/XMLSchema-instance")
            Dim serializer2 As New XmlSerializer(GetType(Comprobante))
            ' StreamWriter creates or overwrites the file at vArchivoXML. A bad path or a
            ' serialization error is reported and yields False.
            Using writer As New StreamWriter(vArchivoXML)
                serializer2.Serialize(writer, NuevoCFDI, lNameSpace)
                writer.Close()
            End Using
            Return True
        Catch exp As Exception
            MessageBox.Show(exp.Message)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Adds up clIVA over the template rows whose clPorcientoIVA equals Tasa exactly, as a Double
    ''' comparison. With no match it returns 0, and with a negative sum it returns -1. Example: rows
    ''' (0.16, 16.00), (0.16, 8.00) and (0, 0) with Tasa 0.16 give 24.00.
    ''' </summary>
    Private Function dameImporteIVA(Tasa As Double) As Double

        Dim importeIVAacumulado As Double = 0.0

        For i As Integer = 0 To dgPlantilla.Rows.Count - 1

            If CDbl(dgPlantilla.Rows(i).Cells("clPorcientoIVA").Value) = Tasa Then
                importeIVAacumulado = importeIVAacumulado + CDbl(dgPlantilla.Rows(i).Cells("clIVA").Value)
            End If
        Next

        If importeIVAacumulado >= 0 Then
            Return importeIVAacumulado
        Else
            Return -1
        End If
    End Function

    Private Sub btnTimbrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTimbrar.Click

        Dim MesFactura As String = fnMesActual(Now)
        ' EsCFD is form-level state. btnImprimir_Click reads it later to choose between the CFDI
        ' and non-CFDI print paths.
        EsCFD = fnVerificarSiEsCFD(cbTipoDocumento.SelectedValue)

        If EsCFD = True Then
            ' Any previous key file is removed, then LlavePrivada is written fresh. During the
            ' loop the file therefore holds the current company's key, and it is removed again
            ' after the loop.
            If File.Exists(RutaAplicacion & "pkey.key.pem") Then

                File.Delete(RutaAplicacion & "pkey.key.pem")
            End If

            If Not File.Exists(RutaAplicacion & "pkey.key.pem") Then
                Using sw As New StreamWriter(RutaAplicacion & "pkey.key.pem")

                    sw.Write(DatosEmpresaCertificado.LlavePrivada)
                    sw.Close()
                End Using
            End If
        End If


        ' The template data is read once and shared by every row in the batch.
        arrDatosPlantilla = fnDameDatosPlantilla(cbPlantillaFactura.SelectedValue)

        ' Only rows with clFacturar checked are processed; all others are ignored.
        For i = 0 To dgDetalle.Rows.Count - 1
            If CBool(dgDetalle.Rows(i).Cells("clFacturar").Value) Then
                Dim ld_Id As Integer = dgDetalle.Rows(i).Cells("clidFactura").Value
                Dim uuid As String = ""
                Dim idCliente As Integer = dgDetalle.Rows(i).Cells("clidCliente").Value
                Dim folio As Integer = dgDetalle.Rows(i).Cells("clFolio").Value
                Dim serie As String = dgDetalle.Rows(i).Cells("clSerie").Value
                Dim ArchivoXML As String = dgDetalle.Rows(i).Cells("clRutaXML").Value
                Dim ImporteDetalle As String = dgDetalle.Rows(i).Cells("clImporte").Value

                If EsCFD = True Then
                    ' A False return skips the row completely: no seal, no stamp and no
                    ' FacturaMasivaDetalle update.
                    If Not CrearArchivoXML(ArchivoXML, ld_Id, folio, serie, dgDetalle.Rows(i).Cells("clRFC").Value, dgDetalle.Rows(i).Cells("clNombre").Value, arrDatosPlantilla, ImporteDetalle) Then
                        Continue For
                    End If
                    Dim vCadenaOriginal As String
                    Dim Archivoxslt1 As String

                    Archivoxslt1 = RutaAplicacion & "cadenaoriginal_3_3.xslt"
                    ' The order matters. The XML must be on disk before the original string is
                    ' taken from it, and the seal is written into that same file before it is
                    ' stamped.
                    vCadenaOriginal = GeneraCadenaOriginal33(ArchivoXML, Archivoxslt1)
                    Dim selloCFDI As String = CrearSello33()
                    ' Line feeds are removed so the seal is stored in the file and the table as
                    ' one unbroken line.
                    Dim selloDigital As String = selloCFDI.Replace(vbLf, "")
                    AplicarSello33(ArchivoXML, selloDigital)

                    'Guardar la cadena original en la tabla
                    Using sqlcon As New SqlConnection(StringConection)
                        sqlcon.Open()
                        Using sqlcmd As SqlCommand = sqlcon.CreateCommand

                            With sqlcmd
                                .Connection = sqlcon
                                .CommandType = CommandType.Text
                                Try
                                    ' A failed update is reported, and this row is not
                                    ' stamped.
                                    .CommandText = "Update Facturas Set CadenaOriginal = @CadenaOriginal, SelloDigital = @SelloDigital Where idFactura = @idFactura"
                                    .Parameters.AddWithValue("@CadenaOriginal", vCadenaOriginal)
                                    .Parameters.AddWithValue("@SelloDigital", selloDigital)
                                    .Parameters.AddWithValue("@idFactura", ld_Id)
                                    .ExecuteNonQuery()

                                Catch ex As Exception
                                    MessageBox.Show(ex.Message)
                                    ' Continue For leaves the Try, so Finally closes the
                                    ' connection and the Using blocks dispose before the next row.
                                    ' This row is not stamped.
                                    Continue For

                                Finally
                                    If sqlcon.State = ConnectionState.Open Then
                                        sqlcon.Close()
                                    End If
                                End Try
                            End With
                        End Using
                    End Using
                    ' The returned UUID goes into clUUID, which btnImprimir_Click checks to decide
                    ' whether to build the TFD string and QR image.
                    uuid = TimbradoRALNEZO(ArchivoXML, ld_Id)

                    dgDetalle.Rows(i).Cells("clUUID").Value = uuid
                End If



                ' This runs for every checked row, CFD or not. For non-CFD rows the UUID is
                ' written as an empty string.
                Using sqlcon As New SqlConnection(StringConection)
                    sqlcon.Open()
                    Using sqlcmd As SqlCommand = sqlcon.CreateCommand
                        With sqlcmd
                            .Connection = sqlcon
                            .CommandType = CommandType.Text

                            Try

                                ' The update matches on the batch id in txtidFacturaMasiva and on
                                ' the client, so every detail row for that client in the batch
                                ' gets these values. A failure is only reported, and the loop
                                ' continues.
                                .CommandText = "Update FacturaMasivaDetalle Set UUID=@UUID, idFactura=@idFactura, RutaXML=@RutaXML Where idFacturaMasiva =@idFacturaMasiva and  idCliente=@idCliente"
                                .Parameters.AddWithValue("@UUID", uuid)
                                .Parameters.AddWithValue("@idFactura", ld_Id)
                                .Parameters.AddWithValue("@RutaXML", ArchivoXML)
                                .Parameters.AddWithValue("@idFacturaMasiva", txtidFacturaMasiva.Text)
                                .Parameters.AddWithValue("@idCliente", idCliente)
                                .ExecuteNonQuery()

                            Catch ex As Exception
                                MessageBox.Show(ex.Message)

                            Finally
                                If sqlcon.State = ConnectionState.Open Then
                                    sqlcon.Close()
                                End If
                            End Try

                        End With
                    End Using
                End Using

            End If
        Next
        ' The key file exists only while the batch runs, and it is removed once the loop finishes
        ' normally.
        If EsCFD = True AndAlso File.Exists(RutaAplicacion & "pkey.key.pem") Then
            File.Delete(RutaAplicacion & "pkey.key.pem")
        End If
        ' A confirmation is shown only on the non-CFD path; stamping reports nothing here on
        ' success.
        If Not EsCFD Then
            ShowMessage("Documentos creados correctamente", DatosEmpresa.Nombre)
        End If
        ' A second click cannot happen until other code enables the button again.
        btnTimbrar.Enabled = False


    End Sub

    Private Sub btnImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprimir.Click

        Dim ArchivoPDF As String = ""
        Dim ArchivoXML1 As String = ""
        Dim CadenaOriginalTFD As String
        Dim TotalaImprimir As Integer = 0
        Dim vidFactura As String = ""
        Dim vidMasOBarra As String = ""
        Dim rutaCadenaOriginaldelTFD As String = ""
        Dim UUIDF As String = ""
        Dim Total As String = ""
        Dim vRFC As String = ""

        rutaCadenaOriginaldelTFD = RutaAplicacion & "cadenaoriginal_TFD_1_1.xslt"


        CadenaOriginalTFD = ""

        Dim TotalImprimir As Integer = 0
        ' Checked rows are counted first so the prompt and the progress label can show the total.
        For i = 0 To dgDetalle.Rows.Count - 1
            If CBool(dgDetalle.Rows(i).Cells("clFacturar").Value) Then
                TotalImprimir += 1

            End If
        Next

        ' The prompt is built from five parts: the fixed text, the count, a space, the document
        ' type name and the question.
        Dim ListaCadena(4) As String
        ListaCadena(0) = "Prepare la impresora. Se imprimirán "
        ListaCadena(1) = TotalImprimir.ToString
        ListaCadena(2) = " "
        ListaCadena(3) = cbTipoDocumento.Text
        ListaCadena(4) = ". ¿Desea continuar? "
        If MessageBox.Show(String.Concat(ListaCadena), DatosEmpresa.Nombre, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.No Then Return
        lblImprimiendo.Text = "imprimiendo  "
        lblImprimiendo.Visible = True
        ' EsCFD holds whatever btnTimbrar_Click last set.
        If EsCFD = True Then

            For i = 0 To dgDetalle.Rows.Count - 1

                If CBool(dgDetalle.Rows(i).Cells("clFacturar").Value) Then

                    ArchivoXML1 = dgDetalle.Rows(i).Cells("clRutaXML").Value
                    vidFactura = dgDetalle.Rows(i).Cells("clidFactura").Value
                    vRFC = dgDetalle.Rows(i).Cells("clRFC").Value
                    UUIDF = dgDetalle.Rows(i).Cells("clUUID").Value
                    Total = dgDetalle.Rows(i).Cells("clImporte").Value
                    ' String.Replace is case-sensitive and replaces every ".xml" in the path, not
                    ' only the extension.
                    ArchivoPDF = ArchivoXML1.Replace(".xml", ".pdf")

                    ' Only stamped rows get the TFD original string and the QR image. Unstamped
                    ' rows still reach ImprimirCFDI below.
                    If dgDetalle.Rows(i).Cells("clUUID").Value.ToString <> "" Then
                        CadenaOriginalTFD = GeneraCadenaOriginalTFD(ArchivoXML1, rutaCadenaOriginaldelTFD)

                        'Guardar la cadena original en la tabla
                        Using sqlcon As New SqlConnection(StringConection)
                            sqlcon.Open()
                            Using sqlcmd As SqlCommand = sqlcon.CreateCommand

                                With sqlcmd
                                    .Connection = sqlcon
                                    .CommandType = CommandType.Text

                                    Try
                                        .CommandText = "Update Facturas Set CadenaOriginalTFD = @CadenaOriginalTFD Where idFactura = @idFactura"
                                        .Parameters.AddWithValue("@CadenaOriginalTFD", If(CadenaOriginalTFD, ""))
                                        .Parameters.AddWithValue("@idFactura", vidFactura)
                                        .ExecuteNonQuery()

                                        Dim vSello As String
                                        vSello = DameSello(vidFactura)
                                        ' Only the last 8 characters of the seal go into the QR. A
                                        ' shorter seal is used whole.
                                        If vSello.Length > 8 Then
                                            vSello = Strings.Right(vSello, 8)
                                        End If
                                        generaImagenEncoder(vRFC, Total, UUIDF, vSello)

                                        ' The QR image is saved before ImprimirCFDI runs for
                                        ' this row. A failure in this block is reported, and
                                        ' the row is printed anyway.
                                        guardaarchivoEnBD(imagen, vidFactura)


                                    Catch ex As Exception
                                        MessageBox.Show(ex.Message)

                                    Finally
                                        If sqlcon.State = ConnectionState.Open Then
                                            sqlcon.Close()
                                        End If
                                    End Try
                                End With
                            End Using
                        End Using
                    End If
                    TotalaImprimir += 1
                    lblImprimiendo.Text = "imprimiendo " & TotalaImprimir.ToString & " de " & TotalImprimir.ToString

                    ' Prints and exports the PDF for this row, whether or not its QR block
                    ' succeeded.
                    ImprimirCFDI(vidFactura, ArchivoPDF)
                End If
            Next
        Else
            ' The non-CFDI path prints through ImprimirNoCFDI, with no original string and no QR
            ' image.
            For i = 0 To dgDetalle.Rows.Count - 1
                If CBool(dgDetalle.Rows(i).Cells("clFacturar").Value) Then
                    ArchivoXML1 = dgDetalle.Rows(i).Cells("clRutaXML").Value
                    vidFactura = dgDetalle.Rows(i).Cells("clidFactura").Value
                    vRFC = dgDetalle.Rows(i).Cells("clRFC").Value
                    ArchivoPDF = ArchivoXML1.Replace(".xml", ".pdf")
                    TotalaImprimir += 1
                    lblImprimiendo.Text = "imprimiendo " & TotalaImprimir.ToString & " de " & TotalImprimir.ToString
                    ImprimirNoCFDI(vidFactura, ArchivoPDF)
                End If
            Next
        End If

        lblImprimiendo.Visible = False

    End Sub

    ''' <summary>
    ''' Looks up the invoice's document type in two steps on one connection: first the type id, then
    ''' its name. Any exception, including a failed conversion of the result, returns an empty
    ''' string.
    ''' </summary>
    Public Function fnTipoDoc(ByVal idFac As Integer) As String
        Dim i As Integer = 0
        Dim query As String
        Dim queryTD As String
        Using sqlCnx As New SqlConnection(StringConection)
            Try
                query = "Select idTipoDocumento from Facturas Where idfactura = @idFactura"

                Using sqlCmd As New SqlCommand(query, sqlCnx)
                    sqlCmd.Parameters.AddWithValue("@idFactura", idFac)

                    sqlCnx.Open()

                    ' ExecuteScalar gives Nothing when no invoice matches. The implicit conversion
                    ' turns that into 0, which the second lookup then uses.
                    i = sqlCmd.ExecuteScalar
                End Using

                queryTD = "Select TipoDocumento from TipoDocumento Where idTipoDocumento = @idTipoDocumento"


                Using sqlCmdTD As New SqlCommand(queryTD, sqlCnx)
                    sqlCmdTD.Parameters.AddWithValue("@idTipoDocumento", i)

                    Return sqlCmdTD.ExecuteScalar
                End Using

            Catch ex As Exception
                Return ""

            Finally
                sqlCnx.Close()

            End Try
        End Using
    End Function

    Private Sub ImprimirCFDI(ByVal ld_idFactura As Integer, ByVal ld_ArchivoPDF As String)
        ' Uppercasing makes the checks below case-insensitive. An empty result from fnTipoDoc
        ' falls through to SPFactura.
        Dim TipoDoc As String = UCase(fnTipoDoc(ld_idFactura))
        Dim sqlcnx As New SqlConnection(StringConection)
        Dim dsFacturasCFDiRelacionados As DataSet

        Dim dsArchComplementoLeyendasFiscales As DataSet

        Dim Parfactura() As SqlParameter
        Dim dsFactura As DataSet

        Dim nomtab() As String
        Dim nomtabCFDiRelacionados() As String
        Dim nomtabLeyendasFiscales() As String

        Dim rptFactura As CrystalDecisions.CrystalReports.Engine.ReportDocument

        Dim vsp As String
        ' Only an exact "COMPROBANTE" selects the comprobante procedure. Any type containing
        ' "PAGO" selects the payment complement procedure, and everything else uses SPFactura.
        If TipoDoc = "COMPROBANTE" Then
            vsp = "SPImprimeComprobante"
        ElseIf TipoDoc.Contains("PAGO") Then
            vsp = "SPImprimeComplementoPagos"
        Else
            vsp = "SPFactura"
        End If

        Try

            ReDim nomtab(0)
            ReDim nomtabCFDiRelacionados(0)
            ReDim nomtabLeyendasFiscales(0)
            ReDim Parfactura(0)

            dsFactura = New DataSet()
            dsFacturasCFDiRelacionados = New DataSet()
            dsArchComplementoLeyendasFiscales = New DataSet()

            ' The same single-parameter array is reused for all three fills.
            Parfactura(0) = New SqlParameter("@idFactura", SqlDbType.Int)
            Parfactura(0).Value = ld_idFactura

            nomtab(0) = "tbl"
            SqlHelper.FillDataset(sqlcnx, CommandType.StoredProcedure, vsp, dsFactura, nomtab, Parfactura)


            nomtabCFDiRelacionados(0) = "CFDiRelacionados"
            SqlHelper.FillDataset(sqlcnx, CommandType.StoredProcedure, "SPFacturaCFDiRelacionado", dsFacturasCFDiRelacionados, nomtabCFDiRelacionados, Parfactura)

            nomtabLeyendasFiscales(0) = "ComplementoLeyendasFiscales"
            SqlHelper.FillDataset(sqlcnx, CommandType.StoredProcedure, "SPFacturaComplementoLeyendasFiscales", dsArchComplementoLeyendasFiscales, nomtabLeyendasFiscales, Parfactura)


            ' The report's main data source is replaced on every call with this invoice's "tbl"
            ' table.
            rptFactura = FormatoCFDi

            rptFactura.SetDataSource(dsFactura.Tables("tbl"))

            ' Subreport errors are swallowed, so the report still prints without that subreport's
            ' data.
            Try
                rptFactura.OpenSubreport("crFacturaCFDiRelacionados.rpt").SetDataSource(dsFacturasCFDiRelacionados.Tables("CFDiRelacionados"))
            Catch ex As Exception

            End Try

            Try
                rptFactura.OpenSubreport("crSubReporteComplementoLeyendasFiscales.rpt").SetDataSource(dsArchComplementoLeyendasFiscales.Tables("ComplementoLeyendasFiscales"))
            Catch ex As Exception

            End Try

            ' Prints one copy, uncollated, from the first page to the last (0, 0 means all pages).
            rptFactura.PrintToPrinter(1, False, 0, 0)

            ' The condition is always True. The export is skipped only when no PDF path was given.
            If True Then
                Dim DiskOpts As New DiskFileDestinationOptions()
                Dim rptOptions As ExportOptions = rptFactura.ExportOptions

                DiskOpts.DiskFileName = ld_ArchivoPDF
                With rptOptions
                    .DestinationOptions = DiskOpts
                    .ExportDestinationType = ExportDestinationType.DiskFile
                    .ExportFormatType = ExportFormatType.PortableDocFormat
                End With
                If Not ld_ArchivoPDF = "" Then
                    rptFactura.Export()
                End If

            End If

            ' The report is closed only after printing and export. An exception before this point
            ' skips the close, but Finally still disposes the connection.
            rptFactura.Close()
            rptFactura = Nothing

        Finally
            If Not sqlcnx Is Nothing Then
                sqlcnx.Dispose()
            End If
        End Try

    End Sub

End Class
