' Maintains a table of states linked to countries: a grid lists rows from Estados, filtered by
' description and country, and picking a row copies its values into the edit controls through the
' shared datos helpers. The hsFields map ties each control name to a column and two codes, and
' every fill, create, update and delete call receives it along with the form. strOptType decides
' whether saving inserts (empty) or updates ("U"), and HuboCambios tracks unsaved description
' edits so closing can ask for confirmation. Load fills the country combo before the first search,
' because that search reads the combo's selected value.
Imports System.Data.SqlClient
Imports Telerik.WinControls.UI
Imports Telerik.WinControls
Imports ClassDatos

Public Class frmEstados
    ''' <summary>
    ''' Table name passed to the create, update and delete helpers; it is set during Load.
    ''' </summary>
    Protected strTableName As String = String.Empty
    ''' <summary>
    ''' Empty makes Guardar insert, and "U" makes it update. Picking a grid row sets "U", and
    ''' Limpiar clears it.
    ''' </summary>
    Protected strOptType As String = String.Empty
    ''' <summary>
    ''' Keyed by control name; each array holds the column name followed by two codes that the datos
    ''' helpers read.
    ''' </summary>
    Protected hsFields As New Dictionary(Of String, String())
    ''' <summary>
    ''' Only a description edit sets this to True. Loading, selecting, saving, clearing and deleting
    ''' set it back to False.
    ''' </summary>
    Public HuboCambios As Boolean

    Public Sub New()

        Shape = New Telerik.WinControls.RoundRectShape(12)
        BorderColor = Color.Gray
        BorderWidth = 2
        ' Llamada necesaria para el Diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().

    End Sub

    Private Sub frmTipoDocumento_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Llenando el combo de País
        FillPais(cbPais)

        strTableName = "Estados"
        ' The map is cleared first because Dictionary.Add throws on a duplicate key if Load runs
        ' again.
        hsFields.Clear()
        hsFields.Add("txtIdEstado", {"idEstado", "KA", "N"})
        hsFields.Add("txtDescripcion", {"Descripcion", "M", "V"})
        hsFields.Add("cbPais", {"ClavePais", "M", "V"})
        hsFields.Add("txtClaveEstado", {"ClaveEstado", "M", "V"})
        HuboCambios = False
        ' Runs an initial search with the current filter values so the grid is populated on open.
        btnBuscar.PerformClick()
    End Sub

    Private Sub dgTipoDocumento_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgEstados.CellClick
        Try
            ' Skips filling the controls when the grid has no rows.
            If dgEstados.RowCount > 0 Then
                datos.FillControlsOnSelectRow(sender, hsFields, Me)
                strOptType = "U"
                HuboCambios = False
            End If
        Catch ex As Exception
            datos.ShowErrorMessage(ex.Message & ex.StackTrace, DatosEmpresa.Nombre)
        End Try
    End Sub

    Private Sub dgTipoDocumento_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgEstados.KeyUp
        Try
            If DirectCast(sender, DataGridView).RowCount > 0 Then
                ' Only navigation keys and Enter refill the controls, so other keys pressed in the
                ' grid leave the mode unchanged.
                Select Case e.KeyValue
                    Case Keys.Up, Keys.Down, Keys.Enter, Keys.PageUp, Keys.PageDown
                        datos.FillControlsOnSelectRow(sender, hsFields, Me)
                        strOptType = "U"
                        HuboCambios = False
                End Select
            End If
        Catch ex As Exception
            datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        End Try
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        Using sqlConn As New SqlConnection(StringConection)
            Try
                btnBuscar.Cursor = Cursors.WaitCursor
                Dim sqlsb As New System.Text.StringBuilder
                sqlsb.Append("SELECT idEstado,ClavePais, ClaveEstado,Descripcion ")
                sqlsb.Append("FROM Estados WHERE 1=1  ")
                ' For example, a description of "San" appends " and Descripcion like '%San%' ";
                ' any single quotes are doubled before going into the literal.
                If txtDescripcion.Text.Trim.Length > 0 Then
                    sqlsb.Append(" and Descripcion like '%")
                    sqlsb.Append(txtDescripcion.Text.Trim.Replace("'", "''")).Append("%' ")
                End If
                ' A selected value of "0" leaves the country filter out.
                If cbPais.SelectedValue <> "0" Then
                    sqlsb.Append(" and ClavePais = '")
                    sqlsb.Append(Replace(CStr(cbPais.SelectedValue), "'", "''")).Append("'")
                End If
                sqlsb.Append(" ORDER BY ClavePais,ClaveEstado")

                dgEstados.DataSource = datos.LoadDataSet(sqlsb.ToString, sqlConn)
                ' Header, visibility and width settings look up these four columns by name in the
                ' query result.
                dgEstados.Columns("Descripcion").HeaderText = "Estado"
                dgEstados.Columns("ClaveEstado").HeaderText = "Clave"
                dgEstados.Columns("ClavePais").HeaderText = "País"

                dgEstados.Columns("idEstado").Visible = False
                dgEstados.Columns("Descripcion").Width = 400
                dgEstados.Columns("ClaveEstado").Width = 80
                dgEstados.Columns("ClavePais").Width = 80
                ' No row stays highlighted after a search, so the controls do not appear tied to a
                ' row.
                dgEstados.ClearSelection()
                sqlsb = Nothing
            Catch ex As Exception
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                btnBuscar.Cursor = Cursors.Hand
            End Try
        End Using
    End Sub

    Private Sub btnLimpiar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnLimpiar.Click
        datos.AddItem(dgEstados, hsFields, Me)
        strOptType = String.Empty
        HuboCambios = False
    End Sub

    Private Sub btnGuardar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        Try
            Using sqlConn As New SqlConnection(StringConection)
                If String.IsNullOrEmpty(strOptType) Then
                    If datos.ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre) Then
                        ' Key field is set to "0" before the insert call.
                        txtidEstado.Text = "0"
                        datos.CreateItem(hsFields, strTableName, Me, sqlConn)
                        ' After saving, the grid is refreshed, Limpiar clears the controls and
                        ' resets strOptType to empty, and the grid is refreshed again.
                        btnBuscar.PerformClick()
                        HuboCambios = False
                        btnLimpiar.PerformClick()
                        btnBuscar.PerformClick()
                    End If
                ElseIf strOptType = "U" Then
                    ' si hay un registro seleccionado entonces es UPDATE
                    If datos.ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre) Then
                        datos.UpdateItem(dgEstados, hsFields, strTableName, Me, sqlConn, DatosEmpresa.Nombre)
                        btnBuscar.PerformClick()
                        HuboCambios = False
                        btnLimpiar.PerformClick()
                        btnBuscar.PerformClick()
                    End If
                End If
            End Using
        Catch ex As Exception
            ' An error message containing idx_Estados is shown as a duplicate state; any other
            ' error shows its raw message.
            If InStr(ex.Message, "idx_Estados") > 0 Then
                datos.ShowErrorMessage("Estado existe.", DatosEmpresa.Nombre)
            Else
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            End If
        End Try
    End Sub

    Private Sub btnEliminar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEliminar.Click
        Using sqlConn As New SqlConnection(StringConection)
            Dim afectados As Integer = datos.DeleteItem(dgEstados, hsFields, strTableName, sqlConn, DatosEmpresa.Nombre)
            ' After the last visible row is deleted, the mode falls back to insert so the next
            ' save does not try an update.
            If afectados = 1 And dgEstados.RowCount = 0 Then strOptType = String.Empty
        End Using
        HuboCambios = False
    End Sub

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        ' Asks for confirmation before closing only when unsaved description edits exist.
        If HuboCambios Then
            If System.Windows.Forms.MessageBox.Show("Existen cambios sin guardar." & Chr(13) & "¿Seguro desea salir y perder los cambios?", "Salir", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then Me.Close()
        Else
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Only the description box marks changes; edits to the country or key controls do not set the
    ''' flag.
    ''' </summary>
    Private Sub txtTipoDocumento_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDescripcion.TextChanged
        HuboCambios = True
    End Sub
End Class
