' Edits the list of related CFDi documents (related invoice id, folio and UUID) and the relation
' type for one invoice in frmFacturaAduana33. When vidFact is empty it loads from and writes back
' only to that form's DatosCFDiRelacionados array. Otherwise it reads the FacturasCFDiRelacionados
' table and, on save, replaces that invoice's rows there. Typing in txtFolio searches stamped
' invoices of the current company into dgFacturas. Picking a result fills the text boxes, and
' btnAgregar copies them into dgDetalle, which btnGuardar validates, saves and copies back to the
' parent form before closing.
Imports ClassDatos.datos

Public Class frmCFDiRelacionadosAduana33

    Sub New(ByVal idfact As String, ByVal idTipoRel As String, ByVal Tipo As String)

        ' Gives the form a rounded outline with 12-pixel corners and a 2-pixel gray border.
        Shape = New Telerik.WinControls.RoundRectShape(12)
        BorderColor = System.Drawing.Color.Gray
        BorderWidth = 2

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        vidFact = idfact
        ' An empty vidFact selects the in-memory mode used by CargarDetalles and btnGuardar_Click.
        vidTipoRel = idTipoRel
        vTipoComprobante = Tipo
    End Sub
    Private vidFact As String
    Private vidTipoRel As String
    Private vTipoComprobante As String

    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        Me.Close()
    End Sub

    Private Sub frmCFDiRelacionados33_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        FillTipoRelacion(cbTipoRelacion)
        ' The combo is filled first so that the stored relation type exists among its items when
        ' it is selected.
        cbTipoRelacion.SelectedValue = vidTipoRel
        CargarDetalles()
    End Sub

    Private Sub dgDetalle_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgDetalle.CellContentClick
        ' Clicks on header cells report an index of -1 and are ignored.
        If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Exit Sub
        Select Case dgDetalle.Columns(e.ColumnIndex).Name
            Case "clEliminar"
                dgDetalle.Rows.RemoveAt(e.RowIndex)
        End Select
    End Sub

    Private Sub CargarDetalles()
        If vidFact = "" Then
            ' The loop runs from LBound to UBound, so an array sized with ReDim (-1) has UBound -1
            ' and adds no rows.
            If frmFacturaAduana33.DatosCFDiRelacionados.Length > -1 Then
                For i As Integer = LBound(frmFacturaAduana33.DatosCFDiRelacionados) To UBound(frmFacturaAduana33.DatosCFDiRelacionados)
                    ' Columns are added in the order id, folio, UUID, matching the
                    ' clidFacturaRelacionada, clFolio and clUUID cells read in btnGuardar_Click.
                    dgDetalle.Rows.Add(frmFacturaAduana33.DatosCFDiRelacionados(i).idFacturaRelacionada, _
                                       frmFacturaAduana33.DatosCFDiRelacionados(i).Folio, _
                                       frmFacturaAduana33.DatosCFDiRelacionados(i).UUID)
                Next
            End If


        Else
            Using cn As New SqlClient.SqlConnection(StringConection)
                Try
                    Using cmd As New SqlClient.SqlCommand
                        With cmd
                            .CommandType = CommandType.Text
                            .CommandText = "SELECT idFacturaRelacionada ,Folio ,UUID  " & _
                                            "FROM FacturasCFDiRelacionados Where idFactura = @idFact  "
                            .Parameters.AddWithValue("@idFact", vidFact)
                            .Connection = cn
                            If .Connection.State = ConnectionState.Closed Then .Connection.Open()
                        End With
                        Using lector As SqlClient.SqlDataReader = cmd.ExecuteReader
                            Do While lector.Read
                                dgDetalle.Rows.Add(lector.Item("idFacturaRelacionada"), lector.Item("Folio"), lector.Item("UUID"))

                            Loop
                        End Using

                    End Using
                Catch ex As Exception
                    ' Disabling Guardar on a load failure stops a partial list from reaching
                    ' btnGuardar_Click, which deletes all stored rows before inserting the grid's
                    ' rows.
                    ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
                    btnGuardar.Enabled = False
                Finally
                    If cn.State = ConnectionState.Open Then cn.Close()
                End Try
            End Using
        End If

        
    End Sub

    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        ' A SelectedValue of "0" is treated as no relation type chosen.
        If cbTipoRelacion.SelectedValue = "0" Then
            ShowErrorMessage("Debe seleccionar el tipo de relación.", DatosEmpresa.Nombre)
            Exit Sub
        ElseIf dgDetalle.RowCount = 0 Then
            ShowErrorMessage("Debe seleccionar al menos un CFDi relacionado.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        ' Deleting every row for the invoice and then inserting one row per grid line makes the
        ' table mirror the grid exactly, including rows removed with clEliminar.
        If vidFact <> "" Then
            Dim Query As String = ""
            Using cn As New SqlClient.SqlConnection(StringConection)
                Try
                    cn.Open()
                    Query = "DELETE FROM FacturasCFDiRelacionados WHERE idFactura = @idFact"
                    Using cmd As New SqlClient.SqlCommand(Query, cn)
                        cmd.Parameters.AddWithValue("@idFact", vidFact)
                        cmd.ExecuteNonQuery()
                    End Using

                    For i As Integer = 0 To dgDetalle.Rows.Count - 1
                        Query = "INSERT INTO FacturasCFDiRelacionados (idFactura, idFacturaRelacionada " & _
                            " ,Folio  ,UUID ) " & _
                            " VALUES (@idFact, @idFacturaRelacionada, @Folio, @UUID);"
                        Using cmd As New SqlClient.SqlCommand(Query, cn)
                            cmd.Parameters.AddWithValue("@idFact", vidFact)
                            ' Convert.ToString turns an empty (Nothing) cell into an empty string,
                            ' so the parameter always has a value.
                            cmd.Parameters.AddWithValue("@idFacturaRelacionada", Convert.ToString(dgDetalle.Rows.Item(i).Cells("clidFacturaRelacionada").Value))
                            cmd.Parameters.AddWithValue("@Folio", Convert.ToString(dgDetalle.Rows.Item(i).Cells("clFolio").Value))
                            cmd.Parameters.AddWithValue("@UUID", Convert.ToString(dgDetalle.Rows.Item(i).Cells("clUUID").Value))
                            cmd.ExecuteNonQuery()
                        End Using
                    Next
                Catch ex As Exception
                    ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
                    ' On any database error the method exits before the parent form is updated,
                    ' and the dialog stays open.
                    Exit Sub
                End Try
            End Using
        End If
        ' The array is sized to the row count, for example 3 rows give indices 0 to 2, and it
        ' replaces whatever the parent held before.
        ReDim frmFacturaAduana33.DatosCFDiRelacionados(dgDetalle.Rows.Count - 1)
        For a As Integer = 0 To dgDetalle.Rows.Count - 1
            Dim Campos As New TDatosCFDiRelacionados
            Campos.idFacturaRelacionada = dgDetalle.Rows.Item(a).Cells("clidFacturaRelacionada").Value
            Campos.Folio = dgDetalle.Rows.Item(a).Cells("clFolio").Value
            Campos.UUID = dgDetalle.Rows.Item(a).Cells("clUUID").Value
            frmFacturaAduana33.DatosCFDiRelacionados(a) = Campos
        Next
        ' The chosen relation type is passed back to the parent as text.
        frmFacturaAduana33.txtTipoRelacion.Text = cbTipoRelacion.SelectedValue
        Me.Close()

    End Sub

    Private Sub btnAgregar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAgregar.Click
        ' txtUUID is normally filled by picking a row in dgFacturas, so an empty value means no
        ' document was picked.
        If txtUUID.Text = "" Then
            ShowErrorMessage("Debe seleccionar un comprobante", DatosEmpresa.Nombre)
            txtFolio.Select()
            Exit Sub
        End If
        dgDetalle.Rows.Add(txtidFacturaRelacionada.Text, txtFolio.Text, txtUUID.Text)
        txtFolio.Text = ""
        txtUUID.Text = ""
        txtidFacturaRelacionada.Text = ""
        ' After adding, the inputs are reset and the search grid is hidden for the next entry.
        dgFacturas.Visible = False
        txtFolio.Select()
    End Sub

    ''' <summary>
    ''' Re-entering the folio box with text already typed repeats the search and shows the results
    ''' again.
    ''' </summary>
    Private Sub txtFolio_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFolio.Enter
        dgFacturas.Visible = False
        If txtFolio.Text.Length > 0 Then
            dgFacturas.Visible = True
            BuscarFacturas()
        Else
            dgFacturas.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Only invoices with a non-empty UUID for the current company are listed. When search text is
    ''' present, a row matches if its folio or its UUID contains the text, and results are ordered
    ''' by date. Single quotes are doubled, so typing A'1 produces Folio like '%A''1%'.
    ''' </summary>
    Private Sub BuscarFacturas()
        Using cn As New SqlClient.SqlConnection(StringConection)
            Try
                Dim Sql As New System.Text.StringBuilder
                Sql.Append("SELECT idFactura,Folio, Fecha, Total, UUID ")
                Sql.Append("FROM Facturas ")
                Sql.Append("Where  isnull(UUID,'') <> '' and idEmpresa =")
                Sql.Append(DatosEmpresa.idEmpresa)
                If txtFolio.Text.Trim.Length > 0 Then
                    Sql.Append(" and (Folio like '%")
                    Sql.Append(txtFolio.Text.Trim.Replace("'", "''")).Append("%' ")
                    Sql.Append(" Or  UUID like '%")
                    Sql.Append(txtFolio.Text.Trim.Replace("'", "''")).Append("%') ")
                End If
                Sql.Append(" ORDER BY Fecha")

                ' The query's column names must match the names used below and in the pick
                ' handlers. idFactura is hidden but still read when a row is picked.
                dgFacturas.DataSource = LoadDataSet(Sql.ToString, cn)
                dgFacturas.Columns("idFactura").Visible = False
                ' This format shows 1234.5 as 1,234.50.
                dgFacturas.Columns("Total").DefaultCellStyle.Format = "###,###,##0.00"
                dgFacturas.Columns("Total").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgFacturas.Columns("Fecha").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                ' No row stays selected until the grid gets focus, at which point dgFacturas_Enter
                ' selects the first row.
                dgFacturas.ClearSelection()
                Sql = Nothing
            Catch ex As Exception
                ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

    Private Sub txtUUID_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtUUID.Enter
        dgFacturas.Visible = False
    End Sub

    Private Sub dgFacturas_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgFacturas.CellContentClick
        Dim Renglon As Integer = e.RowIndex

        If Renglon >= 0 Then
            ' sender is used late-bound as the clicked DataGridView.
            txtidFacturaRelacionada.Text = sender.Rows(Renglon).Cells("idFactura").Value
            txtUUID.Text = sender.Rows(Renglon).Cells("UUID").Value
            txtFolio.Text = sender.Rows(Renglon).Cells("Folio").Value
        End If
        ' Focus moves to Agregar so the picked document can be added at once.
        btnAgregar.Focus()
    End Sub

    Private Sub dgFacturas_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgFacturas.Enter
        If dgFacturas.RowCount > 0 Then
            dgFacturas.Rows(0).Selected = True
            ' Column 1 is used because column 0 (idFactura) is hidden and cannot be the current
            ' cell.
            dgFacturas.CurrentCell = dgFacturas.Rows(0).Cells(1)
        End If
    End Sub

    Private Sub dgFacturas_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgFacturas.KeyDown
        If e.KeyCode = Windows.Forms.Keys.Enter Then
            ' Suppressing the grid's own Enter handling stops it from moving to the next row, so
            ' the highlighted row is the one that gets picked.
            e.Handled = True
        End If
    End Sub

    Private Sub dgFacturas_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgFacturas.KeyUp
        If e.KeyCode = Windows.Forms.Keys.Enter Then
            ' Moving focus out of the grid raises dgFacturas_Leave, which copies the selected row
            ' into the text boxes.
            btnAgregar.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Leaving the grid copies the selected row into the text boxes. This is the pick path for
    ''' keyboard users, who never click a cell.
    ''' </summary>
    Private Sub dgFacturas_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgFacturas.Leave
        If dgFacturas.RowCount > 0 Then
            If dgFacturas.SelectedCells.Count > 0 Then
                Dim Renglon As Integer = dgFacturas.SelectedCells(0).RowIndex
                If Renglon >= 0 Then
                    txtidFacturaRelacionada.Text = sender.Rows(Renglon).Cells("idFactura").Value
                    txtUUID.Text = sender.Rows(Renglon).Cells("UUID").Value
                    txtFolio.Text = sender.Rows(Renglon).Cells("Folio").Value
                End If
            End If
        End If
        dgFacturas.Visible = False
    End Sub

    ''' <summary>
    ''' Every change to the text runs a new database query, and clearing the text hides the results.
    ''' </summary>
    Private Sub txtFolio_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFolio.TextChanged
        If txtFolio.Text.Length > 0 Then
            dgFacturas.Visible = True
            BuscarFacturas()
        Else
            dgFacturas.Visible = False
        End If
    End Sub

    Private Sub txtFolio_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtFolio.KeyPress
        ' Enter in the folio box moves into the result grid, which selects its first row through
        ' dgFacturas_Enter.
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then dgFacturas.Focus()
    End Sub

    Private Sub cbTipoRelacion_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbTipoRelacion.Leave

    End Sub
End Class
