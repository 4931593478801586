' Handles the actions on the payroll receipt grid: deleting or cancelling a receipt, opening the
' editor, ticking every row, e-mailing the XML and PDF of chosen receipts, and opening the
' payments dialog. Cancelling first calls ServiceCall with the company RFC, receiver RFC, net
' amount and UUID, and reads four fields from the SOAP reply. The row is marked cancelled in the
' database only when the reply's Estado is "Cancelado"; other states either stop with a message or
' pass the receipt to CancelacionRALNEZO. Each database action opens its own connection from
' StringConection, and Buscar is called after any delete, cancel or edit that does not stop early.
Imports System.Data.SqlClient
Imports System.IO
Imports ClassCFDiv33.Nomina12
Imports System.Linq
Imports System.Xml
Imports System.Net.Mail
Imports ClassCFDiv33
Imports ClassDatos


Partial Public Class frmRecibosNomina33
    Inherits Telerik.WinControls.UI.ShapedForm

    ''' <summary>
    ''' The payroll combo; its Text and SelectedValue are passed to frmPagos in btnPagos_Click.
    ''' </summary>
    Public WithEvents cbNomina As System.Windows.Forms.ComboBox

    ''' <summary>
    ''' Picks the action from the clicked column's name. Header clicks have RowIndex -1 and are
    ''' ignored before any cell is read.
    ''' </summary>
    Private Sub dgRecibos_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgRecibos.CellContentClick
        If e.RowIndex < 0 Then Exit Sub
        Dim i As Integer = e.RowIndex
        If dgRecibos.Columns(e.ColumnIndex).Name = "clCancelar" Then

            ' sender is used late-bound as the grid. An empty UUID leads to deleting the local
            ' row; a non-empty one leads to the status check and cancellation.
            Dim vUUID As String = sender.Rows(i).Cells("UUID").Value
            If vUUID = "" Then
                If MessageBox.Show("¿Seguro desea eliminar este recibo de nómina?", "Eliminar recibo", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                    'Borrar el recibo
                    Dim sqlConn As New SqlConnection(StringConection)
                    ' The outer Finally disposes the connection even if Open throws; the inner
                    ' Finally only closes it.
                    Try
                        sqlConn.Open()
                        Using sqlcmd As SqlCommand = sqlConn.CreateCommand
                            Dim tran As SqlTransaction
                            tran = sqlConn.BeginTransaction
                            sqlcmd.Connection = sqlConn
                            sqlcmd.Transaction = tran
                            Try
                                With sqlcmd
                                    .CommandType = CommandType.Text
                                    ' Removes the single movement row inside a transaction. On
                                    ' failure it rolls back and shows the message, and Buscar
                                    ' still runs afterwards.
                                    .CommandText = "DELETE FROM NOMINA_Movimientos  Where idNominaMovimiento = @idNominaMovimiento"
                                    .Parameters.AddWithValue("@idNominaMovimiento", sender.Rows(i).Cells("idNominaMovimiento").Value)
                                    .ExecuteNonQuery()
                                End With
                                tran.Commit()
                            Catch ex As Exception
                                tran.Rollback()
                                ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
                            Finally
                                If sqlConn.State = ConnectionState.Open Then sqlConn.Close()
                            End Try
                        End Using
                    Finally
                        If Not sqlConn Is Nothing Then DirectCast(sqlConn, IDisposable).Dispose()
                    End Try
                End If
            Else
                Dim VrutaXML As String = sender.Rows(i).Cells("RutaXML").Value
                Dim VrutaCer As String = sender.Rows(i).Cells("RutaCertificado").Value
                Dim vFechaPagoIN As String = sender.Rows(i).Cells("FechaPago").Value
                Dim VRFCReceptorIN As String = sender.Rows(i).Cells("RFC").Value
                Dim vNetoIN As String = sender.Rows(i).Cells("NETO").Value
                Dim Mensajetxt As Boolean = False
                Dim Vcodestatus As String = ""
                Dim Vestado As String = ""
                Dim VesCancelable As String = ""
                Dim EstatusCancelacion As String = ""

                ' The reply must contain EsCancelable, CodigoEstatus, Estado and
                ' EstatusCancelacion under the "a" namespace declared below. Otherwise
                ' SelectSingleNode returns Nothing.
                Dim XmlCon As XmlDocument = ServiceCall(DatosEmpresa.RFC, VRFCReceptorIN, vNetoIN, vUUID)
                ' Create an XML namespace manager and add a name/uri pair.
                Dim manager As New XmlNamespaceManager(XmlCon.NameTable)
                manager.AddNamespace("a", "http://schemas.datacontract.org/2004/07/Sat.Cfdi.Negocio.ConsultaCfdi.Servicio")
                manager.AddNamespace("s", "http://schemas.xmlsoap.org/soap/envelope/")
                VesCancelable = XmlCon.SelectSingleNode("//a:EsCancelable", manager).InnerText
                Vcodestatus = XmlCon.SelectSingleNode("//a:CodigoEstatus", manager).InnerText
                Vestado = XmlCon.SelectSingleNode("//a:Estado", manager).InnerText
                EstatusCancelacion = XmlCon.SelectSingleNode("//a:EstatusCancelacion", manager).InnerText
                ' A status code starting with "N" is shown and ends the handler, so Buscar is not
                ' called.
                If Vcodestatus.Substring(0, 1) = "N" Then
                    ShowErrorMessage(Vcodestatus, DatosEmpresa.Nombre)
                    Return
                End If
                ' The checks run in a fixed order. A receipt already cancelled at the service only
                ' gets the local update. One in process, or "No cancelable" while "Vigente", stops
                ' with a message. Only the remaining cases request cancellation.
                If Vestado = "Cancelado" Then

                    Dim sqlConn As New SqlConnection(StringConection)
                    Try
                        sqlConn.Open()
                        Using sqlcmd As SqlCommand = sqlConn.CreateCommand
                            Dim tran As SqlTransaction
                            tran = sqlConn.BeginTransaction
                            sqlcmd.Connection = sqlConn
                            sqlcmd.Transaction = tran
                            Try
                                With sqlcmd
                                    .CommandType = CommandType.Text
                                    ' Estatus 'C' is the value the edit branch checks to refuse
                                    ' editing. The cancellation date comes from the database
                                    ' server's clock.
                                    .CommandText = "UPDATE NOMINA_Movimientos Set Estatus = 'C', FechaCancelacion=getdate() Where idNominaMovimiento = @idNominaMovimiento"
                                    .Parameters.AddWithValue("@idNominaMovimiento", sender.Rows(i).Cells("idNominaMovimiento").Value)
                                    .ExecuteNonQuery()
                                End With
                                tran.Commit()
                                ' The PDF sits beside the XML with the same name, for example
                                ' C:\Recibos\A1.xml or C:\Recibos\A1.XML gives C:\Recibos\A1.pdf.
                                Dim RutaPDF As String = ""
                                RutaPDF = Path.ChangeExtension(VrutaXML, ".pdf")
                                ' The PDF is deleted only after the update has committed, so a
                                ' failed update leaves the file in place.
                                If File.Exists(RutaPDF) = True Then
                                    File.Delete(RutaPDF)
                                End If

                            Catch ex As Exception
                                ' After Commit the transaction's Connection is Nothing. An error
                                ' from the PDF deletion therefore skips Rollback, and the
                                ' committed update stays.
                                If tran.Connection IsNot Nothing Then tran.Rollback()
                                ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
                                Return
                            Finally
                                If sqlConn.State = ConnectionState.Open Then sqlConn.Close()
                            End Try
                        End Using
                    Finally
                        If Not sqlConn Is Nothing Then DirectCast(sqlConn, IDisposable).Dispose()
                    End Try
                    ' The success note goes through ShowErrorMessage too. The Return then skips
                    ' Buscar for this path.
                    ShowErrorMessage(Vestado & " Asegúrese de descargar el acuse del SAT unos 20 minutos más tarde en caso de que en este momento no esté disponible aún.", DatosEmpresa.Nombre)
                    Return
                End If
                If EstatusCancelacion = "En proceso" Then
                    ShowErrorMessage(EstatusCancelacion, DatosEmpresa.Nombre)
                    Return
                End If
                ' Both conditions must hold. "No cancelable" with any other Estado falls through
                ' to CancelacionRALNEZO.
                If VesCancelable = "No cancelable" And Vestado = "Vigente" Then
                    ShowErrorMessage("No cancelable. Revise si tiene CFDI relacionados.", DatosEmpresa.Nombre)
                    Return
                End If
                ' Receives the receiver RFC, the UUID and the XML path read from the row.
                CancelacionRALNEZO(VRFCReceptorIN, vUUID, VrutaXML)
            End If

            ' Reached after the delete branch, whether it was confirmed, succeeded or failed, and
            ' after CancelacionRALNEZO. Every earlier Return skips it.
            Buscar()
        End If
        ' Editing is refused for cancelled rows ('C') and for rows with a UUID. Only rows with an
        ' empty UUID open the editor modally, followed by Buscar.
        If dgRecibos.Columns(e.ColumnIndex).Name = "clEditar" Then
            If sender.Rows(i).Cells("Estatus").Value = "C" Then
                ShowErrorMessage("Recibo cancelado. No se puede editar.", DatosEmpresa.Nombre)
                Return
            End If
            If sender.Rows(i).Cells("UUID").Value = "" Then
                Dim frmEdit = New frmEditarRecibosNomina33(sender.Rows(i).Cells("idNominaMovimiento").Value)
                frmEdit.StartPosition = FormStartPosition.CenterScreen
                frmEdit.ShowDialog()
            Else
                ShowErrorMessage("Recibo ya está timbrado. No se puede editar.", DatosEmpresa.Nombre)
                Return
            End If
            Buscar()
        End If
    End Sub
    ''' <summary>
    ''' Exact, case-sensitive text match. Any other text reaches End Function and returns the
    ''' default value of c_TipoHoras.
    ''' </summary>
    Private Function DameIndiceTipoHorasExtra(ByVal HE As String) As c_TipoHoras
        If HE = "Dobles" Then Return c_TipoHoras.Item01
        If HE = "Triples" Then Return c_TipoHoras.Item02
        If HE = "Simples" Then Return c_TipoHoras.Item03
    End Function

    ''' <summary>
    ''' Sets the selection checkbox on every row to match chkTodos. On an empty grid neither loop
    ''' runs.
    ''' </summary>
    Private Sub chkTodos_Click(sender As Object, e As EventArgs) Handles chkTodos.Click
        Dim K As Integer
        If chkTodos.Checked = True Then
            For K = 0 To dgRecibos.Rows.Count - 1
                dgRecibos.Rows(K).Cells("clSeleccionar").Value = True
            Next
        Else
            For K = 0 To dgRecibos.Rows.Count - 1
                dgRecibos.Rows(K).Cells("clSeleccionar").Value = False
            Next
        End If
    End Sub

    Private Sub btnMail_Click(sender As Object, e As EventArgs) Handles btnMail.Click
        Windows.Forms.Cursor.Current = Cursors.WaitCursor
        ' Fila counts the highlighted rows. A receipt is mailed only if its row is highlighted and
        ' its checkbox is ticked as well.
        Dim Fila As Integer = dgRecibos.Rows.GetRowCount(DataGridViewElementStates.Selected)
        If Fila > 0 Then
            Dim eMail As String
            Dim RutaPDF As String
            Dim RutaXML As String
            Dim K As Integer
            For K = 0 To Fila - 1
                If CBool(dgRecibos.SelectedRows(K).Cells("clSeleccionar").Value) = True Then

                    ' An empty address skips the row silently. This covers a null eMail column, an
                    ' unknown employee and a failed lookup.
                    eMail = DameMailEmpleado(dgRecibos.SelectedRows(K).Cells("idEmpleado").Value)
                    If eMail <> "" Then
                        RutaXML = CStr(dgRecibos.SelectedRows(K).Cells("RutaXML").Value)
                        RutaPDF = Path.ChangeExtension(RutaXML, ".pdf")
                        ' The MailMessage recipient string takes comma-separated addresses, so
                        ' semicolon-separated lists stored per employee are converted.
                        eMail = eMail.Replace(";", ",")
                        ' Index 1 of arrEmpresaMail is the sender, 2 the host, 3 the port, 4 the
                        ' SSL flag, 5 and 6 the credentials, and 7 the body. An empty sender
                        ' switches to the fixed account in the Else branch.
                        If arrEmpresaMail(1) <> "" Then
                            Using correo As New MailMessage(arrEmpresaMail(1), eMail)
                            With correo
                                .Bcc.Add("facturacion@proveedor.example")
                                .Subject = DatosEmpresa.RFC & " - " & DatosEmpresa.Nombre
                                .IsBodyHtml = True
                                ' The body is sent as HTML, so line breaks become <br>. CRLF is
                                ' replaced first so that each pair gives one <br> rather than two.
                                .Body = arrEmpresaMail(7).Replace(vbCrLf, "<br>").Replace(vbCr, "<br>").Replace(vbLf, "<br>")
                                .From = New MailAddress(arrEmpresaMail(1))
                                ' A missing XML or PDF shows a message and returns from the whole
                                ' handler. Remaining selected rows are not mailed.
                                If System.IO.File.Exists(RutaXML) = True Then
                                    Dim adjunto As New System.Net.Mail.Attachment(RutaXML, "application/octet-stream")
                                    correo.Attachments.Add(adjunto)
                                Else
                                    ShowErrorMessage("No se encuentra el archivo xml asociado a este CFDI. Mensaje no enviado", DatosEmpresa.Nombre)
                                    Return
                                End If
                                If System.IO.File.Exists(RutaPDF) = True Then
                                    Dim adjunto As New System.Net.Mail.Attachment(RutaPDF, "application/octet-stream")
                                    correo.Attachments.Add(adjunto)
                                Else
                                    ShowErrorMessage("No se encuentra el archivo .pdf asociado a este CFDI. Mensaje no enviado", DatosEmpresa.Nombre)
                                    Return
                                End If
                            End With
                            Using smtp As New SmtpClient
                            smtp.Host = arrEmpresaMail(2)
                            smtp.Port = CInt(arrEmpresaMail(3))
                            smtp.EnableSsl = CBool(arrEmpresaMail(4))
                            smtp.UseDefaultCredentials = False
                            smtp.Credentials = New System.Net.NetworkCredential(arrEmpresaMail(5), arrEmpresaMail(6))
                            ' Only SmtpException is caught. The message is shown and the loop
                            ' moves on to the next row.
                            Try
                                smtp.Send(correo)
                            Catch ex As SmtpException
                                ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
                            End Try
                            End Using
                            End Using
                        Else
                            ' Fallback for companies with no configured sender: a fixed sender and
                            ' body, Gmail SMTP on port 587 with SSL, and the password read from
                            ' the ContrasenaCorreoNomina app setting.
                            Using mensaje As New MailMessage("facturacion@proveedor.example", eMail)
                            With mensaje
                                .Subject = DatosEmpresa.RFC & " - " & DatosEmpresa.Nombre
                                .IsBodyHtml = True
                                .Body = "Sistema de Facturación Electrónica, www.proveedor.example Tel. (000) 0.00.00.00" & "<br>" & "NOTA: La cuenta de correo de Facturación de ixdaTo, no es monitoreada por ningún miembro de soporte por lo que todos los correos electrónicos que sean respondidos a dicha cuenta serán ignorados en su totalidad."
                                .From = New MailAddress("facturacion@proveedor.example")
                                If System.IO.File.Exists(RutaXML) = True Then
                                    Dim adjunto As New System.Net.Mail.Attachment(RutaXML, "application/octet-stream")
                                    mensaje.Attachments.Add(adjunto)
                                Else
                                    ShowErrorMessage("No se encuentra el archivo xml asociado a este CFDI. Mensaje no enviado", DatosEmpresa.Nombre)
                                    Return
                                End If
                                If System.IO.File.Exists(RutaPDF) = True Then
                                    Dim adjunto As New System.Net.Mail.Attachment(RutaPDF, "application/octet-stream")
                                    mensaje.Attachments.Add(adjunto)
                                Else
                                    ShowErrorMessage("No se encuentra el archivo .pdf asociado a este CFDI. Mensaje no enviado", DatosEmpresa.Nombre)
                                    Return
                                End If
                            End With
                            Using smtp As New SmtpClient
                            smtp.Host = "smtp.gmail.com"
                            smtp.Port = 587
                            smtp.EnableSsl = True
                            smtp.UseDefaultCredentials = False
                            Try
                                smtp.Credentials = New System.Net.NetworkCredential("facturacion@proveedor.example", System.Configuration.ConfigurationManager.AppSettings("ContrasenaCorreoNomina"))
                                smtp.Send(mensaje)
                            Catch ex As SmtpException
                                ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
                            End Try
                            End Using
                            End Using
                        End If
                    End If
                End If
            Next
        End If
        Windows.Forms.Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Returns the employee's address, or "" when the column is null or the query throws. With no
    ''' matching employee, ExecuteScalar gives Nothing. In VB, Nothing &lt;&gt; "" is False, so the
    ''' caller treats that case as empty too.
    ''' </summary>
    Private Function DameMailEmpleado(ByVal vidEmpleado As String) As String
        Dim vResultado As String = ""
        Dim cnSAT As New SqlConnection(StringConection)
        Try
            cnSAT.Open()
            Using cmdSAT As SqlCommand = cnSAT.CreateCommand
                Dim vQuery As String = ""
                cmdSAT.Connection = cnSAT
                Try
                    With cmdSAT
                        .CommandText = "Select isnull(eMail,'') as eMail from Empleados Where idEmpleado = @idEmpleado"
                        .Parameters.AddWithValue("@idEmpleado", vidEmpleado)
                        vResultado = .ExecuteScalar
                    End With
                Catch ex As Exception
                    vResultado = ""
                    ' Returning inside Try still runs both Finally blocks, so the connection is
                    ' closed and disposed.
                    Return vResultado
                Finally
                    If cnSAT.State = ConnectionState.Open Then cnSAT.Close()
                End Try
            End Using
        Finally
            If Not cnSAT Is Nothing Then DirectCast(cnSAT, IDisposable).Dispose()
        End Try
        Return vResultado
    End Function

    ''' <summary>
    ''' Passes the payroll combo's text and selected value, the net total text and the literal
    ''' "Nómina" to the payments dialog, which is shown modally.
    ''' </summary>
    Private Sub btnPagos_Click(sender As Object, e As EventArgs) Handles btnPagos.Click
        Dim frmPagos As New frmPagos(cbNomina.Text, cbNomina.SelectedValue, txtNeto.Text, "Nómina")
        frmPagos.StartPosition = FormStartPosition.CenterScreen
        frmPagos.ShowDialog()
    End Sub
End Class
