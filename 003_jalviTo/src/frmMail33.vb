Imports System.Data.SqlClient
Imports System.IO

''' <summary>
''' Envía al cliente el XML del comprobante y su PDF por el correo configurado de la empresa
''' (EmpresaMail).
''' </summary>
Public Class frmMail33
    Private vArchivoXML As String
    Private vidFactura As Integer
    Private vEmailCliente As String = ""
    Private vidCliente As String = ""

    Public Sub New(ByVal ArchivoXML As String, ByVal idFactura As Integer)
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2
        InitializeComponent()
        vArchivoXML = ArchivoXML
        vidFactura = idFactura
    End Sub

    Private Sub frmMail33_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txtArchivoXML.Text = vArchivoXML
        txtArchivoPDF.Text = vArchivoXML.Replace(".xml", ".pdf")
        Using cn As New SqlConnection(StringConection)
            Using cmd As New SqlCommand("SELECT isnull(C.email,'') as email, F.idCliente, isnull(TD.TipoDocumento,'') as TipoDocumento, isnull(F.Serie,'') as Serie, isnull(F.Folio,0) as Folio FROM Facturas F LEFT JOIN Cliente C ON C.idCliente = F.idCliente LEFT JOIN TipoDocumento TD ON TD.idTipoDocumento = F.idTipoDocumento WHERE F.idFactura = @idFactura", cn)
                cmd.Parameters.AddWithValue("@idFactura", vidFactura)
                cn.Open()
                Using dr As SqlDataReader = cmd.ExecuteReader()
                    If dr.Read() Then
                        vEmailCliente = dr("email")
                        vidCliente = CStr(dr("idCliente"))
                        txtAsunto.Text = dr("TipoDocumento") & " " & dr("Serie") & dr("Folio") & " - " & DatosEmpresa.Nombre
                    End If
                End Using
            End Using
        End Using
        txtEmail.Text = vEmailCliente
        fnDatosEmpresaMail(DatosEmpresa.idEmpresa)
        txtMensaje.Text = arrEmpresaMail(7)
        txtEmail.Focus()
    End Sub

    Private Sub btnEnviar_Click(sender As Object, e As EventArgs) Handles btnEnviar.Click
        txtEmail.Text = txtEmail.Text.Replace(";", ",").Trim
        If txtEmail.Text = "" Then
            ShowErrorMessage("Capture el correo del destinatario.", DatosEmpresa.Nombre)
            txtEmail.Focus()
            Exit Sub
        End If
        If arrEmpresaMail(1) = "" Or arrEmpresaMail(2) = "" Then
            ShowErrorMessage("No tiene configurado el correo.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        If Not File.Exists(txtArchivoXML.Text) Then
            ShowErrorMessage("No se encuentra el archivo XML del comprobante. Mensaje no enviado", DatosEmpresa.Nombre)
            Exit Sub
        End If
        Cursor.Current = Cursors.WaitCursor
        Try
            Using email As New System.Net.Mail.MailMessage(arrEmpresaMail(1), txtEmail.Text)
                email.Subject = txtAsunto.Text
                email.IsBodyHtml = True
                email.Body = txtMensaje.Text.Replace(vbCrLf, "<br>").Replace(vbCr, "<br>").Replace(vbLf, "<br>")
                email.Attachments.Add(New System.Net.Mail.Attachment(txtArchivoXML.Text, "application/octet-stream"))
                If File.Exists(txtArchivoPDF.Text) Then email.Attachments.Add(New System.Net.Mail.Attachment(txtArchivoPDF.Text, "application/octet-stream"))
                Using smtp As New System.Net.Mail.SmtpClient(arrEmpresaMail(2), CInt(Val(arrEmpresaMail(3))))
                smtp.EnableSsl = Val(arrEmpresaMail(4)) <> 0
                smtp.UseDefaultCredentials = False
                smtp.Credentials = New System.Net.NetworkCredential(arrEmpresaMail(5), arrEmpresaMail(6))
                smtp.Send(email)
                End Using
            End Using
        Catch ex As Exception
            Cursor.Current = Cursors.Default
            ShowErrorMessage("No se pudo enviar el correo. Reintente más tarde.", DatosEmpresa.Nombre)
            Exit Sub
        End Try
        Cursor.Current = Cursors.Default
        If txtEmail.Text <> vEmailCliente And vidCliente <> "" Then
            Using cn As New SqlConnection(StringConection)
                Using cmd As New SqlCommand("Update Cliente set email = @email Where idCliente = @idCliente", cn)
                    cmd.Parameters.AddWithValue("@email", txtEmail.Text)
                    cmd.Parameters.AddWithValue("@idCliente", vidCliente)
                    cn.Open()
                    cmd.ExecuteNonQuery()
                End Using
            End Using
        End If
        ShowValidationMessage("Correo enviado con exito.", DatosEmpresa.Nombre)
        Me.Close()
    End Sub

    Private Sub btnCancelar_Click(sender As Object, e As EventArgs) Handles btnCancelar.Click
        Me.Close()
    End Sub
End Class
