' Maintains the NOMINA_TipoJornada table. A grid lists the rows that have a key, filtered by the
' description text box. Selecting a row copies it into the text boxes through the shared field
' map. strOptType decides what Save does: empty means insert and "U" means update. Only row
' selection sets "U", and Clear resets it. HuboCambios tracks edits to the two text boxes and is
' reset after each load, selection, clear, save or delete, so Close asks before discarding
' changes.
Imports ClassDatos
Imports System.Data.SqlClient
Imports System.Text

Public Class frmNominaTipoJornada
    Protected strTableName As String = String.Empty
    Protected strOptType As String = String.Empty
    ''' <summary>
    ''' Maps each text box name to a three-item array whose first item is the table column. It is
    ''' passed to every datos call, so a new field needs an entry here.
    ''' </summary>
    Protected hsFields As New Dictionary(Of String, String())
    Public HuboCambios As Boolean

    Public Sub New()
        Shape = New Telerik.WinControls.RoundRectShape(12)
        BorderColor = System.Drawing.Color.Gray
        BorderWidth = 2
        InitializeComponent()

    End Sub

    Private Sub frmTipoProducto_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        strTableName = "NOMINA_TipoJornada"
        ' Dictionary.Add throws on a duplicate key, so the map is emptied before it is refilled.
        hsFields.Clear()
        hsFields.Add("txtIdTipoJornada", {"idTipoJornada", "KA", "N"})
        hsFields.Add("txtTipoJornada", {"TipoJornada", "M", "V"})
        hsFields.Add("txtClaveTipoJornada", {"ClaveTipoJornada", "M", "V"})

        ' Runs the search with an empty description box, so every row with a key is listed.
        ' HuboCambios is then reset so the form starts unchanged.
        btnBuscar.PerformClick()
        HuboCambios = False

    End Sub

    Private Sub dgTipoProducto_CellClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgTipoJornada.CellClick
        Try
            If dgTipoJornada.RowCount > 0 Then
                ' Loads the selected row and switches Save to update mode. HuboCambios is reset
                ' afterwards so loading a row does not count as an edit.
                datos.FillControlsOnSelectRow(sender, hsFields, Me)
                strOptType = "U"
                HuboCambios = False
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, DatosEmpresa.Nombre, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub dgTipoProducto_KeyUp(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles dgTipoJornada.KeyUp
        Try
            If CType(sender, DataGridView).RowCount > 0 Then
                Dim keyCode As Integer = e.KeyValue

                ' KeyUp fires after the grid has moved its selection, so the row loaded is the one
                ' just reached by arrows, paging or Enter.
                If keyCode = Keys.Up Or keyCode = Keys.Down Or keyCode = Keys.Enter _
                    Or keyCode = Keys.PageUp Or keyCode = Keys.PageDown Then
                    datos.FillControlsOnSelectRow(sender, hsFields, Me)
                    strOptType = "U"
                    HuboCambios = False
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, DatosEmpresa.Nombre, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnBuscar_Click(sender As System.Object, e As System.EventArgs) Handles btnBuscar.Click
        Using cn As New SqlClient.SqlConnection(StringConection)
            Try

                btnBuscar.Cursor = Cursors.WaitCursor
                Dim strSQL As New StringBuilder
                strSQL.Append("SELECT idTipoJornada,isnull(ClaveTipoJornada,'') as ClaveTipoJornada,   TipoJornada ")
                ' isnull turns a null key into '' for both the filter and the output column, so
                ' rows without a key never appear.
                strSQL.Append("FROM NOMINA_TipoJornada WHERE isnull(ClaveTipoJornada,'')<> ''  ")
                If txtTipoJornada.Text.Trim.Length > 0 Then
                    strSQL.Append(" AND TipoJornada like '%")
                    ' Single quotes are doubled so the text stays inside the LIKE literal, e.g.
                    ' O'X becomes O''X.
                    strSQL.Append(txtTipoJornada.Text.Trim().Replace("'", "''")).Append("%' ")
                End If
                strSQL.Append(" ORDER BY ClaveTipoJornada")

                dgTipoJornada.DataSource = datos.LoadDataSet(strSQL.ToString, cn)

                ' These names must match the SELECT aliases.
                dgTipoJornada.Columns("TipoJornada").HeaderText = "Tipo de Jornada"
                dgTipoJornada.Columns("ClaveTipoJornada").HeaderText = "Clave"
                dgTipoJornada.Columns("idTipoJornada").Visible = False

                dgTipoJornada.Columns("TipoJornada").Width = 400
                dgTipoJornada.Columns("ClaveTipoJornada").Width = 80
                dgTipoJornada.ClearSelection()
                strSQL = Nothing
            Catch ex As Exception
                MessageBox.Show(ex.Message, DatosEmpresa.Nombre, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                ' Finally restores the cursor whether the load worked or failed.
                btnBuscar.Cursor = Cursors.Hand
            End Try
        End Using
    End Sub

    Private Sub btnLimpiar_Click(sender As System.Object, e As System.EventArgs) Handles btnLimpiar.Click
        datos.AddItem(dgTipoJornada, hsFields, Me)
        strOptType = String.Empty

        HuboCambios = False
        txtTipoJornada.Focus()
    End Sub

    Private Sub btnGuardar_Click(sender As System.Object, e As System.EventArgs) Handles btnGuardar.Click

        ' A one-character key is left-padded, e.g. "5" becomes "05".
        If txtClaveTipoJornada.Text.Length = 1 Then txtClaveTipoJornada.Text = txtClaveTipoJornada.Text.PadLeft(2, "0"c)
        Dim variable As Integer
        Try
            ' CInt throws on text such as "A1", which shows the message and stops before any
            ' database work.
            variable = CInt(txtClaveTipoJornada.Text)
        Catch ex As Exception
            datos.ShowErrorMessage("la clave debe ser numérica a dos caracteres ", DatosEmpresa.Nombre)
            Exit Sub
        End Try

        Try

            Using cn As New SqlClient.SqlConnection(StringConection)
                ' Empty mode inserts. The id box is set to "0" before CreateItem.
                If String.IsNullOrEmpty(strOptType) Then
                    If datos.ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre) Then
                        txtidTipoJornada.Text = "0"
                        datos.CreateItem(hsFields, strTableName, Me, cn)
                    Else
                        Exit Sub
                    End If
                ElseIf strOptType = "U" Then
                    If datos.ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre) Then
                        datos.UpdateItem(dgTipoJornada, hsFields, strTableName, Me, cn, DatosEmpresa.Nombre)
                    Else
                        Exit Sub
                    End If
                End If
            End Using

            ' Clearing returns the form to insert mode, and searching reloads the grid with the
            ' saved data.
            btnLimpiar.PerformClick()
            btnBuscar.PerformClick()
            HuboCambios = False
        Catch ex As Exception
            ' An error whose text names the idx_TipoJornada index is reported as an existing type.
            If InStr(ex.Message, "idx_TipoJornada") > 0 Then
                datos.ShowErrorMessage("Tipo de jornada existe.", DatosEmpresa.Nombre)
            Else
                MessageBox.Show(ex.Message, DatosEmpresa.Nombre, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub

    Private Sub btnEliminar_Click(sender As System.Object, e As System.EventArgs) Handles btnEliminar.Click
        Dim i As Integer

        Using cn As New SqlConnection(StringConection)
            i = datos.DeleteItem(dgTipoJornada, hsFields, strTableName, cn, DatosEmpresa.Nombre)
            ' The mode is cleared only when DeleteItem returns 1 and the grid has no rows left.
            If i = 1 And dgTipoJornada.RowCount = 0 Then strOptType = String.Empty
        End Using
        HuboCambios = False
    End Sub

    Private Sub btnCerrar_Click(sender As System.Object, e As System.EventArgs) Handles btnCerrar.Click
        ' Edits to the description and the key set HuboCambios.
        If HuboCambios Then
            ' Chr(13) breaks the prompt onto two lines.
            If MessageBox.Show("Existen cambios sin guardar." & Chr(13) & "¿Seguro desea salir y perder los cambios?", "Salir", _
                               MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                Me.Close()
            End If
        Else
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Both text boxes share this handler, so typing in either marks the form as changed.
    ''' </summary>
    Private Sub txtDescripcion_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtTipoJornada.TextChanged, txtClaveTipoJornada.TextChanged
        HuboCambios = True
    End Sub
End Class
