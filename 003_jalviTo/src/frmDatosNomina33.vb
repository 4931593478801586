Imports ClassDatos.datos
''' <summary>
''' Maintains the payroll headers stored in table NOMINA for the current company. It lists them in
''' dgNomina. Selecting a row loads it into the edit controls and switches to update mode. Saving
''' inserts or updates through the shared helpers, driven by the control-to-column map built in
''' Load. Deleting is refused once any receipt has a UUID.
''' </summary>
Public Class frmDatosNomina33

    ''' <summary>
    ''' Set to "NOMINA" in Load and passed to CreateItem, UpdateItem and DeleteItem.
    ''' </summary>
    Protected strTableName As String = String.Empty
    ''' <summary>
    ''' Empty means the next save inserts a new row; "U" means it updates the selected row. Row
    ''' selection sets it, and Limpiar and a finished update clear it.
    ''' </summary>
    Protected strOptType As String = String.Empty
    ''' <summary>
    ''' Set when the payment date box is left while both period dates are complete. While True,
    ''' leaving the final date no longer copies it into the payment date. Save and Limpiar reset it.
    ''' </summary>
    Private seCambioFechaPago As Boolean = False
    ''' <summary>
    ''' The key is a control name. The value is {column name, flag, type code}, and the shared
    ''' helpers read the flag and type code.
    ''' </summary>
    Protected hsFields As New Generic.Dictionary(Of String, String())
    ''' <summary>
    ''' True while Load runs, so that filling cbOrigenRecurso does not toggle the amount controls.
    ''' </summary>
    Private cargando As Boolean = False

    Private Sub txtNumDiasPagados_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtNumDiasPagados.KeyPress
        ' Keystroke filtering is left to NumConFracRadTextBox; the cast fails if the sender is not
        ' a RadTextBox.
        NumConFracRadTextBox(CType(sender, Telerik.WinControls.UI.RadTextBox), e)
    End Sub

    ''' <summary>
    ''' Returns True only when all three date boxes hold exactly 10 characters, each parses as a
    ''' date, and days paid converts to a nonzero number. Any conversion error falls into the Catch
    ''' and yields False.
    ''' </summary>
    Private Function ValidaFechas() As Boolean
        Dim Valido As Boolean = True
        'Verifica longitud del texto
        If Not (txtFechaFinalPago.Text.Length = 10) Or Not (txtFechaInicialPago.Text.Length = 10) Or _
                    Not (txtFechaPago.Text.Length = 10) Then
            Valido = False
            Return Valido
        End If
        'Verifica si fechas son valida
        Try
            Dim myDate As Date

            ' The parsed values are discarded; each CDate is there only to throw on an unreadable
            ' date.
            myDate = CDate(txtFechaPago.Text)
            myDate = CDate(txtFechaInicialPago.Text)
            myDate = CDate(txtFechaFinalPago.Text)
            Dim NumDias As Double
            ' Implicit String-to-Double conversion; an empty or non-numeric box throws and is
            ' caught below.
            NumDias = txtNumDiasPagados.Text
            ' Only zero is rejected here; a negative count passes this check.
            If NumDias = 0 Then Valido = False
        Catch ex As Exception
            Valido = False
        End Try
        Return Valido
    End Function

    Private Sub txtFechaInicialPago_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFechaInicialPago.Enter _
    , txtFechaFinalPago.Enter, txtFechaPago.Enter
        ' Late-bound call, which works because all three handled controls are masked text boxes.
        sender.SelectAll()
    End Sub

    Private Sub txtFechaInicialPago_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFechaInicialPago.Leave _
    , txtFechaFinalPago.Leave, txtFechaPago.Leave
        Dim NumDiasPagados As Integer
        Dim maskedText As MaskedTextBox
        Dim fechaValida As Date

        ' A blank box trims to "/  /" and skips validation, so an empty date is accepted on leave.
        If sender.Text.Trim <> "/  /" Then
            Try
                ' Removing spaces makes a partly typed date shorter than 10, so it is rejected
                ' before CDate. A full but impossible date reaches the Catch instead. Either way
                ' focus returns to the box.
                If sender.Text.Trim.Replace(" ", "").Length = 10 Then
                    fechaValida = CDate(sender.Text)
                Else
                    ShowErrorMessage("Formato de fecha no válido.", DatosEmpresa.Nombre)
                    sender.Focus()
                    Exit Sub
                End If
            Catch ex As Exception
                ShowErrorMessage("Formato de fecha no válido.", DatosEmpresa.Nombre)
                sender.Focus()
                Exit Sub
            End Try
        End If

        NumDiasPagados = 0
        maskedText = CType(sender, MaskedTextBox)

        If txtFechaFinalPago.Text.Trim.Replace(" ", "").Length = 10 And _
                    txtFechaInicialPago.Text.Trim.Replace(" ", "").Length = 10 Then
            ' Inclusive day count. With an initial date on day 1 and a final date on day 15 of the
            ' same month, DateDiff gives 14, plus 1 is 15; equal dates give 1.
            NumDiasPagados = DateDiff(DateInterval.Day, CDate(txtFechaInicialPago.Text), CDate(txtFechaFinalPago.Text)) + 1
            If NumDiasPagados <= 0 Then
                ShowErrorMessage("La fecha inicial no puede ser posterior a la fecha final.", DatosEmpresa.Nombre)
                ' Leaving here also skips the copy of the final date into the payment date below.
                Exit Sub
            Else
                txtNumDiasPagados.Text = NumDiasPagados
                ' The flag is set only when the payment date is left while the period is complete;
                ' leaving it with an incomplete period does not set it.
                If maskedText.Name = "txtFechaPago" Then
                    seCambioFechaPago = True
                End If
            End If
        End If
        ' Runs even when the period dates are incomplete, so the final date is offered as the
        ' payment date until the user edits the payment date.
        If maskedText.Name = "txtFechaFinalPago" And Not seCambioFechaPago Then
            txtFechaPago.Text = maskedText.Text
        End If
    End Sub

    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        ' The checks run in this order: ValidaFechas, origin when SNCF is "1", final not before
        ' initial, periodicity chosen, then the extraordinary-payroll rule. The first failure
        ' stops the save.
        If ValidaFechas() Then
            If ContaConfiguracion.SNCF = "1" And cbOrigenRecurso.SelectedValue = "" Then
                ShowErrorMessage("Debe seleccionar origen del recurso.", DatosEmpresa.Nombre)
                Exit Sub
            End If
            If CDate(txtFechaFinalPago.Text) < CDate(txtFechaInicialPago.Text) Then
                ShowErrorMessage("La fecha final no puede ser menor que la inicial.", DatosEmpresa.Nombre)
                Exit Sub
            End If
            If cbPeriodicidadPago.SelectedValue = 0 Then
                ShowErrorMessage("Debe seleccionar la periodicidad de pago.", DatosEmpresa.Nombre)
                Exit Sub
            End If
            ' For type "E" the periodicity's display text must contain "99", the entry the message
            ' calls Otra.
            If cbTipoNomina.SelectedValue = "E" And Not cbPeriodicidadPago.Text.Contains("99") Then
                ShowErrorMessage("Nómina extraordinaria la periodicidad de pago es Otra.", DatosEmpresa.Nombre)
                Exit Sub
            End If
            Using Conn As New SqlClient.SqlConnection(StringConection)
                Try
                    ' Insert path: the id box is set to "0" before CreateItem. The PerformClick
                    ' calls then clear the form and reload the grid.
                    If String.IsNullOrEmpty(strOptType) Then
                        If ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre) Then
                            Me.txtidNomina.Text = "0"
                            CreateItem(hsFields, strTableName, Me, Conn)
                            btnLimpiar.PerformClick()
                            btnBuscar.PerformClick()
                        End If
                    ElseIf strOptType = "U" Then
                        If ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre) Then
                            ' The row index is captured before the update so the row can be
                            ' reselected afterwards. SelectedCells(1) throws if fewer than two
                            ' cells are selected, and the Catch below then reports it.
                            Dim Row As Integer = dgNomina.SelectedCells(1).RowIndex
                            UpdateItem(dgNomina, hsFields, strTableName, Me, Conn, DatosEmpresa.Nombre)
                            dgNomina.Rows(Row).Selected = True
                            dgNomina.CurrentCell = dgNomina.Rows(Row).Cells(0)
                            FillControlsOnSelectRow(dgNomina, hsFields, Me)
                            dgNomina.Select()
                            btnLimpiar.PerformClick()
                            btnBuscar.PerformClick()
                            strOptType = String.Empty
                        End If
                    End If
                Catch ex As Exception
                    ' Helper and database errors are shown here; seCambioFechaPago is still reset
                    ' after the Using block.
                    MessageBox.Show(ex.Message, DatosEmpresa.Nombre, MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Try
            End Using
            ' Reached whether or not ValidateInfo passed, but only when ValidaFechas succeeded.
            seCambioFechaPago = False
        Else
            ShowErrorMessage("Verifique la información", DatosEmpresa.Nombre)
        End If
    End Sub

    Private Sub frmDatosNomina33_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Raised first so the combo fills below do not trigger the origin handler's visibility
        ' logic.
        cargando = True
        If ContaConfiguracion.SNCF = "1" Then
            lblOrigenRecurso.Visible = True
            cbOrigenRecurso.Visible = True
        Else
            lblOrigenRecurso.Visible = False
            cbOrigenRecurso.Visible = False
        End If

        ' A 13-character RFC is the individual taxpayer form, whose CURP has 18 characters.
        ' cargando is cleared before closing so the guard is not left set.
        If ContaConfiguracion.TieneNomina = "1" And DatosEmpresa.RFC.Length = 13 And Not DatosEmpresa.CURP.Length = 18 Then
            ShowErrorMessage("La CURP es obligatoria para persona física.", DatosEmpresa.Nombre)
            cargando = False
            Me.Close()
            Exit Sub
        End If

        seCambioFechaPago = False
        Me.txtidEmpresa.Text = DatosEmpresa.idEmpresa
        FillTipoNomina(cbTipoNomina)
        FillNominaPeriodicidadPago(cbPeriodicidadPago)
        FillOrigenRecurso(cbOrigenRecurso)

        ' Dictionary.Add throws on a duplicate key, so clearing keeps this registration
        ' repeatable.
        hsFields.Clear()
        strTableName = "NOMINA"

        hsFields.Add("txtIdNomina", {"idNomina", "KA", "V"})
        hsFields.Add("txtidEmpresa", {"idEmpresa", "M", "V"})
        hsFields.Add("txtDescripcion", {"Descripcion", "M", "V"})
        hsFields.Add("txtNumDiasPagados", {"NumDiasPagados", "M", "V"})
        hsFields.Add("txtFechaInicialPago", {"FechaInicialPago", "M", "D"})
        hsFields.Add("txtFechaFinalPago", {"FechaFinalPago", "M", "D"})
        hsFields.Add("txtFechaPago", {"FechaPago", "M", "D"})
        hsFields.Add("cbTipoNomina", {"idTipoNomina", "", "V"})
        hsFields.Add("cbPeriodicidadPago", {"idPeriodicidadPago", "", "V"})
        hsFields.Add("cbOrigenRecurso", {"idOrigenRecurso", "", "V"})
        hsFields.Add("txtPrecioMontoRecursoPropio", {"MontoRecursoPropio", "", "V"})

        ' The grid is loaded while cargando is still True, and only after hsFields is complete.
        Buscar()
        cargando = False
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        Buscar()
    End Sub

    ''' <summary>
    ''' Builds the query for this company's payrolls. Each row carries a count of employee-detail
    ''' rows and a count of movements with a non-empty UUID (Timbrados). Description and payment
    ''' date filters are optional. The result is then bound and the columns formatted by their alias
    ''' names.
    ''' </summary>
    Private Sub Buscar()
        Using Conn As New SqlClient.SqlConnection(StringConection)
            Try
                btnBuscar.Cursor = Cursors.WaitCursor
                Dim strQuery As New System.Text.StringBuilder
                strQuery.Append("SELECT (select count(0) from NOMINA_DetalleEmpleados where idNomina=N.idNomina) as CantidadEmpleados,  ")
                strQuery.Append("(select count(0) from NOMINA_Movimientos where idNomina=N.idNomina and isnull(UUID,'') <> '') as Timbrados,")
                strQuery.Append("N.idNomina  ,N.idEmpresa ,N.Descripcion  ,N.FechaInicialPago  ,N.FechaFinalPago  , ")
                strQuery.Append("N.NumDiasPagados  ,N.FechaPago ,  ")
                ' The isnull defaults ('O', 0, '', 0) put values instead of nulls into these grid
                ' cells.
                strQuery.Append("isnull(N.idTipoNomina,'O') as idtipoNomina, isnull(N.idPeriodicidadPago,0) as idPeriodicidadPago, ")
                strQuery.Append("isnull(N.idOrigenRecurso,'') as idOrigenRecurso, isnull(N.MontoRecursoPropio,0) as MontoRecursoPropio ")
                strQuery.Append("FROM NOMINA N with (NOLOCK)  ")
                strQuery.Append("INNER JOIN Empresa E  with (NOLOCK) ON E.idEmpresa = N.idEmpresa ")
                strQuery.Append("WHERE N.idEmpresa = ")
                ' The company id comes from txtidEmpresa, which Load and Limpiar fill from
                ' DatosEmpresa.
                strQuery.Append(txtidEmpresa.Text)
                If txtDescripcion.Text.Trim.Length > 0 Then
                    strQuery.Append(" AND N.Descripcion like '%")
                    ' Single quotes are doubled so the LIKE literal stays intact; a text such as
                    ' A'B becomes A''B.
                    strQuery.Append(txtDescripcion.Text.Trim.Replace("'", "''")).Append("%' ")
                End If
                ' The date filter is added only when the box holds something after LimpiarFecha. A
                ' partial date makes CDate throw, and the Catch shows that message.
                If LimpiarFecha(txtFechaPago.Text).Trim.Length > 0 Then
                    strQuery.Append(" AND N.FechaPago = '")
                    strQuery.Append(FechaISO(CStr(CDate(txtFechaPago.Text)))).Append("' ")
                End If
                strQuery.Append(" ORDER BY N.FechaPago")

                Me.dgNomina.DataSource = LoadDataSet(strQuery.ToString, Conn)

                ' These names must match the aliases in the SELECT, including the lowercase t in
                ' idtipoNomina used below.
                Me.dgNomina.Columns.Item("idNomina").Visible = False
                Me.dgNomina.Columns.Item("idEmpresa").Visible = False
                Me.dgNomina.Columns.Item("idPeriodicidadPago").Visible = False
                If ContaConfiguracion.SNCF = "1" Then
                    Me.dgNomina.Columns.Item("idOrigenRecurso").Visible = True
                    Me.dgNomina.Columns.Item("MontoRecursoPropio").Visible = True
                Else
                    Me.dgNomina.Columns.Item("idOrigenRecurso").Visible = False
                    Me.dgNomina.Columns.Item("MontoRecursoPropio").Visible = False
                End If

                Me.dgNomina.Columns("NumDiasPagados").HeaderText = "Núm días"
                Me.dgNomina.Columns("Descripcion").HeaderText = "Descripción"
                Me.dgNomina.Columns("FechaInicialPago").HeaderText = "Fecha Inicial"
                Me.dgNomina.Columns("FechaFinalPago").HeaderText = "Fecha Final"
                Me.dgNomina.Columns("FechaPago").HeaderText = "Fecha Pago"
                Me.dgNomina.Columns("CantidadEmpleados").HeaderText = "Recibos"
                Me.dgNomina.Columns("idtipoNomina").HeaderText = "Tipo"

                Me.dgNomina.Columns("CantidadEmpleados").Width = 50
                Me.dgNomina.Columns("Timbrados").Width = 50

                Me.dgNomina.Columns("NumDiasPagados").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                Me.dgNomina.Columns("FechaPago").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                Me.dgNomina.Columns("FechaInicialPago").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                Me.dgNomina.Columns("FechaFinalPago").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

                ' No row appears selected after a reload; strOptType is not touched here.
                Me.dgNomina.ClearSelection()
                strQuery = Nothing
            Catch ex As Exception
                ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                ' The cursor is restored even when the query fails.
                btnBuscar.Cursor = Cursors.Hand
            End Try
        End Using
    End Sub

    Private Sub Limpiar()
        ' Resets the controls through AddItem, then returns the form to insert mode.
        AddItem(dgNomina, hsFields, Me)
        strOptType = String.Empty
        seCambioFechaPago = False
        ' Restored because Buscar's WHERE clause and the saved idEmpresa column both read this
        ' box.
        Me.txtidEmpresa.Text = DatosEmpresa.idEmpresa
        txtDescripcion.Focus()
    End Sub

    Private Sub btnLimpiar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLimpiar.Click
        Limpiar()
    End Sub

    Private Sub dgNomina_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgNomina.CellClick
        Try
            If dgNomina.RowCount > 0 Then
                ' Loads the clicked row into the mapped controls and switches saves to update
                ' mode.
                FillControlsOnSelectRow(CType(sender, System.Windows.Forms.DataGridView), hsFields, Me)
                Me.txtidEmpresa.Text = DatosEmpresa.idEmpresa
                strOptType = "U"
            End If
        Catch ex As Exception
            ShowErrorMessage(ex.Message & ex.StackTrace, DatosEmpresa.Nombre)
        End Try
    End Sub

    Private Sub dgNomina_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgNomina.KeyUp
        Try
            If CType(sender, System.Windows.Forms.DataGridView).RowCount > 0 Then
                Select Case e.KeyValue
                    ' Only navigation keys reload the controls. KeyUp fires after the grid has
                    ' moved, so the controls follow the new current row.
                    Case Keys.Up, Keys.Down, Keys.Enter, Keys.PageUp, Keys.PageDown
                        FillControlsOnSelectRow(CType(sender, System.Windows.Forms.DataGridView), hsFields, Me)
                        Me.txtidEmpresa.Text = DatosEmpresa.idEmpresa
                        strOptType = "U"
                End Select
            End If
        Catch ex As Exception
            ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        End Try
    End Sub

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub dgNomina_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgNomina.CellContentClick
        ' The form stays disabled while the employee dialog is open and is re-enabled at the end
        ' whatever column was clicked.
        Me.Enabled = False
        If dgNomina.Columns(e.ColumnIndex).Name = "clBtnEmpleados" Then
            If e.RowIndex >= 0 Then
                Dim row As Integer = e.RowIndex
                Dim frmEmpleado As frmNominaDetalleEmpleados33
                Dim intRowIndex As Integer
                ' The dialog receives the row's idNomina and Descripcion.
                frmEmpleado = New frmNominaDetalleEmpleados33(CInt(sender.Rows(row).Cells("idNomina").Value), CStr(sender.Rows(row).Cells("Descripcion").Value))
                frmEmpleado.StartPosition = FormStartPosition.CenterScreen
                frmEmpleado.ShowDialog()
                ' The row index is read before Limpiar and Buscar, since the reload clears the
                ' selection. The same index is reselected, which assumes the row keeps its
                ' position in the FechaPago order.
                intRowIndex = dgNomina.SelectedCells(1).RowIndex
                Limpiar()
                Buscar()
                dgNomina.Rows(intRowIndex).Selected = True
                dgNomina.CurrentCell = dgNomina.Rows(intRowIndex).Cells(0)
                FillControlsOnSelectRow(dgNomina, hsFields, Me)
                dgNomina.Select()
            End If
        End If
        Me.Enabled = True
    End Sub

    Private Sub btnEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEliminar.Click
        ' The row is read from the second selected cell, so at least two must be selected.
        If dgNomina.SelectedCells.Count < 2 Then Exit Sub
        Dim idNomina As String
        Dim Row As Integer = dgNomina.SelectedCells(1).RowIndex
        ' A payroll with any receipt that has a UUID cannot be deleted.
        If dgNomina.Rows(Row).Cells("Timbrados").Value <> "0" Then
            ShowErrorMessage("No se puede eliminar esta nómina ya que tiene recibos timbrados.", DatosEmpresa.Nombre)
            Exit Sub
        End If

        ' The id is captured before DeleteItem, since the grid row may change afterwards.
        idNomina = CStr(dgNomina.Rows(Row).Cells("idNomina").Value)

        Using Conn As New SqlClient.SqlConnection(StringConection)
            Dim affectedRows As Integer = DeleteItem(dgNomina, hsFields, strTableName, Conn, DatosEmpresa.Nombre)
            If affectedRows = 1 Then
                ' Movements are removed only when exactly one NOMINA row was deleted.
                EjecutarQuerySinResultados("Delete from NOMINA_Movimientos where isnull(idNomina,0) <> 0 and idNomina= " & idNomina)
            End If
            ' Update mode is dropped only when the grid is left empty.
            If affectedRows = 1 And dgNomina.RowCount = 0 Then
                strOptType = String.Empty
            End If
        End Using
    End Sub

    Private Sub cbOrigenRecurso_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbOrigenRecurso.SelectedIndexChanged
        ' Ignored during Load. When SNCF is not "1" the amount controls keep whatever visibility
        ' they had.
        If cargando Then Exit Sub
        If ContaConfiguracion.SNCF = "1" Then
            ' Only origin "IM" shows the own-resource amount box.
            If cbOrigenRecurso.SelectedValue = "IM" Then
                lblMontoRecurso.Visible = True
                txtPrecioMontoRecursoPropio.Visible = True
            Else
                lblMontoRecurso.Visible = False
                txtPrecioMontoRecursoPropio.Visible = False
            End If
        End If
    End Sub
End Class
