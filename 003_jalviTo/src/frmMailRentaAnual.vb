' Composes and sends an email with a PDF file attached, for the path passed to the constructor.
' The load handler fills the subject with the company's RFC and name and a fixed notice body. The
' send button builds a MailMessage from the form fields and sends it over SMTP. Sender and server
' settings come from the shared arrEmpresaMail array when its element 1 is non-empty; otherwise a
' fixed account is used, whose password is read from the application settings. The form closes
' only after a successful send.
Imports System.Net.Mail
Imports ClassDatos
Imports Telerik.WinControls
Imports Telerik.WinControls.Primitives
Imports Telerik.WinControls.UI

Public Class frmMailRentaAnual
    Sub New(ByVal ArchivoPDF As String)
        ' The rounded shape (radius 12) and the gray, 2-wide border are applied before
        ' InitializeComponent runs.
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2
        ' Llamada necesaria para el Diseñador.
        InitializeComponent()

        ' The textbox holds the attachment path, and the send handler reads it back from here, so
        ' any edit to the box changes which file is attached.
        Me.txtArchivoPDF.Text = ArchivoPDF
        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().

    End Sub

    Private Sub frmMail_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' This text later becomes the message Subject when sending.
        Me.txtEmisor.Text = DatosEmpresa.RFC & " - " & DatosEmpresa.Nombre
        Me.txtMensaje.Text = "Sistema de Facturación Electrónica, www.facturas.example Tel. (555) 0.00.00.00" & vbCrLf & _
                            "NOTA: La cuenta de correo de Facturación de DEMOSA, no es monitoreada por ningún miembro " & _
                            "de soporte por lo que todos los correos electrónicos que sean respondidos a dicha cuenta " & _
                            "serán ignorados en su totalidad."
        Me.txtEmail.Focus()
    End Sub

    Private Sub btnEnviar_Click(sender As System.Object, e As System.EventArgs) Handles btnEnviar.Click
        Cursor.Current = Cursors.WaitCursor

        ' MailMessage accepts several recipients as a comma-separated list, so semicolons are
        ' turned into commas. Two addresses typed as "x;y" become two recipients instead of one
        ' malformed address.
        Me.txtEmail.Text = Me.txtEmail.Text.Replace(";", ",")

        ' A non-empty element 1 selects the account configured in elements 1 to 6; otherwise the
        ' fixed fallback account in the Else branch is used.
        If arrEmpresaMail(1) <> "" Then
            Dim correo As MailMessage = Nothing
            Try
                ' An empty recipient raises ArgumentException and a malformed address raises
                ' FormatException. Both cases reset the cursor, show the message and leave the
                ' form open for correction.
                correo = New MailMessage(arrEmpresaMail(1), _
                    Me.txtEmail.Text)
            Catch ex As ArgumentException
                Cursor.Current = Cursors.Default
                ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
                Exit Sub
            Catch ex As FormatException
                Cursor.Current = Cursors.Default
                ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
                Exit Sub
            End Try
            With correo

                .Subject = Me.txtEmisor.Text
                .IsBodyHtml = True   'True para que se adapte al texto cuando se incluyen retornos de carro "<br>"
                ' CrLf is replaced first so that a Windows line break yields one <br> rather than
                ' two. For example, "a" CrLf "b" becomes "a<br>b" instead of "a<br><br>b".
                .Body = Me.txtMensaje.Text.Replace(vbCrLf, "<br>").Replace(vbCr, "<br>").Replace(vbLf, "<br>")
                .From = New MailAddress(arrEmpresaMail(1))

                ' Read the file and create the data stream.  
                If System.IO.File.Exists(Me.txtArchivoPDF.Text) Then
                    Dim attachment As System.Net.Mail.Attachment
                    attachment = New System.Net.Mail.Attachment(Me.txtArchivoPDF.Text, System.Net.Mime.MediaTypeNames.Application.Octet)

                    ' Attach the file.  
                    .Attachments.Add(attachment)
                Else
                    ' A missing file stops the handler before any SMTP connection is made, so
                    ' nothing is sent.
                    ShowErrorMessage("No se encuentra el archivo .pdf asociado a esta póliza. Mensaje no enviado", DatosEmpresa.Nombre)
                    Exit Sub
                End If
            End With

            Dim smtp As New SmtpClient
            With smtp
                ' Host, port, SSL flag, user name and password are taken from elements 2 to 6, in
                ' that order.
                .Host = arrEmpresaMail(2) 'Esto es importante
                .Port = arrEmpresaMail(3)
                .EnableSsl = arrEmpresaMail(4)
                .UseDefaultCredentials = False
                .Credentials = New System.Net.NetworkCredential(arrEmpresaMail(5), arrEmpresaMail(6))
                'Envio del Mail
                Try
                    .Send(correo)
                    ShowValidationMessage("Correo enviado con exito.", DatosEmpresa.Nombre)
                    ' The form closes only on success; after an SmtpException it stays open with
                    ' its fields intact so the user can retry.
                    Me.Close()
                Catch ex As System.Net.Mail.SmtpException
                    ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
                Finally
                    Cursor.Current = Cursors.Default
                    ' Disposing the message also releases the attachment's file stream.
                    correo.Dispose()
                End Try
            End With
        Else
            ' Fallback path: a fixed sender address and a fixed host on port 587 with SSL; the
            ' same exception filter covers both address errors.
            Dim correo As MailMessage = Nothing
            Try
                correo = New MailMessage("facturacion@correo.example", _
                    Me.txtEmail.Text)
            Catch ex As Exception When TypeOf ex Is ArgumentException OrElse TypeOf ex Is FormatException
                Cursor.Current = Cursors.Default
                ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
                Exit Sub
            End Try

            With correo
                .Subject = Me.txtEmisor.Text
                .IsBodyHtml = True   'True para que se adapte al texto cuando se incluyen retornos de carro "<br>"
                .Body = Me.txtMensaje.Text.Replace(vbCrLf, "<br>").Replace(vbCr, "<br>").Replace(vbLf, "<br>")
                .From = New MailAddress("facturacion@correo.example")

                ' Read the file and create the data stream.  
                If System.IO.File.Exists(Me.txtArchivoPDF.Text) Then
                    Dim attachment As System.Net.Mail.Attachment
                    attachment = New System.Net.Mail.Attachment(Me.txtArchivoPDF.Text, System.Net.Mime.MediaTypeNames.Application.Octet)

                    ' Attach the file.  
                    .Attachments.Add(attachment)
                Else
                    ShowErrorMessage("No se encuentra el archivo .pdf asociado a esta póliza. Mensaje no enviado", DatosEmpresa.Nombre)
                    Exit Sub
                End If
            End With

            Dim smtp As New SmtpClient
            With smtp
                .Host = "smtp.gmail.com"
                .Port = 587
                .EnableSsl = True
                .UseDefaultCredentials = False

                'Envio del Mail
                Try
                    ' The password is looked up in appSettings under the key
                    ' ContrasenaCorreoRentaAnual at send time.
                    .Credentials = New System.Net.NetworkCredential("facturacion@correo.example", System.Configuration.ConfigurationManager.AppSettings("ContrasenaCorreoRentaAnual"))
                    .Send(correo)
                    ShowValidationMessage("Correo enviado con exito.", DatosEmpresa.Nombre)
                    Me.Close()
                Catch ex As System.Net.Mail.SmtpException
                    ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
                Finally
                    Cursor.Current = Cursors.Default
                    correo.Dispose()
                    ' This branch also disposes the SmtpClient after each attempt, whether or not
                    ' the send succeeded.
                    .Dispose()
                End Try
            End With
        End If

    End Sub
End Class
