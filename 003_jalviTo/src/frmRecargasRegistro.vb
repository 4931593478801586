' Registers a new account with a remote top-up web service from this form, then saves the account
' details the service returns in SQL Server. The register button checks the phone, surname and
' name fields and builds a form-encoded request body. It POSTs that body to the RegistroCuenta
' endpoint and parses the JSON reply. On success it passes the returned fields to Insert_Cuenta,
' which runs a stored procedure, then refreshes the top-up data and closes the form. On failure it
' shows the service's or the exception's message, and a Finally block restores the button cursor.
Imports CSDCorreo                   'Namepsace de la clase para enviar mensajes de email
Imports CSDValidacionesCorreo       ' Validar correos
Imports System.Net.Mail             'Uso de clase para el envio de correos
Imports System.IO                   ' Clases para trabajar con Ficheros
Imports System.Data.SqlClient       ' Clases para trabajar con bases de datos SQL Server
Imports System.Windows.Forms

Public Class frmRecargasRegistro

    Sub New()
        ' The form gets rounded corners of radius 12 and a 2-wide gray border before the designer
        ' code runs.
        Shape = New Telerik.WinControls.RoundRectShape(12)
        BorderColor = Color.Gray : BorderWidth = 2
        ' Llamada requerida por el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().

    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub btnRegistrarCuenta_Click(sender As Object, e As EventArgs) Handles btnRegistrarCuenta.Click

        ' The checks run in order (phone, surname, name) and stop at the first failure, so only
        ' one message is shown. The phone rule counts characters only, so a 9-character entry is
        ' rejected.
        If txtTelefono.TextLength <> 10 Then
            ClassDatos.datos.ShowErrorMessage("El teléfono debe tener 10 dígitos", ModuleGenerales.DatosEmpresa.Nombre)
            Exit Sub
        End If

        If txtApellidos.TextLength = 0 Then
            ClassDatos.datos.ShowErrorMessage("El Apellido es obligatorio", ModuleGenerales.DatosEmpresa.Nombre)
            Exit Sub
        End If

        If txtNombre.TextLength = 0 Then
            ClassDatos.datos.ShowErrorMessage("El Nombre es obligatorio", ModuleGenerales.DatosEmpresa.Nombre)
            Exit Sub
        End If

        ' Early Exit Sub paths inside the Try still reach the Finally block, which resets this
        ' cursor.
        btnRegistrarCuenta.Cursor = Cursors.WaitCursor

        Try

            ' Each user value is escaped with Uri.EscapeDataString, so an & or = cannot split
            ' fields. For example, "Ana & Co" is sent as "Ana%20%26%20Co".
            Dim data As New System.Text.StringBuilder
            data.Append("key=YOUR_API_KEY")
            data.Append("&nip=YOUR_API_NIP")
            data.Append("&nombre=" & Uri.EscapeDataString(txtNombre.Text))
            data.Append("&apellidos=" & Uri.EscapeDataString(txtApellidos.Text))
            data.Append("&correo=" & Uri.EscapeDataString(txteMail.Text))
            data.Append("&telefono=" & Uri.EscapeDataString(txtTelefono.Text))

            ' When the trade name is empty, the nomComercial field is left out of the request
            ' entirely rather than sent blank.
            If txtNombreComercial.TextLength > 0 Then data.Append("&nomComercial=" & Uri.EscapeDataString(txtNombreComercial.Text))


            data.Append("&forzarActivacion=1")

            ' The endpoint name is appended to the setting with no separator, so the stored URL
            ' must already end where RegistroCuenta can follow directly.
            Dim oHTTP_Request As System.Net.WebRequest = System.Net.WebRequest.Create(My.Settings.RecargasURL & "RegistroCuenta")
            ' Establecemos Datos de la peticion
            oHTTP_Request.ContentType = "application/x-www-form-urlencoded"
            oHTTP_Request.Method = "POST"
            ' ASCII encoding is enough here because the escaped body holds only ASCII characters.
            ' ContentLength must equal this byte count before the request stream is opened.
            Dim byteData() As Byte = System.Text.Encoding.ASCII.GetBytes(data.ToString())
            oHTTP_Request.ContentLength = byteData.Length

            ' The body has to be written and the stream closed before GetResponse is called.
            Dim postStream As Stream = oHTTP_Request.GetRequestStream()
            postStream.Write(byteData, 0, byteData.Length)
            postStream.Close()

            ' Realizamos la peticion
            Dim oHTTP_Response As System.Net.WebResponse = oHTTP_Request.GetResponse()

            ' For HTTP error statuses, GetResponse throws a WebException instead of returning
            ' Nothing. That case lands in the outer Catch, which shows the exception message
            ' rather than the service's JSON body.
            If oHTTP_Response Is Nothing Then
                ClassDatos.datos.ShowErrorMessage("Problemas de conexión a internet.", ModuleGenerales.DatosEmpresa.Nombre)
                Exit Sub
            End If

            ' The whole reply is read into fileString first, so the inner Catch can parse the same
            ' text again as an ErrorResponse.
            Dim responseReader As New StreamReader(oHTTP_Response.GetResponseStream())
            ' GetResponseStream() nos descarga la respuesta a un Stream que leemos ahora...
            Dim fileString As String = responseReader.ReadToEnd()
            responseReader.Close()
            oHTTP_Response.Close()

            Try
                Dim roRespuesta As RecargaAltaUsuario
                ' If the JSON does not fit RecargaAltaUsuario, or data or ws is missing, the
                ' exception falls to the inner Catch.
                roRespuesta = Newtonsoft.Json.JsonConvert.DeserializeObject(Of RecargaAltaUsuario)(fileString)

                If roRespuesta.success = True Then

                    ' A database failure in Insert_Cuenta raises a SqlException. The inner Catch
                    ' filter excludes that type, so it goes to the outer Catch and its message is
                    ' shown instead of the body being reparsed.
                    Insert_Cuenta(roRespuesta.data.cuentaID,
                                  roRespuesta.data.dominio,
                                  roRespuesta.data.email,
                                  roRespuesta.data.envioEmail,
                                  roRespuesta.data.Nombre,
                                  roRespuesta.data.NombreCompleto,
                                  roRespuesta.data.NumeroCuenta,
                                  roRespuesta.data.password,
                                  roRespuesta.data.perfilID,
                                  roRespuesta.data.ReferenciaPagos,
                                  roRespuesta.data.ReportarCompraKEY,
                                  roRespuesta.data.ReportarCompraURL,
                                  roRespuesta.data.RolDefault,
                                  roRespuesta.data.Status,
                                  roRespuesta.data.uid,
                                  roRespuesta.data.Usuario,
                                  roRespuesta.data.usuarioID,
                                  roRespuesta.data.via,
                                  roRespuesta.data.ws.key,
                                  roRespuesta.data.ws.nip
                                  )

                    ' The top-up data is refreshed only after the account row has been stored.
                    ModuleGenerales.fnDatosRecargas()

                    Me.Close()
                Else
                    ' A failure reported by the service leaves the form open, so the user can edit
                    ' the fields and try again.
                    ClassDatos.datos.ShowErrorMessage(roRespuesta.message, ModuleGenerales.DatosEmpresa.Nombre)
                    Exit Sub
                End If

                responseReader.Close()
                ' Cerramos los Streams de datos
                oHTTP_Response.Close()
                postStream.Close()

            Catch ex As Exception When Not TypeOf ex Is SqlException


                ' Any other failure reparses the reply as an ErrorResponse. If that parse throws
                ' too, the new exception escapes to the outer Catch.
                Dim roError As ErrorResponse = Newtonsoft.Json.JsonConvert.DeserializeObject(Of ErrorResponse)(fileString)
                ClassDatos.datos.ShowErrorMessage(roError.message, ModuleGenerales.DatosEmpresa.Nombre)
            End Try

        Catch ex As Exception
            ' This catches everything the inner block did not: network errors, HTTP error
            ' statuses, SQL errors and failed error parsing.
            ClassDatos.datos.ShowErrorMessage(ex.Message, ModuleGenerales.DatosEmpresa.Nombre)
        Finally
            btnRegistrarCuenta.Cursor = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' Stores the account returned by the service as one row through
    ''' SERVICIOS_Configuracion_Insert, tied to the company by idSYBERIA.
    ''' </summary>
    Private Sub Insert_Cuenta(cuentaID As String,
                              dominio As String,
                              email As String,
                              envioEmail As String,
                              Nombre As String,
                              NombreCompleto As String,
                              NumeroCuenta As String,
                              password As String,
                              perfilID As String,
                              ReferenciaPagos As String,
                              ReportarCompraKEY As String,
                              ReportarCompraURL As String,
                              RolDefault As String,
                              Status As String,
                              uid As String,
                              Usuario As String,
                              usuarioID As String,
                              via As String,
                              key As String,
                              nip As String)

        ' Each call opens its own connection, which the Using block disposes even when the insert
        ' throws.
        Using cnn As New SqlConnection(StringConeccionTAyServicios)

            cnn.Open()
            Using cmd As SqlCommand = cnn.CreateCommand()
                Try

                    cmd.Connection = cnn
                    cmd.CommandType = CommandType.StoredProcedure
                    cmd.CommandText = "SERVICIOS_Configuracion_Insert"

                    ' Parámetros de entrada.
                    cmd.Parameters.AddWithValue("@idSYBERIA", DatosEmpresa.idSYBERIA)

                    ' Parameters are matched to the procedure by name, so their order does not
                    ' matter. A value left as Nothing is not sent at all, so the procedure's own
                    ' default for that parameter, if any, applies.
                    cmd.Parameters.AddWithValue("@cuentaID", cuentaID)
                    cmd.Parameters.AddWithValue("@perfilID", perfilID)
                    ' Some parameter names differ from the argument names: Status goes to
                    ' @Estatus, key to @KeyUsuario and nip to @nipUsuario.
                    cmd.Parameters.AddWithValue("@Estatus", Status)
                    cmd.Parameters.AddWithValue("@ReferenciaPagos", ReferenciaPagos)
                    cmd.Parameters.AddWithValue("@ReportarCompraKEY", ReportarCompraKEY)
                    cmd.Parameters.AddWithValue("@ReportarCompraURL", ReportarCompraURL)
                    cmd.Parameters.AddWithValue("@dominio", dominio)
                    cmd.Parameters.AddWithValue("@via", via)
                    cmd.Parameters.AddWithValue("@rolDefault", RolDefault)
                    cmd.Parameters.AddWithValue("@NumeroCuenta", NumeroCuenta)
                    cmd.Parameters.AddWithValue("@Usuario", Usuario)
                    cmd.Parameters.AddWithValue("@Nombre", Nombre)
                    cmd.Parameters.AddWithValue("@KeyUsuario", key)
                    cmd.Parameters.AddWithValue("@nipUsuario", nip)
                    cmd.Parameters.AddWithValue("@NombreCompleto", NombreCompleto)
                    cmd.Parameters.AddWithValue("@UID", uid)
                    cmd.Parameters.AddWithValue("@Password", password)
                    cmd.Parameters.AddWithValue("@email", email)
                    cmd.Parameters.AddWithValue("@envioEmail", envioEmail)
                    cmd.Parameters.AddWithValue("@UsuarioID", usuarioID)


                    ' One row is inserted per call. Any exception is rethrown unchanged, so the
                    ' caller's SqlException filter still sees the original type.
                    cmd.ExecuteNonQuery()


                Catch ex As Exception
                    Throw
                Finally
                    ' Closing here returns the connection as soon as the command ends. The Using
                    ' block still disposes it afterwards.
                    If cnn.State = ConnectionState.Open Then
                        cnn.Close()
                    End If
                End Try
            End Using
        End Using

    End Sub

End Class
