' Maintains transport operator records in the TransportistaOperadores table through a grid and a
' set of edit controls, with reading and writing delegated to the datos helper. hsFields maps each
' edit control's name to a column name and two codes, and every helper call receives it together
' with the form. strOptType chooses between insert and update when saving: grid selection sets it
' and Limpiar clears it. HuboCambios records unsaved typing so that Cerrar can ask for
' confirmation before closing.
Imports ClassDatos
Imports Telerik.WinControls

Public Class frmTransporteOperadores
    Protected strTableName As String = String.Empty
    ''' <summary>
    ''' Empty means Guardar inserts a new row, and "U" means it updates the row selected in the
    ''' grid.
    ''' </summary>
    Protected strOptType As String = String.Empty
    ''' <summary>
    ''' The key is the control name, and the value is the column name followed by the two codes the
    ''' datos helpers read.
    ''' </summary>
    Protected hsFields As New Generic.Dictionary(Of String, String())
    ''' <summary>
    ''' This flag is public, so code outside the form can also read whether edits are pending.
    ''' </summary>
    Public HuboCambios As Boolean

    Sub New()
        MyBase.New()
        Me.Shape = New RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2

        InitializeComponent()
    End Sub

    Private Sub frmCanal_Load(sender As Object, e As EventArgs) Handles Me.Load
        ModuleGenerales.FillEstatus(cbEstatus)
        strTableName = "TransportistaOperadores"
        ' The map is cleared first because Dictionary.Add throws on a duplicate key if Load ever
        ' runs again.
        hsFields.Clear()
        hsFields.Add("txtidTransporteOperador", New String() {"idTransporteOperador", "KA", "N"})
        hsFields.Add("txtNombre", New String() {"Nombre", "M", "V"})
        hsFields.Add("txtFechaIngreso", New String() {"FechaIngreso", "", "D"})
        hsFields.Add("cbEstatus", New String() {"Estatus", "M", "V"})

        ' Runs the search with the current filter controls so the grid is filled at startup, then
        ' the flag is reset so the form opens with no pending changes.
        btnBuscar.PerformClick()
        HuboCambios = False
    End Sub

    Private Sub dgTipoProducto_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgTransportistaOperador.CellClick
        Try
            If dgTransportistaOperador.RowCount > 0 Then
                datos.FillControlsOnSelectRow(DirectCast(sender, DataGridView), hsFields, Me)
                strOptType = "U"
                ' The flag is reset after filling, since writing into txtNombre raises TextChanged
                ' and would otherwise mark the form as changed.
                HuboCambios = False
            End If
        Catch ex As Exception
            datos.ShowErrorMessage(ex.Message + ex.StackTrace, DatosEmpresa.Nombre)
        End Try
    End Sub

    Private Sub dgTipoProducto_KeyUp(sender As Object, e As KeyEventArgs) Handles dgTransportistaOperador.KeyUp
        Try
            If DirectCast(sender, DataGridView).RowCount > 0 Then
                Select Case e.KeyValue
                    ' Only navigation keys reload the edit controls, and any other key leaves them
                    ' untouched.
                    Case Keys.Up, Keys.Down, Keys.Enter, Keys.PageUp, Keys.PageDown
                        datos.FillControlsOnSelectRow(DirectCast(sender, DataGridView), hsFields, Me)
                        strOptType = "U"
                        HuboCambios = False
                End Select
            End If
        Catch ex As Exception
            datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        End Try
    End Sub

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        Dim sqlCnn As New SqlClient.SqlConnection(StringConection)
        Try
            btnBuscar.Cursor = Cursors.WaitCursor
            Dim sql As New Text.StringBuilder
            sql.Append("SELECT [idTransporteOperador] ")
            sql.Append(",[Nombre] ")
            sql.Append(",[FechaIngreso] ")
            sql.Append(",[Estatus] ")
            sql.Append("FROM TransportistaOperadores ")
            If txtNombre.Text.Trim().Length > 0 Then
                sql.Append(" WHERE Nombre like '%")
                ' Single quotes are doubled so the name stays inside the literal, for example
                ' O'Neil becomes '%O''Neil%'.
                sql.Append(txtNombre.Text.Trim().Replace("'", "''")).Append("%' ")
            End If

            ' Index 0 adds no status filter, and a row with a null Estatus matches as if it were
            ' 'A'.
            If cbEstatus.SelectedIndex > 0 Then
                ' Uses AND when a name filter already opened the WHERE clause, and WHERE
                ' otherwise.
                If txtNombre.Text.Trim().Length > 0 Then
                    sql.Append(" AND isnull(Estatus,'A') = '")
                Else
                    sql.Append(" WHERE isnull(Estatus,'A') = '")
                End If
                sql.Append(cbEstatus.SelectedValue).Append("'")
            End If
            sql.Append(" ORDER BY Nombre")

            dgTransportistaOperador.DataSource = datos.LoadDataSet(sql.ToString, sqlCnn)
            ' These column names must match the SELECT list, or the lookup fails and the Catch
            ' below shows the error.
            dgTransportistaOperador.Columns("idTransporteOperador").Visible = False
            dgTransportistaOperador.Columns("Nombre").Width = 400
            dgTransportistaOperador.Columns("FechaIngreso").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            dgTransportistaOperador.Columns("FechaIngreso").DefaultCellStyle.Format = "d"
            ' Clears the selection so no row looks chosen, but strOptType keeps whatever value it
            ' already had.
            dgTransportistaOperador.ClearSelection()
            sql = Nothing
        Catch ex As Exception
            datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        Finally
            btnBuscar.Cursor = Cursors.Hand
            If sqlCnn IsNot Nothing Then sqlCnn.Dispose()
        End Try
    End Sub

    Private Sub btnLimpiar_Click(sender As Object, e As EventArgs) Handles btnLimpiar.Click
        datos.AddItem(dgTransportistaOperador, hsFields, Me)
        strOptType = String.Empty
        HuboCambios = False
    End Sub

    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        Try
            Dim sqlCnn As New SqlClient.SqlConnection(StringConection)
            Try
                If String.IsNullOrEmpty(strOptType) Then
                    If datos.ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre) Then
                        ' The id control is set to "0" before an insert, so the empty key field
                        ' still holds a number.
                        txtidTransporteOperador.Text = "0"
                        datos.CreateItem(hsFields, strTableName, Me, sqlCnn)
                        ' Limpiar resets the controls and the insert/update mode before Buscar
                        ' reloads the grid.
                        btnLimpiar.PerformClick()
                        btnBuscar.PerformClick()
                    End If
                ElseIf strOptType = "U" Then
                    If datos.ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre) Then
                        datos.UpdateItem(dgTransportistaOperador, hsFields, strTableName, Me, sqlCnn, DatosEmpresa.Nombre)
                        btnLimpiar.PerformClick()
                        btnBuscar.PerformClick()
                    End If
                End If
            Finally
                If sqlCnn IsNot Nothing Then sqlCnn.Dispose()
            End Try
            ' This line is reached only when the save raised no exception.
            HuboCambios = False
        Catch ex As Exception
            ' An error message that names this index is shown as "Operador existe." instead of the
            ' raw database text.
            If InStr(ex.Message, "idx_TransportistaOperadores") > 0 Then
                datos.ShowErrorMessage("Operador existe.", DatosEmpresa.Nombre)
            Else
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            End If
        End Try
    End Sub

    Private Sub btnEliminar_Click(sender As Object, e As EventArgs) Handles btnEliminar.Click
        Dim sqlCnn As New SqlClient.SqlConnection(StringConection)
        Try
            Dim i As Integer = datos.DeleteItem(dgTransportistaOperador, hsFields, strTableName, sqlCnn, DatosEmpresa.Nombre)
            ' Insert mode is restored only when one row was deleted and the grid is now empty;
            ' otherwise strOptType keeps its value.
            If i = 1 And dgTransportistaOperador.RowCount = 0 Then
                strOptType = String.Empty
            End If
        Finally
            If sqlCnn IsNot Nothing Then sqlCnn.Dispose()
        End Try
        HuboCambios = False
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        If HuboCambios Then
            ' Chr(13) breaks the prompt onto two lines, and the form closes only when the user
            ' answers Yes.
            If MessageBox.Show("Existen cambios sin guardar." & Chr(13) & "¿Seguro desea salir y perder los cambios?", "Salir", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.Yes Then
                Me.Close()
            End If
        Else
            Me.Close()
        End If

    End Sub

    ''' <summary>
    ''' Only edits to txtNombre set the flag, so changes to the other controls are not tracked.
    ''' </summary>
    Private Sub txtDescripcion_TextChanged(sender As Object, e As EventArgs) Handles txtNombre.TextChanged
        HuboCambios = True
    End Sub

End Class
