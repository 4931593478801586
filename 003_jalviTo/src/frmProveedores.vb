' Maintains the supplier records of the current company through a search grid and a set of edit
' controls that share one control-to-column map, hsFields, which is passed to every datos helper
' call for filling, validating, creating, updating and deleting. Searching builds a SELECT from
' whichever filter boxes are filled, and selecting a grid row by click or arrow keys copies it
' into the controls and sets update mode. strOptType chooses what Guardar does: empty inserts a
' new supplier and "U" updates the selected one. HuboCambios records unsaved text edits for the
' close prompt, and cargando silences the country and state combo handlers while Load runs.
Imports System.Data.SqlClient
Imports Telerik.WinControls
Imports ClassDatos

Public Class frmProveedores
#Region "Variables"
    ''' <summary>
    ''' Table name handed to datos.CreateItem, UpdateItem and DeleteItem; it stays empty until Load
    ''' assigns "Proveedor".
    ''' </summary>
    Protected strTableName As String = String.Empty
    ''' <summary>
    ''' Save mode: empty makes Guardar insert, "U" makes it update; any other value would make
    ''' Guardar do nothing.
    ''' </summary>
    Protected strOptType As String = String.Empty
    ''' <summary>
    ''' Keyed by control name on this form; each value holds the column name, a flag ("KA", "M" or
    ''' empty) and "V", and is read by the datos helpers that receive this map together with the
    ''' form.
    ''' </summary>
    Protected hsFields As New Dictionary(Of String, String())

    ''' <summary>
    ''' Set only by opHuboCambios for the text boxes it lists, so edits to others such as txtCLABE
    ''' or txtBanco do not raise it; cleared after load, save, row selection and delete.
    ''' </summary>
    Public HuboCambios As Boolean
#End Region
#Region "Constructor"
    Public Sub New()
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = System.Drawing.Color.Gray
        Me.BorderWidth = 0

        ' This call is required by the designer.
        InitializeComponent()
    End Sub
#End Region
#Region "Manejo_Eventos"
    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        ' The confirmation appears only when HuboCambios is set; answering No leaves the form
        ' open.
        If HuboCambios Then
            If MessageBox.Show("Existen cambios sin guardar." & Chr(13) & "¿Seguro desea salir y perder los cambios?", "Salir", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                Me.Close()
            End If
        Else
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' True only while Load runs, so the combo handlers skip refilling states and copying values
    ''' into the hidden fields during the initial fills.
    ''' </summary>
    Private cargando As Boolean
    Private Sub frmProveedores_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cargando = True
        btnExport.Enabled = DatosUsuario.ExportarExcel
        txtidEmpresa.Text = DatosEmpresa.idEmpresa
        txtidUsuario.Text = idUsuario
        ' States are filled for whichever country FillPais left selected; cargando keeps
        ' cbPais_SelectedIndexChanged from refilling them a second time.
        FillPais(cbPais)
        FillEstados(cbEstado, cbPais.SelectedValue)
        strTableName = "Proveedor"

        ' Cleared first because Dictionary.Add throws on a duplicate key, which would happen if
        ' Load ran again on this instance.
        hsFields.Clear()
        hsFields.Add("txtidProveedor", New String() {"idProveedor", "KA", "V"})
        hsFields.Add("txtidEmpresa", New String() {"idEmpresa", "M", "V"})
        hsFields.Add("txtCodigoProveedor", New String() {"CodigoProveedor", "", "V"})
        hsFields.Add("txtNombre", New String() {"Nombre", "M", "V"})
        hsFields.Add("txtRFC", New String() {"RFC", "M", "V"})
        hsFields.Add("txtCalle", New String() {"Calle", "", "V"})
        hsFields.Add("txtNumeroExterior", New String() {"NumeroExterior", "", "V"})
        hsFields.Add("txtNumeroInterior", New String() {"NumeroInterior", "", "V"})
        hsFields.Add("txtColonia", New String() {"Colonia", "", "V"})
        hsFields.Add("txtLocalidad", New String() {"Localidad", "", "V"})
        hsFields.Add("txtReferencia", New String() {"Referencia", "", "V"})
        hsFields.Add("txtMunicipio", New String() {"Municipio", "", "V"})
        hsFields.Add("txtEstado", New String() {"Estado", "", "V"})
        hsFields.Add("txtPais", New String() {"Pais", "", "V"})
        hsFields.Add("txtCodigoPostal", New String() {"CodigoPostal", "", "V"})
        hsFields.Add("txtContacto", New String() {"Contacto", "", "V"})
        hsFields.Add("txtTelefonos", New String() {"Telefonos", "", "V"})
        hsFields.Add("txteMail", New String() {"eMail", "", "V"})
        hsFields.Add("txtPaginaWeb", New String() {"PaginaWeb", "", "V"})
        hsFields.Add("txtCuentaContable", New String() {"CuentaContable", "", "V"})
        hsFields.Add("txtIdUsuario", New String() {"idUsuario", "M", "V"})
        hsFields.Add("txtClavePais", New String() {"ClavePais", "M", "V"})
        hsFields.Add("txtClaveEstado", New String() {"ClaveEstado", "M", "V"})
        hsFields.Add("txtNombreComercial", New String() {"NombreComercial", "", "V"})
        hsFields.Add("txtContactoCompras", New String() {"ContactoCompras", "", "V"})
        hsFields.Add("txtDireccionComercial", New String() {"DireccionComercial", "", "V"})
        hsFields.Add("txtCLABE", New String() {"CLABE", "", "V"})
        hsFields.Add("txtBanco", New String() {"Banco", "", "V"})
        HuboCambios = False
        ' Runs the search with the filter boxes still empty, so the grid lists the company's
        ' suppliers, narrowed only if the state combo starts on a non-placeholder value.
        btnBuscar.PerformClick()

        ' With exactly one supplier there is nothing to choose, so it is loaded straight into the
        ' controls and Guardar will update it rather than insert.
        If dgProveedores.RowCount = 1 Then
            datos.FillControlsOnSelectRow(dgProveedores, hsFields, Me)
            strOptType = "U"
        End If
        ' Reset again because filling the controls fires the TextChanged handlers that set
        ' HuboCambios.
        HuboCambios = False
        cargando = False
    End Sub

    ''' <summary>
    ''' Builds the query by appending one LIKE '%value%' condition per non-empty filter box, each
    ''' value passed through EscaparSql; for example txtNombre "O'Neil" appends " AND C.Nombre like
    ''' '%O''Neil%' ". The company id is appended unquoted, so txtidEmpresa must hold a number.
    ''' </summary>
    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        Using dbConn = New System.Data.SqlClient.SqlConnection(StringConection)
            Try
                btnBuscar.Cursor = Cursors.WaitCursor
                Dim strSQL As New System.Text.StringBuilder
                strSQL.Append("SELECT idProveedor,C.idEmpresa,C.CodigoProveedor,C.Nombre,C.RFC,C.Calle,C.NumeroExterior,C.NumeroInterior,C.Colonia,C.Localidad ")
                strSQL.Append(",C.Referencia,C.Municipio,C.Estado,C.Pais,C.CodigoPostal,C.Contacto,C.Telefonos,C.email ")
                strSQL.Append(",C.PaginaWeb ")
                strSQL.Append(",C.CuentaContable, C.idUsuario, ")
                ' Missing keys become '0', the placeholder value the combos use, and missing text
                ' columns become empty strings so the controls filled from a row never receive
                ' DBNull.
                strSQL.Append("isnull(C.ClavePais,'0') as ClavePais, ")
                strSQL.Append("isnull(C.ClaveEstado,'0') as ClaveEstado, ")
                strSQL.Append("isnull(C.NombreComercial,'') as NombreComercial, ")
                strSQL.Append("isnull(C.ContactoCompras,'') as ContactoCompras, ")
                strSQL.Append("isnull(C.DireccionComercial,'') as DireccionComercial, ")
                strSQL.Append("isnull(C.CLABE,'') as CLABE, ")
                strSQL.Append("isnull(C.Banco,'') as BANCO ")
                strSQL.Append("FROM Proveedor C, Empresa E ")
                strSQL.Append("WHERE C.idEmpresa = E.idEmpresa ")
                strSQL.Append("and C.idEmpresa = ").Append(txtidEmpresa.Text)

                If txtNombre.Text.Trim.Length > 0 Then
                    strSQL.Append(" AND C.Nombre like '%").Append(EscaparSql(txtNombre.Text.Trim)).Append("%' ")
                End If

                If txtNombreComercial.Text.Trim.Length > 0 Then
                    strSQL.Append(" AND C.NombreComercial like '%").Append(EscaparSql(txtNombreComercial.Text.Trim)).Append("%' ")
                End If

                If txtContactoCompras.Text.Trim.Length > 0 Then
                    strSQL.Append(" AND C.ContactoCompras like '%").Append(EscaparSql(txtContactoCompras.Text.Trim)).Append("%' ")
                End If

                If txtDireccionComercial.Text.Trim.Length > 0 Then
                    strSQL.Append(" AND C.DireccionComercial like '%").Append(EscaparSql(txtDireccionComercial.Text.Trim)).Append("%' ")
                End If

                If txtCodigoProveedor.Text.Trim.Length > 0 Then
                    strSQL.Append(" AND C.CodigoProveedor like '%").Append(EscaparSql(txtCodigoProveedor.Text.Trim)).Append("%' ")
                End If

                If txtRFC.Text.Trim.Length > 0 Then
                    strSQL.Append(" AND C.RFC like '%").Append(EscaparSql(txtRFC.Text.Trim)).Append("%' ")
                End If

                If txtTelefonos.Text.Trim.Length > 0 Then
                    strSQL.Append(" AND C.Telefonos like '%").Append(EscaparSql(txtTelefonos.Text.Trim)).Append("%' ")
                End If

                If txtEmail.Text.Trim.Length > 0 Then
                    strSQL.Append(" AND C.Email like '%").Append(EscaparSql(txtEmail.Text.Trim)).Append("%' ")
                End If

                If txtCalle.Text.Trim.Length > 0 Then
                    strSQL.Append(" AND C.Calle like '%").Append(EscaparSql(txtCalle.Text.Trim)).Append("%' ")
                End If

                If txtColonia.Text.Trim.Length > 0 Then
                    strSQL.Append(" AND C.Colonia like '%").Append(EscaparSql(txtColonia.Text.Trim)).Append("%' ")
                End If

                If txtLocalidad.Text.Trim.Length > 0 Then
                    strSQL.Append(" AND C.Localidad like '%").Append(EscaparSql(txtLocalidad.Text.Trim)).Append("%' ")
                End If

                If txtMunicipio.Text.Trim.Length > 0 Then
                    strSQL.Append(" AND C.Municipio like '%").Append(EscaparSql(txtMunicipio.Text.Trim)).Append("%' ")
                End If

                ' Filters by state only when the combo holds a value that compares above "0"; it
                ' matches txtEstado, the name copied there by cbEstado's handler, exactly rather
                ' than with LIKE.
                If cbEstado.SelectedValue > "0" Then
                    strSQL.Append(" AND C.Estado = '").Append(EscaparSql(txtEstado.Text.Trim)).Append("' ")
                End If

                If txtCodigoPostal.Text.Trim.Length > 0 Then
                    strSQL.Append(" AND C.CodigoPostal like '%").Append(EscaparSql(txtCodigoPostal.Text.Trim)).Append("%' ")
                End If

                If txtContacto.Text.Trim.Length > 0 Then
                    strSQL.Append(" AND C.Contacto like '%").Append(EscaparSql(txtContacto.Text.Trim)).Append("%' ")
                End If

                If txtCuentaContable.Text.Trim.Length > 0 Then
                    strSQL.Append(" AND C.CuentaContable like '%").Append(EscaparSql(txtCuentaContable.Text.Trim)).Append("%' ")
                End If

                strSQL.Append(" ORDER BY C.Nombre")

                ' The column lookups below use the query's column names, so renaming a column or
                ' alias in the SELECT makes these lines fail.
                dgProveedores.DataSource = datos.LoadDataSet(strSQL.ToString, dbConn)
                dgProveedores.Columns("CodigoProveedor").Visible = False
                dgProveedores.Columns("idProveedor").Visible = False
                dgProveedores.Columns("idEmpresa").Visible = False
                dgProveedores.Columns("idUsuario").Visible = False
                dgProveedores.Columns("ClavePais").Visible = False
                dgProveedores.Columns("ClaveEstado").Visible = False
                dgProveedores.Columns("Nombre").Width = 200
                ' No row is left selected after a search, so the controls keep their contents
                ' until the user picks a row.
                dgProveedores.ClearSelection()
                strSQL = Nothing
            Catch ex As Exception
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                ' The Finally block restores the hand cursor even when the query or the grid setup
                ' fails.
                btnBuscar.Cursor = Cursors.Hand
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' Returns the form to insert mode: after datos.AddItem runs, the company and user ids are
    ''' restored and both combos go back to the "0" placeholder, which Guardar rejects until real
    ''' choices are made.
    ''' </summary>
    Private Sub btnLimpiar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLimpiar.Click
        datos.AddItem(dgProveedores, hsFields, Me)
        strOptType = String.Empty
        txtidEmpresa.Text = DatosEmpresa.idEmpresa
        txtidUsuario.Text = idUsuario
        cbPais.SelectedValue = "0"
        cbEstado.SelectedValue = "0"
    End Sub

    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        ' Country and state are checked before anything else, so neither an insert nor an update
        ' can store the placeholder keys.
        If cbPais.SelectedValue = "0" Then
            datos.ShowErrorMessage("Seleccione país.", DatosEmpresa.Nombre)
            Return
        End If

        If cbEstado.SelectedValue = "0" Then
            datos.ShowErrorMessage("Seleccione estado.", DatosEmpresa.Nombre)
            Return
        End If

        Try
            Using dbConn As New SqlConnection(StringConection)
                ' Empty mode means the controls describe a new supplier.
                If String.IsNullOrEmpty(strOptType) Then
                    If datos.ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre) Then
                        ' The new record's id control is set to "0" before CreateItem reads the
                        ' controls.
                        txtidProveedor.Text = "0"

                        ' A blank supplier code falls back to the RFC value.
                        If String.IsNullOrEmpty(txtCodigoProveedor.Text) Then
                            txtCodigoProveedor.Text = txtRFC.Text
                        End If

                        datos.CreateItem(hsFields, strTableName, Me, dbConn)
                        ' After inserting, the grid is searched again with the current filters and
                        ' its first row, the first by name, is loaded back into the controls,
                        ' which then stay in update mode.
                        btnBuscar.PerformClick()
                        dgProveedores.Rows(0).Selected = True
                        datos.FillControlsOnSelectRow(dgProveedores, hsFields, Me)
                        datos.ShowMessage("Proveedor guardado correctamente.", DatosEmpresa.Nombre)
                        strOptType = "U"
                        HuboCambios = False
                    End If
                Else
                    ' Update mode writes the controls over the row selected in the grid.
                    If strOptType = "U" Then
                        If datos.ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre) Then
                            datos.UpdateItem(dgProveedores, hsFields, strTableName, Me, dbConn, DatosEmpresa.Nombre)
                            btnBuscar.PerformClick()
                            dgProveedores.Rows(0).Selected = True
                            datos.FillControlsOnSelectRow(dgProveedores, hsFields, Me)
                            HuboCambios = False
                        End If
                    End If
                End If
            End Using
            ' The unsaved-changes flag is cleared only inside the branches that saved, so a failed
            ' save keeps the unsaved-changes prompt on close.
        Catch ex As Exception
            ' Duplicate RFCs are recognised by the unique index name appearing in the database
            ' error text and shown with a specific message; any other error shows its raw text.
            If InStr(ex.Message, "idx_ProveedorRFC") > 0 Then
                datos.ShowErrorMessage("RFC de proveedor ya existe.", DatosEmpresa.Nombre)
            Else
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            End If
        End Try
    End Sub

    Private Sub btnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExport.Click
        ExportToXML(dgProveedores)
    End Sub

    Private Sub btnEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEliminar.Click
        Using dbConn As New SqlConnection(StringConection)
            ' VB's And evaluates both operands, so the row count is read after the delete; insert
            ' mode returns only when DeleteItem returns 1 and no rows remain, otherwise strOptType
            ' is left as it was.
            If datos.DeleteItem(dgProveedores, hsFields, strTableName, dbConn, DatosEmpresa.Nombre) = 1 And dgProveedores.RowCount = 0 Then
                strOptType = String.Empty
            End If
        End Using
        ' Cleared whatever the delete returned.
        HuboCambios = False
    End Sub

    ''' <summary>
    ''' Loads the clicked row, then sets the combos from the hidden key fields the row just filled;
    ''' the country must be set before the state because its handler refills the state list for the
    ''' new country.
    ''' </summary>
    Private Sub dgProveedores_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgProveedores.CellClick
        Try
            If dgProveedores.RowCount > 0 Then
                datos.FillControlsOnSelectRow(sender, hsFields, Me)
                HuboCambios = False
                cbPais.SelectedValue = txtClavePais.Text
                cbEstado.SelectedValue = txtClaveEstado.Text
                strOptType = "U"
            End If
        Catch ex As Exception
            ' The stack trace is appended to the message shown here, unlike the other handlers.
            datos.ShowErrorMessage(ex.Message & ex.StackTrace, DatosEmpresa.Nombre)
        End Try
    End Sub

    Private Sub dgProveedores_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgProveedores.KeyUp
        Try
            ' KeyUp fires after the grid has moved its current row, so the navigation keys load
            ' the row the user landed on.
            If CType(sender, DataGridView).RowCount > 0 Then
                Select Case e.KeyValue
                    Case Keys.Up, Keys.Down, Keys.Enter, Keys.PageUp, Keys.PageDown
                        datos.FillControlsOnSelectRow(sender, hsFields, Me)
                        cbPais.SelectedValue = txtClavePais.Text
                        cbEstado.SelectedValue = txtClaveEstado.Text
                        strOptType = "U"
                        HuboCambios = False
                End Select
            End If
        Catch ex As Exception
            datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        End Try
    End Sub
#End Region
#Region "Funciones_Subrutinas"
    ''' <summary>
    ''' Doubles single quotes so user text stays inside the SQL string literal; % and _ are left as
    ''' they are and act as LIKE wildcards in the search.
    ''' </summary>
    Private Function EscaparSql(ByVal valor As String) As String
        Return valor.Replace("'", "''")
    End Function
#End Region

    ''' <summary>
    ''' Shared TextChanged handler for the listed text boxes; any change, including one made by code
    ''' while filling a row, marks the form as changed.
    ''' </summary>
    Private Sub opHuboCambios(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtEmail.TextChanged, txtTelefonos.TextChanged, txtPais.TextChanged, txtCodigoProveedor.TextChanged, txtContacto.TextChanged, txtCodigoPostal.TextChanged, txtColonia.TextChanged, txtEstado.TextChanged, txtLocalidad.TextChanged, txtMunicipio.TextChanged, txtNumeroInterior.TextChanged, txtNumeroExterior.TextChanged, txtReferencia.TextChanged, txtNombre.TextChanged, txtRFC.TextChanged, txtPaginaWeb.TextChanged, txtCalle.TextChanged
        HuboCambios = True
    End Sub

    Private Sub dgProveedores_CellContentClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgProveedores.CellContentClick
        ' A negative row index means the header row was clicked.
        If e.RowIndex < 0 Then Exit Sub
        ' Clicking content in the first column opens the supplier report dialog for that row's
        ' idProveedor and Nombre, read from the grid passed in as sender.
        If e.ColumnIndex = 0 Then
            Dim currentMouseOverRow As Integer = e.RowIndex
            Dim frmR As New frmReportesProveedor(sender.Rows(currentMouseOverRow).Cells("idProveedor").Value, sender.Rows(currentMouseOverRow).Cells("Nombre").Value)

            frmR.StartPosition = FormStartPosition.CenterScreen
            frmR.ShowDialog()
            ' Row header widths are recalculated once the modal dialog closes.
            dgProveedores.AutoResizeRowHeadersWidth(DataGridViewRowHeadersWidthSizeMode.AutoSizeToAllHeaders)
        End If
    End Sub

    ''' <summary>
    ''' Refills the states for the newly chosen country and copies its name and key into txtPais and
    ''' txtClavePais, the fields hsFields saves.
    ''' </summary>
    Private Sub cbPais_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbPais.SelectedIndexChanged
        If Not cargando Then
            FillEstados(cbEstado, cbPais.SelectedValue)
            txtPais.Text = cbPais.Text
            txtClavePais.Text = cbPais.SelectedValue
        End If
    End Sub

    ''' <summary>
    ''' Copies the chosen state's name and key into txtEstado and txtClaveEstado, which the search
    ''' filter and the save read.
    ''' </summary>
    Private Sub cbEstado_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbEstado.SelectedIndexChanged
        If Not cargando Then
            ' Index 0 is the placeholder, and -1 no entry while the list is refilled (Mono passes
            ' through it). Either leaves the previous state name and key in the hidden fields.
            If cbEstado.SelectedIndex > 0 Then
                txtEstado.Text = cbEstado.Text
                txtClaveEstado.Text = cbEstado.SelectedValue
            End If
        End If
    End Sub
End Class
