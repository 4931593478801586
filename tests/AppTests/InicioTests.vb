Imports System.Data.SqlClient
Imports jalviTo
Imports Xunit

''' <summary>The start: the sign-in through frmLogin loads the session of the chosen company.</summary>
<Collection("Programa")>
Public Class InicioTests

    Private ReadOnly programa As Programa

    Public Sub New(ByVal programa As Programa)
        Me.programa = programa
    End Sub

    <Fact>
    Public Sub ElPrimerUsuarioEntraYCargaLaEmpresa()
        Programa.IniciarSesion("a", "a")
        Assert.True(jalviTo.Logged)
        Assert.True(jalviTo.idUsuario > 0)
        Assert.Equal(1, CInt(jalviTo.DatosEmpresa.idEmpresa))
        Assert.False(String.IsNullOrEmpty(jalviTo.DatosEmpresa.RFC))
    End Sub

    <Fact>
    Public Sub UnaContrasenaEquivocadaSeRechaza()
        Dim mensajes As New List(Of String)
        Try
            Using login As New jalviTo.frmLogin
                login.Show()
                Application.DoEvents()
                login.UsernameTextBox.Text = "a"
                login.PasswordTextBox.Text = "otra"
                login.cbEmpresa.SelectedIndex = 1
                mensajes = Dialogos.Cerrando(Sub() login.btnEnviar.PerformClick())
            End Using
            Assert.False(jalviTo.Logged)
            Assert.Contains(mensajes, Function(m) m.StartsWith("Acceso denegado"))
        Finally
            Programa.IniciarSesion("a", "a")
        End Try
    End Sub

    <Fact>
    Public Sub ElMenuPrincipalMuestraSoloLoQueLosPermisosDanYAbreSusFormas()
        Dim usuario As String = CatalogosTests.Unico("m")
        Dim id As Integer
        Using cn As New SqlConnection(StringConection)
            Using cmd As New SqlCommand("INSERT INTO Usuarios (idEmpresa, Nombre, Usuario, Password, idTipoUsuario, Estatus) VALUES (1, @u, @u, 'p', 1, 'A'); SELECT SCOPE_IDENTITY()", cn)
                cmd.Parameters.AddWithValue("@u", usuario)
                cn.Open()
                id = CInt(cmd.ExecuteScalar())
            End Using
        End Using
        GuardarPermiso(id, 1)
        GuardarPermiso(id, 14)
        Dim cultura = Threading.Thread.CurrentThread.CurrentCulture
        Try
            Using principal As frmPrincipal = AbrirPrincipal(usuario, "p")
                Assert.Equal(id, idUsuario)
                Assert.Equal(Telerik.WinControls.ElementVisibility.Visible, principal.rMenuConfiguracion.Visibility)
                Assert.Equal(Telerik.WinControls.ElementVisibility.Visible, principal.rmenuUsuarios.Visibility)
                Assert.Equal(Telerik.WinControls.ElementVisibility.Collapsed, principal.rmenuDatosEmpresa.Visibility)
                Assert.Equal(Telerik.WinControls.ElementVisibility.Collapsed, principal.rmenuFolios.Visibility)
                Assert.True(principal.rmenuPrincipal.Items.Cast(Of Telerik.WinControls.RadItem)().
                            Where(Function(i) i IsNot principal.rMenuConfiguracion).
                            All(Function(i) i.Visibility <> Telerik.WinControls.ElementVisibility.Visible))

                Anfitrion(CType(principal.rmenuPrincipal, MenuStrip).Items, "rmenuUsuarios").PerformClick()
                Application.DoEvents()
                Dim usuarios As frmUsuarios = Application.OpenForms.OfType(Of frmUsuarios)().Single()
                Assert.Same(principal, usuarios.MdiParent)
                usuarios.Close()
                principal.Close()
            End Using
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = cultura
            Programa.IniciarSesion("a", "a")
        End Try
    End Sub

    <Fact>
    Public Sub UnUsuarioSeGuardaConSusPermisosYNoSeRepiteNiQuedaIncompleto()
        Dim usuario As String = CatalogosTests.Unico("u")
        Using usuarios As New frmUsuarios
            usuarios.Show()
            Application.DoEvents()
            Assert.Contains("no puede ser blanco", String.Join("|", Mensajes.Atendiendo(Sub() usuarios.btnGuardar.PerformClick())))

            usuarios.txtNombre.Text = "Nombre " & usuario
            usuarios.txtUsuario.Text = usuario
            usuarios.txtPassword.Text = "clave"
            usuarios.cbTipoUsuario.SelectedIndex = 2
            Assert.Empty(Mensajes.Atendiendo(Sub() usuarios.btnGuardar.PerformClick()))
            Dim id As Integer = CInt(programa.Valor("SELECT idUsuario FROM Usuarios WHERE Usuario = @u", New SqlParameter("@u", usuario)))
            Assert.Equal(2, CInt(programa.Valor("SELECT idTipoUsuario FROM Usuarios WHERE idUsuario = @id", New SqlParameter("@id", id))))

            usuarios.txtNombre.Text = "Nombre " & usuario
            usuarios.btnBuscar.PerformClick()
            VerticalesTests.Elegir(usuarios.dgUsuarios, "Usuario", usuario)
            For Each nodo As TreeNode In Nodos(usuarios.tvPermisos.Nodes)
                nodo.Checked = CInt(nodo.Tag) = 1 OrElse CInt(nodo.Tag) = 13
            Next
            Assert.Contains("Permisos guardados.", String.Join("|", Mensajes.Atendiendo(Sub() usuarios.btnPermisos.PerformClick())))
            Assert.Equal(14, CInt(programa.Valor("SELECT SUM(tagMenu) FROM UsuarioPermisos WHERE idUsuario = @id", New SqlParameter("@id", id))))

            usuarios.btnLimpiar.PerformClick()
            usuarios.txtNombre.Text = "Otro"
            usuarios.txtUsuario.Text = usuario
            usuarios.txtPassword.Text = "otra"
            usuarios.cbTipoUsuario.SelectedIndex = 1
            Assert.Contains("El usuario ya existe.", String.Join("|", Mensajes.Atendiendo(Sub() usuarios.btnGuardar.PerformClick())))
            Assert.Equal(1, CInt(programa.Valor("SELECT COUNT(*) FROM Usuarios WHERE Usuario = @u", New SqlParameter("@u", usuario))))
            usuarios.Close()
        End Using
    End Sub

    <Fact>
    Public Sub UnTipoDeDocumentoSeGuardaYNoSeRepite()
        Dim tipo As String = CatalogosTests.Unico("TD")
        Using tipos As New frmTipoDocumento
            tipos.Show()
            Application.DoEvents()
            tipos.txtTipoDocumento.Text = tipo
            tipos.cbTipoComprobante.SelectedValue = "egreso"
            Assert.Empty(Mensajes.Atendiendo(Sub() tipos.btnGuardar.PerformClick()))
            Assert.Equal("egreso", programa.Valor("SELECT TipoComprobante FROM TipoDocumento WHERE TipoDocumento = @t", New SqlParameter("@t", tipo)))

            tipos.txtTipoDocumento.Text = tipo
            tipos.cbTipoComprobante.SelectedValue = "ingreso"
            Assert.Contains("Tipo de documento existe.", String.Join("|", Mensajes.Atendiendo(Sub() tipos.btnGuardar.PerformClick())))
            Assert.Equal(1, CInt(programa.Valor("SELECT COUNT(*) FROM TipoDocumento WHERE TipoDocumento = @t", New SqlParameter("@t", tipo))))
            tipos.Close()
        End Using
    End Sub

    <Fact>
    Public Sub UnLugarDeExpedicionSeGuardaParaLaEmpresa()
        Dim calle As String = CatalogosTests.Unico("Calle ")
        Using expedicion As New frmEmpresaExpedicion
            expedicion.Show()
            Application.DoEvents()
            expedicion.txtCalle.Text = calle
            expedicion.txtNumeroExterior.Text = "10"
            expedicion.txtColonia.Text = "Centro"
            expedicion.txtMunicipio.Text = "Zapopan"
            expedicion.txtEstado.Text = "Jalisco"
            expedicion.txtPais.Text = "México"
            expedicion.txtCodigoPostal.Text = "45100"
            Assert.Empty(Mensajes.Atendiendo(Sub() expedicion.btnGuardar.PerformClick()))
            Assert.Equal("45100", programa.Valor("SELECT CodigoPostal FROM EmpresaExpedicion WHERE Calle = @c AND idEmpresa = @e",
                                                 New SqlParameter("@c", calle), New SqlParameter("@e", CInt(DatosEmpresa.idEmpresa))))
            expedicion.Close()
        End Using
    End Sub

    <Fact>
    Public Sub ElSistemaDemoNoAceptaCodigoDeActivacion()
        Dim antes As Object = programa.Valor("SELECT esDEMO FROM Empresa WHERE idEmpresa = 1")
        ' The company form's DEMO button refuses a company that already is one.
        Using empresa As New frmDatosGeneralesEmpresa
            empresa.Show()
            Application.DoEvents()
            Assert.Contains("ERROR: Este sistema YA es DEMO", String.Join("|", Mensajes.Atendiendo(Sub() empresa.btnDEMO.PerformClick())))
            empresa.Close()
        End Using
        Using demo As New frmSistemaDEMO(1)
            demo.Show()
            Application.DoEvents()
            Assert.Contains("Información requerida.", String.Join("|", Mensajes.Atendiendo(Sub() demo.btnActivar.PerformClick())))
            demo.txtCodigoActivacion.Text = "ABCD-1234-EFGH-5678"
            Assert.Contains("Sistema DEMO", String.Join("|", Mensajes.Atendiendo(Sub() demo.btnActivar.PerformClick())))
            demo.Close()
        End Using
        Assert.Equal(antes, programa.Valor("SELECT esDEMO FROM Empresa WHERE idEmpresa = 1"))
        Assert.Equal("DEMO", CStr(antes))
    End Sub

    <Fact>
    Public Sub CadaMenuQueLosPermisosDelPrimerUsuarioMuestranAbreSuForma()
        Dim cultura = Threading.Thread.CurrentThread.CurrentCulture
        Try
            Using principal As frmPrincipal = AbrirPrincipal("a", "a")
                Dim strip As MenuStrip = CType(principal.rmenuPrincipal, MenuStrip)
                Dim hojas As List(Of Telerik.WinControls.UI.RadMenuItem) = HojasVisibles(principal.rmenuPrincipal.Items)
                Assert.Equal({"rmenuDatosEmpresa", "rmenuSelloLlave", "rmenuFolios", "rmenuUsuarios", "rMenuAcerca", "rMenuSalir"}, hojas.Select(Function(h) h.Name).ToArray())
                AbrenSusFormas(principal, hojas.Where(Function(h) h IsNot principal.rMenuSalir))
                ' Salir asks first; the seeded company shows no backup reminder.
                Mensajes.Atendiendo(Sub() Anfitrion(strip.Items, "rMenuSalir").PerformClick(), "Yes")
                Assert.False(principal.Visible)
            End Using
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = cultura
            Programa.IniciarSesion("a", "a")
        End Try
    End Sub

    <Fact>
    Public Sub LosDatosDeLaEmpresaSeGuardanConSusRegistrosPatronalesYNoQuedanIncompletos()
        Dim telefono As String = CatalogosTests.Unico("T")
        Dim registro As String = CatalogosTests.Unico("R")
        Using empresa As New frmDatosGeneralesEmpresa
            empresa.Show()
            Application.DoEvents()
            Assert.Equal(DatosEmpresa.Nombre, empresa.txtNombre.Text)
            Assert.Equal(DatosEmpresa.RFC, empresa.txtRFC.Text)
            Dim calle As String = empresa.txtCalle.Text
            empresa.txtCalle.Text = ""
            Assert.Contains("no puede ser blanco", String.Join("|", Mensajes.Atendiendo(Sub() empresa.btnGuardar.PerformClick())))
            Assert.Equal(calle, programa.Valor("SELECT Calle FROM Empresa WHERE idEmpresa = 1"))

            empresa.txtCalle.Text = calle
            empresa.txtTelefonos.Text = telefono
            empresa.txtRegistroPatronal.Text = registro
            empresa.txtDescripcionRegistroPatronal.Text = "Matriz"
            empresa.btnRegistroPatronal.PerformClick()
            Assert.Contains("Información guardada correctamente.", String.Join("|", Mensajes.Atendiendo(Sub() empresa.btnGuardar.PerformClick())))
            ' Its buttons open the company's expedition place, taxes and mail account.
            Dim dialogos As New List(Of String)
            For Each boton As Button In {empresa.btnExpedicion, empresa.btnImpuestos, empresa.btnConfigurarMail}
                dialogos.AddRange(Mensajes.Atendiendo(Sub() boton.PerformClick()).Select(Function(m) m.Substring(m.LastIndexOf(" ") + 1)))
            Next
            Assert.Equal({"frmEmpresaExpedicion", "frmEmpresaImpuestos", "frmConfigurarMail"}, dialogos)
            empresa.Close()
        End Using
        Assert.Equal(telefono, programa.Valor("SELECT Telefonos FROM Empresa WHERE idEmpresa = 1"))
        Assert.Equal("Matriz", programa.Valor("SELECT Descripcion FROM EmpresaRegistroPatronal WHERE RegistroPatronal = @r AND idEmpresa = 1", New SqlParameter("@r", registro)))
        ' The session's company is reloaded.
        Assert.Equal(telefono, DatosEmpresa.Telefonos)
    End Sub

    <Fact>
    Public Sub LaConfiguracionDeLaEmpresaSeGuardaYSeRecarga()
        Dim antes As String = ContaConfiguracion.DiasVigenciaPedido
        Dim dias As String = CStr(CInt(Val(antes)) + 7)
        Using configuracion As New frmContaConfiguracion
            configuracion.Show()
            Application.DoEvents()
            Assert.Equal(antes, configuracion.txtDiasVigenciaPedido.Text)
            Try
                configuracion.txtDiasVigenciaPedido.Text = dias
                Assert.Contains("Información guardada correctamente.", String.Join("|", Mensajes.Atendiendo(Sub() configuracion.btnGuardar.PerformClick())))
                Assert.Equal(dias, CStr(programa.Valor("SELECT DiasVigenciaPedido FROM CONTA_Configuracion WHERE idEmpresa = 1")))
                Assert.Equal(dias, ContaConfiguracion.DiasVigenciaPedido)
                ' The point-of-sale tab names are kept from here too.
                Assert.Contains(Mensajes.Atendiendo(Sub() configuracion.btnNombrePestanaPtoventa.PerformClick()), Function(m) m.EndsWith("frmNombrePestanaPuntoventa"))
            Finally
                configuracion.txtDiasVigenciaPedido.Text = antes
                Mensajes.Atendiendo(Sub() configuracion.btnGuardar.PerformClick())
                configuracion.Close()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub UnRangoDeFoliosSeGuardaSinUsarNoSeRepiteYEnUsoNoSeElimina()
        Dim tipo As String = CatalogosTests.Unico("TF")
        Dim serie As String = CatalogosTests.Unico("S")
        programa.Valor("INSERT INTO TipoDocumento (TipoDocumento, TipoComprobante) VALUES (@t, 'ingreso')", New SqlParameter("@t", tipo))
        Using folios As New frmEmpresaFolios
            folios.Show()
            Application.DoEvents()
            For vez As Integer = 1 To 2
                folios.cbTipoDocumento.SelectedIndex = folios.cbTipoDocumento.FindStringExact(tipo)
                folios.txtFolioSerie.Text = serie
                folios.txtFolioInicial.Text = "100"
                CatalogosTests.Salir(folios.txtFolioInicial)
                folios.cbUsuarioUtiliza.SelectedIndex = 0
                Dim avisos As String = String.Join("|", Mensajes.Atendiendo(Sub() folios.btnGuardar.PerformClick(), "Yes"))
                If vez = 2 Then Assert.Contains("La combinación de Serie y Folio ya existe.", avisos)
            Next
            Assert.Equal(1, CInt(programa.Valor("SELECT COUNT(*) FROM EmpresaFolios WHERE Serie = @s", New SqlParameter("@s", serie))))
            ' A new range counts as unused: its last folio is the one before the first.
            Assert.Equal(99, CInt(programa.Valor("SELECT UltimoFolioUsado FROM EmpresaFolios WHERE Serie = @s", New SqlParameter("@s", serie))))

            programa.Valor("UPDATE EmpresaFolios SET UltimoFolioUsado = 100 WHERE Serie = @s", New SqlParameter("@s", serie))
            folios.btnBuscar.PerformClick()
            VerticalesTests.Elegir(folios.dgFolios, "Serie", serie)
            Assert.Contains("No puede eliminar este folio ya que está en uso", String.Join("|", Mensajes.Atendiendo(Sub() folios.btnEliminar.PerformClick(), "Yes")))
            Assert.Equal(1, CInt(programa.Valor("SELECT COUNT(*) FROM EmpresaFolios WHERE Serie = @s", New SqlParameter("@s", serie))))
            folios.Close()
        End Using
    End Sub

    <Fact>
    Public Sub LosImpuestosDeLaEmpresaSeGuardanYSeRecargan()
        programa.Valor("IF NOT EXISTS (SELECT 1 FROM EmpresaImpuestos WHERE idEmpresa = 1) INSERT INTO EmpresaImpuestos (idEmpresa, IVA) VALUES (1, 16)")
        Using impuestos As New frmEmpresaImpuestos
            impuestos.Show()
            Application.DoEvents()
            Assert.Equal(16D, CDec(impuestos.txtIVA.Text))
            Dim antes As String = impuestos.txtISSH.Text
            For Each campo As TextBox In {impuestos.txtRetencionISR, impuestos.txtRetencionIVA, impuestos.txtIMCD}
                If campo.Text = "" Then campo.Text = "0"
            Next
            Try
                impuestos.txtISSH.Text = "3"
                Assert.Contains("Información guardada correctamente.", String.Join("|", Mensajes.Atendiendo(Sub() impuestos.btnGuardar.PerformClick())))
                Assert.Equal(3D, CDec(programa.Valor("SELECT ISSH FROM EmpresaImpuestos WHERE idEmpresa = 1")))
                Assert.Equal(3.0, CDbl(DatosEmpresaImpuestos.ISSH))
            Finally
                impuestos.txtISSH.Text = If(antes = "", "0", antes)
                Mensajes.Atendiendo(Sub() impuestos.btnGuardar.PerformClick())
                impuestos.Close()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub LosMenusQueAbrenReportesGraficasYAutofacturaAbrenSusFormas()
        Dim usuario As String = CatalogosTests.Unico("r")
        Dim id As Integer = CInt(programa.Valor("INSERT INTO Usuarios (idEmpresa, Nombre, Usuario, Password, idTipoUsuario, Estatus) VALUES (1, @u, @u, 'p', 1, 'A'); SELECT SCOPE_IDENTITY()", New SqlParameter("@u", usuario)))
        For Each tag As Integer In {4, 42, 44, 444, 4443, 46, 467, 47, 473, 474, 6, 612, 9, 916}
            GuardarPermiso(id, tag)
        Next
        programa.Valor("UPDATE CONTA_Configuracion SET AutoFactura = '1' WHERE idEmpresa = 1")
        ' The route sales report lists the sales notes: a document type that is no CFDI, with its folios.
        Dim nota As Integer = CInt(programa.Valor("INSERT INTO TipoDocumento (TipoDocumento, TipoComprobante, esCFD) VALUES (@t, 'ingreso', 0); SELECT SCOPE_IDENTITY()", New SqlParameter("@t", usuario)))
        programa.Valor("INSERT INTO EmpresaFolios (idEmpresa, idTipoDocumento, Serie, FolioInicial, UltimoFolioUsado, Estatus) VALUES (1, @t, @s, 1, 0, 'A')", New SqlParameter("@t", nota), New SqlParameter("@s", usuario))
        Dim cultura = Threading.Thread.CurrentThread.CurrentCulture
        Try
            Using principal As frmPrincipal = AbrirPrincipal(usuario, "p")
                Dim hojas As List(Of Telerik.WinControls.UI.RadMenuItem) = HojasVisibles(principal.rmenuPrincipal.Items)
                Dim nuevas As Telerik.WinControls.UI.RadMenuItem() = {principal.rmenuGraficas, principal.rmenuReporteEspecialUtilidad, principal.rmenuVentasParaRutas,
                    principal.rmenuClientesMejoresClientes, principal.rmenuOtrosAutofactura, principal.rmenuReportesComplementoPagoPendientes, principal.rmenuMotivoDescuento}
                Assert.Empty(nuevas.Except(hojas).Select(Function(h) h.Name))
                ' The accounts-receivable panel shows with its report menu but has no form (none exists).
                ' The reports search on opening, so what they say depends on the other tests' data.
                AbrenSusFormas(principal, hojas.Where(Function(h) h IsNot principal.rmenuPanelCuentasCobrar), sinAvisos:=False)
                principal.Close()
            End Using
        Finally
            programa.Valor("UPDATE CONTA_Configuracion SET AutoFactura = '0' WHERE idEmpresa = 1")
            Threading.Thread.CurrentThread.CurrentCulture = cultura
            Programa.IniciarSesion("a", "a")
        End Try
    End Sub

    ''' <summary>Clicks each menu item as a user would; each opens a form of its own (and shows no message).</summary>
    Private Shared Sub AbrenSusFormas(ByVal principal As frmPrincipal, ByVal hojas As IEnumerable(Of Telerik.WinControls.UI.RadMenuItem), Optional ByVal sinAvisos As Boolean = True)
        Dim strip As MenuStrip = CType(principal.rmenuPrincipal, MenuStrip)
        For Each hoja In hojas
            Dim antes As New List(Of Form)(Application.OpenForms.Cast(Of Form)())
            Dim avisos As List(Of String) = Mensajes.Atendiendo(Sub() Anfitrion(strip.Items, hoja.Name).PerformClick())
            Application.DoEvents()
            Assert.True(avisos.Count = 0 OrElse Not sinAvisos, hoja.Name & ": " & String.Join("|", avisos))
            Dim abierta As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) Not antes.Contains(f))
            Assert.True(abierta IsNot Nothing, hoja.Name & " no abrió su forma " & String.Join("|", avisos))
            For Each nueva As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) Not antes.Contains(f)).ToList()
                nueva.Close()
            Next
        Next
    End Sub

    <Fact>
    Public Sub LosProductosYSusExistenciasSeCopianALaSucursalDePedidosWEB()
        Dim sucursal As String = CStr(New Random().Next(100000, 999999))
        Dim usuario As String = NuevoUsuario(programa, 3, 316, 317)
        Dim antes As Object = programa.Valor("SELECT ProductosWEB FROM CONTA_Configuracion WHERE idEmpresa = 1")
        Dim producto As Integer = CInt(programa.Valor("INSERT INTO Productos (idEmpresa, Producto, Precio, Existencia, AplicaIVA, PorcientoIEPS, Estatus) VALUES (1, @n, 100, 7, 1, 8, 'A'); SELECT SCOPE_IDENTITY()", New SqlParameter("@n", usuario)))
        programa.Valor("UPDATE CONTA_Configuracion SET ProductosWEB = @s WHERE idEmpresa = 1", New SqlParameter("@s", sucursal))
        Try
            Using principal As frmPrincipal = AbrirPrincipal(usuario, "p")
                Dim strip As MenuStrip = CType(principal.rmenuPrincipal, MenuStrip)
                ' With no web user for the branch nothing is copied.
                Assert.Contains("No esta registrado ningun usuario", String.Join("|", Mensajes.Atendiendo(Sub() Anfitrion(strip.Items, "rmenuExportarProductosWEB").PerformClick())))
                Dim web As Func(Of String, Object) = Function(sql) PedidosWEB(sql, sucursal, producto)
                web("INSERT INTO usuario (Nombre, SucursalWEB) VALUES ('Sucursal', @s)")
                ' Exported twice, the product is there once, with its price, stock and taxes as fractions.
                For i As Integer = 1 To 2
                    Assert.Contains("Carga de productos completada", String.Join("|", Mensajes.Atendiendo(Sub() Anfitrion(strip.Items, "rmenuExportarProductosWEB").PerformClick())))
                Next
                Assert.Equal(1, CInt(web("SELECT COUNT(*) FROM Producto WHERE SucursalWEB = @s AND IdProducto = @p")))
                Assert.Equal({100D, 7D, 0.16D, 0.08D}, {"Precio", "Existencia", "PorcientoIva", "PorcientoIeps"}.Select(Function(c) Math.Round(CDec(web("SELECT " & c & " FROM Producto WHERE SucursalWEB = @s AND IdProducto = @p")), 2)).ToArray())
                programa.Valor("UPDATE Productos SET Existencia = 3 WHERE idProducto = @p", New SqlParameter("@p", producto))
                Assert.Contains("Existencias de pedidos WEB actualizadas", String.Join("|", Mensajes.Atendiendo(Sub() Anfitrion(strip.Items, "rmenuActualizarExistenciasPedidosWEB").PerformClick())))
                Assert.Equal(3D, CDec(web("SELECT Existencia FROM Producto WHERE SucursalWEB = @s AND IdProducto = @p")))
                principal.Close()
            End Using
        Finally
            programa.Valor("UPDATE CONTA_Configuracion SET ProductosWEB = @s WHERE idEmpresa = 1", New SqlParameter("@s", If(antes, DBNull.Value)))
            Programa.IniciarSesion("a", "a")
        End Try
    End Sub

    ''' <summary>
    ''' A dialog closed and never disposed (New frmX + ShowDialog) is finalized without being laid out on
    ''' the finalizer thread: under Mono that layout read fonts already freed, and the GDI+ error ended the
    ''' program. The test host runs with the legacy exception policy and outlives it, so the thread is checked.
    ''' </summary>
    <Fact>
    Public Sub UnDialogoCerradoSinLiberarSeFinalizaSinTumbarElPrograma()
        Dim hilos As New List(Of Integer)
        ' Mono's GC scans stacks conservatively and may keep a dialog alive: another is shown until one is finalized.
        For intento As Integer = 1 To 8
            Dim aduana As WeakReference
            Using factura As New frmFacturaAduana33
                factura.Show()
                Application.DoEvents()
                aduana = MostrarAduana(factura, hilos)
            End Using
            For i As Integer = 1 To 3
                GC.Collect()
                GC.WaitForPendingFinalizers()
            Next
            If Not aduana.IsAlive Then Exit For
        Next
        Assert.All(hilos, Sub(h) Assert.Equal(Threading.Thread.CurrentThread.ManagedThreadId, h))
    End Sub

    ''' <summary>The customs data dialog over its invoice: Guardar shows its message box and closes it.</summary>
    Private Shared Function MostrarAduana(ByVal factura As Form, ByVal hilos As List(Of Integer)) As WeakReference
        Dim aduana As New frmAduanaDetalle33("0")
        AddHandler aduana.Layout, Sub() hilos.Add(Threading.Thread.CurrentThread.ManagedThreadId)
        FacturacionTests.Mensajes(Sub() aduana.ShowDialog(factura), enDialogo:=Sub(f)
                                                                                 aduana.txtFechaPedimento.Text = Format(Today, "dd/MM/yyyy")
                                                                                 Assert.Equal({"Correcto!"}, FacturacionTests.Mensajes(Sub() aduana.btnGuardar.PerformClick()))
                                                                             End Sub)
        Return New WeakReference(aduana)
    End Function

    Private Shared Function PedidosWEB(ByVal sql As String, ByVal sucursal As String, ByVal producto As Integer) As Object
        Using cn As New SqlConnection(StringConeccionPedidosWEB)
            Using cmd As New SqlCommand(sql, cn)
                cmd.Parameters.AddWithValue("@s", sucursal)
                cmd.Parameters.AddWithValue("@p", producto)
                cn.Open()
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    ''' <summary>A new user of the first company, password "p", holding the menu permissions given; returns its name.</summary>
    Friend Shared Function NuevoUsuario(ByVal programa As Programa, ByVal ParamArray tags As Integer()) As String
        Dim usuario As String = CatalogosTests.Unico("u")
        Dim id As Integer = CInt(programa.Valor("INSERT INTO Usuarios (idEmpresa, Nombre, Usuario, Password, idTipoUsuario, Estatus) VALUES (1, @u, @u, 'p', 1, 'A'); SELECT SCOPE_IDENTITY()", New SqlParameter("@u", usuario)))
        For Each tag As Integer In tags
            GuardarPermiso(id, tag)
        Next
        Return usuario
    End Function

    ''' <summary>Shows frmPrincipal; its Load shows frmLogin modally, where the user signs in.</summary>
    Friend Shared Function AbrirPrincipal(ByVal usuario As String, ByVal password As String, Optional ByVal principal As frmPrincipal = Nothing) As frmPrincipal
        If principal Is Nothing Then principal = New frmPrincipal
        Using t As New Timer() With {.Interval = 100}
            AddHandler t.Tick, Sub()
                                   Dim login As frmLogin = Application.OpenForms.OfType(Of frmLogin)().FirstOrDefault(Function(f) f.Visible)
                                   If login Is Nothing Then Exit Sub
                                   t.Stop()
                                   login.UsernameTextBox.Text = usuario
                                   login.PasswordTextBox.Text = password
                                   login.cbEmpresa.SelectedIndex = 1
                                   login.btnEnviar.PerformClick()
                               End Sub
            t.Start()
            Assert.Empty(Mensajes.Atendiendo(Sub() principal.Show()).Where(Function(m) Not m.StartsWith("frmLogin")))
        End Using
        Application.DoEvents()
        Return principal
    End Function

    ''' <summary>The menu items a user can reach and click: shown, under shown parents, with no items of their own.</summary>
    Friend Shared Function HojasVisibles(ByVal items As Telerik.WinControls.RadItemCollection) As List(Of Telerik.WinControls.UI.RadMenuItem)
        Dim hojas As New List(Of Telerik.WinControls.UI.RadMenuItem)
        For Each item As Telerik.WinControls.UI.RadMenuItem In items
            If item.Visibility <> Telerik.WinControls.ElementVisibility.Visible Then Continue For
            If item.HasChildren Then hojas.AddRange(HojasVisibles(item.Items)) Else hojas.Add(item)
        Next
        Return hojas
    End Function

    ''' <summary>The WinForms item that shows the named menu item, found through the strip's items.</summary>
    Friend Shared Function Anfitrion(ByVal items As ToolStripItemCollection, ByVal nombre As String) As ToolStripMenuItem
        For Each item As ToolStripItem In items
            If item.Name = nombre Then Return CType(item, ToolStripMenuItem)
            Dim menu As ToolStripMenuItem = TryCast(item, ToolStripMenuItem)
            If menu IsNot Nothing Then
                Dim hallado As ToolStripMenuItem = Anfitrion(menu.DropDownItems, nombre)
                If hallado IsNot Nothing Then Return hallado
            End If
        Next
        Return Nothing
    End Function

    Friend Shared Function Nodos(ByVal lista As TreeNodeCollection) As List(Of TreeNode)
        Dim todos As New List(Of TreeNode)
        For Each nodo As TreeNode In lista
            todos.Add(nodo)
            todos.AddRange(Nodos(nodo.Nodes))
        Next
        Return todos
    End Function

End Class
