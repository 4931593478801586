' Saves and stamps tax withholding documents for frmRetenciones. GuardarRetencion takes the next
' folio and builds a Retenciones object from the form fields. It then inserts the header through a
' stored procedure, followed by the detail rows and, for complement index 1, the dividend data,
' all in one transaction. It leaves the XML path in txtRutaXML and the new row id in
' txtidCFDiRetencion. TimbradoRALNEZO depends on both: it loads the XML file at that path, sends
' it to the stamping web service, overwrites the file with the stamped XML and writes the stamp
' fields to the row with that id.
Imports jalviTo.ModuleGenerales
Partial Public Class frmRetenciones
    Inherits Telerik.WinControls.UI.ShapedForm

#Region "metodos"

#Region "Emitidos"
    ''' <summary>
    ''' Returns True only when the header, every detail statement and any dividend complement commit
    ''' together. Returns False at once when fnTraerNumeroRetencion yields 0, before any folder or
    ''' row is created.
    ''' </summary>
    Public Function GuardarRetencion() As Boolean
        Dim ultimoFolio As Integer
        Dim Insertados As Boolean = False
        Dim rutaXML As String
        Dim em As RetencionesEmisor
        Dim per As RetencionesPeriodo
        Dim rec As RetencionesReceptor
        Dim recExt As RetencionesReceptorExtranjero
        Dim recNac As RetencionesReceptorNacional
        Dim totales As RetencionesTotales
        Dim listTotImpRet As Generic.List(Of RetencionesTotalesImpRetenidos)
        Dim FolderMensual As String
        Dim idCFDiRetencion As Integer
        ' The month folder comes from fnMesActual applied to today's date, so it depends on the
        ' day of saving and not on the period combos.
        FolderMensual = fnMesActual(Today.Date)
        ultimoFolio = fnTraerNumeroRetencion(DatosEmpresa.idEmpresa)
        If ultimoFolio = 0 Then Return False

        ' The folio goes into txtFolioInt, and that text box is what the file name, FolioInt and
        ' the @FolioInterno parameter read afterward.
        FolioActual = ultimoFolio
        txtFolioInt.Text = CStr(FolioActual)

        'Directorios
        If Not IO.Directory.Exists(RutaAplicacion & "ArchivosXMLRetenciones\") Then
            IO.Directory.CreateDirectory(RutaAplicacion & "ArchivosXMLRetenciones\")
        End If

        If Not IO.Directory.Exists(ModuleGenerales.RutaArchivosRetenciones & FolderMensual) Then
            IO.Directory.CreateDirectory(ModuleGenerales.RutaArchivosRetenciones & FolderMensual)
        End If


        'ARMANDO XML
        rutaXML = ModuleGenerales.RutaArchivosRetenciones & FolderMensual & "Retenciones_" &
            DatosEmpresa.RFC & "_" & txtFolioInt.Text & ".xml"

        ' rutaXML is built with no separator before "Retenciones_", so FolderMensual must end in
        ' one. For example, RFC X and folio 15 give "Retenciones_X_15.xml" inside the month
        ' folder.
        txtRutaXML.Text = rutaXML


        'Armado XML
        Dim objCDRe As New Retenciones

        objCDRe.FolioInt = txtFolioInt.Text.Trim
        objCDRe.Sello = txtSelloDigital.Text.Trim
        ' The certificate number and content come from the company certificate held in
        ' ModuleGenerales, not from the form.
        objCDRe.NumCert = ModuleGenerales.DatosEmpresaCertificado.Serie
        objCDRe.Cert = ModuleGenerales.DatosEmpresaCertificado.Certificado

        ' CDate throws if txtFechaSat is not a valid date. This happens before the connection
        ' exists, so no row is written.
        objCDRe.FechaExp = CDate(txtFechaSat.Text.Trim)
        objCDRe.CveRetenc = CStr(cbClaveRetencion.SelectedValue)
        ' Optional attributes such as DescRetenc, NomDenRazSocE and CURPE are set only when
        ' non-empty. A blank field therefore stays Nothing in the object instead of becoming an
        ' empty string.
        If txtDescripcion.Text.Trim <> "" Then
            objCDRe.DescRetenc = txtDescripcion.Text.Trim
        End If


        'EMISOR
        em = New RetencionesEmisor
        em.RFCEmisor = DatosEmpresa.RFC
        If DatosEmpresa.Nombre <> "" Then
            em.NomDenRazSocE = DatosEmpresa.Nombre
        End If
        If DatosEmpresa.CURP <> "" Then
            em.CURPE = DatosEmpresa.CURP
        End If
        objCDRe.Emisor = em


        'RECEPTOR
        rec = New RetencionesReceptor
        ' The combo value is converted to the nationality enum by its integer. The branch fills
        ' either the national receptor (RFC always set, name and CURP optional) or the foreign one
        ' (name always set, registration id optional). Only that one object is stored in rec.Item.
        rec.Nacionalidad = CType(CInt(cbNacionalidad.SelectedValue), RetencionesReceptorNacionalidad)
        recNac = New RetencionesReceptorNacional
        recExt = New RetencionesReceptorExtranjero

        If rec.Nacionalidad = RetencionesReceptorNacionalidad.Nacional Then
            recNac.RFCRecep = txtRFCReceptor.Text.Trim
            If txtRazonSocial.Text.Trim <> "" Then
                recNac.NomDenRazSocR = txtRazonSocial.Text.Trim
            End If
            If txtCURPReceptor.Text.Trim <> "" Then
                recNac.CURPR = txtCURPReceptor.Text.Trim
            End If
            rec.Item = recNac
        Else
            recExt.NomDenRazSocR = txtRazonSocial.Text.Trim
            If txtNumRegIdTrib.Text.Trim <> "" Then
                recExt.NumRegIdTrib = txtNumRegIdTrib.Text.Trim
            End If
            rec.Item = recExt
        End If
        objCDRe.Receptor = rec

        'PERIODO
        per = New RetencionesPeriodo
        ' The months and the fiscal year are parsed from the combo text with CInt, so a
        ' non-numeric entry throws here.
        per.MesIni = CInt(cbMesInicial.Text)
        per.MesFin = CInt(cbMesFinal.Text)
        per.Ejerc = CInt(cbEjercicio.Text)
        objCDRe.Periodo = per

        'TOTALES
        listTotImpRet = New Generic.List(Of RetencionesTotalesImpRetenidos)
        ' Each grid row becomes one withheld-tax entry. An empty grid yields an empty ImpRetenidos
        ' array rather than Nothing.
        If dgDetalleImpuestosRetenidos.Rows.Count > 0 Then
            For index As Integer = 0 To dgDetalleImpuestosRetenidos.Rows.Count - 1
                Dim tr As New RetencionesTotalesImpRetenidos

                ' The Specified flags record whether BaseRet and Impuesto were filled. A blank
                ' cell leaves the flag False and the field at its default.
                tr.BaseRetSpecified = dgDetalleImpuestosRetenidos.Rows(index).Cells("clBaseImpuesto").Value.ToString <> ""
                If dgDetalleImpuestosRetenidos.Rows(index).Cells("clBaseImpuesto").Value.ToString <> "" Then
                    tr.BaseRet = CDec(dgDetalleImpuestosRetenidos.Rows(index).Cells("clBaseImpuesto").Value)
                End If

                tr.ImpuestoSpecified = dgDetalleImpuestosRetenidos.Rows(index).Cells("clImpuesto").Value.ToString <> ""
                If dgDetalleImpuestosRetenidos.Rows(index).Cells("clImpuesto").Value.ToString <> "" Then
                    tr.Impuesto = CType(CInt(dgDetalleImpuestosRetenidos.Rows(index).Cells("clImpuesto").Value), RetencionesTotalesImpRetenidosImpuesto)
                End If

                ' Withheld amount and payment type have no blank check, so every row must supply
                ' them.
                tr.montoRet = CDec(dgDetalleImpuestosRetenidos.Rows(index).Cells("clMontoRetenido").Value)
                tr.TipoPagoRet = CType(CInt(dgDetalleImpuestosRetenidos.Rows(index).Cells("clidTipoPagoRetenido").Value), RetencionesTotalesImpRetenidosTipoPagoRet)

                listTotImpRet.Add(tr)
            Next
        End If

        totales = New RetencionesTotales
        ' CDec throws on empty or non-numeric totals, again before the database is opened.
        totales.montoTotOperacion = CDec(txtMontoTotalOperacion.Text.Trim)
        totales.montoTotGrav = CDec(txtMontoTotGravado.Text.Trim)
        totales.montoTotExent = CDec(txtMontoTotExcento.Text.Trim)
        totales.montoTotRet = CDec(txtMontoTotRetenido.Text.Trim)

        totales.ImpRetenidos = listTotImpRet.ToArray
        objCDRe.Totales = totales

        'GUARDANDO EN BASE
        Dim conexion As New SqlClient.SqlConnection(StringConection)

        Try
            ' Errors while opening the connection or running the header procedure are not caught
            ' by the inner handler. They reach the caller after the outer Finally disposes the
            ' connection.
            conexion.Open()

            Using cmd As SqlClient.SqlCommand = conexion.CreateCommand

                Dim query As String = ""
                Dim detalle As String = ""

                Dim transaccion As SqlClient.SqlTransaction

                ' The transaction starts before the header insert, and this one cmd carries it
                ' through every later statement. A failure in details or complement therefore
                ' rolls the header back too.
                transaccion = conexion.BeginTransaction
                cmd.Connection = conexion
                cmd.Transaction = transaccion
                With cmd
                    .CommandType = CommandType.StoredProcedure
                    ' CommandTimeout 0 lets the procedure run with no time limit.
                    .CommandTimeout = 0
                    .CommandText = "SPInsertCFDiRetencion"
                    .Parameters.AddWithValue("@idEmpresa", DatosEmpresa.idEmpresa)
                    .Parameters.AddWithValue("@FolioInterno", CInt(txtFolioInt.Text))
                    .Parameters.AddWithValue("@SelloDigital", txtSelloDigital.Text.Trim)
                    .Parameters.AddWithValue("@NumeroCertificado", objCDRe.NumCert)
                    .Parameters.AddWithValue("@Certificado", objCDRe.Cert)

                    .Parameters.AddWithValue("@FechaExpedicion", objCDRe.FechaExp)
                    .Parameters.AddWithValue("@ClaveRetencion", objCDRe.CveRetenc)
                    ' Unlike the object, the parameters always send description, emitter name and
                    ' CURP, and every receptor field for either nationality. Blank ones are sent
                    ' as empty strings.
                    .Parameters.AddWithValue("@DescripcionRetencion", txtDescripcion.Text.Trim)

                    .Parameters.AddWithValue("@RFCEmisor", objCDRe.Emisor.RFCEmisor.Trim)
                    .Parameters.AddWithValue("@NombreEmisor", DatosEmpresa.Nombre)
                    .Parameters.AddWithValue("@CURPEmisor", DatosEmpresa.CURP)

                    .Parameters.AddWithValue("@NacionalidadReceptor", objCDRe.Receptor.Nacionalidad)
                    .Parameters.AddWithValue("@RFCReceptor", txtRFCReceptor.Text.Trim)
                    .Parameters.AddWithValue("@NombreReceptor", txtRazonSocial.Text.Trim)
                    .Parameters.AddWithValue("@CURPReceptor", txtCURPReceptor.Text.Trim)
                    .Parameters.AddWithValue("@NumeroRegistroFiscalExtranjero", txtNumRegIdTrib.Text.Trim)

                    .Parameters.AddWithValue("@MesInicial", objCDRe.Periodo.MesIni)
                    .Parameters.AddWithValue("@MesFinal", objCDRe.Periodo.MesFin)
                    .Parameters.AddWithValue("@RutaCertificado", txtRutaCertificado.Text.Trim)
                    .Parameters.AddWithValue("@Ejercicio", objCDRe.Periodo.Ejerc)

                    .Parameters.AddWithValue("@MontoTotalOperacion", objCDRe.Totales.montoTotOperacion)
                    .Parameters.AddWithValue("@MontoTotalGravado", objCDRe.Totales.montoTotGrav)
                    .Parameters.AddWithValue("@MontoTotalExento", objCDRe.Totales.montoTotExent)
                    .Parameters.AddWithValue("@MontoTotalRetenido", objCDRe.Totales.montoTotRet)

                    .Parameters.AddWithValue("@RutaXML", txtRutaXML.Text.Trim)
                    ' The stamp fields start out empty. TimbradoRALNEZO fills them later, matching on
                    ' idCFDiRetencion.
                    .Parameters.AddWithValue("@UUID", "")
                    .Parameters.AddWithValue("@SelloSAT", "")
                    .Parameters.AddWithValue("@noCertificadoSAT", "")
                    .Parameters.AddWithValue("@FechaTimbrado", "")

                    ' The complement is stored by its combo index, and index 1 also triggers the
                    ' dividend insert below.
                    .Parameters.AddWithValue("@idComplemento", cbComplemento.SelectedIndex)

                    .Parameters.AddWithValue("@Observaciones", txtObservaciones.Text.Trim)

                    .Parameters.AddWithValue("@Estatus", "A")
                    ' The output parameter returns the generated row id. It becomes the key that
                    ' GuardarDetalle, GuardarComplementoDividendos and later stamping use.
                    Dim idCFDiRetencionSalida As New SqlClient.SqlParameter("@idCFDiRetencion", SqlDbType.Int)
                    idCFDiRetencionSalida.Direction = ParameterDirection.Output
                    cmd.Parameters.Add(idCFDiRetencionSalida)
                    cmd.ExecuteNonQuery()
                    ' The new id is kept in txtidCFDiRetencion because TimbradoRALNEZO uses that text
                    ' to find the row it updates.
                    idCFDiRetencion = CInt(cmd.Parameters("@idCFDiRetencion").Value.ToString)
                    txtidCFDiRetencion.Text = CStr(idCFDiRetencion)
                End With

                Dim listaGuardar As ArrayList
                ' GuardarDetalle returns ready SQL strings for this id. Switching to Text makes
                ' each string run as-is on the same transaction.
                listaGuardar = GuardarDetalle(idCFDiRetencion)

                cmd.CommandType = CommandType.Text

                Try
                    For Each rvalue As Object In listaGuardar
                        query = rvalue.ToString
                        cmd.CommandText = query.ToString
                        cmd.ExecuteNonQuery()
                    Next

                    ' Index 0 means no complement. Only index 1 has a save routine here, so any
                    ' other index is recorded on the header but adds no further rows.
                    If Not cbComplemento.SelectedIndex = 0 Then
                        If cbComplemento.SelectedIndex = 1 Then
                            GuardarComplementoDividendos(idCFDiRetencion, conexion, transaccion)
                        End If
                    End If

                    ' Commit runs only after every statement succeeds. The form then flags success
                    ' and disables btnGuardar, so the same folio cannot be saved again from this
                    ' form.
                    transaccion.Commit()
                    Insertados = True

                    btnGuardar.Enabled = False

                Catch ex As Exception
                    ' Any detail or complement error is shown, and the whole transaction is rolled
                    ' back, header included.
                    MessageBox.Show(ex.Message)
                    transaccion.Rollback()
                Finally

                    ' This Finally always runs: it shows either the success text or a generic
                    ' error, then closes the connection before Insertados is returned.
                    If Insertados Then
                        ClassDatos.datos.ShowMessage("CFDi Retención guardada correctamente con Folio " & txtFolioInt.Text & vbNewLine &
                                         "Archivo XML creado en " & rutaXML,
                                         DatosEmpresa.Nombre)
                    Else
                        ClassDatos.datos.ShowErrorMessage("Error en el proceso",
                                                  DatosEmpresa.Nombre)
                    End If

                    If conexion.State = ConnectionState.Open Then
                        conexion.Close()
                    End If
                End Try

                Return Insertados
            End Using

        Finally
            If conexion IsNot Nothing Then conexion.Dispose()
        End Try

    End Function

    ''' <summary>
    ''' Stamps the document that GuardarRetencion saved. It checks connectivity and the remaining
    ''' stamps, sends the XML to the web service, and on success rewrites the file and stores the
    ''' stamp data on the row.
    ''' </summary>
    Private Sub TimbradoRALNEZO()
        Cursor.Current = Cursors.WaitCursor

        Dim svcTimbrado As com.talbezo.timbradodcs.FacturacionRALNEZO
        Dim myCFDiRelacionado As String = ""

        Dim SelloSat As String
        Dim noCertificadoSAT As String
        Dim FechaTimbrado As String
        Dim UUID As String
        Dim RespuestaAdicional As String

        Dim cfdiXML As String
        Dim Resultado() As String
        Dim Exito As Boolean = False
        Dim mensajeErrorTimbrado As String = ""
        Dim transaccion As SqlClient.SqlTransaction
        Const myVersionCFDi As String = "1"

        Buscando = True

        ' Both early exits restore the cursor and leave the file, the row and the stamp count
        ' untouched.
        If Not IsConnectionAvailable() Then
            ClassDatos.datos.ShowErrorMessage("No hay conexion a internet, reintente cuando se solucione el problema.", DatosEmpresa.Nombre)
            Cursor.Current = Cursors.Default
            Exit Sub
        End If

        ' A stamp count of 0 stops here. Stamps are deducted further down, and only after a
        ' non-empty UUID comes back.
        Dim TimbresDisponible As Integer = fnTimbreDisponible()

        If TimbresDisponible = 0 Then
            ClassDatos.datos.ShowErrorMessage("Se agotaron los timbres. " & DatosEmpresa.MensajeProveedor,
                                     DatosEmpresa.Nombre)
            Cursor.Current = Cursors.Default
            Exit Sub
        End If

        ' The path comes from txtRutaXML, so the file must already exist there. Load throws
        ' otherwise, and this is outside any Try.
        cfdiBase = txtRutaXML.Text

        SelloSat = ""
        noCertificadoSAT = ""
        FechaTimbrado = ""
        UUID = ""
        cfdiXML = ""
        RespuestaAdicional = ""

        Dim xmlDocument As System.Xml.XmlDocument

        xmlDocument = New System.Xml.XmlDocument

        xmlDocument.Load(cfdiBase)

        svcTimbrado = New com.talbezo.timbradodcs.FacturacionRALNEZO

        ' The whole XML is sent as one string, together with the company RFC, fixed arguments and
        ' myVersionCFDi.
        Resultado = svcTimbrado.TimbrarRetencion(xmlDocument.OuterXml, DatosEmpresa.RFC, "SERVICE_PASSWORD_PLACEHOLDER",
                                              "WebUser", 1, myVersionCFDi)
        Try
            ' The reply is read by position: 0 is the stamped XML, 1 the UUID, 2 the stamp date, 3
            ' the SAT seal, 4 the SAT certificate number and 5 extra data. If the array is
            ' shorter, the catch shows element 0 as the error text.
            SelloSat = Resultado(3)
            noCertificadoSAT = Resultado(4)
            FechaTimbrado = Resultado(2)
            UUID = Resultado(1)
            cfdiXML = Resultado(0)
            RespuestaAdicional = Resultado(5)
            txtUUID.Text = UUID
            ' An empty UUID counts as failure with no message. Only a non-empty UUID replaces the
            ' file at cfdiBase with the stamped XML.
            If UUID <> "" Then
                xmlDocument.LoadXml(cfdiXML)
                xmlDocument.Save(cfdiBase)
                Exito = True
            End If
        Catch ex As Exception
            Exito = False
            mensajeErrorTimbrado = Resultado(0)
            ClassDatos.datos.ShowErrorMessage(mensajeErrorTimbrado, DatosEmpresa.Nombre)
        End Try

        If Exito Then
            ' The stamp is deducted right after the service succeeds and before the update, so a
            ' failing update still uses it up.
            DescuentaTimbre(DatosEmpresa.idSYBERIA)

            'Codigo para guardar los datos del timbre
            Dim conexion As New SqlClient.SqlConnection(StringConection)

            Try
                conexion.Open()

                Using cmd As SqlClient.SqlCommand = conexion.CreateCommand
                    transaccion = conexion.BeginTransaction
                    Try
                        With cmd
                            .Connection = conexion
                            .Transaction = transaccion
                            .CommandType = CommandType.Text

                            .CommandText = "Update RET_CFDIRetencion Set " &
                                "UUID = @UUID" &
                                ",SelloSat = @SelloSat" &
                                ",noCertificadoSAT = @noCertificadoSAT" &
                                ",FechaTimbrado = @FechaTimbrado" &
                                " Where idCFDiRetencion = @idCFDiRetencion"
                            .Parameters.AddWithValue("@UUID", UUID)
                            .Parameters.AddWithValue("@SelloSat", SelloSat)
                            .Parameters.AddWithValue("@noCertificadoSAT", noCertificadoSAT)
                            .Parameters.AddWithValue("@FechaTimbrado", FechaTimbrado)
                            ' The row is matched by the id that GuardarRetencion left in
                            ' txtidCFDiRetencion, passed as text. That box must still hold it.
                            .Parameters.AddWithValue("@idCFDiRetencion", txtidCFDiRetencion.Text)

                            .ExecuteNonQuery()
                        End With

                        transaccion.Commit()
                    Catch ex As Exception
                        ' Update errors are rolled back and shown, and the code after this
                        ' still disables stamping.
                        transaccion.Rollback()
                        ClassDatos.datos.ShowErrorMessage("No se guardaron los datos del timbre (UUID " & UUID & "): " & ex.Message,
                                                  DatosEmpresa.Nombre)
                    Finally
                        If conexion.State = ConnectionState.Open Then
                            conexion.Close()
                        End If
                    End Try

                End Using
            Finally
                If conexion IsNot Nothing Then conexion.Dispose()
            End Try

            'deshabilitado timbrar
            btnTimbrar.Enabled = False
            btnImprimir.Focus()
        End If 'Exito

        ' The main window title is refreshed through MensajeTimbresPrincipal after every attempt
        ' that got past the early exits, including failed ones.
        frmPrincipal.Text = MensajeTimbresPrincipal(DatosEmpresa.esDEMO)
        Cursor.Current = Cursors.Default
    End Sub

#End Region

#End Region

End Class
