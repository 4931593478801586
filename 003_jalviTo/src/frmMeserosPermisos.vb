' A window for viewing and editing one waiter's five yes/no permissions. The constructor receives
' the waiter's id and name, and the id text box is what the load and save routines later read. On
' load, the five combos are prepared and a search click reads the current values through a stored
' procedure. The save button writes them back with an UPDATE, calls fnDatosMesero and closes.
Imports System.Data.SqlClient
Public Class frmMeserosPermisos
    Public Sub New(idMesero As String, nombre As String)

        MyBase.New
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2

        ' This call is required by the designer.
        InitializeComponent()
        txtidMesero.Text = idMesero
        txtNombreMesero.Text = nombre

    End Sub
    ''' <summary>
    ''' The combos are filled before the search click because the lookup assigns their SelectedValue
    ''' from the returned row.
    ''' </summary>
    Private Sub frmPermisoUsuarios_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        FillSiNo(cbPuedeCobrar)
        FillSiNo(cbEditarArticulo)
        FillSiNo(cbEliminarArticulo)
        FillSiNo(cbAdministrador)
        FillSiNo(cbPuedeImprimirCuenta)

        btnBuscar.PerformClick()
    End Sub


    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        LlenarCombos(txtidMesero.Text())

    End Sub

    ''' <summary>
    ''' Every returned row overwrites all five combos, so the last row wins. With zero rows the
    ''' combos keep their prior values, but saving is still enabled.
    ''' </summary>
    Private Sub LlenarCombos(ElMesero As String)
        Using connection As New SqlConnection(StringConection)
            Try

                Using command As New SqlCommand
                    With command
                        .CommandType = CommandType.StoredProcedure
                        ' A timeout of 0 makes ADO.NET wait indefinitely for the procedure.
                        .CommandTimeout = 0
                        .CommandText = "SPRestaurantMeseroPermiso"
                        .Parameters.AddWithValue("@idMesero", ElMesero)

                        .Connection = connection
                        .Connection.Open()
                        Using reader As SqlDataReader = .ExecuteReader()

                            While reader.Read()
                                cbPuedeCobrar.SelectedValue = reader("PuedeCobrar")
                                cbEditarArticulo.SelectedValue = reader("EditarArticulo")
                                cbEliminarArticulo.SelectedValue = reader("EliminarArticulo")
                                cbAdministrador.SelectedValue = reader("Administrador")
                                cbPuedeImprimirCuenta.SelectedValue = reader("PuedeImprimirCuenta")

                            End While
                        End Using
                        btnGuardarMenu.Enabled = True
                    End With
                End Using
            Catch ex As Exception
                ' Saving is disabled when loading fails, so values that never loaded cannot be
                ' written over the stored ones.
                btnGuardarMenu.Enabled = False
                MessageBox.Show(ex.Message)
            Finally
                If connection.State = ConnectionState.Open Then connection.Close()
            End Try
        End Using
    End Sub
    ''' <summary>
    ''' If no row matches idMesero, the UPDATE affects nothing and raises no error.
    ''' </summary>
    Private Sub GuardarPermisoMesero(ElMesero As Integer)
        Using connection As New SqlConnection(StringConection)
            Try

                Using command As New SqlCommand
                    With command


                        .CommandType = CommandType.Text
                        .CommandText = "update RestaurantMeseros Set PuedeCobrar=@PuedeCobrar, EditarArticulo=@EditarArticulo,EliminarArticulo=@EliminarArticulo,PuedeImprimirCuenta=@PuedeImprimirCuenta,Administrador=@Administrador Where idMesero = @idMesero"
                        .Parameters.AddWithValue("@idMesero", ElMesero)
                        .Parameters.AddWithValue("@PuedeCobrar", cbPuedeCobrar.SelectedValue)
                        .Parameters.AddWithValue("@EditarArticulo", cbEditarArticulo.SelectedValue)
                        .Parameters.AddWithValue("@EliminarArticulo", cbEliminarArticulo.SelectedValue)
                        .Parameters.AddWithValue("@Administrador", cbAdministrador.SelectedValue)
                        .Parameters.AddWithValue("@PuedeImprimirCuenta", cbPuedeImprimirCuenta.SelectedValue)
                        .Connection = connection
                        .Connection.Open()
                        .ExecuteNonQuery()
                    End With
                End Using
            Catch ex As Exception
                ' The error is rethrown so the click handler can report it and keep the form open.
                Throw
            Finally
                If connection.State = ConnectionState.Open Then connection.Close()
            End Try
        End Using
    End Sub

    Private Sub btnGuardarMenu_Click(sender As Object, e As EventArgs) Handles btnGuardarMenu.Click
        Try
            ' CInt fails on a non-numeric id. That failure is caught here, like any database
            ' error, and Exit Sub leaves the form open.
            GuardarPermisoMesero(CInt(txtidMesero.Text))
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Exit Sub
        End Try
        ' Runs only after a successful save, and before the form closes.
        fnDatosMesero(CInt(txtidMesero.Text))
        Me.Close()
    End Sub
End Class
