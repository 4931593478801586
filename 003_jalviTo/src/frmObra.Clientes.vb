' Runs the customer lookup, date checks and related dialogs of the work form. Typing in
' txtRFCCliente runs a SQL search that fills dgClientes unless Buscando is set. Picking a row by
' click, Enter or leaving the grid copies its RFC back and calls fnDatosCliente, which fills the
' address fields through a stored procedure. Leave handlers on the contract and real date boxes
' check the format, refresh the day totals and warn when the start is after the end. Other
' handlers open child dialogs with the current work's id and description, delete rows, and add
' budget rows.
Imports System.Text
Imports System.Data.SqlClient
Imports ClassDatos

Partial Public Class frmObra
    Inherits Telerik.WinControls.UI.ShapedForm

    ''' <summary>
    ''' Shared by both contract date boxes. Text trimmed to "/  /" counts as a blank date and skips
    ''' the format check. A complete date has 10 characters once spaces are removed: two digits each
    ''' for day and month, four for the year, and two slashes.
    ''' </summary>
    Private Sub txtFechaContrato_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFechaFinContrato.Leave, _
        txtFechaInicioContrato.Leave
        If sender.Text.Trim() <> "/  /" Then
            Try
                If sender.Text.Trim().Replace(" ", "").Length = 10 Then
                    ' CDate throws on an impossible date such as day 31 of a 30-day month, which
                    ' lands in the Catch, so CalculaDiasContrato runs only for a parseable date.
                    Dim date1 As Date = CDate(sender.Text)
                    txtDiasContrato.Text = CalculaDiasContrato()
                Else
                    datos.ShowErrorMessage("Formato de fecha no válido.", DatosEmpresa.Nombre)
                    ' Focus goes back to the bad box and Exit Sub skips the range check below, so
                    ' the user has to correct the date before moving on.
                    sender.Focus()
                    Exit Sub
                End If
            Catch ex As Exception
                datos.ShowErrorMessage("Formato de fecha no válido.", DatosEmpresa.Nombre)
                sender.Focus()
                Exit Sub
            End Try
        End If
        Dim dias As Integer = 0
        Dim mtxt As MaskedTextBox = DirectCast(sender, MaskedTextBox)
        ' The range check runs only when both boxes hold a full date, so a blank or partial box on
        ' either side gives no warning.
        If txtFechaFinContrato.Text.Trim().Replace(" ", "").Length = 10 And txtFechaInicioContrato.Text.Trim().Replace(" ", "").Length = 10 Then
            ' The count is inclusive. Equal dates give 0 + 1 = 1, and a start one day after the
            ' end gives -1 + 1 = 0, which triggers the warning.
            dias = CInt(DateDiff(DateInterval.Day, CDate(txtFechaInicioContrato.Text), CDate(txtFechaFinContrato.Text)) + 1)
            If dias < 1 Then
                datos.ShowErrorMessage("La fecha inicial no puede ser posterior a la fecha final.", DatosEmpresa.Nombre)
            Else

            End If
        Else
        End If
    End Sub

    Private Sub btnTipoObra_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnTipoObra.Click
        Dim oForm As New frmTipoObra()
        oForm.StartPosition = FormStartPosition.CenterScreen
        oForm.ShowDialog()
        ' The combo is reloaded after the dialog closes, and the last entry of the new list is
        ' selected. With an empty list, Count - 1 is -1, which clears the selection.
        FillTipoObra(cbTipoObra)
        cbTipoObra.SelectedIndex = cbTipoObra.Items.Count - 1
    End Sub

    Private Sub txtRFCCliente_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRFCCliente.Enter
        dgClientes.Visible = False
        ' Buscando suppresses the search. Entering the box with text already in it reruns the
        ' search, so the grid shows matches again.
        If Not Buscando Then
            If txtRFCCliente.Text.Length > 0 Then
                dgClientes.Visible = True
                BuscarClientes()
            Else
                dgClientes.Visible = False
            End If
        End If
    End Sub

    Private Sub txtRFCCliente_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtRFCCliente.KeyPress
        ' Character 13 is Enter. It moves focus into the grid, whose Enter handler selects the
        ' first row.
        If e.KeyChar = Convert.ToChar(13) Then
            dgClientes.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Assigning txtRFCCliente.Text in this file, as the grid handlers do, also raises this event,
    ''' so the search reruns with the chosen RFC unless Buscando is set.
    ''' </summary>
    Private Sub txtRFCCliente_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRFCCliente.TextChanged
        If Not Buscando Then
            If txtRFCCliente.Text.Length > 0 Then
                dgClientes.Visible = True
                BuscarClientes()
                HuboCambios = True
            Else
                dgClientes.Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' e.RowIndex is -1 for a header click. The idCliente read happens before the index check, so a
    ''' header click throws and ends in the "Seleccione el cliente." message.
    ''' </summary>
    Private Sub dgClientes_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgClientes.CellContentClick
        'Seleccionar cliente
        Dim selectedrowindex As Integer
        Dim idCli As Integer
        Try
            selectedrowindex = e.RowIndex
            idCli = CInt(sender.Rows(selectedrowindex).Cells("idCliente").Value)
            If selectedrowindex >= 0 Then
                txtRFCCliente.Text = sender.Rows(selectedrowindex).Cells("RFC").Value
                fnDatosCliente(idCli)
            End If
        Catch ex As Exception
            datos.ShowErrorMessage("Seleccione el cliente.", DatosEmpresa.Nombre)
        End Try
        ' Moving focus to txtCalle makes the grid raise Leave, which loads the selected row again
        ' and hides the grid.
        Me.txtCalle.Focus()


    End Sub

    Private Sub dgClientes_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgClientes.Enter
        If dgClientes.RowCount > 0 Then
            dgClientes.Rows(0).Selected = True
            ' Column 1 is used because column 0 is idCliente, which BuscarClientes hides, and a
            ' hidden cell cannot become the current cell.
            dgClientes.CurrentCell = dgClientes.Rows(0).Cells(1)
        End If
    End Sub

    Private Sub dgClientes_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgClientes.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Marking Enter as handled stops the grid from moving down a row, so the row the user
            ' chose stays selected until KeyUp moves focus away.
            e.Handled = True
        End If
    End Sub

    Private Sub dgClientes_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgClientes.KeyUp
        If e.KeyCode = Keys.Enter Then
            ' Leaving the grid here raises dgClientes_Leave, which loads the selected customer.
            Me.txtCalle.Focus()
        End If
    End Sub

    Private Sub dgClientes_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgClientes.Leave
        Dim selectedrowindex As Integer
        Dim idCli As Integer

        Try

            If dgClientes.RowCount > 0 Then
                If dgClientes.SelectedCells.Count > 0 Then
                    ' Takes the row of the second selected cell. With fewer than two selected
                    ' cells the index throws, and the Catch shows "Seleccione Cliente".
                    selectedrowindex = dgClientes.SelectedCells.Item(1).RowIndex
                    idCli = CInt(dgClientes.Rows(selectedrowindex).Cells("idCliente").Value)
                    If selectedrowindex >= 0 Then
                        txtRFCCliente.Text = dgClientes.Rows(selectedrowindex).Cells("RFC").Value
                        fnDatosCliente(idCli)
                    End If
                End If
            Else
                ' An empty grid means nothing matched the typed text, so the address fields are
                ' cleared and focus returns to the search box.
                lblNombreCliente.Text = ""
                txtCalle.Text = ""
                txtNumeroExterior.Text = ""
                txtNumeroInterior.Text = ""
                txtColonia.Text = ""
                txtMunicipio.Text = ""
                txtLocalidad.Text = ""
                txtEstado.Text = ""
                txtPais.Text = ""
                txtCodigoPostal.Text = ""
                MessageBox.Show("Cliente no existe", DatosEmpresa.Nombre)
                txtRFCCliente.Focus()
            End If

        Catch ex As Exception
            datos.ShowErrorMessage("Seleccione Cliente", DatosEmpresa.Nombre)
        End Try

        ' The grid is hidden on every path, including after an error.
        dgClientes.Visible = False
    End Sub

    ''' <summary>
    ''' This loads one customer by id into the address fields. With no matching row, the fields are
    ''' left as they were. Any exception is shown to the user, and fields assigned before the failure
    ''' keep their new values.
    ''' </summary>
    Sub fnDatosCliente(ByVal idCli As String)
        Using cnx As New SqlConnection(StringConection)

            Try
                Using cmd As New SqlCommand

                    With cmd
                        .CommandType = CommandType.StoredProcedure
                        ' A timeout of 0 lets the command run with no time limit.
                        .CommandTimeout = 0
                        .CommandText = "SPBuscarClienteXID"
                        .Parameters.AddWithValue("@idCli", idCli)
                        .Connection = cnx
                        If .Connection.State = ConnectionState.Closed Then .Connection.Open()

                        Using rdrLector As SqlDataReader = .ExecuteReader()
                            ' Only the first returned row is read. HasRows is checked after Read,
                            ' so an empty result assigns nothing.
                            rdrLector.Read()
                            If rdrLector.HasRows Then
                                ' Assigning a NULL column value to Text throws, so the fields
                                ' after that column keep their old values.
                                txtidCliente.Text = rdrLector("idCliente")
                                lblNombreCliente.Text = rdrLector.Item("Nombre")
                                txtCalle.Text = rdrLector.Item("Calle")
                                txtNumeroExterior.Text = rdrLector.Item("NumeroExterior")
                                txtNumeroInterior.Text = rdrLector.Item("NumeroInterior")
                                txtColonia.Text = rdrLector.Item("Colonia")
                                txtLocalidad.Text = rdrLector.Item("Localidad")
                                txtMunicipio.Text = rdrLector.Item("Municipio")
                                txtEstado.Text = rdrLector.Item("Estado")
                                txtPais.Text = rdrLector.Item("Pais")
                                txtCodigoPostal.Text = rdrLector.Item("CodigoPostal")
                            End If
                        End Using

                    End With
                End Using
            Catch ex As Exception
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                ' The connection is closed here even when the reader or the assignments fail.
                If cnx.State = ConnectionState.Open Then cnx.Close()
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' Builds a query for active customers of the current company, where a NULL Estatus counts as
    ''' 'A'. The trimmed text is matched as a substring of RFC, CodigoCliente or Nombre, and results
    ''' are sorted by Nombre.
    ''' </summary>
    Private Sub BuscarClientes()
        Using cnx As New SqlConnection(StringConection)

            Dim Sql As StringBuilder

            Try
                btnBuscar.Cursor = Cursors.WaitCursor
                Sql = New StringBuilder

                Sql.Append("SELECT idCliente,RFC,Nombre,Calle,Colonia,Municipio ")
                Sql.Append("FROM Cliente  ")
                Sql.Append(" Where isNull(Estatus,'A') = 'A' and  idEmpresa =")
                Sql.Append(DatosEmpresa.idEmpresa)

                If txtRFCCliente.Text.Trim.Length > 0 Then
                    Sql.Append(" and (RFC like '%")
                    ' Single quotes are doubled so the text stays inside the SQL literal. For
                    ' example, ab'c becomes ab''c.
                    Sql.Append(txtRFCCliente.Text.Trim().Replace("'", "''")).Append("%' ")
                    Sql.Append(" Or  CodigoCliente like '%")
                    Sql.Append(txtRFCCliente.Text.Trim().Replace("'", "''")).Append("%' ")
                    Sql.Append(" Or  Nombre like '%")
                    Sql.Append(txtRFCCliente.Text.Trim().Replace("'", "''")).Append("%') ")
                End If
                Sql.Append(" ORDER BY Nombre")
                dgClientes.DataSource = datos.LoadDataSet(Sql.ToString(), cnx)
                ' The column settings run after binding because the columns are created from the
                ' result set. A result missing one of these names throws into the Catch.
                dgClientes.Columns("idCliente").Visible = False
                dgClientes.Columns("RFC").Width = 100
                dgClientes.Columns("Nombre").Width = 200
                dgClientes.Columns("Calle").Width = 100
                dgClientes.Columns("Colonia").Width = 100
                dgClientes.Columns("Municipio").Width = 100
                ' With no selection, the grid shows no row as chosen until dgClientes_Enter
                ' selects row 0.
                dgClientes.ClearSelection()
                Sql = Nothing
            Catch ex As Exception
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                ' The cursor is restored in Finally, so it resets after a failed search too.
                btnBuscar.Cursor = Cursors.Hand
            End Try
        End Using
    End Sub

    Private Sub dgObra_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgObra.CellContentClick
        ' The form stays disabled while either child dialog is open, and the header row (RowIndex
        ' -1) opens nothing.
        Me.Enabled = False
        If dgObra.Columns(e.ColumnIndex).Name = "clEmpleados" Then
            If e.RowIndex >= 0 Then
                Dim I As Integer = e.RowIndex
                Dim idOb As Integer = CInt(sender.Rows(I).Cells("idObra").Value)
                Dim Ds As String = CStr(sender.Rows(I).Cells("Descripcion").Value)
                Dim oForm As New frmObraEmpleados(idOb, Ds)
                oForm.StartPosition = FormStartPosition.CenterScreen
                oForm.ShowDialog()
            End If
        End If
        If dgObra.Columns(e.ColumnIndex).Name = "clDocumentos" Then
            If e.RowIndex >= 0 Then
                Dim I As Integer = e.RowIndex
                Dim idOb As Integer = CInt(sender.Rows(I).Cells("idObra").Value)
                Dim Ds As String = CStr(sender.Rows(I).Cells("Descripcion").Value)
                Dim oForm As New frmObraDocumentos(idOb, Ds)
                oForm.StartPosition = FormStartPosition.CenterScreen
                oForm.ShowDialog()
            End If
        End If


        Me.Enabled = True
    End Sub

    Private Sub btnMateriales_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMateriales.Click
        ' A materials dialog opens only for a loaded work (txtidObra not empty) whose status value
        ' is "A".
        If txtidObra.Text <> "" Then
            If cbEstatus.SelectedValue = "A" Then
                Dim I As Integer = dgObra.SelectedCells.Item(1).RowIndex
                Dim oForm As New frmObraMateriales(I, txtidObra.Text, txtDescripcion.Text)
                oForm.StartPosition = FormStartPosition.CenterScreen
                oForm.ShowDialog()
            Else
                datos.ShowErrorMessage("No se pueden agregar materiales a una obra cerrada.", DatosEmpresa.Nombre)
            End If
        Else
            datos.ShowErrorMessage("Debe seleccionar la obra.", DatosEmpresa.Nombre)
        End If
    End Sub

    Private Sub btnEliminar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEliminar.Click
        ' The text values are compared to 0 by late-bound conversion, so any nonzero travel
        ' expense or accumulated amount blocks the delete.
        If txtViaticos.Text <> 0 Or txtAcumulado.Text <> 0 Then
            datos.ShowErrorMessage("No se puede eliminar la obra porque tiene gastos asignados.", DatosEmpresa.Nombre)
        Else
            Using conEliminar As New SqlConnection(StringConection)

                Dim sts As Integer = datos.DeleteItem(dgObra, hsFields, strTableName, conEliminar, DatosEmpresa.Nombre)

                ' When DeleteItem returns 1 and the grid is now empty, strOptType is cleared.
                If sts = 1 And dgObra.RowCount = 0 Then
                    strOptType = String.Empty
                End If
            End Using
        End If
    End Sub

    Private Sub btnViaticos_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnViaticos.Click
        Dim oForm As New frmObraViaticos(txtidObra.Text, txtDescripcion.Text)
        oForm.StartPosition = FormStartPosition.CenterScreen
        oForm.ShowDialog()
        ' A form shown with ShowDialog is not disposed when it closes, so it is disposed here
        ' explicitly.
        oForm.Dispose()
        oForm = Nothing
    End Sub

    ''' <summary>
    ''' Works like the contract-date handler but for the real dates, and refreshes txtDiasReales
    ''' through CalculaDiasReales.
    ''' </summary>
    Private Sub txtFechaReal_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFechaFinReal.Leave, txtFechaInicioReal.Leave
        If sender.Text.Trim() <> "/  /" Then
            Try
                If sender.Text.Trim().Replace(" ", "").Length = 10 Then
                    Dim date1 As Date = CDate(sender.Text)
                    txtDiasReales.Text = CalculaDiasReales()
                Else
                    datos.ShowErrorMessage("Formato de fecha no válido.", DatosEmpresa.Nombre)
                    sender.Focus()
                    Exit Sub
                End If
            Catch ex As Exception
                datos.ShowErrorMessage("Formato de fecha no válido.", DatosEmpresa.Nombre)
                sender.Focus()
                Exit Sub
            End Try
        End If
        Dim dias As Integer = 0
        Dim mtxt As MaskedTextBox = DirectCast(sender, MaskedTextBox)
        If txtFechaFinReal.Text.Trim().Replace(" ", "").Length = 10 And txtFechaInicioReal.Text.Trim().Replace(" ", "").Length = 10 Then
            dias = CInt(DateDiff(DateInterval.Day, CDate(txtFechaInicioReal.Text), CDate(txtFechaFinReal.Text)) + 1)
            If dias < 1 Then
                datos.ShowErrorMessage("La fecha inicial no puede ser posterior a la fecha final.", DatosEmpresa.Nombre)
            Else

            End If
        Else
        End If
    End Sub


    Private Sub frmObra_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        Select Case e.KeyData
            ' KeyData must equal exactly Ctrl+T, so the same key with Shift or Alt added does not
            ' match.
            Case Keys.T Or Keys.Control
                btnLimpiar.PerformClick()
                Dim oForm As New frmConvertirCotizacionObra
                oForm.StartPosition = FormStartPosition.CenterScreen
                oForm.ShowDialog()
                ' The form is cleared before the dialog opens. The id is then taken from
                ' vidCotizacion after the dialog closes, so it must be set by the time ShowDialog
                ' returns.
                txtidPresupuesto.Text = vidCotizacion
                oForm = Nothing
                GC.Collect()
        End Select
    End Sub

    Private Sub btnAgregarPresupuesto_Click(sender As System.Object, e As System.EventArgs) Handles btnAgregarPresupuesto.Click
        ' The row gets today's date in day/month/year form and the price text, in that column
        ' order.
        dgPresupuesto.Rows.Add(DateTime.Now.ToString("dd/MM/yyyy"), txtPrecioPresupuesto.Text)
    End Sub

End Class
