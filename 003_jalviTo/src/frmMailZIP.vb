' Emails a ZIP file, whose path the constructor receives, as an attachment through SMTP settings
' held in arrEmpresaMail. Load shows the path and the sender's RFC and name, and the send button
' builds the message, checks that the file exists, sends it and closes the form on success.
' arrEmpresaMail index 1 is the sender address and indexes 2 to 6 are the host, port, SSL flag,
' user and password.
Imports ClassDatos

Public Class frmMailZIP

    Private ArchivoZIP As String

    Public Sub New(ByVal vArchivoZIP As String)
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2

        InitializeComponent()
        ' Kept for Load, which copies it into txtArchivoZIP; the send button reads the path back
        ' from that box.
        ArchivoZIP = vArchivoZIP

    End Sub

#Region "Eventos de la forma"

    Private Sub frmMail_Load(sender As Object, e As EventArgs) Handles Me.Load

        txtEmisor.Text = DatosEmpresa.RFC & " - " & DatosEmpresa.Nombre
        txtArchivoZIP.Text = ArchivoZIP

        txtEmail.Text = ""
        txtEmail.Focus()

    End Sub

#End Region


#Region "Eventos del menu"

    Private Sub btnEnviar_Click(sender As Object, e As EventArgs) Handles btnEnviar.Click

        Dim mail As System.Net.Mail.MailMessage
        Dim SmtpMail As System.Net.Mail.SmtpClient
        Dim SmtpUserInfo As System.Net.NetworkCredential
        Dim attachment As System.Net.Mail.Attachment

        Cursor.Current = Cursors.WaitCursor

        txtEmail.Text = txtEmail.Text.Replace(";", ",")

        ' With no sender address configured, clicking send does nothing and shows no message.
        If Not (arrEmpresaMail(1) = "") Then

            Try
                mail = New System.Net.Mail.MailMessage(arrEmpresaMail(1), txtEmail.Text)
            Catch ex As Exception When TypeOf ex Is ArgumentException OrElse TypeOf ex Is FormatException
                Cursor.Current = Cursors.Default
                datos.ShowErrorMessage("La direccion de correo no es valida. Mensaje no enviado", DatosEmpresa.Nombre)
                Exit Sub
            End Try
            With mail
                ' The subject repeats the "RFC - Name" text built in Load.
                .Subject = txtEmisor.Text
                ' The body is sent as plain text, so line breaks typed in the message text
                ' are kept when the mail is read.
                .IsBodyHtml = False
                .Body = txtMensaje.Text

                .From = New System.Net.Mail.MailAddress(arrEmpresaMail(1))

                If System.IO.File.Exists(txtArchivoZIP.Text) Then
                    attachment = New System.Net.Mail.Attachment(txtArchivoZIP.Text, "application/octet-stream")
                    .Attachments.Add(attachment)
                Else
                    datos.ShowErrorMessage("No se encuentra el archivo ZIP. Mensaje no enviado", DatosEmpresa.Nombre)
                    Exit Sub
                End If

            End With

            SmtpMail = New System.Net.Mail.SmtpClient()
            SmtpMail.Host = arrEmpresaMail(2)
            SmtpMail.Port = CInt(arrEmpresaMail(3))
            SmtpMail.EnableSsl = CBool(arrEmpresaMail(4))
            SmtpMail.UseDefaultCredentials = False

            SmtpUserInfo = New System.Net.NetworkCredential(arrEmpresaMail(5), arrEmpresaMail(6))
            SmtpMail.Credentials = SmtpUserInfo

            ' Only SMTP failures are caught, and the form then stays open so the user can retry.
            Try
                SmtpMail.Send(mail)
                datos.ShowValidationMessage("Correo enviado con exito.", DatosEmpresa.Nombre)
                Me.Close()

            Catch ex As System.Net.Mail.SmtpException
                datos.ShowErrorMessage("No se pudo enviar el correo. Envie manualmente.", DatosEmpresa.Nombre)

            Finally
                ' Runs after success and after failure alike, releasing the attachment file handle
                ' and the connection.
                mail.Dispose()
                SmtpMail.Dispose()
                Cursor.Current = Cursors.Default
            End Try
        End If

    End Sub

#End Region

    Private Sub btnCancelar_Click(sender As Object, e As EventArgs) Handles btnCancelar.Click
        Me.Close()
    End Sub

End Class
