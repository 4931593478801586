' Maintains invoice templates for the current company: it lists them in a grid, fills the edit
' controls from a chosen row, and saves or deletes through the shared datos helpers. The Load
' handler must run first, because it builds hsFields and sets strTableName, and the validate,
' create, update, fill, clear and delete helpers all read both. strOptType holds the mode: a grid
' click or navigation key sets it to "U" so the next save updates, and an empty value makes the
' next save insert. After each save or detail edit, the form clears its inputs and runs the search
' again so the grid shows current data.
Imports ClassDatos

Public Class frmPlantillaFacturas
    ''' <summary>
    ''' Table written by the create, update and delete helpers; Load sets it to the same table that
    ''' Buscar selects from.
    ''' </summary>
    Protected strTableName As String = String.Empty
    Protected strOptType As String = String.Empty
    ''' <summary>
    ''' Keyed by control name on this form; each array starts with the matching column name,
    ''' followed by two codes passed unchanged to datos.
    ''' </summary>
    Protected hsFields As Dictionary(Of String, String()) = New Dictionary(Of String, String())()
    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click

        Using cn As New SqlClient.SqlConnection(StringConection)
            Try
                If String.IsNullOrEmpty(strOptType) Then
                    If datos.ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre) Then
                        ' Overwrites any key left from an earlier row selection before the form is
                        ' handed to CreateItem.
                        Me.txtidPlantillaFactura.Text = "0"
                        datos.CreateItem(hsFields, strTableName, Me, cn)

                        ' Limpiar writes the company id back into txtidEmpresa, and Buscar puts
                        ' that value into its WHERE clause, so the reload stays on the current
                        ' company.
                        btnLimpiar.PerformClick()
                        btnBuscar.PerformClick()
                    End If
                ElseIf strOptType = "U" Then
                    If datos.ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre) Then
                        ' Item(1) needs at least two selected cells; with fewer, the call throws
                        ' and the Catch below shows the message. The row index is read before the
                        ' update so the same grid position can be selected again afterwards.
                        Dim intri As Integer = dgPlantillaFactura.SelectedCells.Item(1).RowIndex

                        datos.UpdateItem(dgPlantillaFactura, hsFields, strTableName, Me, cn, DatosEmpresa.Nombre)
                        ' Selecting that row again and refilling from it shows the saved values
                        ' right after the update.
                        dgPlantillaFactura.Rows(intri).Selected = True
                        dgPlantillaFactura.CurrentCell = dgPlantillaFactura.Rows(intri).Cells(0)
                        datos.FillControlsOnSelectRow(dgPlantillaFactura, hsFields, Me)
                        dgPlantillaFactura.Select()

                        btnLimpiar.PerformClick()
                        btnBuscar.PerformClick()
                        ' This runs only after a successful update, so the next save inserts unless a row
                        ' is picked again.
                        strOptType = String.Empty
                    End If
                End If
            Catch ex As Exception
                ' A failure here leaves strOptType unchanged, so pressing save again repeats the
                ' same insert or update.
                MessageBox.Show(ex.Message, DatosEmpresa.Nombre, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End Using
    End Sub

    Private Sub frmDatosNomina33_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.txtidEmpresa.Text = DatosEmpresa.idEmpresa
        ' Each combo is filled before its default is assigned below; SelectedValue only takes
        ' effect when the list already holds that value.
        FillEstatus(Me.cbEstatus)
        FillFormaPago33(Me.cbFormaPago)
        FillMetodoPago33(Me.cbMetodoPago)
        FillusoCFDi(Me.cbUsoCfdi, 13)
        FillCondicionesPago(Me.cbCondicionesPago)


        cbFormaPago.SelectedValue = ContaConfiguracion.idFormaPagoDefault
        cbMetodoPago.SelectedValue = ContaConfiguracion.idMetodoPagoDefault
        cbCondicionesPago.SelectedValue = ContaConfiguracion.idCondicionesPagoDefault


        ' Cleared first because Dictionary.Add throws on a key that is already present.
        Me.hsFields.Clear()
        Me.strTableName = "PantillaFacturas"


        ' The key entry is the only one carrying a different first code from the other seven
        ' fields.
        Me.hsFields.Add("txtidPlantillaFactura", {"idPlantillaFactura", "KA", "V"})
        Me.hsFields.Add("txtidEmpresa", {"idEmpresa", "M", "V"})
        Me.hsFields.Add("txtNombrePlantillaFactura", {"NombrePlantillaFactura", "M", "V"})
        Me.hsFields.Add("cbEstatus", {"Estatus", "M", "V"})
        Me.hsFields.Add("cbFormaPago", {"idFormaPago", "M", "V"})
        Me.hsFields.Add("cbMetodoPago", {"idMetodoPago", "M", "V"})
        Me.hsFields.Add("cbUsoCfdi", {"idUsoCfdi", "M", "V"})
        Me.hsFields.Add("cbCondicionesPago", {"idCondicionesPago", "M", "V"})


        Buscar()
    End Sub
    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        Buscar()
    End Sub
    Private Sub Buscar()
        Using cn As New SqlClient.SqlConnection(StringConection)
            Try
                btnBuscar.Cursor = Cursors.WaitCursor
                Dim strSQL As New Text.StringBuilder
                strSQL.Append("SELECT PF.idPlantillaFactura,PF.idEmpresa,PF.NombrePlantillaFactura,PF.Estatus, PF.idFormaPago,FP.FormaPago, ")
                strSQL.Append("PF.idMetodoPago,MP.MetodoPago, PF.idCondicionesPago, CP.CondicionesPago,PF.idUsoCFDi, USO.UsoCFDi ")
                ' NOLOCK reads can return rows from transactions that have not yet committed.
                strSQL.Append("FROM PantillaFacturas PF  with (NOLOCK) ")
                strSQL.Append("INNER JOIN FormaPago33 FP  with (NOLOCK) on FP.ClaveFormaPago=PF.idFormaPago  ")
                strSQL.Append("INNER JOIN MetodoPago33 MP  with (NOLOCK) on MP.ClaveMetodoPago=PF.idMetodoPago  ")
                ' Only this join is outer, so a template with no matching payment condition still
                ' appears with a null CondicionesPago. Any template without a match in the payment
                ' form, payment method or CFDI use catalogs is dropped.
                strSQL.Append("left outer JOIN CondicionesPago CP  with (NOLOCK) on CP.idCondicionesPago=PF.idCondicionesPago  ")
                strSQL.Append("INNER JOIN CatalogoUsoCFDi USO  with (NOLOCK) on USO.ClaveUsoCFDi=PF.idUsoCFDi  ")
                strSQL.Append("WHERE PF.idEmpresa = ")
                strSQL.Append(Me.txtidEmpresa.Text)
                If Me.txtNombrePlantillaFactura.Text.Trim().Length > 0 Then
                    strSQL.Append(" AND PF.NombrePlantillaFactura like '%")
                    ' Single quotes are doubled, so O'Hara becomes O''Hara inside the literal; the
                    ' surrounding % signs match the trimmed text anywhere in the name.
                    strSQL.Append(Me.txtNombrePlantillaFactura.Text.Trim().Replace("'", "''")).Append("%' ")
                End If

                Me.dgPlantillaFactura.DataSource = datos.LoadDataSet(strSQL.ToString(), cn)

                ' These names must match the SELECT aliases exactly; a missing column throws and
                ' ends in the Catch below.
                dgPlantillaFactura.Columns("idPlantillaFactura").Visible = False
                dgPlantillaFactura.Columns("idEmpresa").Visible = False
                dgPlantillaFactura.Columns("idFormaPago").Visible = False
                dgPlantillaFactura.Columns("idMetodoPago").Visible = False
                dgPlantillaFactura.Columns("idCondicionesPago").Visible = False
                dgPlantillaFactura.Columns("idUsoCFDi").Visible = False
                dgPlantillaFactura.Columns("NombrePlantillaFactura").HeaderText = "Nombre"
                dgPlantillaFactura.Columns("NombrePlantillaFactura").Width = 200
                dgPlantillaFactura.Columns("FormaPago").Width = 200
                dgPlantillaFactura.Columns("MetodoPago").Width = 200
                dgPlantillaFactura.Columns("CondicionesPago").Width = 200
                dgPlantillaFactura.Columns("UsoCFDi").Width = 200

                ' No row appears chosen after a reload, but strOptType is not touched here.
                dgPlantillaFactura.ClearSelection()
                strSQL = Nothing
            Catch ex As Exception
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                ' Runs on success and on error, so the button never keeps the wait cursor.
                Me.btnBuscar.Cursor = Cursors.Hand
            End Try
        End Using
    End Sub

    Private Sub Limpiar()
        ' AddItem prepares the controls for a new entry; the company id is written again
        ' afterwards so searches and inserts keep using it.
        datos.AddItem(dgPlantillaFactura, hsFields, Me)
        strOptType = String.Empty
        Me.txtidEmpresa.Text = DatosEmpresa.idEmpresa
        Me.txtNombrePlantillaFactura.Focus()
    End Sub
    Private Sub btnLimpiar_Click(sender As Object, e As EventArgs) Handles btnLimpiar.Click
        Limpiar()
    End Sub

    Private Sub dgNomina_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgPlantillaFactura.CellClick
        Try
            ' An empty grid has no row to copy, so nothing happens and the mode stays unchanged.
            If Me.dgPlantillaFactura.RowCount > 0 Then
                datos.FillControlsOnSelectRow(sender, hsFields, Me)
                Me.txtidEmpresa.Text = DatosEmpresa.idEmpresa
                strOptType = "U"
            End If
        Catch ex As Exception
            datos.ShowErrorMessage(ex.Message + ex.StackTrace, DatosEmpresa.Nombre)
        End Try
    End Sub
    Private Sub dgNomina_KeyUp(sender As Object, e As KeyEventArgs) Handles dgPlantillaFactura.KeyUp
        Dim intArrowCode As Integer
        Try
            If CType(sender, DataGridView).RowCount > 0 Then
                intArrowCode = e.KeyValue
                ' KeyUp fires after the key has already moved the current row, so the controls
                ' follow the newly reached row.
                If intArrowCode = Keys.Up Or intArrowCode = Keys.Down Or intArrowCode = Keys.Enter Or intArrowCode = Keys.PageUp Or intArrowCode = Keys.PageDown Then
                    datos.FillControlsOnSelectRow(sender, hsFields, Me)
                    Me.txtidEmpresa.Text = DatosEmpresa.idEmpresa
                    strOptType = "U"
                End If
            End If
        Catch ex As Exception
            datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        End Try
    End Sub
    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub dgNomina_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgPlantillaFactura.CellContentClick
        ' The form stays disabled while the detail dialog is handled; Finally enables it again
        ' even on error.
        Me.Enabled = False
        Try
        ' Index checks exclude header cells, which report -1.
        If e.ColumnIndex >= 0 AndAlso dgPlantillaFactura.Columns(e.ColumnIndex).Name = "clBtnDetalle" Then
            If e.RowIndex >= 0 Then
                Dim intRow As Integer = e.RowIndex
                Dim frmDialogo As New frmFacturaPlantillaDetalle(sender.Rows(intRow).Cells("idPlantillaFactura").Value)
                Dim intri As Integer
                frmDialogo.StartPosition = FormStartPosition.CenterScreen
                frmDialogo.ShowDialog()
                ' The index is read after the dialog closes and is applied to the reloaded grid.
                ' If the rows come back in a different order, it selects whichever row now sits at
                ' that position.
                intri = dgPlantillaFactura.SelectedCells.Item(1).RowIndex
                Limpiar()
                Buscar()
                dgPlantillaFactura.Rows(intri).Selected = True
                dgPlantillaFactura.CurrentCell = dgPlantillaFactura.Rows(intri).Cells(0)
                datos.FillControlsOnSelectRow(dgPlantillaFactura, hsFields, Me)
                dgPlantillaFactura.Select()
            End If
        End If
        Catch ex As Exception
            datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        Finally
            Me.Enabled = True
        End Try
    End Sub

    Private Sub btnEliminar_Click(sender As Object, e As EventArgs) Handles btnEliminar.Click
        Using cn As New SqlClient.SqlConnection(StringConection)

            Dim intResult As Integer

            ' The mode resets only when DeleteItem returns 1 and the grid is left empty. Otherwise
            ' a following save still updates.
            intResult = datos.DeleteItem(Me.dgPlantillaFactura, hsFields, strTableName, cn, DatosEmpresa.Nombre)
            If intResult = 1 And dgPlantillaFactura.RowCount = 0 Then
                strOptType = String.Empty
            End If
        End Using
    End Sub


End Class
