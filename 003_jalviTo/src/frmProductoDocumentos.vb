' A Windows form that lists, adds, edits and deletes the document records (a description and a
' file path) tied to one product in the ProductoDocumentos table, and opens a document when its
' path cell is clicked. The map hsFields, filled on load, links each text box to a table column
' with two flags and is handed to the shared helpers that clear, validate, insert, update and fill
' the controls. strOptType holds the mode: empty makes the next save an insert, "U" makes it
' update the row last picked in the grid. Saves end by clicking Limpiar and then Buscar to reset
' the controls and reload the grid. Each database action builds its own SqlConnection from
' StringConection and disposes it in a Finally block.
Imports ClassDatos.datos
Imports System.Data
Imports System.Data.SqlClient
Imports ClassDatos
Imports System.Text
Public Class frmProductoDocumentos
    ''' <summary>
    ''' Product id passed to the constructor; every search filters on it, and it is written back
    ''' into txtidProducto after each clear.
    ''' </summary>
    Dim ld_idProducto As Integer
    Protected strTableName As String = String.Empty
    ''' <summary>
    ''' Empty means insert mode; "U" is set whenever a grid row is loaded into the controls.
    ''' </summary>
    Protected strOptType As String = String.Empty
    ''' <summary>
    ''' Key is the control name; the array holds the column name, a role flag (K or KA marks key
    ''' columns used in the delete filter, A marks columns updated before a delete) and a type flag
    ''' (V or D values are quoted in SQL, N or NC are not).
    ''' </summary>
    Protected hsFields As New Dictionary(Of String, String())

    Public Sub New(ByVal idProd As Integer)
        InitializeComponent()
        ' Stored before Load runs, so the Load handler can copy it into the form.
        ld_idProducto = idProd
    End Sub

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub frmObraDocumentos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Must be set before the search below, because btnBuscar_Click appends this text box's
        ' value to its WHERE clause.
        Me.txtidProducto.Text = CStr(ld_idProducto)

        strTableName = "ProductoDocumentos"

        'Si se incluyen nuevos campos en la tabla que esten relacionados hay que agregarlos a la tabla hash
        '                                   Key(ID control)         columna(datagrid)     PK(S/N)  Especial(N="Y")
        Me.hsFields.Add("txtidProductoDocumento", New String() {"idProductoDocumento", "KA", "V"})
        Me.hsFields.Add("txtidProducto", New String() {"idProducto", "M", "V"})
        Me.hsFields.Add("txtDescripcion", New String() {"Descripcion", "M", "V"})
        Me.hsFields.Add("txtRutaDocumento", New String() {"RutaDocumento", "M", "V"})

        ' Fills the grid with this product's existing documents as soon as the form opens.
        Me.btnBuscar.PerformClick()

    End Sub
    Private Sub btnLimpiar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLimpiar.Click

        Call AddItem(Me.dgProductoDocumento, Me.hsFields, Me)
        Me.strOptType = ""
        ' Restores the product id after AddItem, so the next save and search stay tied to this
        ' product.
        Me.txtidProducto.Text = CStr(ld_idProducto)

    End Sub
    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        Try
            Dim Conn As New SqlConnection(StringConection)
            Try
                If String.IsNullOrEmpty(Me.strOptType) Then
                    If ValidateInfo(Me.hsFields, Me, String.Empty, DatosEmpresa.Nombre) Then
                        ' The key box is set to "0" before CreateItem reads the controls, so the
                        ' insert never reuses the id of a row that was loaded earlier.
                        Me.txtidProductoDocumento.Text = "0"
                        CreateItem(Me.hsFields, Me.strTableName, Me, Conn)
                        ' Clears the controls and reloads the grid so the new row appears.
                        Me.btnLimpiar.PerformClick()
                        Me.btnBuscar.PerformClick()
                    End If
                ElseIf Me.strOptType = "U" Then
                    If ValidateInfo(Me.hsFields, Me, String.Empty, DatosEmpresa.Nombre) Then
                        UpdateItem(Me.dgProductoDocumento, Me.hsFields, Me.strTableName, Me, Conn, DatosEmpresa.Nombre)
                        ' This is reset only after a successful update, so a corrected save still
                        ' updates the selected row.
                        Me.strOptType = ""
                        Me.btnLimpiar.PerformClick()
                        Me.btnBuscar.PerformClick()
                    End If
                End If
            Finally
                If (Conn IsNot Nothing) Then
                    Conn.Dispose()
                End If
            End Try
        Catch ex As Exception
            ' Any failure, including a failed insert or update, is only shown in a message box;
            ' strOptType is left as it was.
            ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        End Try

    End Sub
    Private Sub dgObraDocumento_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgProductoDocumento.CellClick
        Try
            If Me.dgProductoDocumento.RowCount > 0 Then
                FillControlsOnSelectRow(DirectCast(sender, DataGridView), Me.hsFields, Me)
                ' Any cell click on a row switches the form to update mode for that row.
                Me.strOptType = "U"
            End If
        Catch ex As Exception
            ShowErrorMessage(ex.Message + ex.StackTrace, DatosEmpresa.Nombre)
        End Try
    End Sub
    Private Sub dgObraDocumento_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgProductoDocumento.KeyUp
        Dim key As Integer
        Try
            If DirectCast(sender, DataGridView).RowCount > 0 Then
                key = e.KeyValue
                ' Only navigation keys reload the controls; KeyUp runs after the grid has moved
                ' its current row, so the controls show the row just reached.
                If key = Keys.Up Or key = Keys.Down Or key = Keys.Enter Or key = Keys.PageUp Or key = Keys.PageDown Then
                    FillControlsOnSelectRow(DirectCast(sender, DataGridView), Me.hsFields, Me)
                    Me.strOptType = "U"
                End If
            End If
        Catch ex As Exception
            ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        End Try
    End Sub
    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        Dim Conn As New SqlConnection(StringConection)

        Dim strFilter As StringBuilder

        Try

            Me.btnBuscar.Cursor = Cursors.WaitCursor
            strFilter = New StringBuilder()

            strFilter.Append("SELECT idProductoDocumento,idProducto,")
            strFilter.Append("Descripcion, isnull(RutaDocumento,'') as RutaDocumento  ")

            strFilter.Append("FROM ProductoDocumentos  ")

            strFilter.Append("WHERE idProducto =  ")
            ' The product id is appended as text without quotes; it is always written from an
            ' Integer on load and after clearing.
            strFilter.Append(Me.txtidProducto.Text)

            If Me.txtDescripcion.Text.Trim().Length > 0 Then
                strFilter.Append(" AND Descripcion like '%")
                ' Single quotes are doubled so the text stays inside the LIKE literal, e.g.
                ' O'Brien becomes like '%O''Brien%'.
                strFilter.Append(Me.txtDescripcion.Text.Trim().Replace("'", "''")).Append("%' ")
            End If

            strFilter.Append(" ORDER BY idProductoDocumento")
            ' The column names from this SELECT are the names used by the Columns lookups below
            ' and by the hsFields entries read in DeleteItemObra, so renaming one breaks them.
            Me.dgProductoDocumento.DataSource = LoadDataSet(strFilter.ToString, Conn)

            'Ajuste de columnas

            Me.dgProductoDocumento.Columns("Descripcion").HeaderText = "Observaciones"

            ' The id columns are hidden but stay in each row, so selecting and deleting can still
            ' read them.
            Me.dgProductoDocumento.Columns("idProductoDocumento").Visible = False
            Me.dgProductoDocumento.Columns("idProducto").Visible = False
            Me.dgProductoDocumento.Columns("Descripcion").Width = 350
            Me.dgProductoDocumento.Columns("RutaDocumento").Width = 500
            ' With nothing selected, DeleteItemObra does nothing until the user picks a row,
            ' because it requires CurrentCell.Selected.
            Me.dgProductoDocumento.ClearSelection()

            strFilter = Nothing

        Catch ex As Exception
            ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        Finally
            ' The button cursor is set back to Hand whether or not the search failed.
            Me.btnBuscar.Cursor = Cursors.Hand
            If (Conn IsNot Nothing) Then
                Conn.Dispose()
            End If
        End Try
    End Sub
    Private Sub btnRutaArchivos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRutaArchivos.Click
        'Bloque Codigo que busca el archivo cargado
        Dim dlg As New OpenFileDialog()
        With dlg
            .Title = "Seleccionar archivos"
            .Filter = "Todos los archivos(*.*)|*.*"
            .Multiselect = False
            .InitialDirectory = My.Computer.FileSystem.CurrentDirectory
            If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                ' Only the chosen file's full path is stored; the file itself is not copied
                ' anywhere.
                Me.txtRutaDocumento.Text = .FileName

            End If
        End With
    End Sub
    Private Sub dgObraDocumento_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgProductoDocumento.CellContentClick
        Dim rowIndex As Integer
        Dim valor As String

        ' Clicks in any column other than the path column are ignored.
        If Me.dgProductoDocumento.Columns(e.ColumnIndex).Name = "RutaDocumento" Then
            Try
                'Se desea el index de la fila
                rowIndex = e.RowIndex

                ' RowIndex is -1 for the header row, which has no document to open.
                If rowIndex >= 0 Then

                    ' sender is typed Object, so Rows is resolved late at run time; Process.Start
                    ' then opens the path with the program the system associates with that file.
                    valor = sender.Rows(rowIndex).Cells("RutaDocumento").Value
                    System.Diagnostics.Process.Start(valor)

                End If

            Catch ex As Exception
                ' An empty path (the query turns NULL into '') or a missing file makes
                ' Process.Start throw, which ends up here.
                ShowErrorMessage("Seleccione documento.", DatosEmpresa.Nombre)
            End Try
        End If

    End Sub

    Private Sub btnEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEliminar.Click

        Dim Conn As New SqlConnection(StringConection)
        Dim intResult As Integer

        Try
            ' DeleteItemObra returns 1 only when a row was actually deleted; it returns 0 on
            ' cancel, on no selection or on error.
            intResult = Me.DeleteItemObra(Me.dgProductoDocumento, Me.hsFields, Me.strTableName, Conn, DatosEmpresa.Nombre)

            ' After a delete the controls are cleared and strOptType is reset.
            If intResult = 1 Then
                Me.strOptType = ""
                ' The grid row was already removed locally, so no reload is run after a delete.
                Me.btnLimpiar.PerformClick()
            End If
        Finally
            If (Conn IsNot Nothing) Then
                Conn.Dispose()
            End If
        End Try
    End Sub
    ' Para borrar item dentro de la funcion de eliminar, se hace una consulta a la BD en vez de checar el Updtabla del DG
    Private Function DeleteItemObra(ByVal dgData As DataGridView, _
                                       ByVal fields As Dictionary(Of String, String()), _
                                       ByVal strTableName As String, _
                                           ByVal Conn As SqlConnection, ByVal Empresa As String) As Integer
        Dim result As Integer
        Dim temp As Microsoft.VisualBasic.MsgBoxResult

        Try
            If (dgData.RowCount > 0) Then
                ' Right after a search nothing is selected, so the delete is skipped until a row
                ' is clicked.
                If dgData.CurrentCell.Selected Then

                    temp = MsgBox("Está seguro de eliminar este registro?", MsgBoxStyle.YesNo, "Eliminar")

                    If (temp.Equals(MsgBoxResult.Yes)) Then
                        Dim cellValue As String = String.Empty
                        Dim strQuery As New System.Text.StringBuilder("DELETE FROM ")
                        Dim strQueryU As New System.Text.StringBuilder()
                        Dim strQueryFilter As New System.Text.StringBuilder()
                        Dim control As String()
                        Dim intRow As Integer
                        Dim key As String

                        strQuery.Append(strTableName).Append(" WHERE ")

                        intRow = dgData.CurrentCell.RowIndex

                        For Each key In fields.Keys
                            control = fields.Item(key)
                            ' Every column named in hsFields must exist in the grid, or this
                            ' lookup throws and the delete is reported as an error.
                            cellValue = dgData.Rows(intRow).Cells(control(0)).Value.ToString()

                            ' With the current map only idProductoDocumento is flagged KA; for id
                            ' 5 the filter becomes "idProductoDocumento = '5' AND ", quoted
                            ' because its type flag is V.
                            If control(1).Equals("K") Or control(1).Equals("KA") Then
                                strQueryFilter.Append(control(0)).Append(" = ")  'Campo tabla
                                If (control(2).ToUpper() = "V") Or (control(2).ToUpper() = "D") Then
                                    strQueryFilter.Append("'").Append(cellValue.Replace("'", "''")).Append("'")
                                ElseIf (control(2).ToUpper().Equals("N") Or control(2).ToUpper().Equals("NC")) Then
                                    strQueryFilter.Append(cellValue)
                                End If
                                strQueryFilter.Append(" AND ")

                            ElseIf control(1).Equals("A") Then
                                'Comparar con tipos de datos
                                'Para todos menos date y datetime se coloca igualdad
                                If control(2).ToUpper() = "V" Then  'Varchar(cadenas)
                                    ' Columns flagged A would be set before deleting; the current
                                    ' map has none, so strQueryU stays empty.
                                    strQueryU.Append(control(0)).Append(" = '") 'Campo tabla
                                    strQueryU.Append(cellValue.Replace("'", "''")).Append("' ")
                                End If
                            End If
                        Next

                        ' Drops the trailing five-character " AND ", e.g. "idProductoDocumento =
                        ' '5' AND " becomes "idProductoDocumento = '5'"; with no key field the
                        ' start index is negative, Replace throws and the catch returns 0.
                        strQueryFilter.Replace(" AND ", "", strQueryFilter.Length - 5, 5)

                        If strQueryU.Length > 0 Then
                            strQueryU.Insert(0, "UPDATE " & strTableName & " SET ")
                            strQueryU.Append(" WHERE ").Append(strQueryFilter).Append(";")
                            ' When there is an UPDATE, it runs ahead of the DELETE in the same
                            ' batch, using the same key filter.
                            strQuery.Insert(0, strQueryU)
                        End If

                        strQuery.Append(strQueryFilter)

                        ' For id 5 this runs "DELETE FROM ProductoDocumentos WHERE
                        ' idProductoDocumento = '5'".
                        SqlHelper.ExecuteNonQuery(Conn, CommandType.Text, strQuery.ToString())

                        ' The grid row is removed only after the SQL ran without an exception.
                        dgData.Rows.Remove(dgData.CurrentRow)

                        If (dgData.RowCount > 0) Then
                            ' Selects the new current row, so another delete works without
                            ' clicking first.
                            dgData.CurrentRow.Selected = True
                        End If

                        result = 1
                    End If

                End If

            End If

        Catch ex As Exception
            ShowErrorMessage(ex.Message, Empresa)
            ' A failed delete returns 0, so the caller leaves the controls and the mode untouched.
            result = 0
        End Try
        Return result
    End Function
End Class
