' Maintains the NOMINA_TipoDeduccion table through a grid and a set of text boxes. The search
' lists rows filtered by the description and type boxes. Clicking a row, or moving through the
' grid with the keyboard, copies that row into the boxes through hsFields and switches the form to
' update mode. Saving either creates or updates a row depending on strOptType, then clears the
' boxes and reloads the grid. HuboCambios tracks edits made since the last load or save so that
' closing can ask for confirmation.
Imports ClassDatos

Public Class frmNominaTipoDeduccion
    Protected strTableName As String = String.Empty
    ''' <summary>
    ''' An empty value makes the next save insert a new row, and "U" makes it update the selected
    ''' row; any other value makes the save do nothing.
    ''' </summary>
    Protected strOptType As String = String.Empty
    ''' <summary>
    ''' Keyed by text box name; the first array entry is the matching column of strTableName, and
    ''' the two codes after it are passed to the datos helpers unchanged.
    ''' </summary>
    Protected hsFields As New Dictionary(Of String, String())
    ''' <summary>
    ''' Public, and read by btnCerrar before closing.
    ''' </summary>
    Public HuboCambios As Boolean

    Public Sub New()

        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = System.Drawing.Color.Gray
        Me.BorderWidth = 2

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
    End Sub

    Private Sub frmTipoProducto_Load(sender As Object, e As EventArgs) Handles Me.Load
        strTableName = "NOMINA_TipoDeduccion"

        ' Dictionary.Add throws on a duplicate key, so the map is emptied first in case Load runs
        ' again.
        hsFields.Clear()
        hsFields.Add("txtidTipoDeduccion", New String() {"idTipoDeduccion", "KA", "N"})
        hsFields.Add("txtClaveTipoDeduccion", New String() {"ClaveTipoDeduccion", "M", "V"})
        hsFields.Add("txtClaveDeduccion", New String() {"ClaveDeduccion", "M", "V"})
        hsFields.Add("txtTipoDeduccion", New String() {"TipoDeduccion", "M", "V"})

        btnBuscar.PerformClick()
        ' Reset after the initial search so the form opens with no pending changes.
        HuboCambios = False
    End Sub

    Private Sub dgTipoProducto_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgTipoDeduccion.CellClick
        Try
            ' An empty grid has no row to copy, so the boxes and the mode stay unchanged.
            If dgTipoDeduccion.RowCount > 0 Then
                datos.FillControlsOnSelectRow(sender, hsFields, Me)
                strOptType = "U"
                ' Filling the boxes counts as loaded data, not as an unsaved edit.
                HuboCambios = False
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, DatosEmpresa.Nombre, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub dgTipoProducto_KeyUp(sender As Object, e As KeyEventArgs) Handles dgTipoDeduccion.KeyUp
        Try
            If CType(sender, DataGridView).RowCount > 0 Then
                Select Case e.KeyValue
                    ' Only navigation keys and Enter reload the boxes; Left, Right or typing do
                    ' not.
                    Case Keys.Up, Keys.Down, Keys.Enter, Keys.PageUp, Keys.PageDown
                        datos.FillControlsOnSelectRow(sender, hsFields, Me)
                        strOptType = "U"
                        HuboCambios = False
                End Select
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, DatosEmpresa.Nombre, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        Using cnSqlS As New SqlClient.SqlConnection(StringConection)
            Try
                btnBuscar.Cursor = Cursors.WaitCursor

                Dim strSql As New System.Text.StringBuilder
                ' When ClaveDeduccion is null, the Clave column shows ClaveTipoDeduccion instead.
                strSql.Append("SELECT idTipoDeduccion,ClaveTipoDeduccion,isnull(ClaveDeduccion,ClaveTipoDeduccion) as ClaveDeduccion,TipoDeduccion ")
                ' The always-true 1=1 lets each optional filter start with And.
                strSql.Append("FROM NOMINA_TipoDeduccion WHERE 1=1 ")
                If txtTipoDeduccion.Text.Trim.Length > 0 Then
                    ' Single quotes are doubled so the text stays inside the literal, e.g. O'Neil
                    ' becomes 'O''Neil'.
                    strSql.Append(" And TipoDeduccion like '%").Append(txtTipoDeduccion.Text.Trim.Replace("'", "''")).Append("%' ")
                End If
                ' The filter applies only to all-digit input, e.g. "12" adds "= 12" while "12a"
                ' adds nothing, so the unquoted value is always a number.
                If txtClaveTipoDeduccion.Text.Trim.Length > 0 AndAlso txtClaveTipoDeduccion.Text.Trim.All(AddressOf Char.IsDigit) Then
                    strSql.Append(" And ClaveTipoDeduccion = ").Append(txtClaveTipoDeduccion.Text.Trim)
                End If
                strSql.Append(" ORDER BY ClaveTipoDeduccion")

                dgTipoDeduccion.DataSource = datos.LoadDataSet(strSql.ToString, cnSqlS)
                ' These lookups depend on the SELECT aliases; renaming a selected column breaks
                ' them.
                dgTipoDeduccion.Columns("TipoDeduccion").HeaderText = "Concepto Deduccion"
                dgTipoDeduccion.Columns("ClaveDeduccion").HeaderText = "Clave"
                dgTipoDeduccion.Columns("ClaveTipoDeduccion").HeaderText = "Tipo"
                dgTipoDeduccion.Columns("idTipoDeduccion").Visible = False
                dgTipoDeduccion.Columns("TipoDeduccion").Width = 250
                dgTipoDeduccion.ClearSelection()
                strSql = Nothing
            Catch ex As Exception
                MessageBox.Show(ex.Message, DatosEmpresa.Nombre, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                ' Runs on failure too, so the button never keeps the wait cursor.
                btnBuscar.Cursor = Cursors.Hand
            End Try
        End Using
    End Sub

    Private Sub btnLimpiar_Click(sender As Object, e As EventArgs) Handles btnLimpiar.Click
        datos.AddItem(dgTipoDeduccion, hsFields, Me)

        strOptType = String.Empty
        HuboCambios = False

        txtClaveTipoDeduccion.Focus()
    End Sub

    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        Try
            Using cnSqlS As New SqlClient.SqlConnection(StringConection)
                If String.IsNullOrEmpty(strOptType) Then
                    If datos.ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre) Then
                        ' The key box gets a numeric value before creation, because a new row has
                        ' no id yet.
                        txtidTipoDeduccion.Text = "0"
                        datos.CreateItem(hsFields, strTableName, Me, cnSqlS)
                    Else
                        ' Leaving here keeps the user's input in the boxes and skips the clear and
                        ' reload; the Using block still disposes the connection.
                        Exit Sub
                    End If
                ElseIf strOptType = "U" Then
                    If datos.ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre) Then
                        datos.UpdateItem(dgTipoDeduccion, hsFields, strTableName, Me, cnSqlS, DatosEmpresa.Nombre)
                    Else
                        Exit Sub
                    End If
                End If
            End Using

            ' Clearing first empties strOptType, so the next save creates a new row unless another
            ' row is selected.
            btnLimpiar.PerformClick()
            btnBuscar.PerformClick()

            HuboCambios = False
        Catch ex As Exception
            ' A duplicate is recognised by the index name appearing in the exception text.
            If InStr(ex.Message, "idx_NominaTipoDeduccion") > 0 Then
                datos.ShowErrorMessage("Tipo de Deduccion existe.", DatosEmpresa.Nombre)
            Else
                MessageBox.Show(ex.Message, DatosEmpresa.Nombre, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub

    Private Sub btnEliminar_Click(sender As Object, e As EventArgs) Handles btnEliminar.Click
        Using cnSqlS As New SqlClient.SqlConnection(StringConection)
            Dim iRes As Integer = datos.DeleteItem(dgTipoDeduccion, hsFields, strTableName, cnSqlS, DatosEmpresa.Nombre)
            ' The mode resets only when the delete returns 1 and the grid is left empty.
            If iRes = 1 And dgTipoDeduccion.RowCount = 0 Then
                strOptType = String.Empty
            End If
        End Using

        HuboCambios = False
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        ' Edits to the description or the codes set HuboCambios.
        If HuboCambios Then
            ' The form closes only on Yes; No keeps it open with its edits.
            If MessageBox.Show("Existen cambios sin guardar." & vbCr & "¿Seguro desea salir y perder los cambios?", "Salir", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                Me.Close()
            End If
        Else
            Me.Close()
        End If
    End Sub

    Private Sub txtDescripcion_TextChanged(sender As Object, e As EventArgs) Handles txtTipoDeduccion.TextChanged, txtClaveTipoDeduccion.TextChanged, txtClaveDeduccion.TextChanged
        HuboCambios = True
    End Sub

    Private Sub txtClaveTipoRegimen_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtClaveTipoDeduccion.KeyPress
        ' Keystrokes are filtered by SoloEnterosPositivos, which suits the digit-only search
        ' filter applied to this box.
        SoloEnterosPositivos(sender, e)
    End Sub
End Class
