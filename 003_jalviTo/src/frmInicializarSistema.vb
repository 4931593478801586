' Provides a confirmation-guarded form that empties selected groups of SQL Server tables and then
' exits the application. The execute button asks for confirmation, sets a shared flag, warns that
' the program will close, runs the checked deletions through Acciones and calls Application.Exit.
' Each deletion method opens its own connection from the shared connection string and sends one
' batch of unconditional DELETE statements. A separate pair of methods can create a default
' administrator user for the company id given to the constructor and grant it menu tags 1 to 16.
Imports System.Data.Sql
Imports System.Data.SqlClient
Imports ClassDatos

Public Class frmInicializarSistema
    ''' <summary>
    ''' Company id from the constructor; InsertarUsuario writes it as the new user's idEmpresa.
    ''' </summary>
    Dim CualEmpresa As Integer
    Dim NombreArchivo As String = ""
    Public Sub New(ByVal vidEmpresa As Integer)
        ' Border shape and styling are set before InitializeComponent; RoundRectShape(12) gives
        ' the window rounded corners.
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = System.Drawing.Color.Gray
        Me.BorderWidth = 5
        InitializeComponent()
        CualEmpresa = vidEmpresa
    End Sub

#Region " Cerrar/Ejecutar"
    Private Sub btnCerrar_Click(sender As System.Object, e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub btnEjecutar_Click(sender As System.Object, e As System.EventArgs) Handles btnEjecutar.Click
        ' Only an explicit Yes proceeds; answering No leaves all data untouched.
        If MessageBox.Show("¿Seguro desea inicializar todo? " & vbCr & "No hay vuelta atrás!", "Inicializar sistema", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            ' The shared flag is raised before any deletion, and the notice below appears before
            ' the work starts, so the user learns of the shutdown while the data still exists.
            DesdeInicializar = True
            datos.ShowValidationMessage("El sistema se cerrará para actualizar los cambios.", DatosEmpresa.Nombre)
            Acciones()
            ' The application exits right after the deletions; an exception from any delete leaves
            ' Acciones before this line is reached.
            Application.Exit()
        End If
    End Sub
    ''' <summary>
    ''' Checks are processed in a fixed order. Products, clients and folios are each preceded by the
    ''' invoice wipe, so checking any of them also clears invoices and the other transactional
    ''' tables even when ckFacturas is off; with ckFacturas and ckProductos both checked, the
    ''' invoice batch runs twice, the second time on tables that are already empty.
    ''' </summary>
    Private Sub Acciones()
        If ckFacturas.Checked Then
            EliminarFacturas()
        End If
        If ckProductos.Checked Then
            EliminarFacturas()
            EliminarProductos()
        End If
        If ckClientesSinFiltrar.Checked Then
            EliminarFacturas()
            EliminarClientesSinFiltrado()
        End If
        If ckFolios.Checked Then
            EliminarFacturas()
            EliminarFolios()
        End If
        ' Stamps, expedition and certificate deletions run on their own, without the invoice wipe.
        If ckTimbres.Checked Then
            EliminarTimbres()
        End If
        If ckExpedicion.Checked Then
            EliminarExpedicion()
        End If
        If ckCertificado.Checked Then
            EliminarCertificado()
        End If

    End Sub
#End Region

#Region " liberar espacio en disco "
    Private Sub EliminarFacturas()
        Using conn As New SqlConnection(StringConection)

            ' The semicolon-separated statements go to the server as one batch and run in the
            ' listed order, so advances, payments and collections are removed before invoices, and
            ' bank movements before bank accounts. No explicit transaction wraps the batch, so
            ' tables already emptied stay empty if a later statement raises an error.
            Dim selectCommand As String = "Delete from Anticipos ;Delete from Pagos ;Delete from Cobros;Delete from Facturas ;Delete from Compras ;Delete from Cotizaciones;Delete from Pedidos;Delete from PedidosCliente; Delete from ClienteObservaciones; Delete from ComisionistaObservaciones;Delete from Transferencias; Delete from Almacenes; Delete from OperacionCaja;Delete From NOMINA_Movimientos;Delete From NOMINA_PlantillaRecibos; Delete From Empleados;Delete From Checador; Delete From MovimientosCuentaBanco;Delete From CuentasBancos; Delete from NOTARIA_DatosNotario;"
            Using cmd As New SqlCommand(selectCommand, conn)
                conn.Open()
                cmd.ExecuteNonQuery()
                conn.Close()
            End Using
        End Using
    End Sub
    Private Sub EliminarProductos()
        Using conn As New SqlConnection(StringConection)

            Dim selectCommand As String = "Delete from Productos  "
            Using cmd As New SqlCommand(selectCommand, conn)
                conn.Open()
                cmd.ExecuteNonQuery()
                conn.Close()
            End Using
        End Using
    End Sub
    ''' <summary>
    ''' Clears the TipoProducto table with the same open, execute, close pattern as the other
    ''' deletions.
    ''' </summary>
    Private Sub EliminarTipoProductos()
        Using conn As New SqlConnection(StringConection)

            Dim selectCommand As String = "Delete from TipoProducto  "
            Using cmd As New SqlCommand(selectCommand, conn)
                conn.Open()
                cmd.ExecuteNonQuery()
                conn.Close()
            End Using
        End Using
    End Sub
    Private Sub EliminarClientesSinFiltrado()
        Using conn As New SqlConnection(StringConection)

            ' Removes clients, suppliers and commission agents in a single batch.
            Dim selectCommand As String = "Delete from Cliente;Delete from Proveedor; Delete From Comisionista; "
            Using cmd As New SqlCommand(selectCommand, conn)
                conn.Open()
                cmd.ExecuteNonQuery()
                conn.Close()
            End Using
        End Using
    End Sub
    Private Sub EliminarFolios()
        Using conn As New SqlConnection(StringConection)

            Dim selectCommand As String = "Delete from EmpresaFolios; Delete from EmpresaMail;  "
            Using cmd As New SqlCommand(selectCommand, conn)
                conn.Open()
                cmd.ExecuteNonQuery()
                conn.Close()
            End Using
        End Using
    End Sub
    Private Sub EliminarTimbres()
        Using conn As New SqlConnection(StringConection)

            Dim selectCommand As String = "Delete from EmpresaTimbres   "
            Using cmd As New SqlCommand(selectCommand, conn)
                conn.Open()
                cmd.ExecuteNonQuery()
                conn.Close()
            End Using
        End Using
    End Sub
    Private Sub EliminarExpedicion()
        Using conn As New SqlConnection(StringConection)

            ' Besides the expedition data, this batch also clears the accounting configuration and
            ' chart-of-accounts tables.
            Dim selectCommand As String = "Delete from EmpresaExpedicion; Delete from CONTA_Configuracion; delete from CONTA_CatalogoCuentaContabilidad   "
            Using cmd As New SqlCommand(selectCommand, conn)
                conn.Open()
                cmd.ExecuteNonQuery()
                conn.Close()
            End Using
        End Using
    End Sub
    Private Sub EliminarCertificado()
        Using conn As New SqlConnection(StringConection)

            Dim selectCommand As String = "Delete from EmpresaCertificado   "
            Using cmd As New SqlCommand(selectCommand, conn)
                conn.Open()
                cmd.ExecuteNonQuery()
                conn.Close()
            End Using
        End Using
    End Sub
    ''' <summary>
    ''' Deletes every user row; the permissions table is emptied separately by the next method.
    ''' </summary>
    Private Sub EliminarUsuarios()
        Using conn As New SqlConnection(StringConection)

            Dim selectCommand As String = "Delete from Usuarios   "
            Using cmd As New SqlCommand(selectCommand, conn)
                conn.Open()
                cmd.ExecuteNonQuery()
                conn.Close()
            End Using
        End Using
    End Sub
    Private Sub EliminarPermisosUsuarios()
        Using conn As New SqlConnection(StringConection)

            Dim selectCommand As String = "Delete from UsuarioPermisos   "
            Using cmd As New SqlCommand(selectCommand, conn)
                conn.Open()
                cmd.ExecuteNonQuery()
                conn.Close()
            End Using
        End Using
    End Sub
#End Region

    ''' <summary>
    ''' Inserts a fixed administrator account for CualEmpresa with user type 1, then reads an
    ''' idUsuario back and passes it to InsertarPermisosUsuario.
    ''' </summary>
    Private Sub InsertarUsuario()
        Dim idUsuario As Integer
        Using conn As New SqlClient.SqlConnection(StringConection)


            Dim selectCommand As String = "INSERT INTO Usuarios (idEmpresa,Nombre,Apellido_Paterno,Apellido_Materno,Usuario,Password,idTipoUsuario) VALUES (@idEmpresa, @Nombre, @Apellido_Paterno, @Apellido_Materno, @Usuario, @Password, @idTipoUsuario )"
            Using cmd As New SqlClient.SqlCommand(selectCommand, conn)

                cmd.Parameters.Add(New SqlParameter("@idEmpresa", SqlDbType.Int)).Value = CualEmpresa
                ' Every text value is sent as VarChar(20).
                cmd.Parameters.Add(New SqlParameter("@Nombre", SqlDbType.VarChar, 20)).Value = "Administrador"
                cmd.Parameters.Add(New SqlParameter("@Apellido_Paterno", SqlDbType.VarChar, 20)).Value = "del"
                cmd.Parameters.Add(New SqlParameter("@Apellido_Materno", SqlDbType.VarChar, 20)).Value = "sistema"
                cmd.Parameters.Add(New SqlParameter("@Usuario", SqlDbType.VarChar, 20)).Value = "a"
                cmd.Parameters.Add(New SqlParameter("@Password", SqlDbType.VarChar, 20)).Value = "a"
                cmd.Parameters.Add(New SqlParameter("@idTipoUsuario", SqlDbType.Int)).Value = 1

                conn.Open()
                cmd.ExecuteNonQuery()
                conn.Close()

                ' ExecuteScalar returns the first column of the first row of this unfiltered
                ' query; when Usuarios holds only the row just inserted, that is the new user's
                ' id.
                selectCommand = "Select idUsuario From Usuarios"
                ' The same connection object is reopened here, which works because it was closed
                ' after the insert.
                Using cmdUsuario As New SqlClient.SqlCommand(selectCommand, conn)
                    conn.Open()
                    idUsuario = cmdUsuario.ExecuteScalar
                    conn.Close()
                    InsertarPermisosUsuario(idUsuario)
                End Using

            End Using

        End Using


    End Sub
    ''' <summary>
    ''' Grants the user tagMenu values 1 through 16, one row per value, so each call inserts 16
    ''' rows.
    ''' </summary>
    Private Sub InsertarPermisosUsuario(idusuario As Integer)
        Using conn As New SqlClient.SqlConnection(StringConection)

            Dim valor As Integer = 1
            For valor = 1 To 16
                Dim selectCommand As String = "INSERT INTO UsuarioPermisos (idUsuario,tagMenu) VALUES (@idUsuario, @tagMenu )"
                ' A new command is built on each pass so the two parameters do not pile up across
                ' iterations; the connection is opened and closed around each single insert.
                Using cmd As New SqlClient.SqlCommand(selectCommand, conn)

                    cmd.Parameters.Add(New SqlParameter("@idUsuario", SqlDbType.Int)).Value = idusuario
                    cmd.Parameters.Add(New SqlParameter("@tagMenu", SqlDbType.Int)).Value = valor

                    conn.Open()
                    cmd.ExecuteNonQuery()
                    conn.Close()


                End Using
            Next
        End Using


    End Sub


End Class
