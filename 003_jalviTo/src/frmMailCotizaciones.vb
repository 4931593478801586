Imports Telerik.WinControls
Imports Telerik.WinControls.Enumerations
Imports ClassDatos

Public Class frmMailCotizaciones
    ''' <summary>
    ''' Path of the quotation PDF received by the constructor; the XML attachment path is derived
    ''' from it when sending.
    ''' </summary>
    Private ArchivoPDF As String
    ''' <summary>
    ''' Outgoing mail settings, read by position: 1 sender address, 2 SMTP host, 3 port, 4 SSL flag,
    ''' 5 user name, 6 password. Load replaces this array with the user's or the company's array.
    ''' </summary>
    Public arrMailSaliente(10) As String

    Public Sub New(ByVal vArchivoPDF As String)

        Me.Shape = New Telerik.WinControls.RoundRectShape(12)

        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2

        ' Call the Windows Forms Designer
        InitializeComponent()
        ' Add any initialization after the Windows Forms Designer code
        ArchivoPDF = vArchivoPDF

    End Sub

    Private Sub frmMail_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        txtEmisor.Text = DatosEmpresa.RFC & " - " & DatosEmpresa.Nombre
        txtArchivoPDF.Text = ArchivoPDF
        ' Index 17 of the client data holds the client's email. It is compared again after sending
        ' to decide whether to save an edited address.
        txtEmail.Text = frmCotizaciones.arrDatosCliente(17)
        ' User-level mail settings win when their sender address is filled in. Otherwise the
        ' company's settings are used.
        If arrUsuarioMail(1) <> "" Then
            arrMailSaliente = arrUsuarioMail
        Else
            arrMailSaliente = arrEmpresaMail
        End If
        txtEmail.Focus()
    End Sub

    Private Sub btnEnviar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnviar.Click
        Cursor.Current = Cursors.WaitCursor
        txtEmail.Text = txtEmail.Text.Replace(";", ",")
        If arrMailSaliente(1) <> "" Then
            Dim email As System.Net.Mail.MailMessage = Nothing
            Try
                ' A malformed sender or recipient makes the constructor throw, which aborts before
                ' anything is attached.
                email = New System.Net.Mail.MailMessage(arrMailSaliente(1), txtEmail.Text)
            Catch ex As Exception When TypeOf ex Is FormatException OrElse TypeOf ex Is ArgumentException
                Cursor.Current = Cursors.Default
                datos.ShowErrorMessage("La dirección de correo no es válida. Mensaje no enviado", DatosEmpresa.Nombre)
                Exit Sub
            End Try
            With email
                .Subject = txtEmisor.Text
                .IsBodyHtml = True
                ' The body is sent as HTML, so line breaks become <br>. CRLF is replaced first so
                ' each pair yields one <br>, not two.
                .Body = txtMensaje.Text.Replace(vbCrLf, "<br>").Replace(vbCr, "<br>").Replace(vbLf, "<br>")
                .From = New System.Net.Mail.MailAddress(arrMailSaliente(1))

                ' The XML is optional and attached only if it exists, e.g. "Q1.pdf" gives
                ' "Q1.xml".
                Dim ArchivoXML As String = txtArchivoPDF.Text.Replace(".pdf", ".xml")
                If System.IO.File.Exists(ArchivoXML) = True Then
                    Dim inc1 As New System.Net.Mail.Attachment(ArchivoXML, "application/octet-stream")
                    .Attachments.Add(inc1)
                End If
                ' The PDF is required. Without it the message is disposed and nothing is sent.
                If System.IO.File.Exists(txtArchivoPDF.Text) Then
                    Dim inc2 As New System.Net.Mail.Attachment(txtArchivoPDF.Text, "application/octet-stream")
                    .Attachments.Add(inc2)
                Else
                    datos.ShowErrorMessage("No se encuentra el archivo pdf asociado a esta Cotización. Mensaje no enviado", DatosEmpresa.Nombre)
                    email.Dispose()
                    Exit Sub
                End If
            End With

            Dim sendmail As New System.Net.Mail.SmtpClient
            sendmail.Host = arrMailSaliente(2)
            ' Port and SSL flag are stored as text and converted here.
            sendmail.Port = CInt(arrMailSaliente(3))
            sendmail.EnableSsl = CBool(arrMailSaliente(4))
            sendmail.UseDefaultCredentials = False
            sendmail.Credentials = New System.Net.NetworkCredential(arrMailSaliente(5), arrMailSaliente(6))
            Try
                sendmail.Send(email)
                datos.ShowValidationMessage("Correo enviado con exito.", DatosEmpresa.Nombre)
                Me.Close()
            Catch ex As System.Net.Mail.SmtpException
                datos.ShowErrorMessage("No se pudo enviar el correo. Reintente más tarde.", DatosEmpresa.Nombre)
            Finally
                Cursor.Current = Cursors.Default
                ' Disposing the message also releases the attachments' file handles.
                email.Dispose()
                sendmail.Dispose()
            End Try
        Else
            datos.ShowErrorMessage("No  tiene configurado el correo.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        ' This runs after the send attempt whether it succeeded or failed. An empty client id
        ' (index 0) means there is no stored client to update.
        If frmCotizaciones.arrDatosCliente(0) <> "" AndAlso txtEmail.Text <> frmCotizaciones.arrDatosCliente(17) Then
            Dim queryUpdate As String
            ' Single quotes are doubled to keep the SQL string literal intact.
            queryUpdate = "Update cliente set email = '" & txtEmail.Text.Replace("'", "''") & "' Where idCliente = " & frmCotizaciones.arrDatosCliente(0)
            EjecutarQuerySinResultados(queryUpdate)

        End If

    End Sub

End Class
