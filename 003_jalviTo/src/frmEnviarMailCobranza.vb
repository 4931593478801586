' Lets a user email an invoice's XML and PDF files and logs the send in the CobranzaBitacora
' table. The constructor puts the XML path, recipient and invoice id into text boxes, and the Load
' handler later derives the PDF path and a default message from them. On Send, the form builds a
' MailMessage with the checked attachments and sends it over SMTP. It uses the company settings in
' arrEmpresaMail when element 1 holds a sender address, and a fixed account otherwise. Only a send
' that returns without an exception writes the log row.
Imports System.Windows.Forms
Imports Telerik.WinControls.UI
Imports Telerik.WinControls
Imports System.Security.AccessControl
Imports System.IO
Imports ClassDatos.datos
Public Class frmEnviarMailCobranza
    Private Sub frmMail_Load(sender As Object, e As EventArgs) Handles Me.Load
        txtEmisor.Text = DatosEmpresa.RFC & " - " & DatosEmpresa.Nombre
        ' The PDF is expected beside the XML with the same name, so "C:\f\A1.xml" becomes
        ' "C:\f\A1.pdf". Replace is case-sensitive, so a path ending in ".XML" is left unchanged.
        txtArchivoPDF.Text = txtArhivoXML.Text.Replace(".xml", ".pdf")
        ' Element 7 of arrEmpresaMail holds a company-specific message. When it is empty, the
        ' built-in notice is used instead.
        If arrEmpresaMail(7) = "" Then
            txtMensaje.Text = "Sistema de Facturación Electrónica, www.facturacion-ejemplo.example Tel. (555) 1.23.45.67" & vbCrLf & "NOTA: La cuenta de correo de Facturación de Empresa Ejemplo, no es monitoreada por ningún miembro de soporte por lo que todos los correos electrónicos que sean respondidos a dicha cuenta serán ignorados en su totalidad."
        Else
            txtMensaje.Text = arrEmpresaMail(7)
        End If
        txtEmail.Focus()
    End Sub

    ''' <summary>
    ''' The text boxes are filled after InitializeComponent so the controls exist. They are filled
    ''' before the form loads, so frmMail_Load can read txtArhivoXML.
    ''' </summary>
    Sub New(Archivoxml As String, correo As String, idFact As String)
        Shape = New RoundRectShape(12)
        BorderColor = Color.Gray
        BorderWidth = 2

        ' This call is required by the designer.
        InitializeComponent()
        txtArhivoXML.Text = Archivoxml
        txtEmail.Text = correo
        txtidFactura.Text = idFact
        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub btnEnviar_Click(sender As Object, e As EventArgs) Handles btnEnviar.Click
        Cursor.Current = Cursors.WaitCursor

        ' Only a completely empty box is rejected. Whitespace or a malformed address gets through
        ' and fails later in the MailMessage constructor.
        If txtEmail.Text = "" Then
            ShowErrorMessage("Teclee la dirección de correo del destinatario.", DatosEmpresa.Nombre)
            txtEmail.Focus()
        Else
            txtEmail.Text = txtEmail.Text.Replace(";", ",")
            Dim enviado As Boolean = False
            ' A non-empty element 1 selects the company's own SMTP configuration. An empty one
            ' falls through to the fixed account below.
            If Not arrEmpresaMail(1) = "" Then
                Dim mmessage As System.Net.Mail.MailMessage = Nothing
                Dim smtp As System.Net.Mail.SmtpClient = Nothing
                Try
                    ' sets the from address, to address, and subject.
                    mmessage = New System.Net.Mail.MailMessage(arrEmpresaMail(1), txtEmail.Text)
                    With mmessage
                        .Subject = txtAsunto.Text
                        .IsBodyHtml = True
                        ' CRLF pairs are replaced first so each pair yields a single <br>. For
                        ' example, "a\r\nb" becomes "a<br>b" rather than "a<br><br>b". Lone CR or
                        ' LF characters are then converted too.
                        .Body = txtMensaje.Text.Replace(vbCrLf, "<br>").Replace(vbCr, "<br>").Replace(vbLf, "<br>")
                        .From = New System.Net.Mail.MailAddress(arrEmpresaMail(1))

                        ' A missing file is skipped rather than treated as an error. The checkbox
                        ' is cleared so the form shows that the file was not sent, and the mail
                        ' still goes out without it.
                        If chkXML.Checked = True Then
                            If System.IO.File.Exists(txtArhivoXML.Text) Then
                                Dim file As New System.Net.Mail.Attachment(txtArhivoXML.Text, System.Net.Mime.MediaTypeNames.Application.Octet)
                                .Attachments.Add(file)
                            Else
                                chkXML.Checked = False
                            End If
                        End If



                        If chkPDF.Checked = True Then
                            If System.IO.File.Exists(txtArchivoPDF.Text) Then
                                Dim file As New System.Net.Mail.Attachment(txtArchivoPDF.Text, System.Net.Mime.MediaTypeNames.Application.Octet)
                                .Attachments.Add(file)
                            Else
                                chkPDF.Checked = False
                            End If
                        End If

                    End With


                    ' create the SMTP client
                    smtp = New System.Net.Mail.SmtpClient()
                    ' Elements 2 to 6 of arrEmpresaMail supply, in order, host, port, SSL flag,
                    ' user name and password.
                    smtp.Host = arrEmpresaMail(2)
                    smtp.Port = arrEmpresaMail(3)
                    smtp.EnableSsl = arrEmpresaMail(4)
                    smtp.UseDefaultCredentials = False
                    smtp.Credentials = New System.Net.NetworkCredential(arrEmpresaMail(5), arrEmpresaMail(6))

                    ' send the message
                    smtp.Send(mmessage)
                    ' The flag is set only after Send returns, so a failed send never reaches the
                    ' log insert.
                    enviado = True

                    ShowValidationMessage("Correo enviado con exito.", DatosEmpresa.Nombre)
                    Me.Close()
                Catch smtpex As System.Net.Mail.SmtpException
                    ' FormatException covers addresses that MailMessage or MailAddress cannot
                    ' parse. Other exceptions, such as I/O errors when opening an attachment, are
                    ' not caught here.
                    ShowErrorMessage(smtpex.Message, DatosEmpresa.Nombre)
                Catch fex As System.FormatException
                    ShowErrorMessage(fex.Message, DatosEmpresa.Nombre)
                Finally
                    ' Finally runs on success as well, after Close. It disposes the message, which
                    ' releases the attachment files, and restores the cursor on every path.
                    If mmessage IsNot Nothing Then mmessage.Dispose()
                    If smtp IsNot Nothing Then smtp.Dispose()
                    Cursor.Current = Cursors.Default
                End Try
            Else
                Dim mmessage As System.Net.Mail.MailMessage = Nothing
                Dim smtp As System.Net.Mail.SmtpClient = Nothing
                Try
                    ' This branch mirrors the one above attachment for attachment; only the sender
                    ' and SMTP settings differ.
                    mmessage = New System.Net.Mail.MailMessage("facturacion@correo-ejemplo.example", txtEmail.Text)
                    With mmessage
                        .Subject = txtAsunto.Text
                        .IsBodyHtml = True
                        .Body = txtMensaje.Text.Replace(vbCrLf, "<br>").Replace(vbCr, "<br>").Replace(vbLf, "<br>")
                        .From = New System.Net.Mail.MailAddress("facturacion@correo-ejemplo.example")

                        If chkXML.Checked = True Then
                            If System.IO.File.Exists(txtArhivoXML.Text) Then
                                Dim file As New System.Net.Mail.Attachment(txtArhivoXML.Text, System.Net.Mime.MediaTypeNames.Application.Octet)
                                .Attachments.Add(file)
                            Else
                                chkXML.Checked = False
                            End If
                        End If



                        If chkPDF.Checked = True Then
                            If System.IO.File.Exists(txtArchivoPDF.Text) Then
                                Dim file As New System.Net.Mail.Attachment(txtArchivoPDF.Text, System.Net.Mime.MediaTypeNames.Application.Octet)
                                .Attachments.Add(file)
                            Else
                                chkPDF.Checked = False
                            End If
                        End If

                    End With


                    ' create the SMTP client with gmail ssl parameters
                    smtp = New System.Net.Mail.SmtpClient()
                    ' This is the fixed account used when no company sender address is configured; its
                    ' password is the ContrasenaCorreoCobranza setting in the program's config.
                    smtp.Host = "smtp.gmail.com"
                    smtp.Port = 587
                    smtp.EnableSsl = True
                    smtp.UseDefaultCredentials = False
                    smtp.Credentials = New System.Net.NetworkCredential("facturacion@correo-ejemplo.example", System.Configuration.ConfigurationManager.AppSettings("ContrasenaCorreoCobranza"))

                    ' send the message
                    smtp.Send(mmessage)
                    enviado = True

                    ShowValidationMessage("Correo enviado con exito.", DatosEmpresa.Nombre)
                    Me.Close()

                Catch smtpex As System.Net.Mail.SmtpException
                    ShowErrorMessage(smtpex.Message, DatosEmpresa.Nombre)
                Catch fex As System.FormatException
                    ShowErrorMessage(fex.Message, DatosEmpresa.Nombre)
                Finally
                    If mmessage IsNot Nothing Then mmessage.Dispose()
                    If smtp IsNot Nothing Then smtp.Dispose()
                    Cursor.Current = Cursors.Default
                End Try
            End If
            ' This runs after whichever branch was taken, once the email has been
            ' sent.
            If enviado Then
            ' idFactura is inserted unquoted as a number. The time is formatted day/month/year
            ' hour:minute and passed through FechaISOconHora before being quoted.
            Dim Qry As String = "INSERT INTO CobranzaBitacora (idFactura " & _
                               ",Fecha " & _
                               " ,Observaciones " & _
                               ",idUsuario) " & _
                               "VALUES ( " & txtidFactura.Text & _
                                 ",'" & FechaISOconHora(Format(Now, "dd/MM/yyyy HH:mm")) & "','Envio de correo de cobranza'," & idUsuario & ")"
            EjecutarQuerySinResultados(Qry)
            End If

        End If

    End Sub

End Class
