Imports System.Data.SqlClient
Imports System.Reflection
Imports ClassDatos
Imports jalviTo.com.talbezo.timbradodcs

Partial Module ModuleGenerales

#Region "Sesión"

    ''' <summary>
    ''' Set by frmLogin once a user has signed in; frmPrincipal ends the program while it is False.
    ''' </summary>
    Public Logged As Boolean
    Public UsuarioNombre As String = ""
    Public DatosUsuario As New TUsuario
    ''' <summary>
    ''' The Initial Catalog and the Data Source of StringConection (for example "PC\SQLEXPRESS"),
    ''' taken apart by frmLogin. Backup and reindex name the database; the service check takes the
    ''' instance after the backslash.
    ''' </summary>
    Public NombreDatabase As String = ""
    Public NombreServicioSQL As String = ""
    Public StringConeccionPedidosWEB As String = ""
    Public StringConeccionIxdatoWEB As String = ""
    Public StringConeccionTAyServicios As String = ""
    ''' <summary>
    ''' The MDI client area of frmPrincipal.
    ''' </summary>
    Public ctlMDI As MdiClient
    ''' <summary>
    ''' The company's file server account (EmpresaFTP): 0 folder (RutaFTP), 1 user, 2 password.
    ''' </summary>
    Public arrEmpresaFTP() As String = {"", "", ""}
    ''' <summary>
    ''' True once frmInicializarSistema has started wiping the data; the exit menu then does nothing.
    ''' </summary>
    Public DesdeInicializar As Boolean
    ''' <summary>
    ''' Whether frmAutorizacionCambios accepted an administrator's user and password.
    ''' </summary>
    Public vAutorizacionCambio As Boolean

#End Region

#Region "Carga de datos de la sesión"

    ''' <summary>
    ''' Builds the connection strings of the session from the main one: StringConection is the
    ''' company database, StringConeccionIxdatoWEB the provider's database (its own setting), and the
    ''' web orders and top-up databases sit on the same server under their own names.
    ''' </summary>
    Public Sub AsignarConexiones(ByVal Conexion As String, ByVal ConexionIxdato As String)
        Dim cs As New SqlConnectionStringBuilder(Conexion)
        StringConection = cs.ConnectionString
        NombreDatabase = cs.InitialCatalog
        NombreServicioSQL = cs.DataSource
        StringConeccionIxdatoWEB = ConexionIxdato
        cs.InitialCatalog = "PedidosWEB"
        StringConeccionPedidosWEB = cs.ConnectionString
        cs.InitialCatalog = "TAyServicios"
        StringConeccionTAyServicios = cs.ConnectionString
    End Sub

    ''' <summary>
    ''' Loads the chosen company: DatosEmpresa and its folders, ContaConfiguracion,
    ''' DatosEmpresaCertificado, its taxes, its mail and file server accounts. The forms that change the
    ''' company call it again to reload. A company that is not found raises an error.
    ''' </summary>
    Public Sub fnDatosEmpresa(ByVal idEmpresa As Integer)
        Dim empresa As New TEmpresa
        Dim fila As Dictionary(Of String, Object) = fnCargarRegistro(empresa, "SELECT * FROM Empresa WHERE idEmpresa = @idEmpresa",
                                                                       New SqlParameter("@idEmpresa", idEmpresa))
        If fila Is Nothing Then Throw New ApplicationException("No existe la empresa " & idEmpresa)
        ' The table names the alias column Alias.
        If fila.ContainsKey("alias") Then empresa.AliasEmpresa = fila("alias")
        DatosEmpresa = empresa
        RutaAplicacion = AppDomain.CurrentDomain.BaseDirectory
        RutaArchivos = If(fila.ContainsKey("rutaarchivos"), fila("rutaarchivos"), "")
        RutaArchivosNomina = If(fila.ContainsKey("rutaarchivosnomina"), fila("rutaarchivosnomina"), "")

        Dim configuracion As New TContaConfiguracion
        fnCargarRegistro(configuracion, "SELECT * FROM CONTA_Configuracion WHERE idEmpresa = @idEmpresa",
                         New SqlParameter("@idEmpresa", idEmpresa))
        ContaConfiguracion = configuracion

        Dim certificado As New TEmpresaCertificado
        fila = fnCargarRegistro(certificado, "SELECT TOP 1 * FROM EmpresaCertificado WHERE idEmpresa = @idEmpresa ORDER BY idEmpresaCertificado DESC",
                                New SqlParameter("@idEmpresa", idEmpresa))
        ' The table names the key's password Contrasena.
        If fila IsNot Nothing AndAlso fila.ContainsKey("contrasena") Then certificado.Contrasea = fila("contrasena")
        DatosEmpresaCertificado = certificado
        fnDatosEmpresaImpuestos(idEmpresa)
        fnDatosEmpresaMail(idEmpresa)
        fnDatosEmpresaFTP(idEmpresa)
    End Sub

    ''' <summary>
    ''' Reloads the company's tax rates (DatosEmpresaImpuestos) after frmEmpresaImpuestos saves them.
    ''' </summary>
    Public Sub fnDatosEmpresaImpuestos(ByVal idEmpresa As Integer)
        fnCargarDatosEmpresaImpuestos(idEmpresa)
    End Sub

    ''' <summary>
    ''' Reads the company's file server account into arrEmpresaFTP and returns it; a company without
    ''' a row leaves every slot empty.
    ''' </summary>
    Public Function fnDatosEmpresaFTP(ByVal idEmpresa As Integer) As String()
        Dim vFTP() As String = {"", "", ""}
        Using cn As New SqlConnection(StringConection)
            Using cmd As New SqlCommand("SELECT RutaFTP, Usuario, Contrasena FROM EmpresaFTP WHERE idEmpresa = @idEmpresa", cn)
                cmd.Parameters.AddWithValue("@idEmpresa", idEmpresa)
                cn.Open()
                Using dr As SqlDataReader = cmd.ExecuteReader
                    If dr.Read Then
                        For i As Integer = 0 To 2
                            If Not IsDBNull(dr(i)) Then vFTP(i) = CStr(dr(i))
                        Next
                    End If
                End Using
            End Using
        End Using
        arrEmpresaFTP = vFTP
        Return vFTP
    End Function

    ''' <summary>
    ''' Loads the user's name, type and flags into UsuarioNombre, idTipoUsuario and DatosUsuario.
    ''' </summary>
    Public Sub CargarDatosUsuario(ByVal vidUsuario As Integer)
        Dim usuario As New TUsuario
        Dim fila As Dictionary(Of String, Object) = fnCargarRegistro(usuario, "SELECT * FROM Usuarios WHERE idUsuario = @idUsuario",
                                                                       New SqlParameter("@idUsuario", vidUsuario))
        If fila Is Nothing Then Throw New ApplicationException("No existe el usuario " & vidUsuario)
        idUsuario = vidUsuario
        idTipoUsuario = CInt(Val(fila("idtipousuario")))
        If fila.ContainsKey("nombrecompleto") AndAlso fila("nombrecompleto") <> "" Then
            UsuarioNombre = fila("nombrecompleto")
        Else
            UsuarioNombre = Trim(fila("nombre") & " " & fila("apellido_paterno") & " " & fila("apellido_materno"))
        End If
        DatosUsuario = usuario
    End Sub

    ''' <summary>
    ''' Copies the first row the query returns into the writable String properties of destino whose
    ''' names match a column, ignoring case; a NULL leaves the property as it was and a bit column
    ''' gives "1" or "0". Returns the row's values as text keyed by lower-case column name, or
    ''' Nothing when there is no row.
    ''' </summary>
    Private Function fnCargarRegistro(ByVal destino As Object, ByVal sql As String, ByVal ParamArray parametros() As SqlParameter) As Dictionary(Of String, Object)
        Using cnn As New SqlConnection(StringConection)
            Using cmd As New SqlCommand(sql, cnn)
                cmd.Parameters.AddRange(parametros)
                cnn.Open()
                Using dr As SqlDataReader = cmd.ExecuteReader()
                    If Not dr.Read() Then Return Nothing
                    Dim fila As New Dictionary(Of String, Object)
                    For i As Integer = 0 To dr.FieldCount - 1
                        Dim valor As Object = dr.GetValue(i)
                        Dim texto As String
                        If TypeOf valor Is DBNull Then
                            texto = ""
                        ElseIf TypeOf valor Is Boolean Then
                            texto = If(CBool(valor), "1", "0")
                        Else
                            texto = Convert.ToString(valor, Globalization.CultureInfo.InvariantCulture)
                        End If
                        fila(dr.GetName(i).ToLowerInvariant()) = texto
                        Dim p As PropertyInfo = destino.GetType().GetProperty(dr.GetName(i), BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase)
                        If p IsNot Nothing AndAlso p.CanWrite AndAlso p.PropertyType Is GetType(String) AndAlso Not TypeOf valor Is DBNull Then
                            p.SetValue(destino, texto, Nothing)
                        End If
                    Next
                    Return fila
                End Using
            End Using
        End Using
    End Function

#End Region

#Region "Permisos"

    ''' <summary>
    ''' Grants one menu permission (a menu item's Tag) to the user.
    ''' </summary>
    Public Sub GuardarPermiso(ByVal vidUsuario As Integer, ByVal tagMenu As Integer)
        Using cnn As New SqlConnection(StringConection)
            Using cmd As New SqlCommand("INSERT INTO UsuarioPermisos (idUsuario, tagMenu) VALUES (@idUsuario, @tagMenu)", cnn)
                cmd.Parameters.AddWithValue("@idUsuario", vidUsuario)
                cmd.Parameters.AddWithValue("@tagMenu", tagMenu)
                cnn.Open()
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Takes every menu permission away from the user.
    ''' </summary>
    Public Sub EliminarPermisos(ByVal vidUsuario As Integer)
        Using cnn As New SqlConnection(StringConection)
            Using cmd As New SqlCommand("DELETE FROM UsuarioPermisos WHERE idUsuario = @idUsuario", cnn)
                cmd.Parameters.AddWithValue("@idUsuario", vidUsuario)
                cnn.Open()
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

#End Region

    ''' <summary>
    ''' Stores the company's id at the stamp provider (idSYBERIA). Errors reach the caller.
    ''' </summary>
    Public Sub ActualizaidSYBERIA(ByVal vidSYBERIA As String)
        Using cnn As New SqlConnection(StringConection)
            Using cmd As New SqlCommand("UPDATE Empresa SET idSYBERIA = @idSYBERIA WHERE idEmpresa = @idEmpresa", cnn)
                cmd.Parameters.AddWithValue("@idSYBERIA", vidSYBERIA)
                cmd.Parameters.AddWithValue("@idEmpresa", DatosEmpresa.idEmpresa)
                cnn.Open()
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' The stamps the company (idSYBERIA) has left at the stamp provider's web service; 0 when the
    ''' service cannot be reached.
    ''' </summary>
    Public Function fnCantidadTimbresDisponibleWebService() As Integer
        Try
            Dim servicio As New FacturacionRALNEZO()
            Return servicio.Syberia_Timbres_Consultar("<SERVICE_USER>", "<SERVICE_PASSWORD>", 1, CInt(Val(DatosEmpresa.idSYBERIA)))
        Catch ex As Exception
            Return 0
        End Try
    End Function

    ''' <summary>
    ''' True when the web orders database already holds the customer for that web branch.
    ''' </summary>
    Public Function fnClientePedidoWEBExiste(ByVal SucursalWEB As Object, ByVal idCliente As Object) As Boolean
        Using cnn As New SqlConnection(StringConeccionPedidosWEB)
            Using cmd As New SqlCommand("SELECT COUNT(*) FROM Cliente WHERE SucursalWEB = @SucursalWEB AND ClienteId = @ClienteId", cnn)
                cmd.Parameters.AddWithValue("@SucursalWEB", SucursalWEB)
                cmd.Parameters.AddWithValue("@ClienteId", idCliente)
                cnn.Open()
                Return CInt(cmd.ExecuteScalar()) > 0
            End Using
        End Using
    End Function

End Module
