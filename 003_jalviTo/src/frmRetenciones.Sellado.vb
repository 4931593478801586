' Runs the withholding-receipt form's actions: moving and deleting rows in the tax grid,
' validating and saving, turning grid rows into INSERT statements, fetching the next folio,
' stamping, clearing, searching and cancelling. Sealing is spread over three methods that hand
' work on through fixed file names, so they must run in this order.
' GeneraCadenaOriginalRetenciones writes CadenaOriginaRetenciones.txt. CrearSelloRetencion signs
' that file with openssl, deletes it and returns the text of selloRetenciones.txt.
' AplicarSelloRetencion writes the seal into the XML and deletes selloRetenciones.txt. Saving
' enables print and stamp, clearing disables stamp and re-enables save, and HuboCambios and
' Buscando are shared flags that several handlers set.
Imports System.Windows.Forms
Imports System.Drawing
Imports System.Text.RegularExpressions ' libreria para validar expresiones regulares
Imports System.IO
Imports System.Xml
Imports System.Text
Imports System.Globalization
Imports ClassCFDi_RALNEZO_V32.Fiscal
Imports ClassCFDi_RALNEZO_V32.ProcesotimbradoNomina
Imports ClassCFDiv33
Imports System.Linq
Imports Newtonsoft
Imports ClassDatos

Partial Public Class frmRetenciones
    Inherits Telerik.WinControls.UI.ShapedForm

    ' Eventos del DataGridView

    Private Sub Grid_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles dgDetalleImpuestosRetenidos.MouseMove
        ' A drag starts only while the left button is held. rowIndexFromMouseDown holds the row
        ' pressed, and -1 means no row was pressed, so nothing is dragged.
        If (e.Button = MouseButtons.Left) Then
            If rowIndexFromMouseDown = -1 Then Exit Sub
            Try
                ' The move begins only once the pointer leaves the box recorded around the press
                ' point, so a small wobble during a plain click does not start a drag. An empty
                ' rectangle means no box was recorded.
                If ((dragBoxFromMouseDown <> Rectangle.Empty) AndAlso (Not dragBoxFromMouseDown.Contains(e.X, e.Y))) Then

                    ' Proceso de arrastrar y soltar
                    Dim dropEffect As DragDropEffects = _
                        sender.DoDragDrop( _
                            sender.Rows(rowIndexFromMouseDown), _
                            DragDropEffects.Move)
                End If
            Catch ex As Exception
                ' A failure while starting the drag is swallowed here: the exception's Data is
                ' cleared and nothing is shown to the user.
                ex.Data.Clear()
            End Try
        End If
    End Sub

    Private Sub dgDetalleImpuestosRetenidos_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgDetalleImpuestosRetenidos.CellContentClick

        ' RowIndex >= 0 leaves out the header row. Only clicks in the column named clEliminar
        ' remove a row, and they remove it at once with no confirmation.
        If e.RowIndex >= 0 AndAlso dgDetalleImpuestosRetenidos.Columns(e.ColumnIndex).Name = "clEliminar" Then
            dgDetalleImpuestosRetenidos.Rows.RemoveAt(e.RowIndex)
        End If
    End Sub

    Private Sub btnGuardar_Click(sender As System.Object, e As System.EventArgs) Handles btnGuardar.Click
        ' All receptor checks, the two month checks included, run only while the RFC box is
        ' enabled. When it is disabled, saving goes straight to the connection check.
        If Me.txtRFCReceptor.Enabled = True Then
            ' An empty RFC passes. A filled one must be 3 or 4 letters, then six digits laid
            ' out as year, month and day, then three letters or digits.
            If txtRFCReceptor.Text.Trim <> "" And Not Regex.IsMatch(Trim(txtRFCReceptor.Text), "^[A-ZÑ&]{3,4}[0-9]{2}[0-1][0-9][0-3][0-9][A-Z0-9][A-Z0-9][0-9A-Z]$") Then
                MessageBox.Show("Teclee un RFC valido", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
                txtRFCReceptor.Focus()
                Exit Sub
            End If

            ' The months are tested only for empty text, not for whether the initial month comes
            ' before the final one.
            If Me.cbMesInicial.Text = "" Then
                datos.ShowMessage("Debe selecionar el mes inicial del ejercicio", DatosEmpresa.Nombre)
                Exit Sub
            End If

            If Me.cbMesFinal.Text = "" Then
                datos.ShowMessage("Debe selecionar el mes final del ejercicio", DatosEmpresa.Nombre)
                Exit Sub
            End If

            ' An empty CURP passes. A filled one must be a letter, a vowel or X, two letters, six
            ' digits laid out as a date, M or H, two letters, three consonants, a letter or digit
            ' and a final digit.
            If txtCURPReceptor.Text.Trim <> "" And Not Regex.IsMatch(Trim(txtCURPReceptor.Text), "^[A-Z][AEIOUX][A-Z]{2}[0-9]{2}[0-1][0-9][0-3][0-9][MH][A-Z]{2}[BCDFGHJKLMNÑPQRSTVWXYZ]{3}[0-9A-Z][0-9]$") Then
                MessageBox.Show("Teclee un CURP valido", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
                txtCURPReceptor.Focus()
                Exit Sub
            End If
        End If

        ' This check comes before anything is saved, so a save without a connection leaves no
        ' trace.
        If Not modulegenerales.IsConnectionAvailable Then
            datos.ShowErrorMessage("No hay conexion a internet, reintente cuando se solucione el problema.", DatosEmpresa.Nombre)
            Exit Sub
        End If

        ' The wait cursor covers the whole save and is put back afterwards whether the save
        ' succeeds or fails.
        Cursor.Current = Cursors.WaitCursor


        ' On success the record counts as unchanged, save is locked and print and stamp open up.
        ' On failure the buttons keep their state, so the user can correct the data and save
        ' again.
        If GuardarRetencion() Then
            HuboCambios = False
            btnGuardar.Enabled = False
            btnImprimir.Enabled = True
            btnTimbrar.Enabled = True
        Else
            datos.ShowErrorMessage("Error al guardar la Retención", DatosEmpresa.Nombre)
        End If

        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' XmlSerializer writes the object through a navigator into a new XmlDocument. The single
    ''' namespace entry binds the prefix in name to the URI in esquema, so the output uses that
    ''' prefix.
    ''' </summary>
    Private Function Serializar(TypeComplemento As Type, ObjComplemento As Object, name As String, esquema As String) As XmlNode
        Dim xmlSerializer As Serialization.XmlSerializer = New Serialization.XmlSerializer(TypeComplemento)
        Dim doc As XmlDocument = New XmlDocument()
        Dim nav As XPath.XPathNavigator = doc.CreateNavigator()

        Using writer As XmlWriter = nav.AppendChild()
            writer.WriteStartDocument()
            Dim ns As Serialization.XmlSerializerNamespaces = New Serialization.XmlSerializerNamespaces()
            ns.Add(name, esquema)
            xmlSerializer.Serialize(writer, ObjComplemento, ns)
            writer.WriteEndDocument()
            writer.Flush()
        End Using

        ' The returned node still belongs to doc. A caller that places it in another XmlDocument
        ' has to import it there first.
        Return doc.FirstChild
    End Function

    ''' <summary>
    ''' Funcion para agregar detalles para un cfdiretencion
    ''' </summary>
    ''' <param name="pidCFDiRetencion">Identificador del cfdiretencion</param>
    ''' <returns>ArrayList con renglones a insertar en SQL</returns>
    ''' <remarks></remarks>
    Private Function GuardarDetalle(ByVal pidCFDiRetencion As Integer) As ArrayList

        ' Builds one INSERT string per grid row, in grid order, all tied to the given retention
        ' id. Nothing is executed here; the caller runs the list.
        Dim Qry As String = ""

        Dim detalleStr As ArrayList = New ArrayList()

        Dim baseImpuesto As String
        Dim impuesto As String
        Dim tasa As String

        Dim ImpuestoDescripcion, idTipoPagoRet, TipoPagoRetDescripcion As String

        For d As Integer = 0 To dgDetalleImpuestosRetenidos.Rows.Count - 1
            Dim idCFDiRetencion As Integer = pidCFDiRetencion
            baseImpuesto = dgDetalleImpuestosRetenidos.Rows(d).Cells("clBaseImpuesto").Value
            impuesto = dgDetalleImpuestosRetenidos.Rows(d).Cells("clImpuesto").Value
            ImpuestoDescripcion = dgDetalleImpuestosRetenidos.Rows(d).Cells("clImpuestoDescripcion").Value
            ' The value read from the clMontoRetenido cell goes into tasa and is stored in the
            ' montoRetenido column.
            tasa = dgDetalleImpuestosRetenidos.Rows(d).Cells("clMontoRetenido").Value
            'ya tenemos el idTipoPago
            idTipoPagoRet = dgDetalleImpuestosRetenidos.Rows(d).Cells("clIdTipoPagoRetenido").Value
            TipoPagoRetDescripcion = dgDetalleImpuestosRetenidos.Rows(d).Cells("clTipoPagoRetenido").Value


            ' A row with a tax code stores base, tax id and description. A row without one omits
            ' those three columns, so the table's defaults or NULL fill them.
            If impuesto <> "" Then
                ' Numbers go through LiteralNumerico and text has its single quotes doubled. For
                ' example, a description O'Neil becomes 'O''Neil', which stays one SQL literal.
                Qry = "INSERT INTO RET_CFDiRetencionDetalle (idCFDiRetencion, BaseImpuesto ,idImpuesto ,ImpuestoDescripcion ,montoRetenido ,idTipoPagoRet ,TipoPagoRetDescripcion) VALUES (" & idCFDiRetencion & "," & LiteralNumerico(baseImpuesto) & "," & LiteralNumerico(impuesto) & ",'" & Replace(ImpuestoDescripcion, "'", "''") & "'," & LiteralNumerico(tasa) & "," & LiteralNumerico(idTipoPagoRet) & ",'" & Replace(TipoPagoRetDescripcion, "'", "''") & "');"
            Else
                Qry = "INSERT INTO RET_CFDiRetencionDetalle (idCFDiRetencion  ,montoRetenido ,idTipoPagoRet ,TipoPagoRetDescripcion) VALUES (" & idCFDiRetencion & "," & LiteralNumerico(tasa) & "," & LiteralNumerico(idTipoPagoRet) & ",'" & Replace(TipoPagoRetDescripcion, "'", "''") & "');"
            End If

            detalleStr.Add(Qry)
        Next

        Return detalleStr

    End Function

    ''' <summary>
    ''' Parses the value with invariant culture and NumberStyles.Number and prints it back
    ''' invariantly. For example, "1,234.50" becomes "1234.50": the thousands separator is dropped
    ''' and the scale is kept. Empty or non-numeric text throws FormatException, and Nothing throws
    ''' ArgumentNullException, so one bad cell stops the whole detail list.
    ''' </summary>
    Private Shared Function LiteralNumerico(ByVal valor As String) As String
        Return Decimal.Parse(valor, NumberStyles.Number, CultureInfo.InvariantCulture).ToString(CultureInfo.InvariantCulture)
    End Function

    Public Function fnTraerNumeroRetencion(ByVal idEmp As Integer) As Integer
        Dim UltimoFolio As Integer
        Using con As New SqlClient.SqlConnection(StringConection)
            Try
                Using SQLcmd As New SqlClient.SqlCommand
                    With SQLcmd
                        .CommandType = CommandType.StoredProcedure
                        ' A CommandTimeout of 0 makes the call wait with no time limit.
                        .CommandTimeout = 0
                        .CommandText = "SPFolioRetencion"
                        .Parameters.AddWithValue("@idEmpresa", idEmp)
                        .Connection = con
                        .Connection.Open()
                        Using sdr As SqlClient.SqlDataReader = .ExecuteReader()
                            ' Read is called before HasRows is checked. With an empty result,
                            ' UltimoFolio keeps its default of 0.
                            sdr.Read()
                            If sdr.HasRows Then
                                ' The next folio is the stored last folio plus one. On an error
                                ' the message is shown and the method returns 0, which the caller
                                ' refuses.
                                UltimoFolio = sdr.Item("UltimoFolioRetencion") + 1
                                Return UltimoFolio
                            End If
                        End Using
                    End With
                End Using
            Catch ex As Exception
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                ' Closing here runs on every path, early Return included. The Using block then
                ' disposes the connection as well.
                If con.State = ConnectionState.Open Then con.Close()
            End Try
        End Using
        Return UltimoFolio
    End Function

    ''' <summary>
    ''' Overwrites the Sello attribute of every element whose qualified name is exactly
    ''' retenciones:Retenciones, then saves the file in place. If the element has no Sello
    ''' attribute, Attributes("Sello") returns Nothing and the assignment throws.
    ''' </summary>
    Private Sub AplicarSelloRetencion(Arch As String, Sello As String)
        Dim doc As XmlDocument = New XmlDocument()
        doc.Load(Arch)
        For Each elem As XmlNode In doc.GetElementsByTagName("retenciones:Retenciones")
            elem.Attributes("Sello").Value = Sello
        Next
        doc.Save(Arch)
        ' The seal's text file is deleted once it is applied. After that, getting a seal again
        ' needs the chain and the batch to run again.
        File.Delete(AppDomain.CurrentDomain.BaseDirectory & "selloRetenciones.txt")
    End Sub

    Private Function CrearSelloRetencion() As String
        ' The batch reads the key from pkey.key.pem, written from LlavePrivada for this seal only
        ' and removed once the batch has run.
        System.IO.File.WriteAllText(RutaAplicacion & "pkey.key.pem", DatosEmpresaCertificado.LlavePrivada)
        ' The batch holds two openssl commands. dgst -sha1 -sign signs
        ' CadenaOriginaRetenciones.txt with the key and writes a binary signature to
        ' sha1Retenciones.txt. enc -base64 then turns that signature into text in
        ' selloRetenciones.txt.
        Dim EscribirArchivo As StreamWriter = New StreamWriter(RutaAplicacion & "selloRetenciones.bat")
        EscribirArchivo.WriteLine(ControlChars.Quote & RutaAplicacion & "openssl" & ControlChars.Quote & " dgst -sha1 -sign " & ControlChars.Quote & RutaAplicacion & "pkey.key.pem" & ControlChars.Quote & "  -out " & ControlChars.Quote & RutaAplicacion & "sha1Retenciones.txt" & ControlChars.Quote & " " & ControlChars.Quote & RutaAplicacion & "CadenaOriginaRetenciones.txt" & ControlChars.Quote)
        EscribirArchivo.WriteLine(ControlChars.Quote & RutaAplicacion & "openssl" & ControlChars.Quote & " enc -base64 -in " & ControlChars.Quote & RutaAplicacion & "sha1Retenciones.txt" & ControlChars.Quote & " -out " & ControlChars.Quote & RutaAplicacion & "selloRetenciones.txt" & ControlChars.Quote)
        EscribirArchivo.Close()
        ' Waits one second before running the batch it has just written.
        Threading.Thread.Sleep(1000)
        ' The files deleted next are the batch's inputs and its intermediate output, so the batch
        ' must have finished when this call returns.
        EjecutarPrograma(modulegenerales.RutaAplicacion & "selloRetenciones.bat")
        System.IO.File.Delete(RutaAplicacion & "pkey.key.pem")
        System.IO.File.Delete(RutaAplicacion & "sha1Retenciones.txt")
        System.IO.File.Delete(RutaAplicacion & "selloRetenciones.bat")
        ' Removing CadenaOriginaRetenciones.txt means GeneraCadenaOriginalRetenciones must run
        ' again before the next seal.
        System.IO.File.Delete(RutaAplicacion & "CadenaOriginaRetenciones.txt")
        ' openssl enc -base64 breaks its output into 64-character lines. Removing the line breaks
        ' joins the seal back into one string before it goes into the Sello attribute.
        Return My.Computer.FileSystem.ReadAllText(RutaAplicacion & "selloRetenciones.txt").Trim.Replace(vbCr, "").Replace(vbLf, "")
    End Function

    ''' <summary>
    ''' When no stylesheet is given, CadenaOriginalRetenciones.xslt in the application folder is
    ''' used.
    ''' </summary>
    Private Function GeneraCadenaOriginalRetenciones(ByVal ArchivoXML As String, Optional ByVal ArchivoXSLT As String = "") As String
        If String.IsNullOrEmpty(ArchivoXSLT) Then
            ArchivoXSLT = RutaAplicacion & "CadenaOriginalRetenciones.xslt"
        End If

        Dim output As String = ""

        Dim Fxsl As String = ArchivoXSLT
        Dim Fxml As String = ArchivoXML

        ' GetTempFileName creates an empty temporary file for the transform's output. The Finally
        ' block deletes it whether the transform succeeds or fails, and any error is rethrown to
        ' the caller.
        Dim arch As String = System.IO.Path.GetTempFileName

        Try
            Dim xslt As New Xml.Xsl.XslCompiledTransform
            xslt.Load(Fxsl)
            xslt.Transform(Fxml, arch)
            xslt = Nothing
            Using sourceReader As New StreamReader(arch)
                output = sourceReader.ReadToEnd()
                sourceReader.Close()
            End Using
        Catch ex As Exception
            Throw
        Finally
            System.IO.File.Delete(arch)
        End Try

        ' The chain is copied to CadenaOriginaRetenciones.txt, the file the seal batch signs. A
        ' StreamWriter built from a path writes UTF-8 without a BOM, so those are the exact bytes
        ' signed.
        Using sw2 As StreamWriter = New StreamWriter(RutaAplicacion & "CadenaOriginaRetenciones.txt")
            sw2.Write(output)
            sw2.Close()
        End Using


        Return output
    End Function

    ''' <summary>
    ''' Stamping starts only if the XML is built at the path in txtRutaXML. A False result skips it
    ''' silently.
    ''' </summary>
    Private Sub btnTimbrar_Click(sender As System.Object, e As System.EventArgs) Handles btnTimbrar.Click
        If CrearXMLRetenciones(txtRutaXML.Text) Then
            TimbradoRALNEZO()
        End If
    End Sub

    ''' <summary>
    ''' Puts the form back to a new retention: server date, key "01", no complement, empty UUID and
    ''' seal, status Activa. The company data and certificate data are reloaded from the shared
    ''' module.
    ''' </summary>
    Private Sub btnLimpiar_Click(sender As System.Object, e As System.EventArgs) Handles btnLimpiar.Click
        txtFechaExp.Text = ModuleGenerales.fnFechaServidor
        txtFolioInt.Text = ""
        cbClaveRetencion.SelectedValue = "01"
        cbComplemento.SelectedIndex = 0 'siempre sera sin complemento
        txtDescripcion.Text = ""
        txtUUID.Text = ""
        txtDescripcion.Enabled = False
        txtObservaciones.Text = ""
        LimpiarCamposReceptor()
        LimpiarCamposTotalesOperacion()
        LimpiarCamposImpuestos()
        LimpiarCamposEjercicio()
        LimpiarGridImpuestos()
        btnTimbrar.Enabled = False
        lblEstatus.Text = "Activa"
        lblEstatus.BackColor = Me.BackColor
        lblEstatus.ForeColor = Color.Black
        btnGuardar.Enabled = True
        Buscando = False
        ' The SAT date comes from the local clock, not the server, as year-month-day, T, time and
        ' the local UTC offset in the form +hh:mm.
        txtFechaSat.Text = Format(Now(), "yyyy-MM-ddTHH:mm:sszzz")
        txtidEmpresa.Text = ModuleGenerales.DatosEmpresa.idEmpresa
        txtNumCert.Text = ModuleGenerales.DatosEmpresaCertificado.Certificado
        txtLlavePrivada.Text = ModuleGenerales.DatosEmpresaCertificado.LlavePrivada
        txtRutaCertificado.Text = ModuleGenerales.DatosEmpresaCertificado.RutaCertificado
        txtidCFDiRetencion.Text = ""
        txtSelloDigital.Text = ""
        ' The dividends complement form is reset here too. Its amounts are emptied, but the
        ' remainder starts at "0".
        frmComplementoDividendos.cbTipoSocDistrDiv.SelectedIndex = 0
        frmComplementoDividendos.txtMontISRAcredRetMexico.Text = ""
        frmComplementoDividendos.txtMontISRAcredRetExtranjero.Text = ""
        frmComplementoDividendos.txtMontRetExtDivExt.Text = ""
        frmComplementoDividendos.txtMontISRAcredNal.Text = ""
        frmComplementoDividendos.txtMontDivAcumNal.Text = ""
        frmComplementoDividendos.txtMontDivAcumExt.Text = ""
        frmComplementoDividendos.txtRemanente.Text = "0"

        ' The flag is cleared only after all the resets above, so the fresh form counts as
        ' unchanged even if resetting a field raised it.
        HuboCambios = False
        btnBuscar.Enabled = True
    End Sub
    Sub LimpiarCamposEjercicio()
        cbMesFinal.SelectedIndex = 0
        cbMesInicial.SelectedIndex = 0
        LlenarCamposcbEjercicio()
    End Sub

    Public Sub LimpiarCamposTotalesOperacion()
        Me.txtMontoTotGravado.Text = ""
        Me.txtMontoTotExcento.Text = ""
        Me.txtMontoTotRetenido.Text = ""
        Me.txtMontoTotalOperacion.Text = ""
    End Sub

    Public Sub LimpiarCamposReceptor()
        Me.cbNacionalidad.SelectedValue = 0
        Me.txtRazonSocial.Text = ""
        Me.txtNumRegIdTrib.Text = ""
        Me.txtRFCReceptor.Text = ""
        Me.txtCURPReceptor.Text = ""
    End Sub

    Public Sub LimpiarCamposImpuestos()
        Me.txtBaseRet.Text = ""
        Me.cbImpuesto.SelectedValue = "00"
        Me.txtMontoRetenido.Text = ""
        Me.cbTipoPagoRetenido.SelectedValue = -1
    End Sub

    Public Sub LimpiarGridImpuestos()
        Me.dgDetalleImpuestosRetenidos.Rows.Clear()
    End Sub

    Private Sub btnBuscar_Click(sender As System.Object, e As System.EventArgs) Handles btnBuscar.Click
        ' Clearing runs first and sets Buscando to False. The flag is then set to True only for as
        ' long as the modal search dialog is open, so code running during the search can tell a
        ' loaded record from user edits.
        btnLimpiar.PerformClick()
        Buscando = True

        frmBuscarRetencion.StartPosition = FormStartPosition.CenterScreen
        frmBuscarRetencion.ShowDialog()
        Buscando = False
    End Sub


    'comlemeto dividendos
    Public Sub GuardarComplementoDividendos(idCFDiRet As Integer, ByVal conec As SqlClient.SqlConnection, ByRef transaccion As SqlClient.SqlTransaction)
        ' The command is joined to the caller's transaction. SqlClient rejects a command without
        ' Transaction on a connection that has a pending local transaction.
        Using SQLcmd As SqlClient.SqlCommand = conec.CreateCommand
            SQLcmd.Transaction = transaccion
            SQLcmd.Connection = conec
            Try
                With SQLcmd
                    .CommandType = CommandType.StoredProcedure
                    .CommandTimeout = 0
                    .CommandText = "SPInsertRetencionComplementoDividendos"
                    .Parameters.AddWithValue("@idCFDIRetencion", idCFDiRet)
                    ' Amounts are sent as trimmed text, so turning them into the procedure's
                    ' parameter types happens on the server.
                    .Parameters.AddWithValue("@CveTipDivOUtil", frmComplementoDividendos.cbCveTipDivOUtil.SelectedValue)
                    .Parameters.AddWithValue("@MontISRAcredRetMexico", frmComplementoDividendos.txtMontISRAcredRetMexico.Text.Trim)
                    .Parameters.AddWithValue("@MontISRAcredRetExtranjero", frmComplementoDividendos.txtMontISRAcredRetExtranjero.Text.Trim)
                    .Parameters.AddWithValue("@MontRetExtDivExt", frmComplementoDividendos.txtMontRetExtDivExt.Text.Trim)
                    ' This parameter sends the combo's SelectedItem, while the dividend key above
                    ' sends SelectedValue.
                    .Parameters.AddWithValue("@TipoSocDistrDiv", frmComplementoDividendos.cbTipoSocDistrDiv.SelectedItem)
                    .Parameters.AddWithValue("@MontISRAcredNal", frmComplementoDividendos.txtMontISRAcredNal.Text.Trim)
                    .Parameters.AddWithValue("@MontDivAcumNal", frmComplementoDividendos.txtMontDivAcumNal.Text.Trim)
                    .Parameters.AddWithValue("@MontDivAcumExt", frmComplementoDividendos.txtMontDivAcumExt.Text.Trim)
                    .Parameters.AddWithValue("@ProporcionRem", frmComplementoDividendos.txtRemanente.Text.Trim)
                    .ExecuteNonQuery()
                End With
            Catch ex As Exception
                ' A failure shows a message and is passed on, so the caller's transaction is
                ' rolled back.
                datos.ShowErrorMessage("Error al guardar Complemento Dividendos", DatosEmpresa.Nombre)
                Throw
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' With no UUID, only the database row is marked 'C' and nothing is cancelled outside. With a
    ''' UUID, the outside cancellation must report success before the row is marked.
    ''' </summary>
    Private Sub btnCancelar_Click(sender As System.Object, e As System.EventArgs) Handles btnCancelar.Click

        'realizar la cancelacion del cfdi, y los comprobantes que genere
        If txtUUID.Text = "" Then
            Using con As New SqlClient.SqlConnection(StringConection)
                Try
                    con.Open()
                    Using co As SqlClient.SqlCommand = con.CreateCommand
                        co.Connection = con
                        Try
                            With co
                                .CommandType = CommandType.Text
                                .CommandText = "UPDATE RET_CFDIRetencion Set Estatus = 'C' Where idCFDIRetencion = @idRet"
                                .Parameters.AddWithValue("@idRet", txtidCFDiRetencion.Text)
                                co.ExecuteNonQuery()
                            End With
                            ' The label turns red only when the update ran without error. In this
                            ' branch an error is dropped with no message, and the status stays as
                            ' shown.
                            lblEstatus.Text = "Cancelada"
                            lblEstatus.BackColor = Color.Red
                        Catch ex As Exception

                        Finally
                            If con.State = ConnectionState.Open Then con.Close()
                        End Try
                    End Using
                Finally
                    ' Disposing here as well as at End Using is harmless, because a connection can
                    ' be disposed more than once.
                    If Not con Is Nothing Then con.Dispose()
                End Try
            End Using
            Exit Sub
        End If

        ' When the cancellation call returns False, neither the database nor the label changes.
        If ModuleCancelaciones.CancelacionRetencionRALNEZO(txtRFCReceptor.Text, txtUUID.Text, txtRutaXML.Text) Then
            Using con As New SqlClient.SqlConnection(StringConection)
                Try
                    con.Open()
                    Using co As SqlClient.SqlCommand = con.CreateCommand
                        co.Connection = con
                        Try
                            With co
                                .CommandType = CommandType.Text
                                .CommandText = "UPDATE RET_CFDIRetencion Set Estatus = 'C' Where idCFDIRetencion = @idRet"
                                .Parameters.AddWithValue("@idRet", txtidCFDiRetencion.Text)
                                co.ExecuteNonQuery()
                            End With
                            lblEstatus.Text = "Cancelada"
                            lblEstatus.BackColor = Color.Red
                        Catch ex As Exception
                            ' Unlike the branch with no UUID, a failed status update is shown to
                            ' the user here, after the outside cancellation has already succeeded.
                            datos.ShowErrorMessage("Error al actualizar el estatus de la Retención cancelada: " & ex.Message, DatosEmpresa.Nombre)
                        Finally
                            If con.State = ConnectionState.Open Then con.Close()
                        End Try
                    End Using
                Finally
                    If Not con Is Nothing Then con.Dispose()
                End Try
            End Using
        End If
    End Sub

End Class
