Imports System.Data.SqlClient
Imports jalviTo
Imports Xunit

''' <summary>
''' The rest of the configuration: the stamps the company bought at the provider, its mail
''' account, a permission granted to a user and the backup offered when the program closes.
''' </summary>
<Collection("Programa")>
Public Class ConfiguracionTests

    Private ReadOnly programa As Programa

    Public Sub New(ByVal programa As Programa)
        Me.programa = programa
    End Sub

    <Fact>
    Public Sub UnPermisoDadoEnUsuariosMuestraLosTimbresCompradosEnLaWebAlEntrar()
        Dim usuario As String = CatalogosTests.Unico("t")
        Dim referencia As String = CatalogosTests.Unico("Compra ")
        Dim uuid As String = Guid.NewGuid().ToString().ToUpper()
        Dim cultura = Threading.Thread.CurrentThread.CurrentCulture
        ' The administrator gives a new user the configuration menu and its stamps item.
        Using usuarios As New frmUsuarios
            usuarios.Show()
            Application.DoEvents()
            usuarios.txtNombre.Text = "Nombre " & usuario
            usuarios.txtUsuario.Text = usuario
            usuarios.txtPassword.Text = "clave"
            usuarios.cbTipoUsuario.SelectedIndex = 1
            Assert.Empty(Mensajes.Atendiendo(Sub() usuarios.btnGuardar.PerformClick()))
            usuarios.txtNombre.Text = "Nombre " & usuario
            usuarios.btnBuscar.PerformClick()
            VerticalesTests.Elegir(usuarios.dgUsuarios, "Usuario", usuario)
            For Each nodo As TreeNode In InicioTests.Nodos(usuarios.tvPermisos.Nodes)
                nodo.Checked = CInt(nodo.Tag) = 1 OrElse CInt(nodo.Tag) = 17
            Next
            Assert.Contains("Permisos guardados.", String.Join("|", Mensajes.Atendiendo(Sub() usuarios.btnPermisos.PerformClick())))
            usuarios.Close()
        End Using
        Using timbrado As Process = New FacturacionTests(programa).IniciarTimbrado()
            Try
                ' A purchase of 25 stamps waits at the provider's database for the company's account.
                Using cn As New SqlConnection(StringConeccionIxdatoWEB)
                    Using cmd As New SqlCommand("INSERT INTO SYBERIA_TimbresAsignacion (idSyberiaTimbres, FechaCompra, TotalTImbres, Referencia, ActualizadoSyberia) VALUES (@id, GETDATE(), 25, @r, 0)", cn)
                        cmd.Parameters.AddWithValue("@id", CInt(DatosEmpresa.idSYBERIA))
                        cmd.Parameters.AddWithValue("@r", referencia)
                        cn.Open()
                        cmd.ExecuteNonQuery()
                    End Using
                End Using
                Dim tipo As Integer = CInt(programa.Valor("INSERT INTO TipoDocumento (TipoDocumento, TipoComprobante) VALUES (@t, 'ingreso'); SELECT SCOPE_IDENTITY()", New SqlParameter("@t", usuario)))
                Dim factura As Integer = CInt(programa.Valor("INSERT INTO Facturas (idEmpresa, idTipoDocumento, Serie, Folio, Fecha) VALUES (1, @t, 'MT', 7, GETDATE()); SELECT SCOPE_IDENTITY()", New SqlParameter("@t", tipo)))
                programa.Valor("INSERT INTO MovimientosTimbres (idEmpresaTimbre, idFactura, UUID, Estatus) VALUES (0, @f, @u, 'A')", New SqlParameter("@f", factura), New SqlParameter("@u", uuid))

                Using principal As frmPrincipal = InicioTests.AbrirPrincipal(usuario, "clave")
                    Dim hojas = InicioTests.HojasVisibles(principal.rmenuPrincipal.Items)
                    Assert.Contains(principal.rmenuTimbres, hojas)
                    Assert.DoesNotContain(principal.rmenuFolios, hojas)
                    Assert.Empty(Mensajes.Atendiendo(Sub() InicioTests.Anfitrion(CType(principal.rmenuPrincipal, MenuStrip).Items, "rmenuTimbres").PerformClick()))
                    Application.DoEvents()
                    Dim timbres As frmEmpresaTimbres = Application.OpenForms.OfType(Of frmEmpresaTimbres)().Single()
                    ' The provider's balance, and the purchase copied once into the company's stamps.
                    Assert.Equal("Timbres disponibles: 10", timbres.lblDisponibles.Text)
                    Assert.Equal("25", Fila(timbres.dgTimbres, "Referencia", referencia).Cells("Comprados").Value.ToString())
                    Assert.Empty(Mensajes.Atendiendo(Sub() timbres.btnBuscar.PerformClick()))
                    Assert.Equal(1, CInt(programa.Valor("SELECT COUNT(*) FROM EmpresaTimbres WHERE Referencia = @r", New SqlParameter("@r", referencia))))
                    ' Its movements list the stamped documents.
                    Dim movimientos As New List(Of String)
                    Assert.Equal({"frmMovimientosTimbres: frmMovimientosTimbres"},
                                 Mensajes.Atendiendo(Sub() timbres.btnMovimientos.PerformClick(),
                                                     ventana:=Sub(f) movimientos.AddRange(CType(f, frmMovimientosTimbres).dgMovimientos.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells("UUID").Value)))))
                    Assert.Contains(uuid, movimientos)
                    timbres.Close()
                    principal.Close()
                End Using
                Using cn As New SqlConnection(StringConeccionIxdatoWEB)
                    Using cmd As New SqlCommand("SELECT ActualizadoSyberia FROM SYBERIA_TimbresAsignacion WHERE Referencia = @r", cn)
                        cmd.Parameters.AddWithValue("@r", referencia)
                        cn.Open()
                        Assert.Equal(1, CInt(cmd.ExecuteScalar()))
                    End Using
                End Using
            Finally
                timbrado.Kill()
                timbrado.WaitForExit()
                Threading.Thread.CurrentThread.CurrentCulture = cultura
                Programa.IniciarSesion("a", "a")
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub LasCuentasDeCorreoDeLaEmpresaYDelUsuarioSeGuardanYEnvianDesdeEllas()
        Dim direccion As String = CatalogosTests.Unico("ventas").ToLower() & "@empresa.example"
        Dim carpeta As String = IO.Path.Combine(IO.Path.GetTempPath(), "jalvito-correo-" & Guid.NewGuid().ToString("N"))
        Dim puerto As Integer = Programa.PuertoLibre()
        Dim dll As String = Reflection.CustomAttributeExtensions.GetCustomAttributes(Of Reflection.AssemblyMetadataAttribute)(GetType(Programa).Assembly).First(Function(a) a.Key = "SmtpStandIn").Value
        programa.Valor("DELETE FROM EmpresaMail WHERE idEmpresa = 1")
        Using servidor As Process = Process.Start(New ProcessStartInfo("dotnet", $"""{dll}"" {puerto} ""{carpeta}""") With {.UseShellExecute = False})
            Try
                Programa.EsperarPuerto(puerto, servidor)
                Using correo As New frmConfigurarMail
                    correo.Show()
                    Application.DoEvents()
                    ' A company with no account: a required field left empty saves nothing.
                    Assert.Equal(0, correo.dgMail.RowCount)
                    correo.txtDireccionCorreo.Text = direccion
                    Assert.Contains("no puede ser blanco", String.Join("|", Mensajes.Atendiendo(Sub() correo.btnGuardar.PerformClick())))
                    Assert.Equal(0, CInt(programa.Valor("SELECT COUNT(*) FROM EmpresaMail WHERE idEmpresa = 1")))

                    correo.txtSMTPHost.Text = "127.0.0.1"
                    correo.txtSMTPPort.Text = CStr(puerto)
                    correo.txtUsuario.Text = "ventas"
                    correo.txtContrasena.Text = "clave"
                    correo.cbSSL.SelectedValue = "0"
                    Assert.Contains("Información guardada correctamente.", String.Join("|", Mensajes.Atendiendo(Sub() correo.btnGuardar.PerformClick())))
                    Assert.Equal(CStr(puerto), programa.Valor("SELECT SMTPPort FROM EmpresaMail WHERE idEmpresa = 1 AND DireccionCorreo = @d", New SqlParameter("@d", direccion)))
                    ' The session's account is reloaded for the program's sends.
                    Assert.Equal({direccion, "127.0.0.1", CStr(puerto)}, arrEmpresaMail.Skip(1).Take(3).ToArray())

                    ' The test mail goes to the address typed in the dialog, from the company's account.
                    Dim avisos As List(Of String) = Mensajes.Atendiendo(Sub() correo.btnMail.PerformClick(),
                                                                        ventana:=Sub(f)
                                                                                     Dim pide As InputBoxExForm = CType(f, InputBoxExForm)
                                                                                     pide.txtRespuesta.Text = "cliente@destino.example"
                                                                                     pide.btnAceptar.PerformClick()
                                                                                 End Sub)
                    Assert.Contains(avisos, Function(m) m.EndsWith("Correo enviado con exito."))
                End Using
                Dim eml As String = IO.File.ReadAllText(IO.Directory.GetFiles(carpeta, "*.eml").Single())
                Assert.Contains("cliente@destino.example", eml)
                Assert.Contains(direccion, eml)

                ' The signed-in user's own account (frmUsuarios, Mail) goes before the company's in a quote's send.
                Dim propia As String = "a." & direccion
                Using usuarios As New frmUsuarios
                    usuarios.Show()
                    Application.DoEvents()
                    usuarios.txtNombre.Text = CStr(programa.Valor("SELECT Nombre FROM Usuarios WHERE idUsuario = @id", New SqlParameter("@id", CInt(idUsuario))))
                    usuarios.btnBuscar.PerformClick()
                    VerticalesTests.Elegir(usuarios.dgUsuarios, "Usuario", "a")
                    Respuestas.Aceptando(Sub() usuarios.btnMail.PerformClick(),
                                         Sub(f)
                                             Dim cuenta As frmUsuarioMail = CType(f, frmUsuarioMail)
                                             cuenta.txtDireccionCorreo.Text = propia
                                             cuenta.txtSMTPHost.Text = "127.0.0.1"
                                             cuenta.txtSMTPPort.Text = CStr(puerto)
                                             cuenta.txtUsuario.Text = "a"
                                             cuenta.txtContrasena.Text = "clave"
                                             cuenta.cbSSL.SelectedValue = "0"
                                             cuenta.btnGuardar.PerformClick()
                                             cuenta.Close()
                                         End Sub)
                    Assert.Equal(CStr(puerto), programa.Valor("SELECT SMTPPort FROM UsuarioMail WHERE idUsuario = @id AND DireccionCorreo = @d", New SqlParameter("@id", CInt(idUsuario)), New SqlParameter("@d", propia)))
                    usuarios.Close()
                End Using
                Dim pdf As String = IO.Path.Combine(carpeta, "cotizacion.pdf")
                IO.File.WriteAllText(pdf, "%PDF-1.4")
                Using envio As New frmMailCotizaciones(pdf)
                    envio.Show()
                    Application.DoEvents()
                    envio.txtEmail.Text = "cliente@destino.example"
                    Assert.Contains(Mensajes.Atendiendo(Sub() envio.btnEnviar.PerformClick()), Function(m) m.EndsWith("Correo enviado con exito."))
                    envio.Close()
                End Using
                Assert.Contains(IO.Directory.GetFiles(carpeta, "*.eml").Select(Function(f) IO.File.ReadAllText(f)), Function(t) t.Contains("cotizacion.pdf") AndAlso t.Contains(propia))
            Finally
                programa.Valor("DELETE FROM UsuarioMail WHERE idUsuario = @id", New SqlParameter("@id", CInt(idUsuario)))
                servidor.Kill()
                servidor.WaitForExit()
                If IO.Directory.Exists(carpeta) Then IO.Directory.Delete(carpeta, True)
                programa.Valor("DELETE FROM EmpresaMail WHERE idEmpresa = 1")
                fnDatosEmpresaMail(1)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub AlSalirLaEmpresaQuePideRespaldoGuardaUnaCopiaDeLaBaseDeDatos()
        Dim antes As Object = programa.Valor("SELECT MostrarMensajeRespaldo FROM Empresa WHERE idEmpresa = 1")
        programa.Valor("UPDATE Empresa SET MostrarMensajeRespaldo = '1' WHERE idEmpresa = 1")
        Dim cultura = Threading.Thread.CurrentThread.CurrentCulture
        Dim respaldo As String = Nothing
        Try
            Using principal As frmPrincipal = InicioTests.AbrirPrincipal("a", "a", jalviTo.My.MyProject.Forms.frmPrincipal)
                respaldo = IO.Path.Combine((RutaAplicacion & "Respaldo\").Replace("\", "/"), NombreDatabase & ".bak")
                If IO.File.Exists(respaldo) Then IO.File.Delete(respaldo)
                ' Salir (Yes), the reminder's Respaldar, the folder offered (OK), then the result.
                Dim avisos As List(Of String) = Mensajes.Atendiendo(Sub() InicioTests.Anfitrion(CType(principal.rmenuPrincipal, MenuStrip).Items, "rMenuSalir").PerformClick(), "Yes",
                                                                    Sub(f)
                                                                        Dim recordatorio As frmRespaldar = TryCast(f, frmRespaldar)
                                                                        If recordatorio IsNot Nothing Then recordatorio.btnEnviar.PerformClick() Else Boton(f, "OK").PerformClick()
                                                                    End Sub)
                Assert.Contains(avisos, Function(m) m.Contains("Respaldo realizado con exito"))
                Assert.False(principal.Visible)
            End Using
            Assert.True(New IO.FileInfo(respaldo).Length > 0)
        Finally
            programa.Valor("UPDATE Empresa SET MostrarMensajeRespaldo = @m WHERE idEmpresa = 1", New SqlParameter("@m", If(antes, DBNull.Value)))
            If respaldo IsNot Nothing AndAlso IO.File.Exists(respaldo) Then IO.File.Delete(respaldo)
            If respaldo IsNot Nothing AndAlso Not IO.Directory.EnumerateFileSystemEntries(IO.Path.GetDirectoryName(respaldo)).Any() Then IO.Directory.Delete(IO.Path.GetDirectoryName(respaldo))
            Threading.Thread.CurrentThread.CurrentCulture = cultura
            Programa.IniciarSesion("a", "a")
        End Try
    End Sub

    <Fact>
    Public Sub LosDatosDeLaEmpresaPreguntanAlCerrarSoloConCambiosSinGuardar()
        Using empresa As New frmDatosGeneralesEmpresa
            empresa.Show()
            Application.DoEvents()
            ' The data loaded are no change.
            Assert.Empty(Mensajes.Atendiendo(Sub() empresa.btnCerrar.PerformClick()))
            Assert.False(empresa.Visible)
        End Using
        Using empresa As New frmDatosGeneralesEmpresa
            empresa.Show()
            Application.DoEvents()
            empresa.txtPaginaWeb.Text = CatalogosTests.Unico("www.") & ".example"
            Assert.Contains("Existen cambios sin guardar", String.Join("|", Mensajes.Atendiendo(Sub() empresa.btnCerrar.PerformClick())))
            Assert.True(empresa.Visible)
            Mensajes.Atendiendo(Sub() empresa.btnGuardar.PerformClick())
            Assert.Empty(Mensajes.Atendiendo(Sub() empresa.btnCerrar.PerformClick()))
            Assert.False(empresa.Visible)
        End Using
    End Sub

    ''' <summary>
    ''' Only the path that answers No to its confirmation is run here: Yes empties every company's data
    ''' and ends the program (Application.Exit), which would stop this test run and spoil the shared data.
    ''' </summary>
    <Fact>
    Public Sub InicializarSistemaAbreDesdeConfiguracionYNoBorraNadaSinConfirmar()
        Dim usuario As String = InicioTests.NuevoUsuario(programa, 1, 110)
        Dim factura As Integer = CInt(programa.Valor("INSERT INTO Facturas (idEmpresa, Fecha, Total, Estatus) VALUES (1, GETDATE(), 1, 'A'); SELECT SCOPE_IDENTITY()"))
        Dim cultura = Threading.Thread.CurrentThread.CurrentCulture
        Try
            Using principal As frmPrincipal = InicioTests.AbrirPrincipal(usuario, "p")
                Dim inicializar = PuntoVentaTests.Con(Of frmInicializarSistema)(Sub(i)
                                                                                    i.ckFacturas.Checked = True
                                                                                    i.btnEjecutar.PerformClick()
                                                                                End Sub)
                ' Its confirmation is answered No.
                Dim avisos As List(Of String) = PuntoVentaTests.Modales(Sub() InicioTests.Anfitrion(CType(principal.rmenuPrincipal, MenuStrip).Items, "RadMenuItem6").PerformClick(),
                    Function(f)
                        Dim no As Button = f.Controls.OfType(Of Button)().FirstOrDefault(Function(b) b.Text = "No")
                        If no Is Nothing Then Return inicializar(f)
                        no.PerformClick()
                        Return True
                    End Function)
                Assert.Equal({"frmInicializarSistema", "¿Seguro desea inicializar todo? " & vbCr & "No hay vuelta atrás!"}, avisos)
                Assert.False(DesdeInicializar)
                Assert.Equal(1, CInt(programa.Valor("SELECT COUNT(*) FROM Facturas WHERE idFactura = @f", New SqlParameter("@f", factura))))
                principal.Close()
            End Using
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = cultura
            Programa.IniciarSesion("a", "a")
        End Try
    End Sub

    Private Shared Function Boton(ByVal control As Control, ByVal texto As String) As Button
        For Each hijo As Control In control.Controls
            If TypeOf hijo Is Button AndAlso hijo.Text = texto Then Return CType(hijo, Button)
            Dim hallado As Button = Boton(hijo, texto)
            If hallado IsNot Nothing Then Return hallado
        Next
        Return Nothing
    End Function

    Private Shared Function Fila(ByVal grid As DataGridView, ByVal columna As String, ByVal valor As String) As DataGridViewRow
        Return grid.Rows.Cast(Of DataGridViewRow)().Single(Function(r) CStr(r.Cells(columna).Value) = valor)
    End Function

End Class
