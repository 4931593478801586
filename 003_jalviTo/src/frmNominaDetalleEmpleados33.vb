' Shows two grids for one payroll: employees already assigned to it, and active employees of the
' current company who are not yet assigned. Selected employees move between the grids by inserting
' or deleting rows in NOMINA_DetalleEmpleados. Both grids are reloaded from the database after
' each move. An employee is removed only if the payroll has no stamped receipt for them, and
' removal also deletes that employee's movements in this payroll.
Imports ClassDatos

Public Class frmNominaDetalleEmpleados33

    ''' <summary>
    ''' Payroll id set once in the constructor and used by every query, insert and delete in the
    ''' form.
    ''' </summary>
    Private ld_idNomina As Integer
    Private ld_Descipcion As String

    Public Sub New(ByVal idNomina As Integer, ByVal Descipcion As String)

        ' Llamada necesaria para el Diseñador.
        InitializeComponent()
        ' Both values must be stored here because the Load handler reads them to build the label
        ' and the grid queries.
        ld_idNomina = idNomina
        ld_Descipcion = Descipcion

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
    End Sub


    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub frmNominaDetalleEmpleados33_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        lblDescripción.Text = "Empleados de la Nómina: " & ld_Descipcion

        BuscarAgregados()
        BuscarDisponibles()

    End Sub

    ''' <summary>
    ''' Fills grdAgregados with this payroll's detail rows joined to the employee. The SELECT column
    ''' order matters because Button6_Click reads cell 0 as idNominaDetalleEmpleados and cell 2 as
    ''' idEmpleado.
    ''' </summary>
    Private Sub BuscarAgregados()
        Using cnn As New SqlClient.SqlConnection(StringConection)

            Try
                Dim sql As New System.Text.StringBuilder
                sql.Append("SELECT NDE.idNominaDetalleEmpleados ,NDE.idNomina  ,NDE.idEmpleado, E.NumeroEmpleado, E.NombreEmpleado ")
                sql.Append("FROM NOMINA_DetalleEmpleados NDE  with (NOLOCK) ")
                sql.Append("Inner Join Empleados E  with (NOLOCK) ON E.idEmpleado=NDE.idEmpleado ")
                sql.Append("Where NDE.idNomina = ")
                sql.Append(ld_idNomina)
                sql.Append(" ORDER BY E.NombreEmpleado")

                grdAgregados.DataSource = datos.LoadDataSet(sql.ToString, cnn)

                ' Column names must match the SELECT column names. Any exception while setting
                ' them up is caught below and shown as a message.
                grdAgregados.Columns("idNominaDetalleEmpleados").Visible = False
                grdAgregados.Columns("idNomina").Visible = False
                grdAgregados.Columns("idEmpleado").Visible = False
                grdAgregados.Columns("NombreEmpleado").Width = 250
                grdAgregados.Columns("NumeroEmpleado").Width = 80
                grdAgregados.Columns("NombreEmpleado").HeaderText = "Nombre"
                grdAgregados.Columns("NumeroEmpleado").HeaderText = "Número"
                ' No row starts selected, so pressing a move button before choosing rows runs an
                ' empty loop and only reloads the grids.
                grdAgregados.ClearSelection()
                sql = Nothing

            Catch ex As Exception
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            End Try
        End Using

    End Sub

    ''' <summary>
    ''' Fills grdDisponibles, where cell 0 is the hidden idEmpleado that Button5_Click reads.
    ''' </summary>
    Private Sub BuscarDisponibles()
        Using cnn As New SqlClient.SqlConnection(StringConection)
            Try

                Dim sql As New System.Text.StringBuilder
                sql.Append("select idEmpleado, NumeroEmpleado, NombreEmpleado  ")
                sql.Append("from Empleados ")
                ' A null Estatus counts as 'A', so employees with no status are listed as
                ' available.
                sql.Append("Where isnull(Estatus,'A')='A' and idEmpresa= ")
                sql.Append(DatosEmpresa.idEmpresa)
                ' The NOT IN subquery keeps an employee already in this payroll from also
                ' appearing here.
                sql.Append(" and idEmpleado not in (Select idEmpleado from NOMINA_DetalleEmpleados where idNomina= ")
                sql.Append(ld_idNomina)
                sql.Append(")")
                sql.Append(" ORDER BY NombreEmpleado")

                grdDisponibles.DataSource = datos.LoadDataSet(sql.ToString, cnn)
                grdDisponibles.Columns("idEmpleado").Visible = False
                grdDisponibles.Columns("NombreEmpleado").Width = 250
                grdDisponibles.Columns("NumeroEmpleado").Width = 80
                grdDisponibles.Columns("NombreEmpleado").HeaderText = "Nombre"
                grdDisponibles.Columns("NumeroEmpleado").HeaderText = "Número"
                grdDisponibles.ClearSelection()
                sql = Nothing


            Catch ex As Exception
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            End Try
        End Using

    End Sub

    ''' <summary>
    ''' Inserts one detail row for each selected available employee. Both grids are then reloaded,
    ''' so the added employees move from grdDisponibles to grdAgregados.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

        Dim selectedRows As DataGridViewSelectedRowCollection = grdDisponibles.SelectedRows()
        Dim lc_IdEmpleado As String

        For Each row As DataGridViewRow In selectedRows
            lc_IdEmpleado = row.Cells(0).Value.ToString 'idEmpleado

            EjecutarQuerySinResultados("INSERT INTO NOMINA_DetalleEmpleados (idNomina,idEmpleado)  VALUES ( " & ld_idNomina.ToString & "," & lc_IdEmpleado.ToString & ")")

        Next

        BuscarAgregados()
        BuscarDisponibles()

    End Sub

    ''' <summary>
    ''' Counts this payroll's movements for the employee that have a non-empty UUID. Any count above
    ''' zero gives True. For example, two stamped movements give 2, which returns True. If the query
    ''' fails, the catch returns True, so an unverifiable employee is treated as stamped and is not
    ''' removed.
    ''' </summary>
    Private Function EstaTimbrado(ByVal idNom As String, ByVal idEmpl As String) As Boolean

        Using cnn As New SqlClient.SqlConnection(StringConection)

            cnn.Open()

            Using command As SqlClient.SqlCommand = cnn.CreateCommand()
                Dim Repetido As Integer
                Dim query As String = ""
                command.Connection = cnn
                Try
                    command.CommandText = "Select Count(1) FROM NOMINA_Movimientos WHERE isnull(UUID,'') <>'' and idNomina = @idNomina and idEmpleado=@idEmpleado"
                    command.Parameters.AddWithValue("@idNomina", idNom)
                    command.Parameters.AddWithValue("@idEmpleado", idEmpl)
                    ' ExecuteScalar returns an Object, which is converted implicitly to Integer
                    ' here.
                    Repetido = command.ExecuteScalar
                    If Repetido = 0 Then
                        Return False
                    Else
                        Return True
                    End If

                Catch ex As Exception
                    Return True

                Finally

                    If cnn.State = ConnectionState.Open Then
                        cnn.Close()
                    End If
                End Try

            End Using

        End Using
    End Function

    ''' <summary>
    ''' For each selected assigned employee, checks for stamped receipts first, then deletes the
    ''' detail row and the employee's movements in this payroll.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click

        Dim selectedRows As DataGridViewSelectedRowCollection = grdAgregados.SelectedRows()
        Dim lc_IdNominaDetalleEmpleado As String
        Dim lc_idEmpleado As String

        For Each row As DataGridViewRow In selectedRows
            lc_IdNominaDetalleEmpleado = row.Cells(0).Value.ToString 'idNominaDetalleEmpleados
            ' Cell 2 is the hidden idEmpleado column from BuscarAgregados.
            lc_idEmpleado = row.Cells(2).Value.ToString 'idEmpleado 
            ' A true result stops the whole loop at this row. Rows handled earlier in the loop
            ' stay removed, later rows are skipped, and the grids are still reloaded.
            If EstaTimbrado(ld_idNomina, lc_idEmpleado) Then
                datos.ShowErrorMessage("No se puede quitar ese empleado porque tiene recibo timbrado en esta nómina.", DatosEmpresa.Nombre)
                Exit For
            Else
                EjecutarQuerySinResultados("DELETE FROM NOMINA_DetalleEmpleados WHERE idNominaDetalleEmpleados = " & lc_IdNominaDetalleEmpleado)
                ' This delete runs only after EstaTimbrado found zero movements with a UUID, so
                ' none of the rows it deletes is stamped.
                EjecutarQuerySinResultados("DELETE FROM NOMINA_Movimientos WHERE idNomina = " & ld_idNomina & " and idEmpleado=" & lc_idEmpleado)

            End If
        Next

        ' The reload runs even when the loop stopped early, so both grids show exactly the rows
        ' that were removed.
        BuscarAgregados()
        BuscarDisponibles()

    End Sub

End Class
