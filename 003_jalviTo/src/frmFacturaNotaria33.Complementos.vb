' Builds the CFDI 3.3 complements of a notary invoice inside an XML file on disk, then seals,
' stores and stamps it, and marks an invoice cancelled in the database. btnTimbrar_Click drives
' everything in a fixed order: it writes the private key to a temporary pem file, has the invoice
' XML created, adds local-tax, notary and payment complements as the data calls for, builds the
' original chain, seals, saves chain and seal, and finally calls the stamping routine. The steps
' share the XML path in txtRutaXML, the invoice id in txtidFacturaNotaria and the four notary data
' lists. CancelacionInternaBD is separate and only updates the database, the status label and the
' PDF beside the XML.
Imports Telerik.WinControls
Imports System
Imports System.Deployment
Imports System.Collections.Generic
Imports System.Diagnostics.Eventing
Imports System.Xml
Imports System.Xml.XPath
Imports System.Xml.Schema
Imports System.IO
Imports System.Web.Mail
Imports System.Xml.Serialization
Imports ClassCFDi
Imports ClassCFDi.ServicioSAT.Recepcion
Imports ClassCFDiv33
Imports ClassCFDiv33.ServicioSAT
Imports ClassCFDiv33.TFD
Imports System.Security.Cryptography.X509Certificates
Imports System.Security.Cryptography
Imports System.Security.Cryptography.Xml
Imports System.Web.Mail.MailMessage
Imports System.Web.Mail.MailAttachment
Imports System.Web.Mail.SmtpMail
Imports System.Data.SqlClient
Imports ClassDatos.datos
Imports Excel = Microsoft.Office.Interop.Excel
Imports System.Drawing.Printing
Imports System.Deployment.Application
Imports Ionic.Zip
Imports System.Net.Mail

Partial Public Class frmFacturaNotaria33
    Inherits Telerik.WinControls.UI.ShapedForm

    ''' <summary>
    ''' The notary complement is added only when all four of these lists hold at least one entry.
    ''' </summary>
    Public DatosOperacionList As List(Of TDatosOperacion)
    Public DatosInmuebleList As List(Of TDescripcionInmueble)
    Public DatosEnajenanteList As List(Of TDatosEnajenante)
    Public DatosAdquirienteList As List(Of TDatosAdquiriente)

    Friend WithEvents txtSelloDigital As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtCadenaOriginal As Telerik.WinControls.UI.RadTextBox
    ''' <summary>
    ''' Divides txtTotalIMCD to get the local retention rate.
    ''' </summary>
    Friend WithEvents txtSubTotalConDesc As System.Windows.Forms.TextBox
    Friend WithEvents btnImprimir As Telerik.WinControls.UI.RadButton
    Public WithEvents lblEstatus As System.Windows.Forms.Label
    ''' <summary>
    ''' Path of the invoice XML that every complement step loads and saves.
    ''' </summary>
    Friend WithEvents txtRutaXML As Telerik.WinControls.UI.RadTextBox
    ''' <summary>
    ''' A non-empty value here is what allows the PDF to be deleted on internal cancellation.
    ''' </summary>
    Friend WithEvents txtUUID As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents btnMail As Telerik.WinControls.UI.RadButton
    ''' <summary>
    ''' Local retention total; any value above zero turns on the local-tax complement.
    ''' </summary>
    Friend WithEvents txtTotalIMCD As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Reads the invoice's payment rows and, for each payment, its related documents. It serializes
    ''' the result and appends it under the first cfdi:Complemento of the file in txtRutaXML. A
    ''' database error shows a message and returns False, which makes the caller delete the key file
    ''' and stop. An error while inserting into the XML is only shown, and the function still
    ''' returns True.
    ''' </summary>
    Private Function AgregarComplementoPagos(vArchivoXML As String) As Boolean
        Try
            Dim ComplementoXML As New Pagos
            ComplementoXML.Version = "1.0"

            Dim lista_pago As New List(Of PagosPago)
            Using cnP As New SqlConnection(StringConection)
                Try
                    Using cmdP As New SqlCommand
                        With cmdP
                            .CommandType = CommandType.Text
                            ' isnull turns missing values into 0, '' or '0'. The checks below
                            ' treat these as "not present", so the matching optional attributes
                            ' stay unset.
                            .CommandText = "SELECT idComplementoPago  ,idFactura  ,idFormaPago  ,Moneda  ,FechaPago  ,NumOperacion  ,Monto  ,isnull(TipoCambio,0) as TipoCambio  ,isnull(RfcEmisorCtaOrd,'') as  RfcEmisorCtaOrd  ,isnull(NomBancoOrdExt,'') as NomBancoOrdExt  ,isnull(CtaOrdenante,'') as CtaOrdenante  ,isnull(RfcEmisorCtaBen,'') as RfcEmisorCtaBen  ,isnull(CtaBeneficiario,'') as CtaBeneficiario  ,isnull(TipoCadenaPago,'0') as TipoCadenaPago  ,isnull(CertPago,'') as CertPago  ,isnull(CadPago,'') as CadPago  ,isnull(SelloPago,'') as SelloPago  FROM FacturasComplementoPagos  Where idFactura = @idFactura  "
                            .Parameters.AddWithValue("@idFactura", txtidFacturaNotaria.Text)
                            .Connection = cnP
                            If .Connection.State = ConnectionState.Closed Then
                                .Connection.Open()
                            End If
                            Using drP As SqlDataReader = .ExecuteReader
                                While drP.Read
                                    Dim PagoXML As New PagosPago
                                    Dim idComplementoPago As Integer = drP("idComplementoPago")
                                    Dim fecha_p As Date = drP("FechaPago")
                                    PagoXML.FechaPago = fecha_p
                                    PagoXML.FormaDePagoP = drP("idFormaPago")
                                    PagoXML.MonedaP = drP("Moneda")
                                    ' The exchange rate is written only when it is positive. A
                                    ' stored 0 or NULL leaves TipoCambioPSpecified False, so it is
                                    ' omitted. A value of 19.5 is written as "19.50".
                                    If CDbl(drP("TipoCambio")) > 0 Then
                                        PagoXML.TipoCambioP = Format(CDbl(drP("TipoCambio")), "0.00")
                                        PagoXML.TipoCambioPSpecified = True
                                    Else
                                        PagoXML.TipoCambioPSpecified = False
                                    End If
                                    ' Rounded to two decimals as text, so 1234.567 becomes
                                    ' "1234.57".
                                    PagoXML.Monto = Format(CDbl(drP("Monto")), "0.00")

                                    PagoXML.NumOperacion = drP("NumOperacion")

                                    ' Each optional bank field is assigned only when the column is
                                    ' non-empty. Otherwise the property stays Nothing and the
                                    ' serializer leaves the attribute out.
                                    If drP("RfcEmisorCtaOrd") <> "" Then
                                        PagoXML.RfcEmisorCtaOrd = drP("RfcEmisorCtaOrd")
                                    End If
                                    If drP("NomBancoOrdExt") <> "" Then
                                        PagoXML.NomBancoOrdExt = drP("NomBancoOrdExt")
                                    End If
                                    If drP("CtaOrdenante") <> "" Then
                                        PagoXML.CtaOrdenante = drP("CtaOrdenante")
                                    End If
                                    If drP("RfcEmisorCtaBen") <> "" Then
                                        PagoXML.RfcEmisorCtaBen = drP("RfcEmisorCtaBen")
                                    End If
                                    If drP("CtaBeneficiario") <> "" Then
                                        PagoXML.CtaBeneficiario = drP("CtaBeneficiario")
                                    End If
                                    ' '0' is the isnull default, so a payment with no chain type
                                    ' gets TipoCadPagoSpecified False.
                                    If drP("TipoCadenaPago") <> "0" Then
                                        PagoXML.TipoCadPago = drP("TipoCadenaPago")
                                        PagoXML.TipoCadPagoSpecified = True
                                    Else
                                        PagoXML.TipoCadPagoSpecified = False
                                    End If
                                    If drP("CertPago") <> "" Then
                                        ' The certificate and the seal pass through
                                        ' stringToBase64ByteArray before they are assigned.
                                        PagoXML.CertPago = stringToBase64ByteArray(drP("CertPago"))
                                    End If
                                    If drP("CadPago") <> "" Then
                                        PagoXML.CadPago = drP("CadPago")
                                    End If
                                    If drP("SelloPago") <> "" Then
                                        PagoXML.SelloPago = stringToBase64ByteArray(drP("SelloPago"))
                                    End If
                                    ' A second connection is opened because drP is still reading
                                    ' on cnP. Without multiple active result sets, one connection
                                    ' allows only one open reader.
                                    Using cmdD As New SqlCommand
                                        Using cnD As New SqlConnection(StringConection)
                                            With cmdD
                                                .CommandText = "SELECT idComplementoPagoDetalle  ,idComplementoPago  ,idFacturaRelacionada  ,UUID  ,isnull(Serie,'') as Serie  ,Folio  ,MonedaDR  ,isnull(TipoCambioDR,0) as TipoCambioDR  ,isnull(idMetodoDePagoDR,'0') as idMetodoDePagoDR  ,isnull(NumParcialidad,0) as NumParcialidad  ,isnull(ImpSaldoAnt,0) as ImpSaldoAnt  ,isnull(ImpPagado,0) as ImpPagado  ,isnull(ImpSaldoInsoluto,0) as ImpSaldoInsoluto  FROM FacturasComplementoPagosDetalle  Where idComplementoPago = @idComplementoPago  "
                                                .Parameters.AddWithValue("@idComplementoPago", idComplementoPago)
                                                .Connection = cnD
                                                If .Connection.State = ConnectionState.Closed Then
                                                    .Connection.Open()
                                                End If
                                                Using drD As SqlDataReader = .ExecuteReader
                                                    ' When a payment has no detail rows,
                                                    ' DoctoRelacionado is left unset instead of becoming
                                                    ' an empty array.
                                                    If drD.HasRows Then
                                                        Dim lista_docto As New List(Of PagosPagoDoctoRelacionado)
                                                        While drD.Read
                                                            Dim doctoXML As New PagosPagoDoctoRelacionado
                                                            doctoXML.IdDocumento = drD("UUID")
                                                            If drD("Serie") <> "" Then
                                                                doctoXML.Serie = drD("Serie")
                                                            End If
                                                            doctoXML.Folio = drD("Folio")
                                                            doctoXML.MonedaDR = drD("MonedaDR")
                                                            ' The document exchange rate is marked as specified
                                                            ' only when it is non-zero.
                                                            If CDbl(drD("TipoCambioDR")) <> 0 Then
                                                                doctoXML.TipoCambioDR = drD("TipoCambioDR")
                                                                doctoXML.TipoCambioDRSpecified = True
                                                            End If
                                                            doctoXML.MetodoDePagoDR = drD("idMetodoDePagoDR")
                                                            ' A partiality number of 0, the isnull default,
                                                            ' leaves NumParcialidad unset.
                                                            If drD("NumParcialidad") <> "0" Then
                                                                doctoXML.NumParcialidad = drD("NumParcialidad")
                                                            End If
                                                            ' Previous balance and amount paid follow the same
                                                            ' rule: a zero value is omitted, and a non-zero
                                                            ' value is written with two decimals.
                                                            If CDbl(drD("ImpSaldoAnt")) <> 0 Then
                                                                doctoXML.ImpSaldoAnt = Format(CDbl(drD("ImpSaldoAnt")), "0.00")
                                                                doctoXML.ImpSaldoAntSpecified = True
                                                            End If
                                                            If CDbl(drD("ImpPagado")) <> 0 Then
                                                                doctoXML.ImpPagado = Format(CDbl(drD("ImpPagado")), "0.00")
                                                                doctoXML.ImpPagadoSpecified = True
                                                            End If
                                                            ' The unpaid balance is written when it is non-zero.
                                                            ' It is also written as "0.00" when the method is
                                                            ' PPD, so a fully settled PPD document still reports
                                                            ' its balance. For example, PPD with 0 gives "0.00",
                                                            ' while PUE with 0 gives no attribute.
                                                            If CDbl(drD("ImpSaldoInsoluto")) <> 0 Then
                                                                doctoXML.ImpSaldoInsoluto = Format(CDbl(drD("ImpSaldoInsoluto")), "0.00")
                                                                doctoXML.ImpSaldoInsolutoSpecified = True
                                                            Else
                                                                If drD("idMetodoDePagoDR") = "PPD" And CDbl(drD("ImpSaldoInsoluto")) = 0 Then
                                                                    doctoXML.ImpSaldoInsoluto = Format(CDbl(drD("ImpSaldoInsoluto")), "0.00")
                                                                    doctoXML.ImpSaldoInsolutoSpecified = True
                                                                End If
                                                            End If
                                                            lista_docto.Add(doctoXML)
                                                        End While
                                                        ' The collected documents are attached to the
                                                        ' current payment before it is added to lista_pago.
                                                        PagoXML.DoctoRelacionado = lista_docto.ToArray
                                                    End If  'hasrows
                                                    drD.Close()
                                                End Using
                                            End With
                                            If cnD.State = ConnectionState.Open Then
                                                cnD.Close()
                                            End If
                                        End Using
                                    End Using
                                    lista_pago.Add(PagoXML)
                                End While
                                drP.Close()
                            End Using
                        End With
                    End Using
                Catch ex As Exception
                    ' Any database failure ends the function here with False. Payments already
                    ' read are discarded, and nothing is written to the XML.
                    MessageBox.Show(ex.Message)
                    Return False
                Finally
                    If cnP.State = ConnectionState.Open Then
                        cnP.Close()
                    End If
                End Try

            End Using

            ComplementoXML.Pago = lista_pago.ToArray

            Try
                ' The serialized node belongs to another XmlDocument, so ImportNode copies it into
                ' doc1 before it is appended.
                Dim nodePagos As XmlNode = serializarPagos(ComplementoXML)
                Dim doc1 As New XmlDocument()
                doc1.Load(txtRutaXML.Text)

                ' Only the first cfdi:Complemento is used. If there is none, the indexer yields
                ' Nothing, AppendChild throws, and the catch below shows the message.
                Dim nodoComplemento1 As XmlNode = doc1.GetElementsByTagName("cfdi:Complemento")(0)
                nodoComplemento1.AppendChild(doc1.ImportNode(nodePagos, True))
                doc1.Save(txtRutaXML.Text)

            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try

            Return True
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Serializes the Pagos object into a fresh XmlDocument through an XPathNavigator writer. It
    ''' returns the document's first child, which the caller imports into the invoice.
    ''' </summary>
    Private Function serializarPagos(fact As Pagos) As XmlNode
        Dim ns As New XmlSerializerNamespaces()
        ' Binds the pago10 and xsi prefixes so the serialized element carries them.
        ' btnTimbrar_Click later removes these declarations from the element and puts them on the
        ' root.
        ns.Add("pago10", "http://www.sat.gob.mx/Pagos")
        ns.Add("xsi", "http://www.w3.org/2001/XMLSchema-instance")

        Dim xml As XmlSerializer = New XmlSerializer(fact.GetType)

        Dim doc As XmlDocument = New XmlDocument
        Dim navigator As XPathNavigator = doc.CreateNavigator
        Using writer As XmlWriter = navigator.AppendChild()
            writer.WriteStartDocument()
            xml.Serialize(writer, fact, ns)
            writer.WriteEndDocument()
            writer.Flush()
        End Using

        Return doc.FirstChild

    End Function

    ''' <summary>
    ''' Adds an implocal:ImpuestosLocales element with at most one IMCD retention and no transfers.
    ''' The file is loaded outside the Try, so a missing or malformed file throws to the caller
    ''' instead of returning False. Every other error returns False.
    ''' </summary>
    Private Function AgregarComplementoImpuestosLocales(ByVal vArchivoXML As String) As Boolean
        Dim doc As New XmlDocument()
        doc.Load(vArchivoXML)

        Try
            ' The element is created with the implocal prefix and namespace, and its own
            ' xsi:schemaLocation points at the implocal schema.
            Dim noloc As XmlElement = doc.CreateElement("implocal", "ImpuestosLocales", "http://www.sat.gob.mx/implocal")

            Dim schemaLocation As XmlAttribute
            schemaLocation = doc.CreateAttribute("xsi", "schemaLocation", "http://www.w3.org/2001/XMLSchema-instance")
            schemaLocation.Value = "http://www.sat.gob.mx/implocal http://www.sat.gob.mx/sitio_internet/cfd/implocal/implocal.xsd"
            noloc.Attributes.Append(schemaLocation)

            noloc.SetAttribute("version", "1.0")

            ' The retention total comes from txtTotalIMCD, and the transfer total is always
            ' "0.00".
            noloc.SetAttribute("TotaldeRetenciones", Format(CDbl(txtTotalIMCD.Text), "0.00"))
            noloc.SetAttribute("TotaldeTraslados", "0.00")

            ' The rate is a fraction, not a percentage, computed by implicit string-to-Double
            ' division. For example, 200 / 10000 gives 0.02, which is written as TasadeRetencion
            ' "0.02".
            Dim tasa As Double = txtTotalIMCD.Text / txtSubTotalConDesc.Text
            If txtTotalIMCD.Text > 0 Then
                Dim nodo1 As XmlElement = doc.CreateElement("implocal", "RetencionesLocales", "http://www.sat.gob.mx/implocal")
                nodo1.SetAttribute("ImpLocRetenido", "IMCD")
                nodo1.SetAttribute("TasadeRetencion", Format(tasa, "0.00"))
                ' Commas and the dollar sign are stripped before parsing, so "$1,200.00" becomes
                ' "1200.00".
                nodo1.SetAttribute("Importe", Format(CDbl(txtTotalIMCD.Text.Replace(",", "").Replace("$", "")), "0.00"))
                noloc.AppendChild(nodo1)
            End If

            ' Exit For limits the append to the first cfdi:Complemento. When no such element
            ' exists, noloc is never attached, yet the file is still saved and True is returned.
            Dim nodeCFDI As XmlNodeList = doc.GetElementsByTagName("cfdi:Complemento")
            Dim nodeComplemento As XmlNode
            For Each nodeComplemento In nodeCFDI
                nodeComplemento.AppendChild(noloc)
                Exit For
            Next

            doc.Save(txtRutaXML.Text)

            Return True
        Catch ex As Exception
            ' Any failure while building or saving returns False, and the caller then shows an
            ' error and deletes the key file.
            Return False
        End Try
    End Function

    ''' <summary>
    ''' The id argument is not used. The answer depends only on txtTotalIMCD compared with zero
    ''' through implicit conversion, so non-numeric text throws.
    ''' </summary>
    Private Function TieneDatosImpuestosLocales(ByVal id As String) As Boolean
        If txtTotalIMCD.Text > 0 Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' The order matters. The key file must exist before sealing. Complements must be in the XML
    ''' before the original chain is generated. The chain and seal are saved before stamping. On the
    ''' early exits shown, the key file is deleted before returning.
    ''' </summary>
    Private Sub btnTimbrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTimbrar.Click
        'Crear key.pem
        If File.Exists(RutaAplicacion + "pkey.key.pem") Then
            ' Any existing pem is deleted first, so the key written next always comes from the
            ' current DatosEmpresaCertificado.
            File.Delete(RutaAplicacion + "pkey.key.pem")
        End If
        If Not File.Exists(RutaAplicacion + "pkey.key.pem") Then
            Using oWrite As New StreamWriter(RutaAplicacion + "pkey.key.pem")
                oWrite.Write(DatosEmpresaCertificado.LlavePrivada)
                oWrite.Close()
            End Using
        End If
        Dim archivoXML = txtRutaXML.Text
        Dim rutaCadenaOriginal As String = RutaAplicacion + "cadenaoriginal_3_3.xslt"

        ' Nothing else runs unless CrearArchivoXML reports success for the path in txtRutaXML.
        If CrearArchivoXML(archivoXML) Then
            ' QuitarComplemento runs before AgregarComplemento, and the other complements are
            ' appended afterwards.
            QuitarComplemento(archivoXML)
            AgregarComplemento(archivoXML)
            If TieneDatosImpuestosLocales(txtidFacturaNotaria.Text.Trim) Then
                If Not AgregarComplementoImpuestosLocales(archivoXML) Then
                    datos.ShowErrorMessage("Error al agregar el complemento de impuestos locales", DatosEmpresa.Nombre)
                    File.Delete(RutaAplicacion + "pkey.key.pem")
                    Exit Sub
                End If
            End If
            ' And does not short-circuit, so all four Count properties are read even when the
            ' first is zero.
            If DatosOperacionList.Count > 0 And DatosAdquirienteList.Count > 0 And DatosEnajenanteList.Count > 0 And DatosInmuebleList.Count > 0 Then
                AgregarComplementoNotario(archivoXML)
                Dim doci As New XmlDocument
                doci.Load(archivoXML)
                ' The namespace and schemaLocation attributes are stripped from the notary element
                ' and re-declared on the root, so the prefix is declared only once at the top of
                ' the document.
                For Each nd As XmlNode In doci.GetElementsByTagName("notariospublicos:NotariosPublicos")
                    Dim atri As XmlAttribute = nd.Attributes("xmlns:notariospublicos")
                    nd.Attributes.Remove(atri)
                    atri = nd.Attributes("xsi:schemaLocation")
                    nd.Attributes.Remove(atri)
                    atri = nd.Attributes("xmlns:xsi")
                    nd.Attributes.Remove(atri)
                Next
                doci.DocumentElement.SetAttribute("xmlns:notariospublicos", "http://www.sat.gob.mx/notariospublicos")
                ' This replaces the root's whole schemaLocation. If the payment complement is also
                ' added, the value set at 333 replaces this one.
                doci.DocumentElement.SetAttribute("xsi:schemaLocation", "http://www.sat.gob.mx/cfd/3 http://www.sat.gob.mx/sitio_internet/cfd/3/cfdv33.xsd http://www.sat.gob.mx/notariospublicos http://www.sat.gob.mx/sitio_internet/cfd/notariospublicos/notariospublicos.xsd")
                doci.Save(archivoXML)
            End If
            If TieneComplementoPagos(txtidFacturaNotaria.Text.Trim) Then
                ' If the payment complement cannot be built, the key file is removed and timbrado
                ' stops before any chain or seal is produced.
                If Not AgregarComplementoPagos(archivoXML) Then File.Delete(RutaAplicacion + "pkey.key.pem") : Exit Sub
                Dim doci As New XmlDocument
                doci.Load(archivoXML)
                ' The same namespace hoisting as for the notary complement, applied to
                ' pago10:Pagos.
                For Each nd As XmlNode In doci.GetElementsByTagName("pago10:Pagos")
                    Dim atri As XmlAttribute = nd.Attributes("xmlns:pago10")
                    nd.Attributes.Remove(atri)
                    atri = nd.Attributes("xsi:schemaLocation")
                    nd.Attributes.Remove(atri)
                    atri = nd.Attributes("xmlns:xsi")
                    nd.Attributes.Remove(atri)
                Next
                doci.DocumentElement.SetAttribute("xmlns:pago10", "http://www.sat.gob.mx/Pagos")
                doci.DocumentElement.SetAttribute("xsi:schemaLocation", "http://www.sat.gob.mx/cfd/3 http://www.sat.gob.mx/sitio_internet/cfd/3/cfdv33.xsd http://www.sat.gob.mx/Pagos http://www.sat.gob.mx/sitio_internet/cfd/Pagos/Pagos10.xsd")
                doci.Save(archivoXML)
            End If


            ' The chain is generated only after every complement has been written, so it reflects
            ' the final XML, using the XSLT in the application folder.
            txtCadenaOriginal.Text = GeneraCadenaOriginal33(archivoXML, rutaCadenaOriginal)

            Dim sello As String = CrearSello33()
            ' The key file is deleted as soon as CrearSello33 returns, so it exists on disk only
            ' during the sealing steps.
            File.Delete(RutaAplicacion + "pkey.key.pem")
            ' Line feeds are removed from the seal before it is shown, applied to the XML and
            ' stored.
            txtSelloDigital.Text = sello.Replace(vbLf, "")
            AplicarSello33(archivoXML, txtSelloDigital.Text)
            'Guardar todo en la base de datos
            Using cnF As New SqlConnection(StringConection)
                cnF.Open()
                Using cmdF As SqlCommand = cnF.CreateCommand
                    cmdF.Connection = cnF
                    cmdF.CommandType = CommandType.Text
                    Try
                        ' Stores the chain and seal on the invoice row. If this fails, the message
                        ' is shown and stamping is skipped.
                        cmdF.CommandText = "Update Facturas Set CadenaOriginal = @CadenaOriginal, SelloDigital = @SelloDigital Where idFactura = @idFactura"
                        cmdF.Parameters.AddWithValue("@CadenaOriginal", txtCadenaOriginal.Text)
                        cmdF.Parameters.AddWithValue("@SelloDigital", txtSelloDigital.Text)
                        cmdF.Parameters.AddWithValue("@idFactura", txtidFacturaNotaria.Text)
                        cmdF.ExecuteNonQuery()
                    Catch ex As Exception
                        ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
                        Exit Sub

                    Finally
                        If cnF.State = ConnectionState.Open Then
                            cnF.Close()
                        End If
                    End Try

                End Using
            End Using
        Else
            ShowErrorMessage("Error al crear archivo XML", DatosEmpresa.Nombre)
            File.Delete(RutaAplicacion + "pkey.key.pem")
            Exit Sub
        End If

        ' After a successful stamp, mail is enabled, complements are locked and printing starts.
        ' On failure the opposite state is set, so complements can be edited and stamping retried.
        If TimbradoRALNEZO() Then
            btnMail.Enabled = True
            btnComplementos.Enabled = False
            btnImprimir.PerformClick()
        Else
            btnMail.Enabled = False
            btnComplementos.Enabled = True

        End If
    End Sub

    ''' <summary>
    ''' Marks the invoice as cancelled ('C', current date and reason) inside a transaction, then
    ''' updates the status label and disables collections. It also deletes the PDF stored next to
    ''' the XML.
    ''' </summary>
    Private Sub CancelacionInternaBD(ByVal vmotivo As String)
        Using cn As New SqlConnection(StringConection)
            cn.Open()
            Using cmd As SqlCommand = cn.CreateCommand
                Dim tran As SqlTransaction = cn.BeginTransaction
                cmd.Connection = cn
                cmd.Transaction = tran
                Try
                    With cmd
                        .CommandType = CommandType.Text
                        .CommandText = "UPDATE Facturas Set Estatus = 'C', FechaCancelacion=getdate(), MotivoCancelacion=@Motivo Where idFactura = @idFact"
                        .Parameters.AddWithValue("@idFact", txtidFacturaNotaria.Text)
                        .Parameters.AddWithValue("@Motivo", vmotivo)
                        cmd.ExecuteNonQuery()
                    End With
                    tran.Commit()

                    lblEstatus.Text = "Cancelada"
                    lblEstatus.BackColor = Color.Red
                    btnCobros.Enabled = False

                    'Borrar el archivo PDF en caso de que exista
                    Dim rutaPDF As String = ""
                    ' lblEstatus was just set to "Cancelada", so in practice only txtUUID decides
                    ' the outcome. The PDF path is the XML path with ".xml" replaced by ".pdf".
                    If txtUUID.Text <> "" And lblEstatus.Text = "Cancelada" Then
                        rutaPDF = txtRutaXML.Text.Replace(".xml", ".pdf")
                    End If
                    ' When no UUID exists, rutaPDF stays empty, and File.Exists returns False for
                    ' an empty path, so nothing is deleted.
                    If File.Exists(rutaPDF) Then
                        File.Delete(rutaPDF)
                    End If
                Catch ex As Exception
                    ' After Commit the transaction's Connection is Nothing. An exception raised by
                    ' the label or PDF steps therefore triggers neither a rollback nor a message.
                    If tran.Connection IsNot Nothing Then
                        tran.Rollback()
                        ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
                    End If
                Finally
                    If cn.State = ConnectionState.Open Then
                        cn.Close()
                    End If
                End Try

            End Using
        End Using
    End Sub
End Class
