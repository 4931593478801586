' Handles a withholding document after its data is entered. It records a dividends complement,
' rebuilds and stores the TFD original string and a QR image before printing, and builds, seals
' and saves the XML. On print, btnImprimir_Click derives the PDF path from txtRutaXML and
' transforms the XML into the TFD string. It then runs generaImagenEncoder, which fills the form's
' imagen bitmap, and guardaarchivoEnBD, which stores that same bitmap, before opening the print
' form. CrearXMLRetenciones serializes form values, appends the complement held in
' ObjetoComplemento, then derives the original string and seal and applies the seal, in that
' order. Each database step opens its own connection from ModuleGenerales.StringConection.
Imports System.Data
Imports System.Data.SqlClient
Imports ClassDatos.datos
Imports System.Xml
Imports System.IO
Imports ThoughtWorks.QRCode.Codec
Imports System.Drawing.Imaging

Partial Public Class frmRetenciones
    Inherits Telerik.WinControls.UI.ShapedForm

    ''' <summary>
    ''' Complement object serialized by CrearXMLRetenciones through Serializar, together with
    ''' TipoComplemento, EspaciodeNombres and DireccionEsquema, whenever cbComplemento is not at
    ''' index 0.
    ''' </summary>
    Public ObjetoComplemento As Object

    Private Sub cbComplemento_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cbComplemento.SelectedIndexChanged

        ' While Buscando is True, selection changes are ignored, so setting the combo from code
        ' under that flag neither opens the dialog nor inserts a row.
        If Buscando Then Exit Sub

        ' Only index 1 opens the dividends dialog and runs the insert below, which
        ' takes whatever values that dialog currently holds.
        If cbComplemento.SelectedIndex <> 1 Then Exit Sub
        ' ShowDialog blocks until the dialog closes. The values read below come from the same
        ' default instance, so they are still available after it closes.
        frmComplementoDividendos.StartPosition = FormStartPosition.CenterScreen
        frmComplementoDividendos.ShowDialog()

        Using CN As New SqlConnection(ModuleGenerales.StringConection)
            CN.Open()
            Using CMD As SqlCommand = CN.CreateCommand
                CMD.Connection = CN
                Try
                    With CMD
                        .CommandType = CommandType.StoredProcedure
                        ' A timeout of 0 makes ADO.NET wait for the procedure without limit.
                        .CommandTimeout = 0
                        .CommandText = "SPInsertRetencionComplementoDividendos"
                        ' Values go in as text and are typed by AddWithValue from the .NET value.
                        ' The id is sent as a string here, while the print path converts it with
                        ' CInt.
                        .Parameters.AddWithValue("@idCFDIRetencion", Me.txtidCFDiRetencion.Text)
                        .Parameters.AddWithValue("@CveTipDivOUtil", frmComplementoDividendos.cbCveTipDivOUtil.SelectedValue)
                        .Parameters.AddWithValue("@MontISRAcredRetMexico", frmComplementoDividendos.txtMontISRAcredRetMexico.Text.Trim)
                        .Parameters.AddWithValue("@MontISRAcredRetExtranjero", frmComplementoDividendos.txtMontISRAcredRetExtranjero.Text.Trim)
                        .Parameters.AddWithValue("@MontRetExtDivExt", frmComplementoDividendos.txtMontRetExtDivExt.Text.Trim)
                        .Parameters.AddWithValue("@TipoSocDistrDiv", frmComplementoDividendos.cbTipoSocDistrDiv.SelectedItem)
                        .Parameters.AddWithValue("@MontISRAcredNal", frmComplementoDividendos.txtMontISRAcredNal.Text.Trim)
                        .Parameters.AddWithValue("@MontDivAcumNal", frmComplementoDividendos.txtMontDivAcumNal.Text.Trim)
                        .Parameters.AddWithValue("@MontDivAcumExt", frmComplementoDividendos.txtMontDivAcumExt.Text.Trim)
                        .Parameters.AddWithValue("@ProporcionRem", frmComplementoDividendos.txtRemanente.Text.Trim)
                        .ExecuteNonQuery()


                    End With
                Catch ex As Exception
                    ' Procedure errors are shown and swallowed, so the handler ends normally
                    ' without a row being inserted.
                    ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
                End Try
            End Using
        End Using
    End Sub

    Private Sub btnImprimir_Click(sender As System.Object, e As System.EventArgs) Handles btnImprimir.Click

        ' Without a selected document id, nothing is regenerated or printed; only the error
        ' message at the end is shown.
        If Not String.IsNullOrEmpty(txtidCFDiRetencion.Text) Then
            Dim cMesRetencion As String
            cMesRetencion = fnMesActual(CDate(txtFechaExp.Text))

            Dim MyPDF As String = ""

            ' The PDF sits beside the XML with the extension swapped, e.g. "R15.xml" becomes
            ' "R15.pdf". Replace is case-sensitive and hits every ".xml" in the path. An empty XML
            ' path gives "", which skips regeneration and leads to the "requires stamping"
            ' message.
            MyPDF = Me.txtRutaXML.Text.Replace(".xml", ".pdf")

            If MyPDF <> "" Then
            'Vuelve a generar la Cadena Orginal TFD.
            Dim ArchivoXSLT As String
            ArchivoXSLT = ModuleGenerales.RutaAplicacion & "cadenaoriginal_TFD_1_0.xslt"

            ' Exceptions from the transform are rethrown by GeneraCadenaOriginalTFD and are not
            ' inside this handler's Try.
            Me.txtCadenaOriginalTFD.Text = GeneraCadenaOriginalTFD(Me.txtRutaXML.Text, ArchivoXSLT)

            'Guarda la cadena original TFD en la BD.
            Using CN As New SqlConnection(ModuleGenerales.StringConection)
                CN.Open()
                Using CMD As SqlCommand = CN.CreateCommand
                    Try
                        With CMD
                            .Connection = CN
                            .CommandType = CommandType.Text
                            .CommandText = "Update RET_CFDIRetencion Set CadenaOriginalTFD = @CadenaOriginalTFD Where idCFDIRetencion = @idCFDIRetencion"
                            .Parameters.AddWithValue("@CadenaOriginalTFD", Me.txtCadenaOriginalTFD.Text)
                            ' A non-numeric id makes CInt throw. The Catch below then shows the
                            ' message and stops before printing.
                            .Parameters.AddWithValue("@idCFDIRetencion", CInt(Me.txtidCFDiRetencion.Text))
                            .ExecuteNonQuery()

                        End With

                        'genera QR de la retencion timbrada
                        If Not generaImagenEncoder(txtRFCReceptor.Text, txtMontoRetenido.Text.Replace("$", "").Replace(",", ""), Me.txtUUID.Text) Then Exit Sub
                        ' This stores the bitmap just encoded into imagen; a failed encode
                        ' stops printing before this point.
                        If Not guardaarchivoEnBD(Me.imagen, CInt(Me.txtidCFDiRetencion.Text)) Then Exit Sub
                    Catch ex As Exception
                        ' Any failure in the update, the QR encode or the image save returns here
                        ' without opening the print form.
                        ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
                        Exit Sub
                    Finally
                        ' Finally runs on the Exit Sub paths as well, so the connection is closed
                        ' however the block is left.
                        If CN.State = ConnectionState.Open Then
                            CN.Close()
                        End If
                    End Try
                End Using
            End Using
            End If


            ' The print form receives the record id and the derived PDF path. It is disposed as
            ' soon as the modal dialog returns.
            Dim FrmRetencionesRP As frmImprimirRetenciones = New frmImprimirRetenciones(CInt(Me.txtidCFDiRetencion.Text), MyPDF)

            FrmRetencionesRP.StartPosition = FormStartPosition.CenterScreen
            FrmRetencionesRP.ShowDialog()
            FrmRetencionesRP.Dispose()
            FrmRetencionesRP = Nothing
            GC.Collect()

            ' The message depends only on whether a path was derived, not on whether the PDF file
            ' was actually written.
            If MyPDF <> "" Then
                MsgBox("Archivo PDF creado en " & MyPDF)
            Else
                MsgBox("Para generar el PDF asociado a esta recibo requiere timbrarlo previamente y volver a imprimir. ")
            End If


        Else
            ShowErrorMessage("Debe seleccionar un documento.", DatosEmpresa.Nombre)

        End If
    End Sub

    ''' <summary>
    ''' Encodes "?re=&lt;issuer RFC&gt;&amp;rr=&lt;receiver
    ''' RFC&gt;&amp;tt=&lt;Total&gt;&amp;id=&lt;UUID&gt;" as a QR bitmap into the form's imagen
    ''' field and returns True. Any exception shows a message and returns False. The caller strips
    ''' "$" and "," from the withheld amount, so "$1,234.50" arrives as Total "1234.50".
    ''' </summary>
    Private Function generaImagenEncoder(ByVal RFCCliente As String, ByVal Total As String, ByVal Uuid As String) As Boolean
        generaImagenEncoder = True
        Try
            Dim rutaimagen As String
            rutaimagen = ModuleGenerales.RutaAplicacion & "imagenQR.bmp"
            Dim myQRCodeEncoder As QRCodeEncoder = New QRCodeEncoder
            ' Removes the previous bitmap so the save below writes a fresh file. File.Delete does
            ' not throw when the file is absent.
            File.Delete(rutaimagen)
            myQRCodeEncoder.QRCodeEncodeMode = QRCodeEncoder.ENCODE_MODE.BYTE
            myQRCodeEncoder.QRCodeScale = 3
            ' Fixed version 7 means 45 modules per side, drawn at 3 pixels per module with level M
            ' error correction. The payload must fit that version's capacity for Encode to
            ' succeed.
            myQRCodeEncoder.QRCodeVersion = 7
            myQRCodeEncoder.QRCodeErrorCorrect = QRCodeEncoder.ERROR_CORRECTION.M
            imagen = myQRCodeEncoder.Encode("?re=" & ModuleGenerales.DatosEmpresa.RFC &
                                            "&rr=" & RFCCliente &
                                            "&tt=" & Total &
                                            "&id=" & Uuid)
            ' The disk copy is separate; only the in-memory imagen is passed on to
            ' guardaarchivoEnBD.
            imagen.Save(rutaimagen)
        Catch ex As Exception
            ShowErrorMessage("No se generó el código de barras", DatosEmpresa.Nombre)
            generaImagenEncoder = False
        End Try

    End Function

    ''' <summary>
    ''' Converts the bitmap to BMP bytes in memory and writes them to the Codigobarras column of the
    ''' given record. It returns False after showing a message if encoding or the update fails.
    ''' </summary>
    Private Function guardaarchivoEnBD(ByVal f_imagen As Bitmap, ByVal idRetencion As Integer) As Boolean
        Try
            guardaarchivoEnBD = True
            Dim memoria As New MemoryStream 'convierte la imagen en bytes para guardar en base de datos.
            Dim b As Byte()
            f_imagen.Save(memoria, Imaging.ImageFormat.Bmp)
            ' Saving leaves the stream positioned at its end; without rewinding, Read would copy
            ' nothing into the buffer.
            memoria.Position = 0

            ' VB array bounds are upper indexes, so Length - 1 gives exactly Length bytes, e.g.
            ' 54000 bytes gives b(53999).
            ReDim b(CInt(memoria.Length - 1))
            'Coloca el buffer en memoria
            memoria.Read(b, 0, CInt(memoria.Length))
            Dim rutaimagen As String = ModuleGenerales.RutaAplicacion & "imagenQR.bmp"
            'guarda la imagen en la base de datos
            Dim SQL As String
            Using CN As New SqlConnection(ModuleGenerales.StringConection)
                CN.Open()
                SQL = "update RET_CFDIRetencion set " &
                      " Codigobarras= @imag where idCFDIRetencion = @idRet"
                Using cmd As New SqlCommand(SQL, CN)
                    cmd.Parameters.Add(New SqlParameter("idRet", SqlDbType.Int))
                    cmd.Parameters("idRet").Value = idRetencion
                    ' The byte array is bound as SqlDbType.Image, matching the binary column being
                    ' updated.
                    cmd.Parameters.Add(New SqlParameter("imag", SqlDbType.Image))
                    cmd.Parameters("imag").Value = b
                    cmd.ExecuteNonQuery()
                End Using
            End Using
        Catch ex As Exception
            ShowErrorMessage("No se guardó el código de barras en la BD.", DatosEmpresa.Nombre)
            guardaarchivoEnBD = False
        End Try
    End Function

    ''' <summary>
    ''' Builds the TFD original string by running the XSLT over the XML file into a temporary file
    ''' and reading that file back. An empty or omitted stylesheet falls back to
    ''' cadenaoriginal_TFD_1_0.xslt in the application folder.
    ''' </summary>
    Private Function GeneraCadenaOriginalTFD(ByVal ArchivoXML As String, Optional ByVal ArchivoXSLT As String = "") As String
        If String.IsNullOrEmpty(ArchivoXSLT) Then
            ArchivoXSLT = ModuleGenerales.RutaAplicacion & "cadenaoriginal_TFD_1_0.xslt"
        End If

        Dim CadenaOriginalTFD As String = ""
        Dim cRutaXSLT As String = ArchivoXSLT

        ' GetTempFileName creates the empty file that Transform overwrites. The Finally below
        ' deletes it on success and on failure.
        Dim archivoSalida As String = System.IO.Path.GetTempFileName()
        Try
            Dim MSXSL As New System.Xml.Xsl.XslCompiledTransform

            MSXSL.Load(cRutaXSLT)

            MSXSL.Transform(ArchivoXML, archivoSalida)
            MSXSL = Nothing

            Using oS As New StreamReader(archivoSalida)
                CadenaOriginalTFD = oS.ReadToEnd
                oS.Close()
            End Using
        Catch ex As Exception
            ' The bare Throw keeps the original stack trace, so callers see the transform or load
            ' error itself after the temporary file is removed.
            Throw
        Finally
            System.IO.File.Delete(archivoSalida)
        End Try

        Return CadenaOriginalTFD

    End Function

    Private Sub btnMail_Click(sender As System.Object, e As System.EventArgs) Handles btnMail.Click
        ' The mail form gets the same derived PDF path as printing; the file's existence is not
        ' checked here.
        Dim mymail As New frmMailCotizaciones(Me.txtRutaXML.Text.Replace(".xml", ".pdf"))
        mymail.StartPosition = FormStartPosition.CenterScreen
        mymail.ShowDialog()
        mymail.Dispose()
        mymail = Nothing
        GC.Collect()


    End Sub

    ''' <summary>
    ''' Returns True only after the XML is written, the complement appended, the seal applied and
    ''' the record updated; any exception shows a message box and returns False. The complement
    ''' edits are saved to txtRutaXML while later steps read ArchivoXML, so they reach the sealed
    ''' file only when both name the same path.
    ''' </summary>
    Private Function CrearXMLRetenciones(ByVal ArchivoXML As String) As Boolean
        CrearXMLRetenciones = False
        Try

            Dim ComprobanteXML As New Retenciones
            ComprobanteXML.FolioInt = txtFolioInt.Text.Trim
            ComprobanteXML.Sello = txtSelloDigital.Text.Trim
            ComprobanteXML.NumCert = DatosEmpresaCertificado.Serie
            ComprobanteXML.Cert = DatosEmpresaCertificado.Certificado
            ' CDate and the CDec calls below parse with the current culture, so text must match
            ' its date and number formats.
            ComprobanteXML.FechaExp = CDate(txtFechaSat.Text.Trim)
            ComprobanteXML.CveRetenc = CStr(cbClaveRetencion.SelectedValue)
            ' Optional values are set only when non-empty, so their properties stay Nothing and
            ' the serializer leaves those attributes out.
            If txtDescripcion.Text.Trim <> "" Then ComprobanteXML.DescRetenc = txtDescripcion.Text.Trim


            Dim retencionesEmisor As New RetencionesEmisor
            retencionesEmisor.RFCEmisor = ModuleGenerales.DatosEmpresa.RFC
            If Not DatosEmpresa.Nombre = "" Then retencionesEmisor.NomDenRazSocE = ModuleGenerales.DatosEmpresa.Nombre
            If Not DatosEmpresa.CURP = "" Then retencionesEmisor.CURPE = ModuleGenerales.DatosEmpresa.CURP
            ComprobanteXML.Emisor = retencionesEmisor


            Dim retencionesReceptor As New RetencionesReceptor
            ' The combo value is cast to the nationality enum. Item then holds either the national
            ' or the foreign receiver, and never both.
            retencionesReceptor.Nacionalidad = CType(CInt(cbNacionalidad.SelectedValue), RetencionesReceptorNacionalidad)

            Dim retencionesReceptorNacional As New RetencionesReceptorNacional
            Dim retencionesReceptorExtranjero As New RetencionesReceptorExtranjero
            If retencionesReceptor.Nacionalidad = RetencionesReceptorNacionalidad.Nacional Then

                retencionesReceptorNacional.RFCRecep = txtRFCReceptor.Text.Trim
                If txtRazonSocial.Text.Trim <> "" Then retencionesReceptorNacional.NomDenRazSocR = txtRazonSocial.Text.Trim
                If txtCURPReceptor.Text.Trim <> "" Then retencionesReceptorNacional.CURPR = txtCURPReceptor.Text.Trim
                retencionesReceptor.Item = retencionesReceptorNacional
            Else

                ' Unlike the national branch, the foreign name is set even when empty.
                retencionesReceptorExtranjero.NomDenRazSocR = txtRazonSocial.Text.Trim
                If txtNumRegIdTrib.Text.Trim <> "" Then retencionesReceptorExtranjero.NumRegIdTrib = txtNumRegIdTrib.Text.Trim
                retencionesReceptor.Item = retencionesReceptorExtranjero

            End If

            ComprobanteXML.Receptor = retencionesReceptor


            Dim retencionesPeriodo As New RetencionesPeriodo
            retencionesPeriodo.MesIni = CInt(cbMesInicial.Text)
            retencionesPeriodo.MesFin = CInt(cbMesFinal.Text)
            retencionesPeriodo.Ejerc = CInt(cbEjercicio.Text)
            ComprobanteXML.Periodo = retencionesPeriodo

            Dim lstRetenciones As New List(Of RetencionesTotalesImpRetenidos)

            If Me.dgDetalleImpuestosRetenidos.Rows.Count > 0 Then

                For i As Integer = 0 To Me.dgDetalleImpuestosRetenidos.Rows.Count - 1
                    Dim ImpRetenidos As New RetencionesTotalesImpRetenidos
                    ' XmlSerializer writes BaseRet only when BaseRetSpecified is True, so an empty
                    ' cell omits the attribute. For example, base "1000.00" gives BaseRet 1000.00
                    ' with the flag True, while "" leaves both unset.
                    ImpRetenidos.BaseRetSpecified = Not Me.dgDetalleImpuestosRetenidos.Rows(i).Cells("clBaseImpuesto").Value.ToString = ""
                    If Not Me.dgDetalleImpuestosRetenidos.Rows(i).Cells("clBaseImpuesto").Value.ToString = "" Then ImpRetenidos.BaseRet = CDec(Me.dgDetalleImpuestosRetenidos.Rows(i).Cells("clBaseImpuesto").Value)
                    ImpRetenidos.ImpuestoSpecified = Not Me.dgDetalleImpuestosRetenidos.Rows(i).Cells("clImpuesto").Value.ToString = ""
                    If Not Me.dgDetalleImpuestosRetenidos.Rows(i).Cells("clImpuesto").Value.ToString = "" Then ImpRetenidos.Impuesto = CType(CInt(Me.dgDetalleImpuestosRetenidos.Rows(i).Cells("clImpuesto").Value), RetencionesTotalesImpRetenidosImpuesto)
                    ' Amount and payment type have no empty-cell check, so each row needs numeric
                    ' values there or CDec/CInt throw.
                    ImpRetenidos.montoRet = CDec(Me.dgDetalleImpuestosRetenidos.Rows(i).Cells("clMontoRetenido").Value)
                    ImpRetenidos.TipoPagoRet = CType(CInt(Me.dgDetalleImpuestosRetenidos.Rows(i).Cells("clidTipoPagoRetenido").Value), RetencionesTotalesImpRetenidosTipoPagoRet)
                    lstRetenciones.Add(ImpRetenidos)
                Next
            End If

            Dim retencionesTotales As New RetencionesTotales

            retencionesTotales.montoTotOperacion = CDec(txtMontoTotalOperacion.Text.Trim)
            retencionesTotales.montoTotGrav = CDec(txtMontoTotGravado.Text.Trim)
            retencionesTotales.montoTotExent = CDec(txtMontoTotExcento.Text.Trim)
            retencionesTotales.montoTotRet = CDec(txtMontoTotRetenido.Text.Trim)
            retencionesTotales.ImpRetenidos = lstRetenciones.ToArray
            ComprobanteXML.Totales = retencionesTotales

            ' The existing file is removed before the writer creates it again.
            If File.Exists(ArchivoXML) Then File.Delete(ArchivoXML)
            Using tw As New XmlTextWriter(ArchivoXML, System.Text.Encoding.UTF8)
            Dim ns As New System.Xml.Serialization.XmlSerializerNamespaces

            ' The "retenciones" prefix makes elements serialize as retenciones:..., which the
            ' qualified-name lookups below rely on.
            ns.Add("retenciones", "http://www.sat.gob.mx/esquemas/retencionpago/1")
            ns.Add("xsi", "http://www.w3.org/2001/XMLSchema-instance")
            Dim serializer As Xml.Serialization.XmlSerializer = New Xml.Serialization.XmlSerializer(GetType(Retenciones))
            serializer.Serialize(tw, ComprobanteXML, ns)
            tw.Close()
            End Using

            ' The round trip loads the written file into a DOM so the complement can be edited
            ' before the original string is built.
            Dim doc As XmlDocument = New XmlDocument
            doc.Load(ArchivoXML)
            doc.Save(ArchivoXML)

            Dim ComprobanteNodeDoc As XmlNodeList = doc.GetElementsByTagName("retenciones:Retenciones")

            ' The check is a plain text search of the root's markup. An empty Complemento element
            ' is appended as the root's last child only when that text is absent.
            If Not ComprobanteNodeDoc.Item(0).OuterXml.Contains("retenciones:Complemento") Then
                Dim ns3 As New XmlNamespaceManager(doc.NameTable)
                ns3.AddNamespace("retenciones", "")
                doc.SelectNodes("retenciones:Complemento", ns3)

                Dim root As XmlNode = doc.DocumentElement
                ' Creating it with the prefix and namespace makes it findable as
                ' "retenciones:Complemento" further down.
                Dim elem As XmlElement = doc.CreateElement("retenciones", "Complemento", "http://www.sat.gob.mx/esquemas/retencionpago/1")
                root.AppendChild(elem)
                doc.Save(Me.txtRutaXML.Text)
            End If

            ' Any index other than 0 appends the serialized complement, whereas the selection
            ' handler acts only on index 1.
            If cbComplemento.SelectedIndex <> 0 Then
                Dim Complemento As XmlNode = Serializar(TipoComplemento, ObjetoComplemento, EspaciodeNombres, DireccionEsquema)

                Dim node As XmlNode = doc.GetElementsByTagName("retenciones:Complemento")(0)

                ' ImportNode deep-copies the node into this document. Appending a node owned by
                ' another XmlDocument throws an ArgumentException.
                node.AppendChild(doc.ImportNode(Complemento, True))

                doc.Save(Me.txtRutaXML.Text)

            End If

            Dim ArchivoXSLT As String
            ArchivoXSLT = ModuleGenerales.RutaAplicacion & "CadenaOriginalRetenciones.xslt"

            ' The original string is taken from the file after the complement is saved, so it
            ' covers the complement as well.
            Me.txtCadenaOriginal.Text = GeneraCadenaOriginalRetenciones(ArchivoXML, ArchivoXSLT)

            Dim SelloDigital As String = CrearSelloRetencion()

            ' Line feeds are removed so the seal is a single line in the text box, the XML and the
            ' database; carriage returns are left as they are.
            Me.txtSelloDigital.Text = SelloDigital.Replace(vbLf, "")

            ' The seal is applied after the original string and seal exist, and before both are
            ' stored, keeping file and record in step.
            AplicarSelloRetencion(ArchivoXML, Me.txtSelloDigital.Text)

            Using CN As New SqlConnection(ModuleGenerales.StringConection)
                CN.Open()
                Using CMD As SqlCommand = CN.CreateCommand
                    With CMD
                        .Connection = CN
                        .CommandType = CommandType.Text
                        .CommandText = "Update RET_CFDIRetencion Set CadenaOriginal = @CadenaOriginal, SelloDigital = @SelloDigital Where idCFDIRetencion = @idCFDIRetencion"
                        .Parameters.AddWithValue("@CadenaOriginal", Me.txtCadenaOriginal.Text)
                        .Parameters.AddWithValue("@SelloDigital", Me.txtSelloDigital.Text)
                        .Parameters.AddWithValue("@idCFDIRetencion", CInt(Me.txtidCFDiRetencion.Text))
                        .ExecuteNonQuery()
                    End With
                End Using
            End Using

            CrearXMLRetenciones = True
        Catch ex As Exception
            ' Failures here show a plain message box rather than ShowErrorMessage, and the caller
            ' receives False.
            Windows.Forms.MessageBox.Show(ex.Message, DatosEmpresa.Nombre)
            CrearXMLRetenciones = False
        End Try
    End Function


End Class
