' Builds, seals and stamps the electronic invoice XML for the record shown in the form, and for
' payment receipts adds a payments complement read from the database. The stamp button handler
' runs the steps in order: it writes the private key file, creates the XML, calls
' QuitarComplemento and AgregarComplemento, adds the payments and local-tax complements, builds
' the original chain and seal, deletes the key file, applies the seal, saves chain and seal to
' Facturas, and then stamps. TimbradoRALNEZO sends the sealed XML to the stamping web service,
' overwrites the file with the returned stamped XML, and records the UUID and stamp data in one
' transaction. The form's text boxes carry the invoice id, XML path and totals between these
' steps.
Imports ClassDatos.datos
Imports System.ServiceProcess
Imports System.IO
Imports ClassCFDiV33
Imports ThoughtWorks.QRCode.Codec
Imports System.Web

Partial Public Class frmFacturaConstConDetalle33
    Inherits Telerik.WinControls.UI.ShapedForm

    ''' <summary>
    ''' Set to True at the start of each stamping attempt in TimbradoRALNEZO.
    ''' </summary>
    Dim Buscando As Boolean
    ''' <summary>
    ''' Receipt type code. When it is "P", the stamp handler refuses to go on unless payment rows
    ''' exist, and then attaches the payments complement.
    ''' </summary>
    Public TipoComprobante33 As String

    ''' <summary>
    ''' A database read failure is shown and returns False. An XML failure is
    ''' shown but still returns True.
    ''' </summary>
    Private Function AgregarComplementoPagos(ByVal vArchivoXML As String) As Boolean
        Try
            ' The version written on the Pagos root. The stamp handler's schemaLocation points at
            ' the Pagos10 schema that matches it.
            Dim pagosComplemento As New Pagos
            pagosComplemento.Version = "1.0"
            Dim listPagos As New List(Of PagosPago)

            Using cnn As New SqlClient.SqlConnection(StringConection)
                Try
                    Using cmd As SqlClient.SqlCommand = New SqlClient.SqlCommand
                        With cmd
                            .CommandType = CommandType.Text
                            ' isnull turns absent optional columns into '', 0 or the string '0'.
                            ' The checks below can then test for those values instead of DBNull.
                            ' TipoCadenaPago defaults to '0', so "0" means there is no chain type.
                            .CommandText = "SELECT idComplementoPago  ,idFactura  ,idFormaPago  ,Moneda  ,FechaPago  ,NumOperacion  ,Monto  ,isnull(TipoCambio,0) as TipoCambio  ,isnull(RfcEmisorCtaOrd,'') as  RfcEmisorCtaOrd  ,isnull(NomBancoOrdExt,'') as NomBancoOrdExt  ,isnull(CtaOrdenante,'') as CtaOrdenante  ,isnull(RfcEmisorCtaBen,'') as RfcEmisorCtaBen  ,isnull(CtaBeneficiario,'') as CtaBeneficiario  ,isnull(TipoCadenaPago,'0') as TipoCadenaPago  ,isnull(CertPago,'') as CertPago  ,isnull(CadPago,'') as CadPago  ,isnull(SelloPago,'') as SelloPago  FROM FacturasComplementoPagos " &
                             " Where idFactura = @idFactura  "

                            .Parameters.AddWithValue("@idFactura", txtidFactura.Text)
                            .Connection = cnn
                            If .Connection.State = ConnectionState.Closed Then .Connection.Open()
                            Using _SDR As SqlClient.SqlDataReader = .ExecuteReader
                                Dim pagos As PagosPago
                                Dim idComplementoPago As Integer
                                Dim FechaPago As DateTime
                                While _SDR.Read
                                    pagos = New PagosPago
                                    idComplementoPago = _SDR("idComplementoPago")
                                    FechaPago = _SDR("FechaPago")
                                    pagos.FechaPago = FechaPago
                                    pagos.FormaDePagoP = _SDR("idFormaPago")
                                    pagos.MonedaP = _SDR("Moneda")
                                    ' A zero or null exchange rate sets TipoCambioPSpecified to
                                    ' False, which keeps the attribute out of the XML. A rate of
                                    ' 19.8567 is written as "19.86".
                                    If CDbl(_SDR("TipoCambio")) > 0 Then
                                        pagos.TipoCambioP = Format(CDbl(_SDR("TipoCambio")), "0.00")
                                        pagos.TipoCambioPSpecified = True
                                    Else
                                        pagos.TipoCambioPSpecified = False
                                    End If
                                    ' The amount is rounded to two decimals, so 1234.5 becomes
                                    ' "1234.50".
                                    pagos.Monto = Format(CDbl(_SDR("Monto")), "0.00")
                                    pagos.NumOperacion = _SDR("NumOperacion")
                                    ' Empty optional bank fields stay unassigned, which keeps them
                                    ' out of the serialized payment.
                                    If _SDR("RfcEmisorCtaOrd") <> "" Then pagos.RfcEmisorCtaOrd = _SDR("RfcEmisorCtaOrd")
                                    If _SDR("NomBancoOrdExt") <> "" Then pagos.NomBancoOrdExt = _SDR("NomBancoOrdExt")
                                    If _SDR("CtaOrdenante") <> "" Then pagos.CtaOrdenante = _SDR("CtaOrdenante")
                                    If _SDR("RfcEmisorCtaBen") <> "" Then pagos.RfcEmisorCtaBen = _SDR("RfcEmisorCtaBen")
                                    If _SDR("CtaBeneficiario") <> "" Then pagos.CtaBeneficiario = _SDR("CtaBeneficiario")
                                    If _SDR("TipoCadenaPago") <> "0" Then
                                        pagos.TipoCadPago = _SDR("TipoCadenaPago")
                                        pagos.TipoCadPagoSpecified = True
                                    Else
                                        pagos.TipoCadPagoSpecified = False
                                    End If
                                    ' The certificate and seal are stored as text and converted
                                    ' with stringToBase64ByteArray before they are assigned.
                                    If _SDR("CertPago") <> "" Then pagos.CertPago = stringToBase64ByteArray(_SDR("CertPago"))
                                    If _SDR("CadPago") <> "" Then pagos.CadPago = _SDR("CadPago")
                                    If _SDR("SelloPago") <> "" Then pagos.SelloPago = stringToBase64ByteArray(_SDR("SelloPago"))

                                    ' A separate connection is opened for each payment because the
                                    ' outer reader still holds cnn while it iterates.
                                    Using cnnDoctoRela As New SqlClient.SqlConnection(StringConection)
                                        Using cmdDoctoRela As SqlClient.SqlCommand = New SqlClient.SqlCommand
                                            With cmdDoctoRela
                                                .CommandText = "SELECT idComplementoPagoDetalle  ,idComplementoPago  ,idFacturaRelacionada  ,UUID  ,isnull(Serie,'') as Serie  ,Folio  ,MonedaDR  ,isnull(TipoCambioDR,0) as TipoCambioDR  ,isnull(idMetodoDePagoDR,'0') as idMetodoDePagoDR  ,isnull(NumParcialidad,0) as NumParcialidad  ,isnull(ImpSaldoAnt,0) as ImpSaldoAnt  ,isnull(ImpPagado,0) as ImpPagado  ,isnull(ImpSaldoInsoluto,0) as ImpSaldoInsoluto  FROM FacturasComplementoPagosDetalle " &
                 " Where idComplementoPago = @idComplementoPago  "

                                                .Parameters.AddWithValue("@idComplementoPago", idComplementoPago)
                                                .Connection = cnnDoctoRela
                                                If .Connection.State = ConnectionState.Closed Then .Connection.Open()
                                                Using _SDR2 As SqlClient.SqlDataReader = .ExecuteReader
                                                    ' If a payment has no related documents,
                                                    ' DoctoRelacionado is left unassigned.
                                                    If _SDR2.HasRows Then
                                                        Dim listDoctoRela As New List(Of PagosPagoDoctoRelacionado)
                                                        Dim docto As PagosPagoDoctoRelacionado
                                                        While _SDR2.Read
                                                            docto = New PagosPagoDoctoRelacionado
                                                            docto.IdDocumento = _SDR2("UUID")
                                                            If _SDR2("Serie") <> "" Then docto.Serie = _SDR2("Serie")
                                                            docto.Folio = _SDR2("Folio")
                                                            docto.MonedaDR = _SDR2("MonedaDR")
                                                            ' The related document's exchange rate is written
                                                            ' only when it is nonzero; otherwise its Specified
                                                            ' flag stays at its default.
                                                            If CDbl(_SDR2("TipoCambioDR")) <> 0 Then
                                                                docto.TipoCambioDR = _SDR2("TipoCambioDR")
                                                                docto.TipoCambioDRSpecified = True
                                                            End If
                                                            docto.MetodoDePagoDR = _SDR2("idMetodoDePagoDR")
                                                            ' A null or zero installment number, which isnull
                                                            ' returns as 0, leaves NumParcialidad unassigned.
                                                            If _SDR2("NumParcialidad") <> "0" Then docto.NumParcialidad = _SDR2("NumParcialidad")
                                                            If CDbl(_SDR2("ImpSaldoAnt")) <> 0 Then
                                                                docto.ImpSaldoAnt = Format(CDbl(_SDR2("ImpSaldoAnt")), "0.00")
                                                                docto.ImpSaldoAntSpecified = True
                                                            End If
                                                            If CDbl(_SDR2("ImpPagado")) <> 0 Then
                                                                docto.ImpPagado = Format(CDbl(_SDR2("ImpPagado")), "0.00")
                                                                docto.ImpPagadoSpecified = True
                                                            End If
                                                            ' A nonzero unpaid balance is always written. A zero
                                                            ' balance is written as "0.00" only when the method
                                                            ' is "PPD". For example, PPD with 0 gives "0.00",
                                                            ' while PUE with 0 omits the attribute.
                                                            If CDbl(_SDR2("ImpSaldoInsoluto")) <> 0 Then
                                                                docto.ImpSaldoInsoluto = Format(CDbl(_SDR2("ImpSaldoInsoluto")), "0.00")
                                                                docto.ImpSaldoInsolutoSpecified = True
                                                            ElseIf _SDR2("idMetodoDePagoDR") = "PPD" And CDbl(_SDR2("ImpSaldoInsoluto")) = 0 Then
                                                                docto.ImpSaldoInsoluto = Format(CDbl(_SDR2("ImpSaldoInsoluto")), "0.00")
                                                                docto.ImpSaldoInsolutoSpecified = True
                                                            End If
                                                            listDoctoRela.Add(docto)
                                                        End While
                                                        ' The array is assigned only after every related row
                                                        ' for this payment has been read.
                                                        pagos.DoctoRelacionado = listDoctoRela.ToArray
                                                    End If
                                                    _SDR2.Close()
                                                End Using
                                            End With
                                        End Using
                                        ' Closes the per-payment connection before the next
                                        ' payment row is processed.
                                        If cnnDoctoRela.State = ConnectionState.Open Then cnnDoctoRela.Close()
                                    End Using
                                    listPagos.Add(pagos)
                                End While
                                _SDR.Close()
                            End Using
                        End With

                    End Using
                Catch ex As Exception
                    ' A failure while reading or connecting returns False. The stamp handler then
                    ' deletes the key file and stops.
                    MessageBox.Show(ex.Message)
                    Return False
                Finally
                    If cnn.State = ConnectionState.Open Then cnn.Close()
                End Try
            End Using
            ' The array is empty when the invoice has no payment rows.
            pagosComplemento.Pago = listPagos.ToArray

            Try
                ' The payments object is serialized into its own document. The node must be
                ' imported into the invoice document before it can be appended there.
                Dim xPag As System.Xml.XmlNode = serializarPagos(pagosComplemento)
                Dim doc As Xml.XmlDocument = New Xml.XmlDocument
                ' Loads the same file the handler passes in as vArchivoXML, because both come from
                ' txtRutaXML.
                doc.Load(txtRutaXML.Text)
                ' Appends to the first cfdi:Complemento element found in the invoice.
                Dim complemento As Xml.XmlNode = doc.GetElementsByTagName("cfdi:Complemento")(0)
                complemento.AppendChild(doc.ImportNode(xPag, True))
                doc.Save(txtRutaXML.Text)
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
    ''' Serializes the Pagos object into a standalone XmlDocument through an XPathNavigator writer
    ''' and returns the document's first child node. The registered prefixes make the element use
    ''' pago10 and declare xmlns:pago10 and xmlns:xsi on the element itself. The stamp handler later
    ''' strips those declarations from the node and declares them on the invoice root.
    ''' </summary>
    Private Function serializarPagos(ByVal fact As Pagos) As System.Xml.XmlNode
        Dim xmlnsEsp As New System.Xml.Serialization.XmlSerializerNamespaces()
        xmlnsEsp.Add("pago10", "http://www.sat.gob.mx/Pagos")

        xmlnsEsp.Add("xsi", "http://www.w3.org/2001/XMLSchema-instance")
        Dim writer As System.Xml.Serialization.XmlSerializer = New System.Xml.Serialization.XmlSerializer(fact.GetType)
        Dim doc As New System.Xml.XmlDocument
        Dim nav As System.Xml.XPath.XPathNavigator = doc.CreateNavigator()

        ' The writer must be disposed before doc.FirstChild is read, because a navigator's
        ' AppendChild writer inserts its content only when it is closed.
        Using xwrite As System.Xml.XmlWriter = nav.AppendChild()
            xwrite.WriteStartDocument()
            writer.Serialize(xwrite, fact, xmlnsEsp)
            xwrite.WriteEndDocument()
            xwrite.Flush()
        End Using

        Return doc.FirstChild
    End Function

    Private Sub btnTimbrar_Click(sender As Object, e As EventArgs) Handles btnTimbrar.Click

        ' The key file is rewritten from DatosEmpresaCertificado on every click, so it always
        ' holds the current certificate's key. Each early Exit Sub branch deletes it again, and so
        ' does the normal path right after the seal is created.
        If System.IO.File.Exists(RutaAplicacion & "pkey.key.pem") = True Then
            File.Delete(RutaAplicacion & "pkey.key.pem")
        End If
        If System.IO.File.Exists(RutaAplicacion & "pkey.key.pem") = False Then
            Using writer As New StreamWriter(RutaAplicacion & "pkey.key.pem")
                writer.Write(DatosEmpresaCertificado.LlavePrivada)
                writer.Close()
            End Using
        End If

        Dim nombreArchivoXML As String = txtRutaXML.Text
        Dim CadenaSAT As String = RutaAplicacion & "cadenaoriginal_3_3.xslt"
        Dim TieneComplementoPago As Boolean = False
        Dim ArchivoCreadoCorrectamente As Boolean = False
        ' Payment rows are checked before the XML is created, so the "P" branch below can stop at
        ' once when there are none.
        TieneComplementoPago = TieneComplementoPagos(txtidFactura.Text.Trim)
        ArchivoCreadoCorrectamente = CrearArchivoXML(nombreArchivoXML)

        If ArchivoCreadoCorrectamente = True Then
            ' The complement is removed and then added again before any other complement is
            ' appended. AgregarComplementoPagos appends to the first cfdi:Complemento element.
            QuitarComplemento(nombreArchivoXML)
            AgregarComplemento(nombreArchivoXML)
            ' Only payment receipts ("P") get the payments complement. A "P" receipt without
            ' payment rows is rejected and not stamped.
            If TipoComprobante33 = "P" Then
                If TieneComplementoPago = True Then
                    If AgregarComplementoPagos(nombreArchivoXML) = False Then
                        File.Delete(RutaAplicacion & "pkey.key.pem")
                        Exit Sub
                    End If
                    Dim doc As New Xml.XmlDocument
                    doc.Load(nombreArchivoXML)
                    ' Moves the namespace declarations off every pago10:Pagos node. The removed
                    ' xmlns:pago10, xsi:schemaLocation and xmlns:xsi attributes are then declared
                    ' once on the document root.
                    For Each node As Xml.XmlNode In doc.GetElementsByTagName("pago10:Pagos")
                        Dim attr As Xml.XmlAttribute
                        attr = node.Attributes("xmlns:pago10")
                        node.Attributes.Remove(attr)
                        attr = node.Attributes("xsi:schemaLocation")
                        node.Attributes.Remove(attr)
                        attr = node.Attributes("xmlns:xsi")
                        node.Attributes.Remove(attr)
                    Next
                    doc.DocumentElement.SetAttribute("xmlns:pago10", "http://www.sat.gob.mx/Pagos")
                    ' The combined schemaLocation lists two namespace/schema pairs: the base
                    ' invoice pair and the Pagos pair.
                    doc.DocumentElement.SetAttribute("xsi:schemaLocation", "http://www.sat.gob.mx/cfd/3 http://www.sat.gob.mx/sitio_internet/cfd/3/cfdv33.xsd http://www.sat.gob.mx/Pagos http://www.sat.gob.mx/sitio_internet/cfd/Pagos/Pagos10.xsd")
                    doc.Save(nombreArchivoXML)
                Else
                    ShowErrorMessage("El comprobante de Pagos no tiene ningun pago asociado. Revise.", DatosEmpresa.Nombre)
                    File.Delete(RutaAplicacion & "pkey.key.pem")
                    Exit Sub
                End If
            End If


            ' The local-tax complement is added only when the form's local retention and transfer
            ' totals add up to more than zero.
            If TieneDatosImpuestosLocales(txtidFactura.Text.Trim) Then
                If Not AgregarComplementoImpuestosLocales(nombreArchivoXML) Then
                    ShowErrorMessage("Error al agregar el complemento de impuestos locales", DatosEmpresa.Nombre)
                    File.Delete(RutaAplicacion & "pkey.key.pem")
                    Exit Sub
                End If
            End If

            ' The original chain is generated from the saved file with the XSLT in RutaAplicacion.
            ' It must run after all complement edits, because later edits to the file would not be
            ' reflected in the chain.
            txtCadenaOriginal.Text = GeneraCadenaOriginal33(nombreArchivoXML, CadenaSAT)
            Dim selloCFDI As String = CrearSello33()
            File.Delete(RutaAplicacion & "pkey.key.pem")
            ' Line feeds are removed from the seal before it is shown, applied to the XML and
            ' stored.
            txtSelloDigital.Text = selloCFDI.Replace(vbLf, "")
            AplicarSello33(nombreArchivoXML, txtSelloDigital.Text)
            ' The chain and seal are saved to Facturas before stamping, so they are kept even when
            ' the stamp fails. A database error here exits before stamping.
            Using cnn As New SqlClient.SqlConnection(StringConection)
                cnn.Open()
                Using cmd As SqlClient.SqlCommand = cnn.CreateCommand
                    With cmd
                        .Connection = cnn
                        .CommandType = CommandType.Text
                        Try
                            cmd.CommandText = "Update Facturas Set CadenaOriginal = @CadenaOriginal,SelloDigital = @SelloDigital Where idFactura = @idFactura"
                            cmd.Parameters.AddWithValue("@CadenaOriginal", txtCadenaOriginal.Text)
                            cmd.Parameters.AddWithValue("@SelloDigital", txtSelloDigital.Text)
                            cmd.Parameters.AddWithValue("@idFactura", txtidFactura.Text)
                            cmd.ExecuteNonQuery()
                        Catch ex As Exception
                            ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
                            Exit Sub

                        Finally
                            If cnn.State = ConnectionState.Open Then cnn.Close()
                        End Try
                    End With
                End Using
            End Using

        Else
            ShowErrorMessage("Error al crear archivo XML", DatosEmpresa.Nombre)
            File.Delete(RutaAplicacion & "pkey.key.pem")
            Exit Sub
        End If

        ' After a successful stamp, mail is enabled, complements are locked and printing is
        ' triggered. After a failure, complements stay editable.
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
    ''' Sends the sealed XML file to the stamping web service and returns True only when the
    ''' response carries a nonempty UUID. The early exits for no connection or no stamps return the
    ''' default False. On success it overwrites the XML file with the stamped version, decrements
    ''' the stamp count and records the stamp in the database.
    ''' </summary>
    Private Function TimbradoRALNEZO() As Boolean
        Cursor.Current = Cursors.WaitCursor
        Dim Msj As String = ""
        Dim QRCodr As String
        Dim TimbresDisponibles As Integer
        Dim Codigo As String = ""
        Dim Resultado As Boolean = False

        Buscando = True
        Dim sello, noCer, fechaTim, uuid, rfcPac, xmlStr, codEstatus As String

        If IsConnectionAvailable() = False Then
            ShowErrorMessage("No hay conexion a internet, reintente cuando se solucione el problema.", DatosEmpresa.Nombre)
            Cursor.Current = Cursors.Default
            Exit Function
        End If
        ' A result of zero stops the stamp. The same value is later stored as idEmpresaTimbre in
        ' MovimientosTimbres.
        TimbresDisponibles = fnTimbreDisponible()
        If TimbresDisponibles = 0 Then
            ShowErrorMessage("Se agotaron los timbres. " & DatosEmpresa.MensajeProveedor, DatosEmpresa.Nombre)
            Cursor.Current = Cursors.Default
            Exit Function
        End If
        ' cfdiBase holds the XML path. The stamped XML returned by the service overwrites this
        ' same file.
        cfdiBase = txtRutaXML.Text
        sello = ""
        noCer = ""
        fechaTim = ""
        uuid = ""
        codEstatus = ""
        rfcPac = ""

        Dim xmlCfdi As New Xml.XmlDocument
        xmlCfdi.Load(cfdiBase)

        Dim objFacturar As New com.talbezo.timbradodcs.FacturacionRALNEZO
        Dim respt() As String

        Try
            ' The indices read below use the response array this way: 0 is the stamped XML or an
            ' error text, 1 the UUID, 2 the stamp date, 3 the seal, 4 the certificate number and 5
            ' the PAC RFC.
            respt = objFacturar.TimbrarCFDI(xmlCfdi.OuterXml, DatosEmpresa.RFC, "YOUR_SERVICE_PASSWORD", "WebUser", 1, CInt("1"))
        Catch ex As Exception
            ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Cursor.Current = Cursors.Default
            Return False
        End Try
        ' A short response makes the index reads throw. The catch then shows respt(0) as the
        ' message. For example, a one-element error reply fails at respt(3), and its only element
        ' is displayed.
        Try
            sello = respt(3)
            noCer = respt(4)
            fechaTim = respt(2)
            uuid = respt(1)
            xmlStr = respt(0)
            rfcPac = respt(5)
            txtUUID.Text = uuid
            ' An empty UUID leaves Resultado False with no message, and the file is left
            ' unchanged.
            If uuid <> "" Then
                xmlCfdi.LoadXml(xmlStr)
                xmlCfdi.Save(cfdiBase)
                Resultado = True
            End If
        Catch ex As Exception
            Resultado = False
            Msj = respt(0)
            ShowErrorMessage(Msj, DatosEmpresa.Nombre)
        End Try

        If Resultado = True Then
            ' The stamp count is decremented before the database writes and outside their
            ' transaction.
            DescuentaTimbre(CInt(DatosEmpresa.idSYBERIA))
            Using cnn As New SqlClient.SqlConnection(StringConection)
                cnn.Open()
                Using cmd As SqlClient.SqlCommand = cnn.CreateCommand
                    ' The UPDATE on Facturas and the INSERT into MovimientosTimbres commit or roll
                    ' back together. A rollback still leaves the stamped file on disk and the UUID
                    ' in txtUUID, and the message includes the UUID.
                    Dim Tran As SqlClient.SqlTransaction = cnn.BeginTransaction
                    With cmd
                        Try
                            .Connection = cnn
                            .Transaction = Tran
                            .CommandType = CommandType.Text
                            .CommandText = "Update Facturas Set UUID = @UUID,SelloSat = @SelloSat,noCertificadoSAT = @noCertificadoSAT,FechaTimbrado = @FechaTimbrado,RFC_PAC = @RFC_PAC Where idFactura = @idFactura"
                            cmd.Parameters.AddWithValue("@UUID", uuid)
                            cmd.Parameters.AddWithValue("@SelloSat", sello)
                            cmd.Parameters.AddWithValue("@noCertificadoSAT", noCer)
                            cmd.Parameters.AddWithValue("@FechaTimbrado", fechaTim)
                            cmd.Parameters.AddWithValue("@RFC_PAC", rfcPac)
                            cmd.Parameters.AddWithValue("@idFactura", txtidFactura.Text)
                            cmd.ExecuteNonQuery()
                            ' The parameters are cleared so the reused command carries only the
                            ' insert's own parameters, several of which repeat earlier names.
                            cmd.Parameters.Clear()
                            cmd.CommandText = "INSERT INTO MovimientosTimbres (idEmpresaTimbre,idFactura,UUID ,Estatus) VALUES ( @idEmpresaTimbre,@idFactura,@UUID,@Estatus)"
                            cmd.Parameters.AddWithValue("@idEmpresaTimbre", CInt(TimbresDisponibles))
                            cmd.Parameters.AddWithValue("@idFactura", txtidFactura.Text)
                            cmd.Parameters.AddWithValue("@UUID", uuid)
                            cmd.Parameters.AddWithValue("@Estatus", "A")
                            cmd.ExecuteNonQuery()
                            Tran.Commit()
                        Catch ex As Exception
                            Tran.Rollback()
                            ShowErrorMessage("El comprobante se timbro con UUID " & uuid & " pero no se pudo guardar en la base de datos: " & ex.Message, DatosEmpresa.Nombre)
                        Finally
                            If cnn.State = ConnectionState.Open Then
                                cnn.Close()
                            End If
                        End Try
                    End With
                End Using
            End Using
        End If
        ' The stamp button is disabled only after a successful stamp, so a failed one can be retried.
        txtidPAC.Text = fnDameidPAC(rfcPac)
        ' fnDameidPAC above runs on both outcomes, with an empty rfcPac when the stamp failed.
        If Resultado Then
            btnTimbrar.Enabled = False
            btnCobros.Enabled = True
        End If
        btnImprimir.Focus()
        ' Refreshes the main window title after the stamp count may have changed.
        frmPrincipal.Text = MensajeTimbresPrincipal(DatosEmpresa.esDEMO)
        Cursor.Current = Cursors.Default
        Return Resultado
    End Function

    ''' <summary>
    ''' Decides from the form's totals, not from the database. For example, 0 retentions plus 12.5
    ''' transfers gives True, while 0 and 0 give False.
    ''' </summary>
    Private Function TieneDatosImpuestosLocales(ByVal id As String) As Boolean
        Dim total As Double
        total = CDbl(txtTotalRetencionesLocales.Text) + CDbl(txtTotalTrasladosLocales.Text)
        If total > 0 Then
            Return True
        Else
            Return False
        End If
    End Function

End Class
