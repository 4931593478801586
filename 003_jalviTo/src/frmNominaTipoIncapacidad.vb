' A maintenance window for the rows of the NOMINA_TipoIncapacidad table: it lists and filters them
' in a grid, loads the picked row into the text boxes, and inserts, updates, deletes or clears
' through the helpers in datos. hsFields maps each text box name to its column and two codes, and
' is handed to every helper. strOptType carries the mode: empty means a save inserts, and "U"
' means it updates the row picked in the grid. HuboCambios records unsaved edits for the close
' prompt. Load must run first, since it fills hsFields and strTableName.
Imports Telerik.WinControls
Imports Telerik.WinControls.UI
Imports System.Windows.Forms
Imports System.Xml.Serialization
Imports System.Data.SqlClient
Imports System.Text
Imports ClassDatos
Imports ClassDatos.datos

Public Class frmNominaTipoIncapacidad
    ''' <summary>
    ''' Set on Load and passed to the create, update and delete helpers.
    ''' </summary>
    Protected strTableName As String = String.Empty
    ''' <summary>
    ''' Empty means insert mode; "U" is set whenever a grid row is loaded into the form.
    ''' </summary>
    Protected strOptType As String = String.Empty
    ''' <summary>
    ''' Keyed by text box name; each array holds the column name first, then two codes read by the
    ''' datos helpers.
    ''' </summary>
    Protected hsFields As New Dictionary(Of String, String())
    ''' <summary>
    ''' Set by text edits, and reset after every load, row pick, search on load, save, clear and
    ''' delete.
    ''' </summary>
    Public HuboCambios As Boolean

    Public Sub New()
        Shape = New RoundRectShape(12)
        BorderColor = Color.Gray
        BorderWidth = 2

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
    End Sub

    Private Sub frmTipoProducto_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        strTableName = "NOMINA_TipoIncapacidad"
        ' Clearing first keeps Add from throwing on a duplicate key if Load runs again.
        hsFields.Clear()
        hsFields.Add("txtidTipoIncapacidad", {"idTipoIncapacidad", "KA", "N"})
        hsFields.Add("txtClaveTipoIncapacidad", {"ClaveTipoIncapacidad", "M", "V"})
        hsFields.Add("txtTipoIncapacidad", {"TipoIncapacidad", "M", "V"})
        ' With empty filter boxes, the search lists every row ordered by clave.
        btnBuscar.PerformClick()
        HuboCambios = False
    End Sub

    Private Sub dgTipoProducto_CellClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles dgTipoIncapacidad.CellClick
        Try
            If dgTipoIncapacidad.RowCount > 0 Then
                ' Filling the text boxes fires TextChanged, so HuboCambios is reset after the fill
                ' and the form does not look edited.
                datos.FillControlsOnSelectRow(CType(sender, DataGridView), hsFields, Me)
                strOptType = "U"
                HuboCambios = False
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, DatosEmpresa.Nombre, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub dgTipoProducto_KeyUp(ByVal sender As Object, ByVal e As KeyEventArgs) Handles dgTipoIncapacidad.KeyUp
        Try
            If CType(sender, DataGridView).RowCount > 0 Then
                Dim key_code As Integer = e.KeyValue
                ' Only navigation keys reload the form, so typing in the grid does not overwrite
                ' the boxes.
                If key_code = Keys.Up Or key_code = Keys.Down Or key_code = Keys.Enter Or key_code = Keys.PageUp Or key_code = Keys.PageDown Then
                    datos.FillControlsOnSelectRow(CType(sender, DataGridView), hsFields, Me)
                    strOptType = "U"
                    HuboCambios = False
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, DatosEmpresa.Nombre, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        Using conn As New SqlConnection(StringConection)
            Try
                btnBuscar.Cursor = Cursors.WaitCursor
                Dim strSQL As New StringBuilder
                strSQL.Append("SELECT idTipoIncapacidad,ClaveTipoIncapacidad,TipoIncapacidad ")
                ' The always-true condition lets each optional filter be appended with a leading "
                ' And".
                strSQL.Append("FROM NOMINA_TipoIncapacidad WHERE 1=1 ")


                If txtTipoIncapacidad.Text.Trim.Length > 0 Then
                    strSQL.Append(" And TipoIncapacidad like '%")
                    ' Quotes are doubled so the typed text stays inside the literal; a'b becomes
                    ' '%a''b%'.
                    strSQL.Append(txtTipoIncapacidad.Text.Trim.Replace("'", "''")).Append("%' ")
                End If
                If txtClaveTipoIncapacidad.Text.Trim.Length > 0 Then
                    strSQL.Append(" And ClaveTipoIncapacidad = ")
                    Dim intClave As Integer
                    ' Numeric input is compared as a number, so "05" yields "= 5"; any other text
                    ' is compared as a quoted string.
                    If Integer.TryParse(txtClaveTipoIncapacidad.Text.Trim, intClave) Then
                        strSQL.Append(intClave)
                    Else
                        strSQL.Append("'").Append(txtClaveTipoIncapacidad.Text.Trim.Replace("'", "''")).Append("'")
                    End If
                End If
                strSQL.Append(" ORDER BY ClaveTipoIncapacidad")

                dgTipoIncapacidad.DataSource = LoadDataSet(strSQL.ToString(), conn)

                ' These column names must match the ones in the SELECT above, or the lookup fails.
                dgTipoIncapacidad.Columns("TipoIncapacidad").HeaderText = "Tipo de Incapacidad"
                dgTipoIncapacidad.Columns("ClaveTipoIncapacidad").HeaderText = "Clave"
                ' The id stays in the bound data but is not shown.
                dgTipoIncapacidad.Columns("idTipoIncapacidad").Visible = False

                dgTipoIncapacidad.Columns("TipoIncapacidad").Width = 400
                dgTipoIncapacidad.Columns("ClaveTipoIncapacidad").Width = 80
                ' Clearing the selection leaves no row highlighted until the user picks one.
                dgTipoIncapacidad.ClearSelection()
                strSQL = Nothing
            Catch ex As Exception
                MessageBox.Show(ex.Message, DatosEmpresa.Nombre, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                btnBuscar.Cursor = Cursors.Hand
            End Try
        End Using
    End Sub

    Private Sub btnLimpiar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLimpiar.Click
        AddItem(dgTipoIncapacidad, hsFields, Me)
        strOptType = String.Empty
        HuboCambios = False
        txtClaveTipoIncapacidad.Focus()
    End Sub

    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        ' A one-character clave is left-padded, so "5" becomes "05".
        If txtClaveTipoIncapacidad.Text.Length = 1 Then
            txtClaveTipoIncapacidad.Text = txtClaveTipoIncapacidad.Text.PadLeft(2, "0"c)
        End If

        Try
            ' The conversion is only a check: an empty or non-numeric clave throws, shows the
            ' message and stops the save.
            Dim i As Integer = CInt(txtClaveTipoIncapacidad.Text)
        Catch ex As Exception
            datos.ShowErrorMessage("la clave debe ser numérica a dos caracteres ", DatosEmpresa.Nombre)
            Exit Sub
        End Try
        Try
            Using conn As New SqlConnection(StringConection)
                ' Insert mode sends id "0" with the new row; update mode saves the row picked in
                ' the grid.
                If String.IsNullOrEmpty(strOptType) Then
                    If datos.ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre) Then
                        txtidTipoIncapacidad.Text = "0"
                        CreateItem(hsFields, strTableName, Me, conn)
                    Else
                        Exit Sub
                    End If
                ElseIf strOptType = "U" Then
                    If datos.ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre) Then
                        datos.UpdateItem(dgTipoIncapacidad, hsFields, strTableName, Me, conn, DatosEmpresa.Nombre)
                    Else
                        Exit Sub
                    End If
                End If
            End Using
            ' Clear returns the form to insert mode, and the search then shows the saved data.
            btnLimpiar.PerformClick()
            btnBuscar.PerformClick()
            HuboCambios = False
        Catch ex As Exception
            ' A unique-index violation names idx_NominaTipoIncapacidad in its message, so it is
            ' reported as a duplicate type.
            If InStr(ex.Message, "idx_NominaTipoIncapacidad") > 0 Then
                datos.ShowErrorMessage("Tipo de Incapacidad existe.", DatosEmpresa.Nombre)
            Else
                MessageBox.Show(ex.Message, DatosEmpresa.Nombre, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub

    Private Sub btnEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEliminar.Click
        Dim intRes As Integer
        Using conn As New SqlConnection(StringConection)
            intRes = datos.DeleteItem(dgTipoIncapacidad, hsFields, strTableName, conn, DatosEmpresa.Nombre)
            ' The form returns to insert mode only when the delete returns 1 and the grid is left
            ' empty; otherwise the mode stays as it was.
            If intRes = 1 And dgTipoIncapacidad.RowCount = 0 Then
                strOptType = String.Empty
            End If
        End Using
        HuboCambios = False
    End Sub

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        If HuboCambios Then
            ' Closing with unsaved edits asks first, and only Yes closes the form.
            If MessageBox.Show("Existen cambios sin guardar." & Chr(13) & "¿Seguro desea salir y perder los cambios?", "Salir", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                Me.Close()
            End If
        Else
            Me.Close()
        End If
    End Sub

    Private Sub txtDescripcion_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTipoIncapacidad.TextChanged, txtClaveTipoIncapacidad.TextChanged
        ' Description and clave edits mark the form as changed and trigger the close warning.
        HuboCambios = True
    End Sub

End Class
