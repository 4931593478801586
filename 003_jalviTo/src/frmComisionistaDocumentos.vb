Imports System
Imports System.Text
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports ClassDatos
Imports System.Windows.Forms
''' <summary>
''' Form for listing, adding, editing and deleting the document records that belong to one
''' comisionista id, and for opening the files or folders they point to. The constructor stores the
''' id and name. Load fills the combos, maps each input control name to a column array in hsFields,
''' and then runs the search. strOptType selects what Guardar does: empty inserts a row, and "U"
''' updates one. Selecting a grid row by click or navigation key sets "U", and Limpiar sets it back
''' to empty. Searching builds a SELECT filtered by the id plus optional description and type
''' filters, and deleting builds a DELETE from the entries flagged as keys.
''' </summary>
Public Class frmComisionistaDocumentos
    ''' <summary>
    ''' The caller's id is written back into txtidComisionista on load and after every clear, so
    ''' searches and new rows stay tied to this comisionista.
    ''' </summary>
    Private ld_idComisionista As Integer
    Private ld_Nombre As String

    Sub New(ByVal idComisionista As Integer, ByVal Nombre As String)
        InitializeComponent()
        Me.ld_idComisionista = idComisionista
        Me.ld_Nombre = Nombre
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Set to "ComisionistaDocumentos" in Load and passed to every create, update and delete call.
    ''' </summary>
    Protected strTableName As String = String.Empty
    ''' <summary>
    ''' Empty means the next save inserts, and "U" means it updates the row last loaded from the
    ''' grid; any other value makes Guardar do nothing.
    ''' </summary>
    Protected strOptType As String = String.Empty

    ''' <summary>
    ''' Key is a control name. The value holds the column name at index 0, a flag at index 1 and a
    ''' type code at index 2; DeleteItemObra also uses index 0 as the grid column name.
    ''' </summary>
    Protected hsFields As Dictionary(Of String, String()) = New Dictionary(Of String, String())()

    ''' <summary>
    ''' Combos are filled before the search because btnBuscar reads the type combo's SelectedIndex.
    ''' Dictionary.Add throws on a repeated key, so these entries can only be added once per form
    ''' instance.
    ''' </summary>
    Private Sub frmObraDocumentos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lblDescripción.Text = "Documentos del Comisionista: " + ld_Nombre
        txtidComisionista.Text = ld_idComisionista
        FillObraTipoDocumento(cbComisionistaTipoDocumento)
        FillSiNo(cbRevisado)
        strTableName = "ComisionistaDocumentos"
        ' The only entry flagged "KA", so DeleteItemObra's WHERE clause becomes
        ' idComisionistaDocumento = 'value'.
        hsFields.Add("txtidComisionistaDocumento", {"idComisionistaDocumento", "KA", "V"})
        hsFields.Add("txtidComisionista", {"idComisionista", "M", "V"})
        hsFields.Add("cbComisionistaTipoDocumento", {"idComisionistaTipoDocumento", "M", "V"})
        hsFields.Add("cbRevisado", {"idRevisado", "M", "V"})
        hsFields.Add("txtDescripcion", {"Descripcion", "M", "V"})
        hsFields.Add("txtRutaDocumento", {"RutaDocumento", "", "V"})
        hsFields.Add("txtRuta", {"Ruta", "", "V"})
        ' Runs the search right away so the grid shows the existing documents when the form opens.
        btnBuscar.PerformClick()
    End Sub

    ''' <summary>
    ''' The label and id are written again after AddItem, so the form stays bound to this
    ''' comisionista whatever AddItem left in those controls.
    ''' </summary>
    Private Sub btnLimpiar_Click(sender As Object, e As EventArgs) Handles btnLimpiar.Click
        ClassDatos.datos.AddItem(dgComisionistaDocumento, hsFields, Me)
        strOptType = String.Empty
        lblDescripción.Text = "Documentos del Comisionista: " + ld_Nombre
        txtidComisionista.Text = ld_idComisionista
    End Sub

    ''' <summary>
    ''' Opens a new connection per click, and Using disposes it. Any exception from validation,
    ''' insert or update is reported through ShowErrorMessage instead of propagating.
    ''' </summary>
    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        Try
            Using Conn As SqlConnection = New SqlConnection(StringConection)

                If String.IsNullOrEmpty(strOptType) Then
                    If ClassDatos.datos.ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre) Then
                        ' The new record goes in with id "0" in the key textbox, replacing any id
                        ' left from an earlier row selection.
                        Me.txtidComisionistaDocumento.Text = "0"
                        ClassDatos.datos.CreateItem(hsFields, strTableName, Me, Conn)
                        ' Clearing runs before the search, so the search filters on the restored
                        ' comisionista id rather than on the values just saved.
                        btnLimpiar.PerformClick()
                        btnBuscar.PerformClick()

                    End If
                ElseIf strOptType = "U" Then
                    If ClassDatos.datos.ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre) Then
                        ClassDatos.datos.UpdateItem(dgComisionistaDocumento, hsFields, strTableName, Me, Conn, DatosEmpresa.Nombre)
                        btnLimpiar.PerformClick()
                        btnBuscar.PerformClick()
                        strOptType = String.Empty
                    End If
                End If
            End Using
        Catch ex As Exception
            ClassDatos.datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        End Try
    End Sub

    ''' <summary>
    ''' Loads the clicked row into the mapped controls and switches Guardar to update mode. The
    ''' RowCount guard skips empty grids.
    ''' </summary>
    Private Sub dgObraDocumento_CellClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles dgComisionistaDocumento.CellClick
        Try
            If dgComisionistaDocumento.RowCount > 0 Then
                ClassDatos.datos.FillControlsOnSelectRow(sender, hsFields, Me)
                strOptType = "U"
            End If
        Catch ex As Exception
            ClassDatos.datos.ShowErrorMessage(ex.Message + ex.StackTrace, DatosEmpresa.Nombre)
        End Try
    End Sub

    ''' <summary>
    ''' Mirrors the click handler for keyboard navigation. It runs on KeyUp, after the grid has
    ''' handled the key, so the row that became current is the one loaded.
    ''' </summary>
    Private Sub dgObraDocumento_KeyUp(ByVal sender As Object, ByVal e As KeyEventArgs) Handles dgComisionistaDocumento.KeyUp
        Try
            If CType(sender, DataGridView).RowCount > 0 Then
                Dim KeyValue As Integer = e.KeyValue
                If KeyValue = Keys.Up Or
                    KeyValue = Keys.Down Or
                    KeyValue = Keys.Enter Or
                    KeyValue = Keys.PageUp Or
                    KeyValue = Keys.PageDown Then
                    ClassDatos.datos.FillControlsOnSelectRow(sender, hsFields, Me)
                    strOptType = "U"
                End If
            End If
        Catch ex As Exception
            ClassDatos.datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        End Try
    End Sub

    ''' <summary>
    ''' isnull gives the grid non-null defaults. The LEFT join keeps documents with no matching
    ''' type, showing an empty type name. Revisado is derived from idRevisado: null or 0 gives 'No',
    ''' and 1 gives 'Si'.
    ''' </summary>
    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        Using Conn As New SqlConnection(StringConection)
            Try
                btnBuscar.Cursor = Cursors.WaitCursor

                Dim strSQL As StringBuilder = New StringBuilder()

                strSQL.Append("SELECT idComisionistaDocumento,idComisionista, isnull(OD.idComisionistaTipoDocumento,0) as idComisionistaTipoDocumento, isnull(ObraTipoDocumento,'') as ObraTipoDocumento,  ")
                strSQL.Append("Descripcion, isnull(RutaDocumento,'') as RutaDocumento, isnull(Ruta,'') as Ruta, isNull(idRevisado,0) as idRevisado, ")
                strSQL.Append("CASE  isNull(idRevisado,0) WHEN 0 THEN 'No' ELSE 'Si' END as Revisado ")
                strSQL.Append("FROM ComisionistaDocumentos OD ")
                strSQL.Append("LEFT OUTER JOIN ObraTipoDocumento OTD On OTD.idObraTipoDocumento = OD.idComisionistaTipoDocumento ")
                strSQL.Append("WHERE idComisionista =  ")
                strSQL.Append(txtidComisionista.Text)

                ' The trimmed text has single quotes doubled, so O'Brien becomes O''Brien inside
                ' the literal. It is wrapped in % for a substring match.
                If txtDescripcion.Text.Trim().Length > 0 Then
                    strSQL.Append(" AND Descripcion like '%")
                    strSQL.Append(txtDescripcion.Text.Trim().Replace("'", "''")).Append("%' ")
                End If

                ' Only an index above 0 adds the type filter, so item 0 or no selection leaves the
                ' type unfiltered.
                If cbComisionistaTipoDocumento.SelectedIndex > 0 Then
                    strSQL.Append(" AND OD.idComisionistaTipoDocumento = ")
                    strSQL.Append(cbComisionistaTipoDocumento.SelectedValue)
                End If

                strSQL.Append(" ORDER BY idComisionistaDocumento")

                Me.dgComisionistaDocumento.DataSource = ClassDatos.datos.LoadDataSet(strSQL.ToString(), Conn)
                ' These names must match the SELECT aliases. Columns(name) returns Nothing for an
                ' unknown name, and setting a property on it throws into the Catch below.
                Me.dgComisionistaDocumento.Columns("ObraTipoDocumento").HeaderText = "Tipo"
                Me.dgComisionistaDocumento.Columns("Descripcion").HeaderText = "Observaciones"
                Me.dgComisionistaDocumento.Columns("idComisionistaDocumento").Visible = False
                Me.dgComisionistaDocumento.Columns("idComisionista").Visible = False
                Me.dgComisionistaDocumento.Columns("idComisionistaTipoDocumento").Visible = False
                Me.dgComisionistaDocumento.Columns("idRevisado").Visible = False
                Me.dgComisionistaDocumento.Columns("Descripcion").Width = 350
                Me.dgComisionistaDocumento.Columns("RutaDocumento").Width = 500
                Me.dgComisionistaDocumento.Columns("Ruta").Width = 500
                ' Leaves no row selected after each load, so the grid does not appear to have a
                ' record picked before the user chooses one.
                Me.dgComisionistaDocumento.ClearSelection()

                strSQL = Nothing
            Catch ex As Exception
                ClassDatos.datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                ' Finally restores the cursor even when the query or the column setup fails.
                btnBuscar.Cursor = Cursors.Hand
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' Only one file can be picked, and its full path goes into txtRutaDocumento for the next save.
    ''' </summary>
    Private Sub btnRutaArchivos_Click(sender As Object, e As EventArgs) Handles btnRutaArchivos.Click
        Dim FileDlg As New OpenFileDialog
        With FileDlg
            .Title = "Seleccionar archivos"
            .Filter = "Todos los archivos(*.*)|*.*"
            .Multiselect = False
            .InitialDirectory = My.Computer.FileSystem.CurrentDirectory
            If .ShowDialog = Windows.Forms.DialogResult.OK Then
                txtRutaDocumento.Text = .FileName
            End If
        End With
    End Sub

    ''' <summary>
    ''' Process.Start hands the cell text to the shell, so a file path opens in its default
    ''' application and a folder path opens the folder. Header clicks give RowIndex -1 and are
    ''' skipped. Any failure shows "Seleccione documento."
    ''' </summary>
    Private Sub dgObraDocumento_CellContentClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles dgComisionistaDocumento.CellContentClick
        If dgComisionistaDocumento.Columns(e.ColumnIndex).Name = "RutaDocumento" Then
            Try
                Dim FilaSeleccionada As Integer = e.RowIndex
                If FilaSeleccionada >= 0 Then
                    Dim archivo As String = CType(sender.Rows(FilaSeleccionada).Cells("RutaDocumento").Value, String)
                    System.Diagnostics.Process.Start(archivo)
                End If
            Catch ex As Exception
                ClassDatos.datos.ShowErrorMessage("Seleccione documento.", DatosEmpresa.Nombre)
            End Try
        End If

        If dgComisionistaDocumento.Columns(e.ColumnIndex).Name = "Ruta" Then
            Try
                Dim FilaSeleccionada As Integer = e.RowIndex
                If FilaSeleccionada >= 0 Then
                    Dim archivo As String = CType(sender.Rows(FilaSeleccionada).Cells("Ruta").Value, String)
                    System.Diagnostics.Process.Start(archivo)
                End If
            Catch ex As Exception
                ClassDatos.datos.ShowErrorMessage("Seleccione documento.", DatosEmpresa.Nombre)
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Opens the type maintenance dialog modally and then reloads the combo. The last item is
    ''' preselected, so a type that ends up last after reloading, such as one just added, is ready
    ''' to use.
    ''' </summary>
    Private Sub RadButton1_Click(sender As Object, e As EventArgs) Handles RadButton1.Click
        Dim Obj As New frmObraTipoDocumento
        Obj.StartPosition = FormStartPosition.CenterScreen
        Obj.ShowDialog()
        FillObraTipoDocumento(cbComisionistaTipoDocumento)
        cbComisionistaTipoDocumento.SelectedIndex = cbComisionistaTipoDocumento.Items.Count - 1
    End Sub

    ''Se pinta el registro para saber si esta avalidado o no
    Private Sub dgObraDocumento_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles dgComisionistaDocumento.CellFormatting
        ' Runs for each cell being formatted. The query turns a null idRevisado into 0, so only
        ' rows whose value text is not "0" are painted light green; for example, idRevisado 1 is
        ' painted.
        Dim Row As DataGridViewRow = dgComisionistaDocumento.Rows(e.RowIndex)

        Dim estatus As String = CType(Row.Cells("idRevisado").Value, String)
        If estatus <> "0" Then
            Row.DefaultCellStyle.BackColor = System.Drawing.Color.LightGreen
        End If

    End Sub

    ''' <summary>
    ''' Reset clears the dialog's earlier settings, and SelectedPath is then seeded from the current
    ''' text so the dialog opens there. A trailing backslash is appended to the chosen folder, for
    ''' example C:\Docs becomes C:\Docs\.
    ''' </summary>
    Private Sub btnRuta_Click(sender As Object, e As EventArgs) Handles btnRuta.Click
        Try
            With FolderBrowserDialog1
                Dim Resultado As DialogResult
                .Reset()
                .Description = " Seleccionar carpeta  "
                .ShowNewFolderButton = True
                .SelectedPath = Me.txtRuta.Text
                Resultado = .ShowDialog()
                If Resultado = DialogResult.OK Then
                    Me.txtRuta.Text = .SelectedPath + "\"
                End If
                .Dispose()
            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try

    End Sub

    ''' <summary>
    ''' Returns the form to insert mode only when a row was actually deleted and the grid is now
    ''' empty.
    ''' </summary>
    Private Sub btnEliminar_Click(sender As Object, e As EventArgs) Handles btnEliminar.Click
        Using Conn As SqlConnection = New SqlConnection(StringConection)
            Dim Resultado As Integer = DeleteItemObra(dgComisionistaDocumento, hsFields, strTableName, Conn, DatosEmpresa.Nombre)
            If Resultado = 1 And dgComisionistaDocumento.RowCount = 0 Then
                strOptType = String.Empty
            End If
        End Using
    End Sub

    ''' <summary>
    ''' Returns 1 after a delete and 0 when an exception is caught. Every other path (an empty grid,
    ''' an unselected current cell, or a "No" answer) reaches End Function and returns the Integer
    ''' default, 0.
    ''' </summary>
    Private Function DeleteItemObra(ByVal dgData As DataGridView, ByVal fields As Dictionary(Of String, String()), ByVal strTableName As String, ByVal Conn As SqlConnection, ByVal Empresa As String) As Integer
        Try
            If dgData.RowCount > 0 Then
                If dgData.CurrentCell.Selected Then
                    Dim resp As MsgBoxResult = MsgBox("Está seguro de eliminar este registro?", MsgBoxStyle.YesNo, "Eliminar")
                    If resp.Equals(MsgBoxResult.Yes) Then
                        Dim strValue As String = String.Empty
                        Dim sqlDelete As StringBuilder = New StringBuilder("DELETE FROM ")
                        Dim sqlUpdate As StringBuilder = New StringBuilder()
                        Dim filter As StringBuilder = New StringBuilder()

                        sqlDelete.Append(strTableName).Append(" WHERE ")
                        ' Each field's value is read from the grid row using index 0 as the column
                        ' name, so every hsFields column must exist in the grid. Cells(name)
                        ' throws otherwise, and the function returns 0.
                        Dim rowIndex As Integer = dgData.CurrentCell.RowIndex
                        For Each key As String In fields.Keys
                            Dim Arreglo As String()
                            Arreglo = fields(key)
                            strValue = dgData.Rows(rowIndex).Cells(Arreglo(0)).Value.ToString().Replace("'", "''")

                            ' Key fields go into the WHERE filter. Types "V" and "D" are quoted
                            ' and "N" and "NC" are left unquoted, and the filter is joined with "
                            ' AND ".
                            If Arreglo(1).Equals("K") Or Arreglo(1).Equals("KA") Then
                                filter.Append(Arreglo(0)).Append(" = ")
                                If Arreglo(2).ToUpper() = "V" Or Arreglo(2).ToUpper() = "D" Then
                                    filter.Append("'").Append(strValue).Append("'")
                                ElseIf Arreglo(2).ToUpper().Equals("N") Or Arreglo(2).ToUpper().Equals("NC") Then
                                    filter.Append(strValue)
                                End If
                                filter.Append(" AND ")
                            ElseIf Arreglo(1).Equals("A") Then
                                If Arreglo(2).ToUpper() = "V" Then
                                    sqlUpdate.Append(Arreglo(0)).Append(" = '")
                                    sqlUpdate.Append(strValue).Append("' ")

                                End If
                            End If
                        Next key
                        ' Removes the trailing " AND ": "idComisionistaDocumento = '12' AND "
                        ' becomes "idComisionistaDocumento = '12'". With no key field the filter
                        ' is empty, the start index goes negative and throws, and the function
                        ' returns 0.
                        filter.Replace(" AND ", "", filter.Length - 5, 5)

                        ' When present, the UPDATE is prepended with the same filter, so both
                        ' statements run as a single batch.
                        If sqlUpdate.Length > 0 Then
                            sqlUpdate.Insert(0, "UPDATE " & strTableName & " SET ")
                            sqlUpdate.Append(" WHERE ").Append(filter).Append(";")
                            sqlDelete.Insert(0, sqlUpdate)
                        End If
                        sqlDelete.Append(filter)
                        SqlHelper.ExecuteNonQuery(Conn, CommandType.Text, sqlDelete.ToString())

                        ' The row is removed locally instead of searching again. The row that
                        ' becomes current is then reselected, so the grid keeps a selection for
                        ' the next action.
                        dgData.Rows.Remove(dgData.CurrentRow)
                        If dgData.RowCount > 0 Then
                            dgData.CurrentRow.Selected = True
                        End If

                        Return 1

                    End If
                End If
            End If

        Catch ex As Exception
            ClassDatos.datos.ShowErrorMessage(ex.Message, Empresa)
            Return 0
        End Try

    End Function

End Class
