' Lets the user assign employees to one obra and remove them from it, using two grids: one for
' employees already linked through ObraEmpleado, and one for the company's active employees who
' are not yet linked. The obra id passed to the constructor is stored once and used in every
' query. Adding or removing runs one INSERT or DELETE per selected row and then reloads both
' grids, so each employee moves from one list to the other.
Imports ClassDatos

Public Class frmObraEmpleados
    ''' <summary>
    ''' Set only in the constructor; every query and insert is built from this id.
    ''' </summary>
    Dim ld_idObra As Integer
    Dim ld_Descipcion As String

    Public Sub New(ByVal idObra As Integer, ByVal Descipcion As String)

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        ld_idObra = idObra
        ld_Descipcion = Descipcion

    End Sub

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub frmNominaDetalleEmpleados_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Loads both grids when the form opens, with no filter on the available list.
        lblDescripción.Text = "Empleados de la obra: " & ld_Descipcion

        BuscarAgregados()
        BuscarDisponibles("")
    End Sub

    Private Sub BuscarAgregados()
        ' The open connection is handed to datos.LoadDataSet, and Using disposes it whether or not
        ' the query throws.
        Using cn As New SqlClient.SqlConnection(StringConection)
            Try
                Dim ld_SqlCommand As New Text.StringBuilder
                ld_SqlCommand.Append("SELECT OE.idObraEmpleado ,OE.idObra  ,OE.idEmpleado, E.NumeroEmpleado, E.NombreEmpleado ")
                ld_SqlCommand.Append("FROM ObraEmpleado OE  with (NOLOCK) ")
                ld_SqlCommand.Append("Inner Join Empleados E  with (NOLOCK) ON E.idEmpleado=OE.idEmpleado ")
                ld_SqlCommand.Append("Where OE.idObra = ")
                ld_SqlCommand.Append(ld_idObra)
                ld_SqlCommand.Append(" ORDER BY E.NombreEmpleado")
                grdAgregados.DataSource = datos.LoadDataSet(ld_SqlCommand.ToString, cn)
                ' The hidden columns stay in the grid so the remove handler can read the
                ' ObraEmpleado id from cell 0.
                grdAgregados.Columns("idObraEmpleado").Visible = False
                grdAgregados.Columns("idObra").Visible = False
                grdAgregados.Columns("idEmpleado").Visible = False
                grdAgregados.Columns("NombreEmpleado").Width = 250
                grdAgregados.Columns("NumeroEmpleado").Width = 80
                grdAgregados.Columns("NombreEmpleado").HeaderText = "Nombre"
                grdAgregados.Columns("NumeroEmpleado").HeaderText = "Número"
                ' Clears the default selection so the add and remove buttons act only on rows the
                ' user picks.
                grdAgregados.ClearSelection()
                ld_SqlCommand = Nothing
            Catch ex As Exception
                ' On failure the message is shown and the grid keeps whatever data it had before.
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

    Private Sub BuscarDisponibles(ByVal Filtro As String)

        Using cn As New SqlClient.SqlConnection(StringConection)
            Try
                Dim ld_SqlCommand As New Text.StringBuilder
                ld_SqlCommand.Append("select idEmpleado, NumeroEmpleado, NombreEmpleado  ")
                ld_SqlCommand.Append("from Empleados ")
                ' Lists only employees with status 'A' in the current company who are not already
                ' in ObraEmpleado for this obra, so they never also appear in the assigned grid.
                ld_SqlCommand.Append("Where Estatus='A' and idEmpresa= ")
                ld_SqlCommand.Append(DatosEmpresa.idEmpresa)
                ld_SqlCommand.Append(" and idEmpleado not in (Select idEmpleado from ObraEmpleado where idObra= ")
                ld_SqlCommand.Append(ld_idObra)
                ld_SqlCommand.Append(")")
                ' Filtro only decides whether the filter is added: a value of "   " trims to empty
                ' and adds none. The pattern itself is read again from the text box.
                If Filtro.Trim.Length > 0 Then
                    ld_SqlCommand.Append(" and (NumeroEmpleado like '%")
                    ' Single quotes are doubled so the literal stays valid, for example O'Neil
                    ' becomes O''Neil. The same text is matched against number, RFC and name.
                    ld_SqlCommand.Append(txtNombreEmpleado.Text.Trim.Replace("'", "''")).Append("%' ")
                    ld_SqlCommand.Append(" Or  RFC like '%")
                    ld_SqlCommand.Append(txtNombreEmpleado.Text.Trim.Replace("'", "''")).Append("%' ")
                    ld_SqlCommand.Append(" Or  NombreEmpleado like '%")
                    ld_SqlCommand.Append(txtNombreEmpleado.Text.Trim.Replace("'", "''")).Append("%') ")
                End If
                ld_SqlCommand.Append(" ORDER BY NombreEmpleado")
                grdDisponibles.DataSource = datos.LoadDataSet(ld_SqlCommand.ToString, cn)
                grdDisponibles.Columns("idEmpleado").Visible = False
                grdDisponibles.Columns("NombreEmpleado").Width = 250
                grdDisponibles.Columns("NumeroEmpleado").Width = 80
                grdDisponibles.Columns("NombreEmpleado").HeaderText = "Nombre"
                grdDisponibles.Columns("NumeroEmpleado").HeaderText = "Número"
                grdDisponibles.ClearSelection()
                ld_SqlCommand = Nothing
            Catch ex As Exception
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAgregarEmpleado.Click
        For Each row As DataGridViewRow In grdDisponibles.SelectedRows
            ' Cell 0 holds idEmpleado because it is the first column selected in
            ' BuscarDisponibles.
            Dim ld_idEmpleado As String = row.Cells(0).Value.ToString()

            EjecutarQuerySinResultados("INSERT INTO ObraEmpleado (idObra,idEmpleado) " & _
                                       " VALUES ( " & ld_idObra.ToString & "," & ld_idEmpleado.ToString & ")")
        Next

        ' If the text was not already empty, clearing it raises TextChanged, which reloads the
        ' available list before the explicit refresh below runs.
        txtNombreEmpleado.Text = ""
        BuscarAgregados()
        BuscarDisponibles("")
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQuitarEmpleado.Click
        For Each row As DataGridViewRow In grdAgregados.SelectedRows
            Dim ld_idObraEmpleado As String = row.Cells(0).Value.ToString()
            Dim ldir_Departamento As String = row.Cells(2).Value.ToString()

            ' Deletes by the link row's own id, so only this obra's assignment is removed and the
            ' employee record stays.
            EjecutarQuerySinResultados("DELETE FROM ObraEmpleado WHERE idObraEmpleado = " & ld_idObraEmpleado)
        Next

        txtNombreEmpleado.Text = ""
        BuscarAgregados()
        BuscarDisponibles("")
    End Sub

    Private Sub txtNombreEmpleado_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNombreEmpleado.TextChanged
        ' Re-queries the database on every keystroke.
        BuscarDisponibles(txtNombreEmpleado.Text.Trim)
    End Sub

End Class
