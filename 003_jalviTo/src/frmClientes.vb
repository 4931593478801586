' Manages a selected client's photo, fingerprint and camera capture, and sends a bulk email to the
' clients in the grid. Photo, fingerprint and camera actions run only when txtNombre is non-empty,
' and the capture forms receive the id parsed from txtidCliente. ActualizaFoto, LimpiaFoto and
' ExtraerFoto each open their own connection to write, clear or read the Foto column of one
' Cliente row. The email button collects a message and an optional attachment once, then calls
' enviarMensaje for every grid row with a non-blank email, using the server settings in
' arrEmpresaMail.
Imports System.Data
Imports System.Data.SqlClient
Imports System.Drawing
Imports System.IO
Imports System.Net.Mail
Partial Public Class frmClientes
    Inherits Telerik.WinControls.UI.ShapedForm

    Friend WithEvents PictureFoto As System.Windows.Forms.PictureBox
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog

    Private Sub btnOpenFoto_Click(sender As Object, e As EventArgs) Handles btnOpenFotoArchivo.Click
        ' An empty name box is treated as no client selected, so no file dialog opens.
        If Me.txtNombre.Text.Equals("") Then
            MessageBox.Show("Debe seleccionar algún cliente")
        Else


            With OpenFileDialog1
                .Filter = "Todos los Archivos|*.*|JPEGs|*.jpg|PNGs|*.png|GIFs|*.gif|Bitmaps|*.bmp"
                ' FilterIndex is 1-based, so 2 makes the JPEGs entry the initial filter rather
                ' than all files.
                .FilterIndex = 2
                .FileName = ""
            End With

            If OpenFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                With PictureFoto
                    ' The old image is kept and disposed only after the new one is assigned, so
                    ' the PictureBox never points at a disposed image.
                    Dim anterior As System.Drawing.Image = .Image
                    ' A Bitmap built from a path keeps that file open until the bitmap is
                    ' disposed.
                    .Image = New Bitmap(OpenFileDialog1.FileName)
                    If anterior IsNot Nothing Then anterior.Dispose()
                    .SizeMode = PictureBoxSizeMode.Zoom
                    .BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
                End With
            Else
                ' Cancelling the dialog is also how the current photo is removed, and the question
                ' is asked only when a photo is shown.
                If PictureFoto.Image IsNot Nothing Then
                    If MessageBox.Show("No seleccionó ninguna Foto. Desea eliminar la existente?", "Foto del cliente.", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                        Dim anterior As System.Drawing.Image = PictureFoto.Image
                        ' The control is cleared before disposal so it cannot repaint a disposed
                        ' image.
                        PictureFoto.Image = Nothing
                        anterior.Dispose()
                    End If
                End If

            End If
        End If
    End Sub

    Private Sub PictureFoto_DoubleClick(sender As Object, e As EventArgs) Handles PictureFoto.DoubleClick
        ' The viewer receives the current image, which is Nothing if no photo is loaded.
        Dim mostrarimagen As New frmMostrarImagenProducto(PictureFoto.Image)
        mostrarimagen.StartPosition = FormStartPosition.CenterScreen
        mostrarimagen.ShowDialog()
    End Sub

    Private Sub ActualizaFoto(ByVal pidCli As Integer, ByVal Image() As Byte)
        Using cnFoto As New SqlConnection(StringConection)
            ' The id is an Integer, so concatenating it yields only digits; ROWLOCK asks the
            ' server to lock just the affected row.
            Dim varSQL As String = "Update Cliente WITH (ROWLOCK) set Foto = @Imagen Where idCliente = " & pidCli
            Using comm As New SqlCommand(varSQL, cnFoto)
                ' The byte array is bound as a parameter typed for the SQL Server image column, so
                ' the data is never written into the SQL text.
                comm.Parameters.Add(New SqlParameter("@Imagen", SqlDbType.Image)).Value = Image
                cnFoto.Open()
                comm.ExecuteNonQuery()
                cnFoto.Close()
            End Using
        End Using
    End Sub

    Private Sub LimpiaFoto(ByVal pidCli As Integer)
        Using cnFoto As New SqlConnection(StringConection)
            Dim varSQL As String = "Update Cliente  WITH (ROWLOCK)  set Foto = Null Where idCliente = " & pidCli
            Using comm As New SqlCommand(varSQL, cnFoto)
                cnFoto.Open()
                comm.ExecuteNonQuery()
                cnFoto.Close()
            End Using
        End Using
    End Sub

    Public Function ExtraerFoto(ByVal pidCli As Integer) As Byte()
        Using cnFoto As New SqlConnection(StringConection)
            ' ISNULL turns a null Foto into a one-byte array, so an existing row never returns
            ' Nothing; when no row matches, ExecuteScalar returns Nothing and so does this
            ' function. NOLOCK reads without waiting on locks held by writers.
            Dim varSQL As String = "Select isnull(Foto,(0x01)) From Cliente  with (NOLOCK) Where idCliente = " & pidCli
            Using comm As New SqlCommand(varSQL, cnFoto)
                cnFoto.Open()
                Dim imgbuffer() As Byte = CType(comm.ExecuteScalar, Byte())
                cnFoto.Close()
                Return imgbuffer
            End Using
        End Using
    End Function

    Private Sub btnHuella_Click(sender As Object, e As EventArgs) Handles btnHuella.Click
        If Me.txtNombre.Text.Equals("") Then
            MessageBox.Show("Debe seleccionar algún cliente")
        Else
            ' CInt throws if the id box does not hold a number.
            Dim capHuella As New frmClienteHuellaCaptura(CInt(Me.txtidCliente.Text))
            capHuella.StartPosition = FormStartPosition.CenterScreen
            capHuella.ShowDialog()
            ' Dispose runs only after the modal dialog returns, so the capture form is fully
            ' closed before its resources are released.
            capHuella.Dispose()
            capHuella = Nothing
            GC.Collect()
        End If
    End Sub

    Private Sub btnOpenFotoCamara_Click(sender As Object, e As EventArgs) Handles btnOpenFotoCamara.Click
        If Me.txtNombre.Text.Equals("") Then
            MessageBox.Show("Debe seleccionar algún cliente")
        Else
            ' The current photo is passed in, so the capture form starts from the image already
            ' shown.
            Dim capFoto As New frmClienteFotoCaptura(CInt(Me.txtidCliente.Text), PictureFoto.Image)
            capFoto.StartPosition = FormStartPosition.CenterScreen
            capFoto.ShowDialog()
            capFoto.Dispose()
            capFoto = Nothing
            GC.Collect()
        End If
    End Sub

#Region "Email"

    Private Sub btnMail_Click(sender As Object, e As EventArgs) Handles btnMail.Click
        Dim mensaje As String = ""
        'Iniciamos con enviar un mensaje a la venta
        mensaje = InputBox("Mensaje publicitario", "PUBLICIDAD")
        Dim documento As String = ""
        Dim selecciarechivo As New OpenFileDialog
        With selecciarechivo
            .Title = "Seleccionar documento "
            .Filter = "Archivos (Todos los archivos(*.*)|*.*"
            .Multiselect = False
            .InitialDirectory = My.Computer.FileSystem.SpecialDirectories.Desktop
            ' On cancel, documento stays empty, and File.Exists returns False for it, so no
            ' attachment is added.
            If .ShowDialog = Windows.Forms.DialogResult.OK Then
                documento = .FileName
            End If
        End With
        For i As Integer = 0 To dgClientes.RowCount - 1
            Dim Nombrecte As String = dgClientes.Rows(i).Cells("Nombre").Value.ToString.Trim
            Dim emailCte As String = dgClientes.Rows(i).Cells("email").Value.ToString.Trim
            ' Rows with a blank email are skipped, and each remaining row gets its own message and
            ' SMTP connection.
            If emailCte <> "" Then
                enviarMensaje(Nombrecte, emailCte, mensaje, documento)
            End If
        Next

    End Sub

    Private Sub enviarMensaje(Nombre As String, email As String, Mensaje As String, archivo As String)
        Cursor.Current = Cursors.WaitCursor
        ' Element 1 is the sender address; if it is blank, nothing is sent and no message is
        ' shown.
        If arrEmpresaMail(1) <> "" Then
            ' SmtpException and a malformed address (FormatException) are reported, and the
            ' caller's loop moves on to the next client. Other exceptions, such as CInt or CBool
            ' failing on the settings, escape after Finally restores the cursor.
            Try
                ' Disposing the message also disposes its attachments, releasing the attached
                ' file.
                Using _message As New System.Net.Mail.MailMessage(arrEmpresaMail(1), email)
                With _message
                    .Subject = DatosEmpresa.Nombre & " le envia Saludos y una información muy importante."
                    .IsBodyHtml = True
                    .Body = Mensaje
                    .From = New System.Net.Mail.MailAddress(arrEmpresaMail(1))

                    If File.Exists(archivo) Then
                        Dim adjunto As New Attachment(archivo, "application/octet-stream")
                        .Attachments.Add(adjunto)
                    End If

                End With
                'Creamos el objeto SmtpClient con los datos del SMTP
                Using _smtp As New System.Net.Mail.SmtpClient
                With _smtp
                    ' Elements 2 to 6 hold host, port, SSL flag, user name and password, in that
                    ' order.
                    .Host = arrEmpresaMail(2)
                    .Port = CInt(arrEmpresaMail(3))
                    .EnableSsl = CBool(arrEmpresaMail(4))
                    ' Default credentials are switched off so the explicit user name and password
                    ' are the ones sent.
                    .UseDefaultCredentials = False
                    .Credentials = New System.Net.NetworkCredential(arrEmpresaMail(5), arrEmpresaMail(6))
                    .Send(_message)
                End With
                End Using
                End Using
            Catch ex As SmtpException
                MessageBox.Show("No se pudo enviar el correo a " & email & ": " & ex.Message)
            Catch ex As FormatException
                MessageBox.Show("No se pudo enviar el correo a " & email & ": " & ex.Message)
            Finally
                ' The cursor resets after each recipient, and the next call sets the wait cursor
                ' again.
                Cursor.Current = Cursors.Default
            End Try

        End If
    End Sub

#End Region

End Class
