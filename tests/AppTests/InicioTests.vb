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
            Using principal As New frmPrincipal
                ' Its Load shows frmLogin modally: the user signs in there as the new user.
                Using t As New Timer() With {.Interval = 100}
                    AddHandler t.Tick, Sub()
                                           Dim login As frmLogin = Application.OpenForms.OfType(Of frmLogin)().FirstOrDefault(Function(f) f.Visible)
                                           If login Is Nothing Then Exit Sub
                                           t.Stop()
                                           login.UsernameTextBox.Text = usuario
                                           login.PasswordTextBox.Text = "p"
                                           login.cbEmpresa.SelectedIndex = 1
                                           login.btnEnviar.PerformClick()
                                       End Sub
                    t.Start()
                    Assert.Empty(Mensajes.Atendiendo(Sub() principal.Show()).Where(Function(m) Not m.StartsWith("frmLogin")))
                End Using
                Application.DoEvents()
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

    ''' <summary>The WinForms item that shows the named menu item, found through the strip's items.</summary>
    Private Shared Function Anfitrion(ByVal items As ToolStripItemCollection, ByVal nombre As String) As ToolStripMenuItem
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

    Private Shared Function Nodos(ByVal lista As TreeNodeCollection) As List(Of TreeNode)
        Dim todos As New List(Of TreeNode)
        For Each nodo As TreeNode In lista
            todos.Add(nodo)
            todos.AddRange(Nodos(nodo.Nodes))
        Next
        Return todos
    End Function

End Class
