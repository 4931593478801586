' Validates, saves, deletes and browses employee records on this form. The save button checks
' payroll fields that depend on the regime, then the address selections and the RFC and CURP
' patterns, and only then hands the controls to datos for an insert or an update. Grid clicks and
' navigation keys refill the controls from the chosen row. strOptType is shared state: empty means
' the next save inserts, and "U" means it updates; loading a row sets it to "U". HuboCambios is
' set by text edits and cleared after a save, a delete or a row load, while the cargando flag
' keeps the country, state and regime combo handlers idle.
Partial Public Class frmEmpleados
    Inherits Telerik.WinControls.UI.ShapedForm

    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click

        ' Blank salary boxes become "0" first so that the CDbl comparisons below always get a
        ' number; an empty box therefore counts as a zero salary.
        If txtPrecioSalarioBaseCotApor.Text = "" Then
            txtPrecioSalarioBaseCotApor.Text = "0"
        End If
        If txtPrecioSalarioDiarioIntegrado.Text = "" Then
            txtPrecioSalarioDiarioIntegrado.Text = "0"
        End If

        ' A default date shown as 01/01/0001 or 01/01/1900 is reset to the empty mask text "  /
        ' /", which the checks below treat as no date entered.
        If txtFechaInicioRelLaboral.Text = "01/01/0001" Or txtFechaInicioRelLaboral.Text = "01/01/1900" Then
            txtFechaInicioRelLaboral.Text = "  /  /"
        End If


        ' The first two characters of the regime text pick one of two rule sets. Regimes 02, 03
        ' and 04 require a contract code from 01 to 08, a social security number, a start date, a
        ' nonzero job risk and workday type, and nonzero salaries. Any other regime requires the
        ' reverse: contract 09, 10 or 99 and all of those fields empty or zero. For example,
        ' regime "02" with contract "10" fails the first check.
        If cbTipoRegimen.Text.Substring(0, 2) = "02" Or cbTipoRegimen.Text.Substring(0, 2) = "03" Or cbTipoRegimen.Text.Substring(0, 2) = "04" Then

            ' Each check shows its message, moves focus to the offending control and leaves the
            ' handler, so only the first broken rule is reported and nothing is saved.
            If cbTipoContrato.Text.Substring(0, 2) = "09" Or cbTipoContrato.Text.Substring(0, 2) = "10" Or cbTipoContrato.Text.Substring(0, 2) = "99" Then
                datos.ShowErrorMessage("El tipo de contrato debe estar entre 01 y 08.", DatosEmpresa.Nombre)
                cbTipoContrato.Focus()
                Exit Sub
            End If

            If txtNumSeguridadSocial.Text.Length = 0 Then
                datos.ShowErrorMessage("Debe capturar el numero de seguridad social.", DatosEmpresa.Nombre)
                txtNumSeguridadSocial.Focus()
                Exit Sub
            End If

            If txtFechaInicioRelLaboral.Text = "  /  /" Then
                datos.ShowErrorMessage("Debe capturar la fecha de inicio de relación laboral.", DatosEmpresa.Nombre)
                txtFechaInicioRelLaboral.Focus()
                Exit Sub
            End If

            If cbRiesgoPuesto.SelectedValue = 0 Then
                datos.ShowErrorMessage("Debe capturar el riesgo del puesto.", DatosEmpresa.Nombre)
                cbRiesgoPuesto.Focus()
                Exit Sub
            End If

            If cbTipoJornada.SelectedValue = 0 Then
                datos.ShowErrorMessage("Debe capturar el tipo de jornada.", DatosEmpresa.Nombre)
                cbTipoJornada.Focus()
                Exit Sub
            End If

            If CDbl(txtPrecioSalarioBaseCotApor.Text) = 0 Then
                datos.ShowErrorMessage("Debe capturar el salario base cotización.", DatosEmpresa.Nombre)
                txtPrecioSalarioBaseCotApor.Focus()
                Exit Sub
            End If

            If CDbl(txtPrecioSalarioDiarioIntegrado.Text) = 0 Then
                datos.ShowErrorMessage("Debe capturar el salario diario integrado.", DatosEmpresa.Nombre)
                txtPrecioSalarioDiarioIntegrado.Focus()
                Exit Sub
            End If

        Else
            ' The contract prefix is compared against each listed code in turn; a prefix not in
            ' the list, such as "09", passes this check.
            If cbTipoContrato.Text.Substring(0, 2) = "01" _
                Or cbTipoContrato.Text.Substring(0, 2) = "02" _
                Or cbTipoContrato.Text.Substring(0, 2) = "03" _
                Or cbTipoContrato.Text.Substring(0, 2) = "04" _
                Or cbTipoContrato.Text.Substring(0, 2) = "05" _
                Or cbTipoContrato.Text.Substring(0, 2) = "06" _
                Or cbTipoContrato.Text.Substring(0, 2) = "07" _
                Or cbTipoContrato.Text.Substring(0, 2) = "08" Then

                datos.ShowErrorMessage("El tipo de contrato debe ser 09 ó 10 ó 99.", DatosEmpresa.Nombre)
                cbTipoContrato.Focus()
                Exit Sub
            End If

            If txtNumSeguridadSocial.Text.Length <> 0 Then
                datos.ShowErrorMessage("NO debe capturar el numero de seguridad social.", DatosEmpresa.Nombre)
                txtNumSeguridadSocial.Focus()
                Exit Sub
            End If

            If txtFechaInicioRelLaboral.Text <> "  /  /" Then
                datos.ShowErrorMessage("No debe capturar la fecha de inicio de relación laboral.", DatosEmpresa.Nombre)
                txtFechaInicioRelLaboral.Focus()
                Exit Sub
            End If

            If cbRiesgoPuesto.SelectedValue <> 0 Then
                datos.ShowErrorMessage("No debe capturar el riesgo del puesto.", DatosEmpresa.Nombre)
                cbRiesgoPuesto.Focus()
                Exit Sub
            End If

            If cbTipoJornada.SelectedValue <> 0 Then
                datos.ShowErrorMessage("No debe capturar el tipo de jornada.", DatosEmpresa.Nombre)
                cbTipoJornada.Focus()
                Exit Sub
            End If

            If CDbl(txtPrecioSalarioBaseCotApor.Text) <> 0 Then
                datos.ShowErrorMessage("No debe capturar el salario base cotización.", DatosEmpresa.Nombre)
                txtPrecioSalarioBaseCotApor.Focus()
                Exit Sub
            End If

            If CDbl(txtPrecioSalarioDiarioIntegrado.Text) <> 0 Then
                datos.ShowErrorMessage("No debe capturar el salario diario integrado.", DatosEmpresa.Nombre)
                txtPrecioSalarioDiarioIntegrado.Focus()
                Exit Sub
            End If
        End If

        ' These checks run in order, and only the first failing one shows a message. Unlike the
        ' regime checks they do not exit, but the save in the final Else is reached only when all
        ' of them pass. A combo value of "0" means nothing is selected.
        If cbPais.SelectedValue = "0" Then
            datos.ShowErrorMessage("Seleccione país.", DatosEmpresa.Nombre)
        ElseIf cbEstado.SelectedValue = "0" Then
            datos.ShowErrorMessage("Seleccione estado.", DatosEmpresa.Nombre)
        ElseIf cbClaveEntFed.SelectedValue = "0" Then
            datos.ShowErrorMessage("Seleccione entidad federativa donde el empleado presta servicio.", DatosEmpresa.Nombre)
        ElseIf Not System.Text.RegularExpressions.Regex.IsMatch(txtRFC.Text, "^[A-ZÑ&]{3,4}[0-9]{2}[0-1][0-9][0-3][0-9][A-Z0-9][A-Z0-9][0-9A-Z]$") Then
            MessageBox.Show("Teclee un RFC valido", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtRFC.Focus()
        ElseIf Not System.Text.RegularExpressions.Regex.IsMatch(txtCURP.Text, "^[A-Z][AEIOUX][A-Z]{2}[0-9]{2}[0-1][0-9][0-3][0-9][MH][A-Z]{2}[BCDFGHJKLMNÑPQRSTVWXYZ]{3}[0-9A-Z][0-9]$") Then
            MessageBox.Show("Teclee un CURP valido", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtCURP.Focus()
        Else
            ' The bank account check runs only after every field rule above has passed, and a
            ' False result stops the save here.
            If Not ValidaCuentaBanco() Then Return

            Try
                Dim _guardado As Boolean = False
                Using _sqlConn As New SqlClient.SqlConnection(StringConection)
                    ' An empty strOptType means a new record: txtidEmpleado is set to "0" before
                    ' CreateItem reads the controls listed in hsFields, and btnBuscar's click
                    ' handler runs afterwards.
                    If String.IsNullOrEmpty(strOptType) Then
                        If datos.ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre) Then
                            txtidEmpleado.Text = "0"
                            datos.CreateItem(hsFields, strTableName, Me, _sqlConn)
                            _guardado = True
                            btnBuscar.PerformClick()
                        End If
                    ElseIf strOptType = "U" Then
                        If datos.ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre) Then
                            ' The selected row index is captured before UpdateItem so the same row
                            ' can be reselected afterwards, made current and reloaded into the
                            ' controls.
                            Dim intRow As Integer = dgEmpleados.SelectedCells.Item(1).RowIndex

                            datos.UpdateItem(dgEmpleados, hsFields, strTableName, Me, _sqlConn, DatosEmpresa.Nombre)
                            _guardado = True

                            dgEmpleados.Rows(intRow).Selected = True
                            dgEmpleados.CurrentCell = dgEmpleados.Rows(intRow).Cells(0)
                            datos.FillControlsOnSelectRow(dgEmpleados, hsFields, Me)
                            dgEmpleados.Select()
                        End If
                    End If
                End Using

                ' This runs only when no exception was thrown and a record was saved. The Catch
                ' leaves HuboCambios as it was.
                If _guardado Then HuboCambios = False

            Catch ex As Exception
                ' Database errors are recognised by the index names idx_EmpleadoNumero and
                ' idx_EmpleadoRFC in the message to show a specific duplicate text; any other
                ' exception shows its own message.
                If InStr(ex.Message, "idx_EmpleadoNumero") > 0 Then
                    datos.ShowErrorMessage("Número de empleado ya existe.", DatosEmpresa.Nombre)
                ElseIf InStr(ex.Message, "idx_EmpleadoRFC") > 0 Then
                    datos.ShowErrorMessage("Ya existe un empleado con ese RFC o CURP.", DatosEmpresa.Nombre)
                Else
                    datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
                End If
            End Try
        End If
    End Sub

    Private Sub btnExport_Click(sender As Object, e As EventArgs) Handles btnExport.Click

        ExportToXML(dgEmpleados)

    End Sub

    ''' <summary>
    ''' Loading a row switches strOptType to "U", so the next save updates that record. The country
    ''' and state combos are set from the hidden key boxes. The account type combo is chosen from
    ''' the length of txtCLABE: 11 gives 1, 10 gives 2, 16 gives 3, 18 gives 4, and any other length
    ''' gives 0.
    ''' </summary>
    Private Sub dgClientes_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgEmpleados.CellClick
        Try
            If dgEmpleados.RowCount > 0 Then
                datos.FillControlsOnSelectRow(sender, hsFields, Me)
                HuboCambios = False
                cbPais.SelectedValue = txtClavePais.Text
                cbEstado.SelectedValue = txtClaveEstado.Text
                If txtCLABE.Text.Length = 11 Then
                    cbCuentaBanco.SelectedValue = 1
                ElseIf txtCLABE.Text.Length = 10 Then
                    cbCuentaBanco.SelectedValue = 2
                ElseIf txtCLABE.Text.Length = 16 Then
                    cbCuentaBanco.SelectedValue = 3
                ElseIf txtCLABE.Text.Length = 18 Then
                    cbCuentaBanco.SelectedValue = 4
                Else
                    cbCuentaBanco.SelectedValue = 0
                End If
                strOptType = "U"
            End If
        Catch ex As Exception
            datos.ShowErrorMessage(ex.Message & ex.StackTrace, DatosEmpresa.Nombre)
        End Try
    End Sub

    ''' <summary>
    ''' Mirrors the cell click load for keyboard navigation, using the same CLABE length to account
    ''' type mapping.
    ''' </summary>
    Private Sub dgClientes_KeyUp(sender As Object, e As KeyEventArgs) Handles dgEmpleados.KeyUp
        Try
            If DirectCast(sender, DataGridView).RowCount > 0 Then
                ' Only the arrows, Enter and the page keys reload the controls from the current row.
                Select Case e.KeyValue
                    Case Keys.Up, Keys.Down, Keys.Enter, Keys.PageUp, Keys.PageDown
                        datos.FillControlsOnSelectRow(sender, hsFields, Me)
                        cbPais.SelectedValue = txtClavePais.Text
                        cbEstado.SelectedValue = txtClaveEstado.Text
                        If txtCLABE.Text.Length = 11 Then
                            cbCuentaBanco.SelectedValue = 1
                        ElseIf txtCLABE.Text.Length = 10 Then
                            cbCuentaBanco.SelectedValue = 2
                        ElseIf txtCLABE.Text.Length = 16 Then
                            cbCuentaBanco.SelectedValue = 3
                        ElseIf txtCLABE.Text.Length = 18 Then
                            cbCuentaBanco.SelectedValue = 4
                        Else
                            cbCuentaBanco.SelectedValue = 0
                        End If
                        strOptType = "U"
                        ' Cleared after the combo assignments, because setting cbPais or cbEstado
                        ' can run their handlers, which write txtPais and txtEstado and so set
                        ' HuboCambios through opHuboCambios.
                        HuboCambios = False
                End Select
            End If
        Catch ex As Exception
            datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        End Try
    End Sub

    ''' <summary>
    ''' Edits to the address, name or RFC boxes mark the form as changed; the salary, CURP and other
    ''' fields are not in this handler list.
    ''' </summary>
    Private Sub opHuboCambios(sender As Object, e As EventArgs) Handles txtCodigoPostal.TextChanged, txtPais.TextChanged, txtEstado.TextChanged, txtMunicipio.TextChanged, txtLocalidad.TextChanged, txtColonia.TextChanged, txtNumeroInterior.TextChanged, txtNumeroExterior.TextChanged, txtCalle.TextChanged, txtNombreEmpleado.TextChanged, txtRFC.TextChanged
        HuboCambios = True
    End Sub

    Private Sub btnEliminar_Click(sender As Object, e As EventArgs) Handles btnEliminar.Click
        Dim _deletedRows As Integer
        Using _sqlConn As New SqlClient.SqlConnection(StringConection)
            ' The return of DeleteItem is used as a row count. Only when exactly one row was
            ' removed and the grid is left empty does strOptType go back to empty, so the next
            ' save inserts. HuboCambios is cleared in every case.
            _deletedRows = datos.DeleteItem(dgEmpleados, hsFields, strTableName, _sqlConn, DatosEmpresa.Nombre)
            If _deletedRows = 1 And dgEmpleados.RowCount = 0 Then strOptType = String.Empty
        End Using
        HuboCambios = False
    End Sub

    Private Sub txtCLABE_Leave(sender As Object, e As EventArgs) Handles txtCLABE.Leave

    End Sub

    ''' <summary>
    ''' Scans Application.OpenForms for a form whose Name equals the argument, and returns False
    ''' when none match.
    ''' </summary>
    Private Function CheckForm(_form As String) As Boolean
        For Each frm As Form In Application.OpenForms
            If frm.Name = _form Then
                Return True
            End If
        Next
        Return False
    End Function


    Private Sub btnPlantillaRecibo_Click(sender As Object, e As EventArgs) Handles btnPlantillaRecibo.Click
        ' An open frmPlantillaRecibos default instance is closed first so it can be shown again as
        ' a modal dialog. ShowDialog blocks until the template form closes; the template combo is
        ' then refilled and its last item selected. With an empty list that index is -1, which
        ' clears the selection.
        If CheckForm("frmPlantillaRecibos") Then
            frmPlantillaRecibos.Close()
        End If
        frmPlantillaRecibos.WindowState = FormWindowState.Normal
        frmPlantillaRecibos.StartPosition = FormStartPosition.CenterScreen
        frmPlantillaRecibos.BringToFront()
        frmPlantillaRecibos.ShowDialog()

        FillPlantillaRecibo(cbPlantillaRecibo)
        cbPlantillaRecibo.SelectedIndex = cbPlantillaRecibo.Items.Count - 1
    End Sub

    Private Sub txtPrecioSalarioBaseCotApor_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtPrecioSalarioBaseCotApor.KeyPress, txtPrecioSalarioDiarioIntegrado.KeyPress
        NumConFracTextBox(sender, e)
    End Sub

    Private Sub dgEmpleados_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgEmpleados.CellContentClick

        ' Only a click on column 0 of a data row opens the receipt report (the header row has
        ' index -1). It passes that row's idEmpleado and NombreEmpleado cells and shows the report
        ' modally. The row header width is refitted after the report closes.
        If e.ColumnIndex = 0 AndAlso e.RowIndex >= 0 Then
            Dim _indice As Integer = e.RowIndex
            Dim frmR As New frmReporteRecibosEmpleado(sender.Rows(_indice).Cells("idEmpleado").Value, sender.Rows(_indice).Cells("NombreEmpleado").Value)
            frmR.StartPosition = FormStartPosition.CenterScreen
            frmR.ShowDialog()

            dgEmpleados.AutoResizeRowHeadersWidth(System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToAllHeaders)

        End If
    End Sub

    Private Sub cbPais_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbPais.SelectedIndexChanged
        ' While cargando is false, a new country refills cbEstado for that country's key and
        ' copies the country name and key into txtPais and txtClavePais.
        If Not cargando Then
            FillEstados(cbEstado, cbPais.SelectedValue)
            txtPais.Text = cbPais.Text
            txtClavePais.Text = cbPais.SelectedValue
        End If
    End Sub

    Private Sub cbEstado_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbEstado.SelectedIndexChanged
        If Not cargando Then
            ' Index 0 is skipped, so selecting the first entry leaves txtEstado and txtClaveEstado
            ' unchanged.
            If cbEstado.SelectedIndex <> 0 Then
                txtEstado.Text = cbEstado.Text
                txtClaveEstado.Text = cbEstado.SelectedValue
            End If
        End If
    End Sub


    Private Sub txtPorcentajeTiempo_KeyPress(sender As Object, e As KeyPressEventArgs)
        SoloEnterosTextBox(sender, e)
    End Sub

    Private Sub cbTipoRegimen_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbTipoRegimen.SelectedIndexChanged
        If Not cargando Then
            ' Regimes 03 and 04 show txtRfcPatronOrigen and Label33; every other regime hides
            ' them. Nothing changes while cargando is true.
            If cbTipoRegimen.Text.Substring(0, 2) = "04" Or cbTipoRegimen.Text.Substring(0, 2) = "03" Then

                Label33.Visible = True
                txtRfcPatronOrigen.Visible = True
            Else
                Label33.Visible = False
                txtRfcPatronOrigen.Visible = False
            End If
        End If
    End Sub
End Class
