' A form that emails a purchase-order PDF over SMTP to the addresses the user types. The
' constructor fills the sender and file boxes. On load, the outgoing mail settings come from the
' user's array if its second slot is filled, otherwise from the company's array. The send button
' then reads that array by position: slot 1 is the sender, 2 the host, 3 the port, 4 the SSL flag,
' and 5 and 6 the login.
Imports ClassDatos.datos
Imports System.Security.Permissions
Imports System.Net
Imports System.Net.Mail
Imports System.Net.Mime
Imports System.IO

Public Class frmMailOrdenesCompra
    Public arrMailSaliente(0 To 10) As String

    Public Sub New(mailOrigen As String, ArchivoPDF As String)
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2
        InitializeComponent()
        Me.txtMailOrigen.Text = mailOrigen
        Me.txtArchivoPDF.Text = ArchivoPDF
    End Sub

    Private Sub frmMail_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        If arrUsuarioMail(1) <> "" Then
            ' Arrays are reference types, so this shares the source array rather than copying it.
            ' The 11-slot array declared above is discarded.
            arrMailSaliente = arrUsuarioMail
        Else
            arrMailSaliente = arrEmpresaMail
        End If
        Me.txtEmail.Focus()
    End Sub

    Private Sub btnEnviar_Click(sender As System.Object, e As System.EventArgs) Handles btnEnviar.Click
        Cursor.Current = Cursors.WaitCursor

        Me.txtEmail.Text = Me.txtEmail.Text.Replace(";", ",") 'Cambia punto y coma por coma

        If Me.arrMailSaliente(1) <> "" Then
            Dim mail As MailMessage = Nothing
            Try
                mail = New MailMessage(Me.arrMailSaliente(1), Me.txtEmail.Text)
            Catch ex As Exception When TypeOf ex Is FormatException OrElse TypeOf ex Is ArgumentException
                Cursor.Current = Cursors.Default
                ShowErrorMessage("La dirección de correo no es válida. Mensaje no enviado", DatosEmpresa.Nombre)
                Exit Sub
            End Try

            With mail
                .Subject = "ORDEN DE COMPRA"
                .IsBodyHtml = True
                .Body = "Anexo orden de compra"
                .From = New MailAddress(Me.arrMailSaliente(1))

                If File.Exists(Me.txtArchivoPDF.Text) Then
                    Dim attachment1 As New Attachment(Me.txtArchivoPDF.Text, MediaTypeNames.Application.Octet)
                    .Attachments.Add(attachment1)
                Else
                    ShowErrorMessage("No se encuentra el archivo pdf asociado a esta orden de compra", DatosEmpresa.Nombre)
                    Return
                End If
            End With

            Dim smtp As New SmtpClient()
            smtp.Host = arrMailSaliente(2)
            ' The string converts implicitly to an integer, so "587" becomes 587. Non-numeric text
            ' throws.
            smtp.Port = arrMailSaliente(3)
            ' The text must read "True" or "False" to convert to a Boolean.
            smtp.EnableSsl = arrMailSaliente(4) 'Habilitar conexion Segura SSL ******
            smtp.UseDefaultCredentials = False
            smtp.Credentials = New System.Net.NetworkCredential(arrMailSaliente(5), arrMailSaliente(6))

            Try
                smtp.Send(mail)
                ShowValidationMessage("Correo enviado con exito.", DatosEmpresa.Nombre)
                ' The form closes only after a successful send. After an SmtpException it stays
                ' open so the user can retry.
                Me.Close()
            Catch ex As SmtpException
                ShowErrorMessage("No se pudo enviar el correo. Reintente más tarde.", DatosEmpresa.Nombre)
            Finally
                ' This runs on both success and failure, releasing the attachment's file and the
                ' SMTP connection.
                mail.Dispose()
                smtp.Dispose()
                Cursor.Current = Cursors.Default
            End Try
        Else
            ShowErrorMessage("No tiene configurado el correo saliente.", DatosEmpresa.Nombre)
        End If
    End Sub
End Class
