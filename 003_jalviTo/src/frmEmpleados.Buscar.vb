' Finds employees of the current company and fills the grid, clears the employee form, and checks
' the bank account fields. The search starts from a fixed SELECT that joins the employee table to
' its catalog tables, always filters by company, and adds one AND clause plus a parameter for each
' filter control that has a value. It then binds the result to dgEmpleados, hides the key and code
' columns and sets some widths. The clear handler resets the form and sets the combo values that
' the search treats as "no filter". ValidaCuentaBanco checks that the account type, the CLABE text
' and the bank selection agree before a save.
Imports System.Text
Imports ClassDatos.datos
Imports System.Data.SqlClient

Partial Public Class frmEmpleados
    Inherits Telerik.WinControls.UI.ShapedForm

#Region "Declarations"
    '<--- Variables para el nevegador
#End Region

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        ' The connection is created before the Try so that the Finally block can dispose it on
        ' every path. It is never opened here because SqlDataAdapter.Fill opens and closes a
        ' closed connection on its own.
        Dim cn As New SqlConnection(StringConection)
        Try
            Me.btnBuscar.Cursor = Cursors.WaitCursor
            Dim sbSql As New Text.StringBuilder
            sbSql.Append("SELECT EE.idEmpleado ,EE.idEmpresa ,EE.NumeroEmpleado ,EE.NombreEmpleado ,EE.RFC ,EE.Calle  ")
            sbSql.Append(",EE.NumeroExterior ,EE.NumeroInterior ,EE.Colonia ,EE.Localidad ,EE.Municipio ,EE.Estado  ")
            sbSql.Append(",EE.Pais ,EE.CodigoPostal  ,EE.CURP ,EE.idTipoRegimen ,EE.NumSeguridadSocial ,EE.idDepartamento  ")
            ' ISNULL puts defaults in place of NULL for these columns (date, status, template,
            ' country and state codes, union flag, employer data), so later code reading the grid
            ' gets values instead of DBNull.
            sbSql.Append(",EE.idBanco ,EE.CLABE ,isnull(EE.FechaInicioRelLaboral,'') as FechaInicioRelLaboral,EE.Puesto ,EE.idTipoContrato ,EE.idTipoJornada  ")
            sbSql.Append(",EE.SalarioBaseCotApor ,EE.idRiesgoPuesto ,EE.SalarioDiarioIntegrado ,EE.eMail  ")
            sbSql.Append(",isNull(EE.Estatus,'A') as Estatus, isNull(EE.idPlantillaRecibo,0) as idPlantillaRecibo  ")
            sbSql.Append(",NB.ClaveBanco, NB.Banco, ND.Departamento,  ")
            sbSql.Append("NRP.ClaveRiesgoPuesto, NRP.RiesgoPuesto,  ")
            sbSql.Append("NTR.ClaveTipoRegimen,  ")
            sbSql.Append("NTR.TipoRegimen, NTJ.TipoJornada,  ")
            sbSql.Append("NTC.TipoContrato,")
            sbSql.Append("isnull(EE.ClavePais,'0') as ClavePais, ")
            sbSql.Append("isnull(EE.ClaveEstado,'0') as ClaveEstado, ")
            sbSql.Append("isnull(EE.Sindicalizado,'No') as Sindicalizado, ")
            sbSql.Append("isnull(EE.ClaveEntFed,'0') as ClaveEntFed, ")
            sbSql.Append("isnull(EE.RfcPatronOrigen,'') as RfcPatronOrigen, ")
            sbSql.Append("isnull(EE.RegistroPatronal,'') as RegistroPatronal ")
            ' WITH (NOLOCK) reads each table without taking shared locks, so the search does not
            ' wait on rows that other sessions are writing.
            sbSql.Append("FROM Empleados EE  with (NOLOCK) ")
            ' The INNER JOIN to Empresa drops employees whose company row is missing. The LEFT
            ' JOINs below keep employees that have no bank, department, risk, contract, shift or
            ' regime, and return NULL for those catalog columns.
            sbSql.Append("INNER JOIN Empresa E  with (NOLOCK) ON EE.idEmpresa = E.idEmpresa  ")
            sbSql.Append("LEFT OUTER JOIN NOMINA_Banco NB  with (NOLOCK) ON EE.idBanco = NB.idBanco  ")
            sbSql.Append("LEFT OUTER JOIN NOMINA_Departamento ND  with (NOLOCK) ON EE.idDepartamento = ND.idDepartamento ")
            sbSql.Append("LEFT OUTER JOIN NOMINA_RiesgoPuesto NRP  with (NOLOCK) ON EE.idRiesgoPuesto = NRP.idRiesgoPuesto  ")
            sbSql.Append("LEFT OUTER JOIN NOMINA_TipoContrato NTC  with (NOLOCK) ON EE.idTipoContrato = NTC.idTipoContrato  ")
            sbSql.Append("LEFT OUTER JOIN NOMINA_TipoJornada NTJ  with (NOLOCK) ON EE.idTipoJornada = NTJ.idTipoJornada  ")
            sbSql.Append("LEFT OUTER JOIN NOMINA_TipoRegimen NTR  with (NOLOCK) ON EE.idTipoRegimen = NTR.idTipoRegimen ")
            Dim cmd As New SqlCommand()
            cmd.Connection = cn
            ' The company condition is always present, so every optional filter below can begin
            ' with AND.
            sbSql.Append("WHERE EE.idEmpresa = @idEmpresa")
            cmd.Parameters.AddWithValue("@idEmpresa", Me.txtidEmpresa.Text)
            ' A text filter is added only when the box is not blank after Trim. The value goes in
            ' as a parameter and is wrapped in % inside SQL, so it matches anywhere in the column.
            ' For example, "lop" matches "Lopez". A % or _ typed by the user still acts as a LIKE
            ' wildcard.
            If Me.txtNombreEmpleado.Text.Trim.Length > 0 Then
                sbSql.Append(" AND EE.NombreEmpleado like '%' + @NombreEmpleado + '%' ")
                cmd.Parameters.AddWithValue("@NombreEmpleado", Me.txtNombreEmpleado.Text.Trim)
            End If
            If Me.txtNumeroEmpleado.Text.Trim.Length > 0 Then
                sbSql.Append(" AND EE.NumeroEmpleado like '%' + @NumeroEmpleado + '%' ")
                cmd.Parameters.AddWithValue("@NumeroEmpleado", Me.txtNumeroEmpleado.Text.Trim)
            End If
            If Me.txtRFC.Text.Trim.Length > 0 Then
                sbSql.Append(" AND EE.RFC like '%' + @RFC + '%' ")
                cmd.Parameters.AddWithValue("@RFC", Me.txtRFC.Text.Trim)
            End If
            If Me.txtCURP.Text.Trim.Length > 0 Then
                sbSql.Append(" AND EE.CURP like '%' + @CURP + '%' ")
                cmd.Parameters.AddWithValue("@CURP", Me.txtCURP.Text.Trim)
            End If
            If Me.txtCalle.Text.Trim.Length > 0 Then
                sbSql.Append(" AND EE.Calle like '%' + @Calle + '%' ")
                cmd.Parameters.AddWithValue("@Calle", Me.txtCalle.Text.Trim)
            End If
            If Me.txtColonia.Text.Trim.Length > 0 Then
                sbSql.Append(" AND EE.Colonia like '%' + @Colonia + '%' ")
                cmd.Parameters.AddWithValue("@Colonia", Me.txtColonia.Text.Trim)
            End If
            If Me.txtLocalidad.Text.Trim.Length > 0 Then
                sbSql.Append(" AND EE.Localidad like '%' + @Localidad + '%' ")
                cmd.Parameters.AddWithValue("@Localidad", Me.txtLocalidad.Text.Trim)
            End If
            If Me.txtMunicipio.Text.Trim.Length > 0 Then
                sbSql.Append(" AND EE.Municipio like '%' + @Municipio + '%' ")
                cmd.Parameters.AddWithValue("@Municipio", Me.txtMunicipio.Text.Trim)
            End If
            ' The state filter is exact, not LIKE, and applies only when the selected value sorts
            ' above "0". btnLimpiar sets "0" as the no-selection value.
            If Me.cbEstado.SelectedValue > "0" Then
                sbSql.Append(" AND EE.Estado = @Estado ")
                cmd.Parameters.AddWithValue("@Estado", Me.txtEstado.Text.Trim)
            End If
            If Me.txtPuesto.Text.Trim.Length > 0 Then
                sbSql.Append(" AND EE.Puesto like '%' + @Puesto + '%' ")
                cmd.Parameters.AddWithValue("@Puesto", Me.txtPuesto.Text.Trim)
            End If
            If Me.txtCodigoPostal.Text.Trim.Length > 0 Then
                sbSql.Append(" AND EE.CodigoPostal like '%' + @CodigoPostal + '%' ")
                cmd.Parameters.AddWithValue("@CodigoPostal", Me.txtCodigoPostal.Text.Trim)
            End If
            ' Each catalog combo filters by exact id only when its SelectedValue is above 0, so 0
            ' means "any".
            If Me.cbTipoRegimen.SelectedValue > 0 Then
                sbSql.Append(" AND EE.idTipoRegimen = @idTipoRegimen")
                cmd.Parameters.AddWithValue("@idTipoRegimen", Me.cbTipoRegimen.SelectedValue)
            End If
            If Me.cbDepartamento.SelectedValue > 0 Then
                sbSql.Append(" AND EE.idDepartamento = @idDepartamento")
                cmd.Parameters.AddWithValue("@idDepartamento", Me.cbDepartamento.SelectedValue)
            End If
            If Me.cbTipoContrato.SelectedValue > 0 Then
                sbSql.Append(" AND EE.idTipoContrato = @idTipoContrato")
                cmd.Parameters.AddWithValue("@idTipoContrato", Me.cbTipoContrato.SelectedValue)
            End If
            If Me.cbTipoJornada.SelectedValue > 0 Then
                sbSql.Append(" AND EE.idTipoJornada = @idTipoJornada")
                cmd.Parameters.AddWithValue("@idTipoJornada", Me.cbTipoJornada.SelectedValue)
            End If
            If Me.cbPlantillaRecibo.SelectedValue > 0 Then
                sbSql.Append(" AND EE.idPlantillaRecibo = @idPlantillaRecibo")
                cmd.Parameters.AddWithValue("@idPlantillaRecibo", Me.cbPlantillaRecibo.SelectedValue)
            End If
            If Me.cbRiesgoPuesto.SelectedValue > 0 Then
                sbSql.Append(" AND EE.idRiesgoPuesto = @idRiesgoPuesto")
                cmd.Parameters.AddWithValue("@idRiesgoPuesto", Me.cbRiesgoPuesto.SelectedValue)
            End If
            ' Status is tested by index rather than value: the first item means no filter. The
            ' comparison uses ISNULL(...,'A'), so rows with a NULL status match when 'A' is
            ' chosen.
            If Me.cbEstatus.SelectedIndex > 0 Then
                sbSql.Append(" AND isnull(EE.Estatus,'A') = @Estatus")
                cmd.Parameters.AddWithValue("@Estatus", Me.cbEstatus.SelectedValue)
            End If
            ' ORDER BY is added last because it has to follow the whole WHERE clause.
            sbSql.Append(" ORDER BY EE.NombreEmpleado")
            cmd.CommandText = sbSql.ToString
            Dim dtEmpleados As New System.Data.DataTable
            Using da As New SqlDataAdapter(cmd)
                da.Fill(dtEmpleados)
            End Using
            ' The adapter is disposed by its Using block, but the command it wraps is disposed
            ' here by hand.
            cmd.Dispose()
            Me.dgEmpleados.DataSource = dtEmpleados
            ' Each name must match a column produced by the SELECT above, including the ISNULL
            ' aliases. If a column is renamed in the query, these lines fail and the Catch block
            ' reports the error.
            Me.dgEmpleados.Columns("idEmpleado").Visible = False
            Me.dgEmpleados.Columns("idEmpresa").Visible = False
            Me.dgEmpleados.Columns("idBanco").Visible = False
            Me.dgEmpleados.Columns("idDepartamento").Visible = False
            Me.dgEmpleados.Columns("idTipoRegimen").Visible = False
            Me.dgEmpleados.Columns("idTipoContrato").Visible = False
            Me.dgEmpleados.Columns("idTipoJornada").Visible = False
            Me.dgEmpleados.Columns("idRiesgoPuesto").Visible = False
            Me.dgEmpleados.Columns("idPlantillaRecibo").Visible = False
            Me.dgEmpleados.Columns("ClaveRiesgoPuesto").Visible = False
            Me.dgEmpleados.Columns("ClaveTipoRegimen").Visible = False
            Me.dgEmpleados.Columns("ClavePais").Visible = False
            Me.dgEmpleados.Columns("ClaveEstado").Visible = False
            Me.dgEmpleados.Columns("FechaInicioRelLaboral").Visible = False
            Me.dgEmpleados.Columns("CodigoPostal").HeaderText = "C.P."
            Me.dgEmpleados.Columns("NombreEmpleado").Width = 200
            Me.dgEmpleados.Columns("NumeroExterior").Width = 50
            Me.dgEmpleados.Columns("NumeroInterior").Width = 50
            Me.dgEmpleados.Columns("CodigoPostal").Width = 50
            Me.dgEmpleados.Columns("Pais").Width = 60
            ' Clears any row the grid selected on binding, so no employee looks chosen until the
            ' user picks one.
            Me.dgEmpleados.ClearSelection()
            sbSql = Nothing
        Catch ex As Exception
            ' Any failure is shown to the user with the company name as the caption: connection,
            ' SQL, a bad comparison on a combo value, or a missing grid column.
            ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        Finally
            ' Runs on success and on failure, so the button never keeps the wait cursor.
            Me.btnBuscar.Cursor = Cursors.Hand
            If cn IsNot Nothing Then cn.Dispose()
        End Try
        ' Runs after the Try block whatever the outcome, so focus always goes back to the employee
        ' number box.
        Me.txtNumeroEmpleado.Focus()
    End Sub

    ''' <summary>
    ''' Calls AddItem with the grid, hsFields and the form, then clears strOptType and restores the
    ''' defaults. The company id comes from DatosEmpresa, both salary boxes are set to "0.00", and
    ''' the country, state and account-type combos go to 0. "0" in cbEstado is the value the search
    ''' reads as no state filter.
    ''' </summary>
    Private Sub btnLimpiar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLimpiar.Click
        AddItem(Me.dgEmpleados, hsFields, Me)
        Me.strOptType = String.Empty
        Me.txtidEmpresa.Text = DatosEmpresa.idEmpresa
        Me.txtPrecioSalarioBaseCotApor.Text = "0.00"
        Me.txtPrecioSalarioDiarioIntegrado.Text = "0.00"
        Me.cbPais.SelectedValue = "0"
        Me.cbEstado.SelectedValue = "0"
        Me.cbCuentaBanco.SelectedValue = 0
    End Sub

    ''' <summary>
    ''' Returns True only if no rule fires. The checks do not stop at the first failure, so one call
    ''' can show several messages, and focus ends on the control of the last failing rule. Account
    ''' type 0 is allowed only with no CLABE text and no bank. Types 1 to 4 need CLABE lengths of
    ''' 11, 10, 16 and 18. Types 1 to 3 need a bank, and type 4 must have none. For example, type 3
    ''' with an 18-character CLABE and no bank shows "16 digits" and then "select the bank", and
    ''' returns False.
    ''' </summary>
    Private Function ValidaCuentaBanco() As Boolean
        Dim blnval As Boolean = True
        ' The CLABE text and a bank without an account type are rejected together, so choosing the
        ' type comes first.
        If cbCuentaBanco.SelectedValue = 0 And (Me.txtCLABE.Text.Length > 0 Or cbBanco.SelectedValue > 0) Then
            MessageBox.Show("Seleccione una opción.", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
            cbCuentaBanco.Focus()
            blnval = False
        End If
        ' Only the length of the text is compared. For example, type 1 with "12345678901" (11
        ' characters) passes this rule whatever the characters are.
        If cbCuentaBanco.SelectedValue = 1 And Me.txtCLABE.Text.Length <> 11 Then
            MessageBox.Show("Deben ser 11 digitos.", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.txtCLABE.Focus()
            blnval = False
        End If
        If cbCuentaBanco.SelectedValue = 2 And Me.txtCLABE.Text.Length <> 10 Then
            MessageBox.Show("Deben ser 10 digitos.", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.txtCLABE.Focus()
            blnval = False
        End If
        If cbCuentaBanco.SelectedValue = 3 And Me.txtCLABE.Text.Length <> 16 Then
            MessageBox.Show("Deben ser 16 digitos.", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.txtCLABE.Focus()
            blnval = False
        End If
        If cbCuentaBanco.SelectedValue = 4 And Me.txtCLABE.Text.Length <> 18 Then
            MessageBox.Show("Deben ser 18 digitos.", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.txtCLABE.Focus()
            blnval = False
        End If
        ' Types 1, 2 and 3 each need a bank. Type 4 is left out here because of the opposite rule
        ' below.
        If (cbCuentaBanco.SelectedValue = 1 Or cbCuentaBanco.SelectedValue = 2 Or cbCuentaBanco.SelectedValue = 3) And (cbBanco.SelectedValue = 0) Then
            MessageBox.Show("Debe seleccionar el banco.", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
            cbBanco.Focus()
            blnval = False
        End If
        ' Type 4 with any bank selected fails, even when the CLABE has the correct 18 characters.
        If Me.cbCuentaBanco.SelectedValue = 4 And Me.cbBanco.SelectedValue <> 0 Then
            MessageBox.Show("No debe existir el banco.", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.cbBanco.Focus()
            blnval = False
        End If

        Return blnval
    End Function

End Class
