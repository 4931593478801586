' Cancels the selected invoice and offers the helpers around it. The cancel handler first runs
' local guard checks and asks for a reason. A document with no UUID is cancelled only in the
' database. Otherwise the handler queries the cancellation service, and the XML reply picks one
' path: stop, record a rejection, start the acceptance workflow, or cancel through
' CancelacionRALNEZO and then record the internal cancellation. Both QR encoders write to the same
' imagenQR.bmp file and set the form-level imagen field, so the later call replaces the earlier
' result. Other helpers store or clear the barcode column, open the mail and payment dialogs, and
' read payment totals.
Imports System.Data.SqlClient
Imports System.IO
Imports System.Xml
Imports ClassDatos.datos
Imports ThoughtWorks.QRCode.Codec

Partial Public Class frmFactura33
    Inherits Telerik.WinControls.UI.ShapedForm

    ''' <summary>
    ''' If its Text is "Facturada", the cancel handler refuses to cancel.
    ''' </summary>
    Public WithEvents lblEstatus As System.Windows.Forms.Label
    ''' <summary>
    ''' Refreshed with the amount collected, as currency, each time the payments dialog closes.
    ''' </summary>
    Public WithEvents lblSaldo As System.Windows.Forms.Label

    ''' <summary>
    ''' The guards run in order and each ElseIf runs only if the ones before it passed. Because
    ''' fnTieneCobro returns 1 on a query error, a failed lookup blocks cancellation.
    ''' </summary>
    Private Sub btnEliminar_Click(sender As Object, e As EventArgs) Handles btnEliminar.Click
        If txtidFactura.Text = "" Then
            ShowErrorMessage("Debe seleccionar una factura.", DatosEmpresa.Nombre)
        ElseIf fnTieneCobro(txtidFactura.Text) > 0 Then
            ShowErrorMessage("No se puede cancelar porque ya está registrada como cobrado.", DatosEmpresa.Nombre)
        ElseIf fnAsignadaComisionista(txtidFactura.Text) <> 0 Then
            ShowErrorMessage("No se puede cancelar porque está asignada a un comisionista.", DatosEmpresa.Nombre)
        ElseIf lblEstatus.Text = "Facturada" Then
            ShowErrorMessage("No se puede cancelar porque tiene factura asociada. Cancele primero la factura.", DatosEmpresa.Nombre)
        Else
            ' InputBox returns an empty string both when the user presses Cancel and when the box
            ' is left blank, so either one aborts.
            Dim motivoCancelacion As String = InputBox("Seguro desea cancelar este " & cbTipoDocumento.Text & "?", "Motivo de cancelación")
            If motivoCancelacion = "" Then
                ShowErrorMessage("Factura NO cancelada. Debe escribir un motivo. Reintente.", DatosEmpresa.Nombre)
                Return
            End If
            ' Nothing in this handler re-enables the button, so it stays disabled on every path
            ' after this line, including the early exits.
            btnEliminar.Enabled = False
            Dim cancelacionExitosa As Boolean = False
            Dim cancelableStr As String = ""
            Dim codigoEstatusStr As String = ""
            Dim estadoStr As String = ""
            Dim estatusCancelacionStr As String = ""


            ' An empty UUID means the document was never stamped, so there is nothing to cancel
            ' remotely and only the internal cancellation runs.
            If txtUUID.Text.Length = 0 Then
                cancelacionExitosa = True
            Else
                Dim doc As XmlDocument
                ' The displayed total is stripped of "$" and ",": "$1,234.50" is sent as
                ' "1234.50".
                doc = ModuleCancelaciones.ServiceCall(DatosEmpresa.RFC, txtCodigoCliente.Text, txtTotal.Text.Replace("$", "").Replace(",", ""), txtUUID.Text)

                ' Crea un objeto XmlNamespaceManager
                Dim nsmgr As New XmlNamespaceManager(doc.NameTable)
                nsmgr.AddNamespace("a", "http://schemas.datacontract.org/2004/07/Sat.Cfdi.Negocio.ConsultaCfdi.Servicio")
                nsmgr.AddNamespace("s", "http://schemas.xmlsoap.org/soap/envelope/")

                ' Usa el XmlNamespaceManager para buscar los elementos
                cancelableStr = doc.SelectSingleNode("//a:EsCancelable", nsmgr).InnerText
                ' Each lookup assumes its node is in the reply. SelectSingleNode returns Nothing
                ' for a missing node, and reading InnerText on it raises a NullReferenceException.
                codigoEstatusStr = doc.SelectSingleNode("//a:CodigoEstatus", nsmgr).InnerText
                estadoStr = doc.SelectSingleNode("//a:Estado", nsmgr).InnerText
                estatusCancelacionStr = doc.SelectSingleNode("//a:EstatusCancelacion", nsmgr).InnerText

                ' A status code that starts with "N" stops the process, and the code itself is
                ' shown as the message.
                If codigoEstatusStr.Substring(0, 1) = "N" Then
                    ShowErrorMessage(codigoEstatusStr, DatosEmpresa.Nombre)
                    Return
                End If
                ' This is checked before the cancellation-status branches. A document the
                ' authority already reports as cancelled is marked 'C' and cancelled internally
                ' without calling CancelacionRALNEZO again.
                If estadoStr = "Cancelado" Then
                    'UPDATE ESTATUS A CANCELADA EN LA TABLA PendienteCancelacionEmitidas
                    EjecutarQuerySinResultados("UPDATE PendienteCancelacionEmitidas SET Estatus = 'C', FechaRespuesta=getdate() WHERE idFactura=" & CInt(txtidFactura.Text).ToString())
                    ShowErrorMessage(estadoStr & " Asegúrese de descargar el acuse del SAT unos 20 minutos más tarde en caso de que en este momento no esté disponible aún.", DatosEmpresa.Nombre)

                    btnTimbrar.Enabled = False
                    btnEliminar.Enabled = False
                    btnComplementos.Enabled = False
                    btnAddendas.Enabled = False
                    btnCobros.Enabled = False


                    'Poner un acuse de cancelación interno.

                    CancelacionInternaBD(motivoCancelacion)

                    Exit Sub
                End If
                ' A request that is still pending changes nothing, either locally or remotely.
                If estatusCancelacionStr = "En proceso" Then
                    ShowErrorMessage(estatusCancelacionStr, DatosEmpresa.Nombre)
                    Exit Sub
                End If
                ' A rejection is stored as 'R' with the response timestamp so the
                ' pending-cancellation row reflects the outcome.
                If estatusCancelacionStr = "Solicitud rechazada" Then
                    'Aquí actualizar que se rechazó.
                    EjecutarQuerySinResultados("UPDATE PendienteCancelacionEmitidas SET Estatus = 'R', FechaRespuesta=getdate() WHERE idFactura=" & CInt(txtidFactura.Text).ToString())
                    ShowErrorMessage(estatusCancelacionStr, DatosEmpresa.Nombre)
                    Exit Sub
                End If

                ' The block applies only while the document is still "Vigente". A non-cancellable
                ' document in any other state falls through to the direct cancellation below.
                If cancelableStr = "No cancelable" And estadoStr = "Vigente" Then
                    ShowErrorMessage("No cancelable. Revise si tiene CFDI relacionados.", DatosEmpresa.Nombre)
                    Exit Sub
                End If

                'Aquí si es 'Cancelable con aceptación'
                If cancelableStr = "Cancelable con aceptación" And estadoStr = "Vigente" Then
                    ' A Premium value of "0" means acceptance-based cancellation is not enabled
                    ' for this company.
                    If ContaConfiguracion.Premium = "0" Then
                        ShowErrorMessage("Usted no tiene contratado el servicio de cancelación por aceptación.Consulte a su distribuidor Ixdato", DatosEmpresa.Nombre)
                        Exit Sub
                    End If
                    ' The acceptance workflow is left entirely to ModuleCancelaciones. This form
                    ' does not disable its buttons or record an internal cancellation on this
                    ' path.
                    ModuleCancelaciones.CancelableConAceptacion(txtidFactura.Text)
                    Exit Sub
                End If


                'Si es en nube, descargamos primero la factura temporalmente
                If ContaConfiguracion.BaseDatosNube = "1" Then
                    ' Cloud mode copies the XML and PDF down to the local path first. Download
                    ' errors are ignored, so CancelacionRALNEZO still runs with whatever file is
                    ' already at txtRutaXML.
                    Try
                        ' The PDF path is the XML path with ".xml" swapped: "C:\Fact\A1.xml" gives
                        ' "C:\Fact\A1.pdf".
                        Dim rutaOrigen = txtRutaXML.Text
                        Dim rutaOrigenPDF = rutaOrigen.Replace(".xml", ".pdf")
                        ' Backslashes become forward slashes and every "C:" is replaced by the
                        ' server root. This mirrors the local folder layout on the server.
                        Dim rutaFTPXML = rutaOrigen.Replace("\", "/").Replace("C:", "ftp:\\archivos.example:82")
                        Dim rutaFTPPDF = rutaOrigenPDF.Replace("\", "/").Replace("C:", "ftp:\\archivos.example:82")

                        ' No progress UI is shown, the timeout is 100000 ms, and any existing
                        ' local file is overwritten.
                        My.Computer.Network.DownloadFile(rutaFTPXML,
                                                         rutaOrigen,
                                                         "usuarioftp", "<FTP_PASSWORD>", False, 100000, True)
                        My.Computer.Network.DownloadFile(rutaFTPPDF,
                                                         rutaOrigenPDF,
                                                         "usuarioftp", "<FTP_PASSWORD>", False, 100000, True)
                    Catch ex As Exception
                    End Try
                End If

                'Cancela RALNEZO
                cancelacionExitosa = ModuleCancelaciones.CancelacionRALNEZO(txtCodigoCliente.Text, txtUUID.Text, txtRutaXML.Text)
            End If

            ' Reached either with no UUID (success set directly) or with the result returned by
            ' CancelacionRALNEZO.
            If cancelacionExitosa = True Then
                If txtUUID.Text.Length > 0 Then
                    ' The authority's acknowledgment is requested only for stamped documents;
                    ' unstamped ones get just the internal record.
                    ModuleCancelaciones.AcuseCancelacionRALNEZO(txtFecha.Text, txtRutaXML.Text, txtUUID.Text)
                End If

                ' Disables the actions that no longer apply to a cancelled document, the same set
                ' disabled on the already-cancelled path.
                btnTimbrar.Enabled = False
                btnEliminar.Enabled = False
                btnComplementos.Enabled = False
                btnAddendas.Enabled = False
                btnCobros.Enabled = False


                'Poner un acuse de cancelación interno.

                CancelacionInternaBD(motivoCancelacion)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Builds the verification-URL QR code, writes it to imagenQR.bmp and returns False after
    ''' showing a message if anything fails. Sello is appended unchanged, so the caller must already
    ''' pass only the characters the QR string needs.
    ''' </summary>
    Private Function generaImagenEncoder(ByVal RFCCliente As String,
                                        ByVal Total As String,
                                        ByVal Uuid As String,
                                        ByVal Sello As String) As Boolean

        generaImagenEncoder = True
        Dim qrCodeEncoder As QRCodeEncoder
        Try
            Dim strFile As String = RutaAplicacion & "imagenQR.bmp"
            qrCodeEncoder = New QRCodeEncoder

            ' File.Delete does not raise an error when the file is absent. It clears any earlier
            ' image before the new one is saved.
            File.Delete(strFile)

            '*** Step1 - Creates the qrCodeEncoder and assigns the appropriate properties set in Step1.
            'Sets the qrCodeEncoder encoding mode to byte
            qrCodeEncoder.QRCodeEncodeMode = QRCodeEncoder.ENCODE_MODE.BYTE

            'Sets the qrCodeEncoder Scale to 3
            qrCodeEncoder.QRCodeScale = 3

            'Sets the qrCodeEncoder Version to 15
            qrCodeEncoder.QRCodeVersion = 15

            'Sets the qrCodeEncoder error correction to high
            qrCodeEncoder.QRCodeErrorCorrect = QRCodeEncoder.ERROR_CORRECTION.H

            'Step2 - Encodes the Inputted URL and assigns it to BarcodeImage
            Dim CadenaQR As String

            'Para CFDí 3.3 y 4.0 la cadena debe contener solo los últimos 8 caracteres del Sello CFDi
            CadenaQR = "https://verificacfdi.facturaelectronica.sat.gob.mx/default.aspx?&id=" & Uuid & "&re=" & DatosEmpresa.RFC & "&rr=" & RFCCliente & "&tt=" & Total & "&fe=" & Sello

            ' With version 15 at error correction H, capacity is fixed. A URL too long to fit
            ' makes Encode raise an exception, which is reported by the Catch below.
            imagen = qrCodeEncoder.Encode(CadenaQR)


            'Step 4 - Saves the BarcodeImage to file
            imagen.Save(strFile)

        Catch ex As Exception
            ShowErrorMessage("No se generó el código de barras", DatosEmpresa.Nombre)
            generaImagenEncoder = False
        End Try
    End Function

    ''' <summary>
    ''' Builds the shorter query-string QR code, with no seal and using version 7 at error
    ''' correction M. It writes to the same file and imagen field as generaImagenEncoder and reports
    ''' success the same way.
    ''' </summary>
    Private Function generaImagenEncoder32(ByVal RFCCliente As String,
                                        ByVal Total As String,
                                        ByVal Uuid As String) As Boolean
        'QR como lo pide RALNEZO

        generaImagenEncoder32 = True
        Dim qrCodeEncoder As QRCodeEncoder
        Try
            Dim strFile As String = RutaAplicacion & "imagenQR.bmp"
            qrCodeEncoder = New QRCodeEncoder

            ' Removes the previous image so the save below writes a fresh file.
            File.Delete(strFile)

            '*** Step1 - Creates the qrCodeEncoder and assigns the appropriate properties set in Step1.
            'Sets the qrCodeEncoder encoding mode to byte
            qrCodeEncoder.QRCodeEncodeMode = QRCodeEncoder.ENCODE_MODE.BYTE

            'Sets the qrCodeEncoder Scale to 3
            qrCodeEncoder.QRCodeScale = 3

            'Sets the qrCodeEncoder Version to 7
            qrCodeEncoder.QRCodeVersion = 7

            'Sets the qrCodeEncoder error correction to medium
            qrCodeEncoder.QRCodeErrorCorrect = QRCodeEncoder.ERROR_CORRECTION.M

            'Step2 - Encodes the Inputted URL and assigns it to BarcodeImage
            'https://www.sat.gob.mx/consultas/verificacfdi.html
            imagen = qrCodeEncoder.Encode("?re=" & DatosEmpresa.RFC & "&rr=" & RFCCliente & "&tt=" & Total & "&id=" & Uuid)


            'Step 4 - Saves the BarcodeImage to file
            imagen.Save(strFile)

        Catch ex As Exception
            ShowErrorMessage("No se generó el código de barras", DatosEmpresa.Nombre)
            generaImagenEncoder32 = False
        End Try
    End Function

    ''' <summary>
    ''' Serializes the bitmap to BMP bytes and stores them in Facturas.Codigobarras for the given
    ''' id. It returns False after showing a message when serialization or the update fails.
    ''' </summary>
    Private Function guardaarchivoEnBD(ByVal f_imagen As System.Drawing.Bitmap, ByVal idFactura As Integer) As Boolean
        Try
            guardaarchivoEnBD = True
            Dim imagenConvertida As Byte()

            Dim ms As New MemoryStream
            f_imagen.Save(ms, System.Drawing.Imaging.ImageFormat.Bmp)
            ' The stream is rewound after Save, otherwise Read would start at the end and copy
            ' nothing.
            ms.Position = 0
            ' The upper bound is Length - 1, so the array holds exactly Length bytes.
            ReDim imagenConvertida(CInt(ms.Length() - 1))
            ms.Read(imagenConvertida, 0, CInt(ms.Length()))

            Dim ArchivoLlaves = RutaAplicacion & "imagenQR.bmp"

            Using cnx = New SqlConnection(StringConection)
                cnx.Open()
                Dim sql As String = "update Facturas set  Codigobarras= @imag where idFactura = @idFact"
                Using cmd = New SqlCommand(sql, cnx)
                    cmd.Parameters.Add(New SqlParameter("idFact", SqlDbType.Int))
                    cmd.Parameters("idFact").Value = idFactura
                    ' Image is the legacy binary SQL type matching the Codigobarras column.
                    cmd.Parameters.Add(New SqlParameter("imag", SqlDbType.Image))
                    cmd.Parameters("imag").Value = imagenConvertida
                    cmd.ExecuteNonQuery()
                End Using
            End Using
        Catch ex As Exception
            ShowErrorMessage("No se guardó el código de barras en la BD.", DatosEmpresa.Nombre)
            guardaarchivoEnBD = False
        End Try
    End Function

    ''' <summary>
    ''' Sets the stored barcode to NULL for the invoice. Any error is swallowed, so callers cannot
    ''' tell whether the update ran.
    ''' </summary>
    Private Sub BorrarImagen(ByVal idFactura As Integer)
        Try
            Using cnx = New SqlConnection(StringConection)
                cnx.Open()
                Dim sql As String = "update Facturas set  Codigobarras= NULL where idFactura = @idFact"
                Using cmd = New SqlCommand(sql, cnx)
                    cmd.Parameters.Add(New SqlParameter("idFact", SqlDbType.Int))
                    cmd.Parameters("idFact").Value = idFactura
                    cmd.ExecuteNonQuery()
                End Using
            End Using
        Catch ex As Exception
        End Try
    End Sub


    Private Sub btnMail_Click(sender As Object, e As EventArgs) Handles btnMail.Click
        ' The dialog gets the XML path and the numeric invoice id; non-numeric id text makes CInt
        ' raise an exception.
        Dim EnviarCorreo As New frmMail33(txtRutaXML.Text, CInt(txtidFactura.Text))
        EnviarCorreo.StartPosition = FormStartPosition.CenterScreen
        EnviarCorreo.ShowDialog()
        ' The modal dialog is disposed explicitly once it closes, because ShowDialog does not
        ' dispose the form.
        EnviarCorreo.Dispose()
        EnviarCorreo = Nothing
        GC.Collect()
    End Sub

    ''' <summary>
    ''' Returns the amount collected for the current invoice from the SQL function. On a query error
    ''' the Double result is 0.
    ''' </summary>
    Private Function fnTotalCobrado() As Double
        fnTotalCobrado = Nothing
        Using cnx = New SqlConnection(StringConection)
            cnx.Open()
            Using comm As SqlClient.SqlCommand = cnx.CreateCommand()
                Dim query = ""
                comm.Connection = cnx
                Try
                    'FnFacturaTotalCobrado solo considera los cobros que no tienen idNotaVenta que quiere decir que son los registrados como total o saldos finales y que se usa para determinar si la factura ya está cobrada al 100%
                    comm.CommandText = "select dbo.fnFacturaTotalCobrado(@idFactura) "
                    ' The id is passed as the textbox string, so SQL Server converts it to the
                    ' function's parameter type.
                    comm.Parameters.AddWithValue("@idFactura", txtidFactura.Text)
                    Return CDbl(comm.ExecuteScalar)
                Catch ex As Exception
                Finally
                    ' The connection is closed explicitly here and then disposed again by Using;
                    ' the second close is harmless.
                    If cnx.State = ConnectionState.Open Then
                        cnx.Close()
                    End If
                End Try
                Return Nothing
            End Using
        End Using
    End Function

    ''' <summary>
    ''' Counts the full-payment rows (idNotaVenta = 0) for the invoice: two such rows give 2, and
    ''' any value above 0 blocks cancellation. A query error returns 1, so failure is treated as
    ''' paid.
    ''' </summary>
    Private Function fnTieneCobro(idFact As Integer) As Integer
        fnTieneCobro = Nothing
        Using cnx = New SqlConnection(StringConection)
            cnx.Open()
            Using comm As SqlClient.SqlCommand = cnx.CreateCommand()
                Dim query = ""
                comm.Connection = cnx
                Try
                    comm.CommandText = "Select count(0) From Cobros Where idNotaVenta=0 and idFactura= " & idFact.ToString
                    Dim totalcobros As Double = CDbl(comm.ExecuteScalar)
                    Return CInt(totalcobros)
                Catch ex As Exception
                    Return 1
                Finally
                    If cnx.State = ConnectionState.Open Then
                        cnx.Close()
                    End If
                End Try
                Return Nothing
            End Using
        End Using
    End Function

    Private Sub btnCobros_Click(sender As Object, e As EventArgs) Handles btnCobros.Click
        ' The dialog is modal, so the saldo refresh below runs only after the user closes it.
        Dim cobros As New frmCobros(arrDatosCliente(3), txtidFactura.Text, txtTotal.Text, False)
        cobros.StartPosition = FormStartPosition.CenterScreen
        cobros.ShowDialog()
        ' Re-reads the total instead of trusting the dialog, and formats it with the current
        ' culture's currency symbol.
        lblSaldo.Text = Format(fnTotalCobrado(), "c")
    End Sub

End Class
