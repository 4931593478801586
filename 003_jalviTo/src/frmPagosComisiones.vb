' Records and lists the payments made against one commission invoice for one commission agent. The
' constructor receives the agent name, invoice id and invoice total. Load fills the combos, maps
' controls to PagosComisiones columns in hsFields and then runs Clear and Search. Search reloads
' the grid and the paid and balance totals. Selecting a grid row switches strOptType to update
' mode, and Save uses strOptType to choose between creating and updating. Every delete or save
' ends with Clear and Search, so the grid and totals always reflect the database.
Imports ClassDatos.datos
Imports System.Data.SqlClient
Imports Telerik.WinControls.UI
Public Class frmPagosComisiones
    ''' <summary>
    ''' Values received by the constructor. vTotal may carry "$" and thousands commas, which Load
    ''' strips before formatting.
    ''' </summary>
    Private vComisionista, vidFacturaComision, vTotal As String
    ''' <summary>
    ''' True only while Load runs, so that the cbBanco handler does not refill accounts in the
    ''' middle of setup.
    ''' </summary>
    Dim cargando As Boolean
    Protected strTableName As String = String.Empty
    ''' <summary>
    ''' Empty means the next save inserts a row; "U" means it updates the row selected in the grid.
    ''' </summary>
    Protected strOptType As String = String.Empty
    ''' <summary>
    ''' Keyed by form control name. Each value holds the PagosComisiones column name plus two flag
    ''' strings read by the shared CRUD helpers.
    ''' </summary>
    Protected hsFields As New Dictionary(Of String, String())

    ''' <summary>
    ''' Stores the arguments before InitializeComponent, and Load reads them later. Shape and border
    ''' are set on the form itself.
    ''' </summary>
    Sub New(ByVal NombreComisionista As String, ByVal idFacturaCom As String, ByVal Tot As String)
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2
        vComisionista = NombreComisionista
        vidFacturaComision = idFacturaCom
        vTotal = Tot
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' Sums Cantidad over every payment of this commission invoice, so a search filtered by
    ''' document, type or date does not change Total pagado and Saldo. No payment gives 0.
    ''' </summary>
    Private Function Total() As Double
        'Calcula la suma de los pagos de la factura de comisión
        Using strConx As New SqlConnection(StringConection)
            Using cmd As New SqlCommand("SELECT dbo.fnComisionesTotalPagado(@idFacturaComision)", strConx)
                cmd.Parameters.AddWithValue("@idFacturaComision", vidFacturaComision)
                strConx.Open()
                Return CDbl(cmd.ExecuteScalar())
            End Using
        End Using
    End Function

    ''' <summary>
    ''' Paid total comes from Total(); the balance is the invoice total minus that amount. For
    ''' example, a total of $1,000.00 with $400.00 paid gives a balance of $600.00.
    ''' </summary>
    Private Sub ActualizaTotalComisionesPagadas()
        txtTotalPagado.Text = Format(Total(), "c")
        ' Both texts are in "c" format, so "$" and "," are removed before CDbl parses them.
        txtSaldo.Text = Format(CDbl(txtTotal.Text.Replace("$", "").Replace(",", "")) - CDbl(txtTotalPagado.Text.Replace("$", "").Replace(",", "")), "c")
        ' Compares the formatted strings, so Save is disabled exactly when the paid amount equals
        ' the total to the cent.
        If txtTotal.Text = txtTotalPagado.Text Then
            btnGuardar.Enabled = False
        Else
            btnGuardar.Enabled = True
        End If
    End Sub

    Private Sub frmPagos_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cargando = True
        txtidUsuario.Text = idUsuario
        RadPanelBarGroupElement3.Caption = "Pagos realizados a " + vComisionista
        lblEncabezado.Text = "Pagos realizados a " + vComisionista
        txtidFacturaComision.Text = vidFacturaComision
        txtTotal.Text = Format(CDbl(vTotal.Replace("$", "").Replace(",", "")), "c")
        FillTipoOperacion(cbTipoOperacion)
        FillBancos(cbBanco)

        ' Called directly because cargando blocks cbBanco_SelectedIndexChanged during Load.
        FillCuentasBancos(cbCuentaBanco, cbBanco.SelectedValue)
        hsFields.Clear()
        strTableName = "PagosComisiones"
        hsFields.Add("txtIdPagoComision", New String() {"idPagoComision", "KA", "V"})
        hsFields.Add("txtidFacturaComision", New String() {"idFacturaComision", "M", "V"})
        hsFields.Add("cbTipoOperacion", New String() {"idTipoOperacion", "M", "V"})
        hsFields.Add("txtNumeroDocumento", New String() {"NumeroDocumento", "M", "V"})
        hsFields.Add("txtImporte", New String() {"Cantidad", "M", "N"})
        hsFields.Add("txtFecha", New String() {"Fecha", "M", "D"})
        hsFields.Add("txtIdUsuario", New String() {"idUsuario", "M", "V"})
        hsFields.Add("cbBanco", New String() {"idBanco", "M", "V"})

        ' Unlike every other entry, its second flag is empty.
        hsFields.Add("cbCuentaBanco", New String() {"idCuentaBanco", "", "V"})

        ' Clear and Search run before the date and default type are set, so the first search is
        ' filtered by neither and lists all payments of the invoice.
        btnLimpiar.PerformClick()
        btnBuscar.PerformClick()

        ' Set after the search; leaving txtFecha non-empty makes any later search also filter by
        ' this date.
        txtFecha.Text = fnFechaServidor()
        cbTipoOperacion.SelectedIndex = cbTipoOperacion.FindStringExact("EFECTIVO")
        txtNumeroDocumento.Select()
        cargando = False
    End Sub

    Private Sub txtFecha_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFecha.Leave
        ' "/  /" is the text of the empty masked field, so an empty date is accepted. Only
        ' 10-character text goes on to the Date conversion. Text of that length that is not a
        ' valid date lands in Catch, and focus returns to the field.
        If txtFecha.Text.Trim <> "/  /" Then
            Try
                If txtFecha.Text.Trim.Length = 10 Then
                    Dim x As Date = txtFecha.Text
                Else
                    ShowErrorMessage("Formato de fecha no válido.", DatosEmpresa.Nombre)
                    txtFecha.Focus()
                    Exit Sub
                End If
            Catch ex As Exception
                ShowErrorMessage("Formato de fecha no válido.", DatosEmpresa.Nombre)
                txtFecha.Focus()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Key filtering for txtImporte is handed to NumConFrac, despite the handler's name.
    ''' </summary>
    Private Sub txtSubTotal_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtImporte.KeyPress
        NumConFrac(sender, e)
    End Sub

    Private Sub btnLimpiar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLimpiar.Click
        ' The invoice and user ids are reassigned after AddItem so that the next insert carries
        ' this form's values. Clearing strOptType returns the form to insert mode.
        AddItem(dgPagosComisiones, hsFields, Me)
        strOptType = String.Empty
        txtidFacturaComision.Text = vidFacturaComision
        txtidUsuario.Text = idUsuario
        cbTipoOperacion.Focus()
    End Sub

    Private Sub btnEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEliminar.Click
        Dim vResult As Integer
        Using strConx As New SqlConnection(StringConection)
            vResult = DeleteItem(dgPagosComisiones, hsFields, strTableName, strConx, DatosEmpresa.Nombre)
            ' vResult is DeleteItem's return value. Either way, the Clear and Search that follow
            ' reset the mode and recompute totals.
            If vResult = 1 And dgPagosComisiones.RowCount = 0 Then
                strOptType = String.Empty
            End If
        End Using
        btnLimpiar.PerformClick()
        btnBuscar.PerformClick()
    End Sub

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Copies the clicked row into the controls through hsFields and switches to update mode. The
    ''' amount is reformatted with thousands separators, for example 1500 becomes "1,500.00". Errors
    ''' are shown with their stack trace.
    ''' </summary>
    Private Sub dgCobros_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgPagosComisiones.CellClick
        Try
            If dgPagosComisiones.RowCount > 0 Then
                FillControlsOnSelectRow(sender, hsFields, Me)
                txtidFacturaComision.Text = vidFacturaComision
                strOptType = "U"
                If txtImporte.Text <> "" Then
                    txtImporte.Text = Format(CDec(txtImporte.Text), "###,###.00")
                End If
            End If
        Catch ex As Exception
            ShowErrorMessage(ex.Message & ex.StackTrace, DatosEmpresa.Nombre)
        End Try
    End Sub

    ''' <summary>
    ''' Keyboard navigation loads the newly current row just as a click does. KeyUp fires after the
    ''' grid has already moved its selection.
    ''' </summary>
    Private Sub dgCobros_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgPagosComisiones.KeyUp
        Try
            If CType(sender, DataGridView).RowCount > 0 Then
                Select Case e.KeyValue
                    Case Keys.Up, Keys.Down, Keys.Enter, Keys.PageUp, Keys.PageDown
                        FillControlsOnSelectRow(sender, hsFields, Me)
                        txtidFacturaComision.Text = vidFacturaComision
                        strOptType = "U"
                        If txtImporte.Text <> "" Then
                            txtImporte.Text = Format(CDec(txtImporte.Text), "###,###.00")
                        End If
                End Select
            End If
        Catch ex As Exception
            ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        End Try
    End Sub

    ''' <summary>
    ''' Rejects an amount that would push payments above the invoice total, with both sides rounded
    ''' to two decimals. Example: total 1,000, paid 600, editing a 200 row to 350 gives 600 − 200 +
    ''' 350 = 750, which is allowed. Inserting 450 when 600 is paid gives 1,050, which is refused.
    ''' </summary>
    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        Dim PagoTotal, Total, Importe, PagoAcumulado As Double
        Try
            PagoAcumulado = CDbl(Me.txtTotalPagado.Text.Replace("$", "").Replace(",", ""))
            ' An edited payment's old amount is in the paid total already; its new amount replaces it.
            If strOptType = "U" Then PagoAcumulado -= CDbl(dgPagosComisiones.CurrentRow.Cells("Cantidad").Value)
            Total = CDbl(txtTotal.Text.Replace("$", "").Replace(",", ""))
            Importe = CDbl(txtImporte.Text.Replace("$", "").Replace(",", ""))
            PagoTotal = PagoAcumulado + Importe

            If Math.Round(PagoTotal, 2) > Math.Round(Total, 2) Then
                ShowErrorMessage("Revise la cantidad. No puede ser mayor al total de la comisión.", DatosEmpresa.Nombre)
                Exit Sub
            End If
            Using strConx As New SqlConnection(StringConection)
                If String.IsNullOrEmpty(strOptType) Then
                    If ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre) Then
                        ' The key control is set to "0" before CreateItem builds the insert from
                        ' hsFields.
                        txtIdPagoComision.Text = "0"
                        CreateItem(hsFields, strTableName, Me, strConx)
                        btnLimpiar.PerformClick()
                        btnBuscar.PerformClick()
                    End If
                ElseIf strOptType = "U" Then
                    If ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre) Then
                        UpdateItem(dgPagosComisiones, hsFields, strTableName, Me, strConx, DatosEmpresa.Nombre)
                        ' Returns to insert mode only once saved; a refused save stays on the selected row.
                        strOptType = String.Empty
                        btnLimpiar.PerformClick()
                        btnBuscar.PerformClick()
                    End If
                End If
            End Using

            ' Reformats whatever amount text remains after the save and refresh.
            If txtImporte.Text <> "" Then
                txtImporte.Text = Format(CDec(txtImporte.Text), "###,###.00")
            End If
        Catch ex As Exception
            ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        End Try
    End Sub

    ''' <summary>
    ''' Always filtered by the form's invoice id. Document number, operation type and date are added
    ''' as optional parameterized filters. ISNULL turns a missing bank or account into an empty
    ''' string, and LEFT JOINs keep payments that have no bank.
    ''' </summary>
    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        Using strConx As New SqlConnection(StringConection)
            Try
                btnBuscar.Cursor = Cursors.WaitCursor
                Dim strQuery As New System.Text.StringBuilder


                strQuery.Append("SELECT P.idPagoComision,isnull(P.idBanco,'') as idBanco,isnull(P.idCuentaBanco,'') as idCuentaBanco,P.idTipoOperacion,P.idFacturaComision,T.TipoOperacion,isnull(B.Banco,'') as Banco,isNull(CB.NumeroCuenta,'') as NumeroCuenta,  ")
                strQuery.Append("P.NumeroDocumento,P.Fecha, P.Cantidad, P.idUsuario  ")
                strQuery.Append("FROM PagosComisiones P  with (NOLOCK)  ")
                strQuery.Append("INNER JOIN dbo.FacturaComisionista FC with (NOLOCK)  ON P.idFacturaComision = FC.idFacturaComisionista ")
                strQuery.Append("INNER JOIN dbo.TipoOperacion T  with (NOLOCK) ON T.idTipoOperacion = P.idTipoOperacion ")
                strQuery.Append("LEFT OUTER JOIN dbo.Bancos B  with (NOLOCK) ON B.idBanco = P.idBanco ")
                strQuery.Append("LEFT OUTER JOIN dbo.CuentasBancos CB  with (NOLOCK) ON CB.idCuentaBanco = P.idCuentaBanco ")
                strQuery.Append("WHERE P.idFacturaComision = @idFacturaComision")
                Dim lstParams As New List(Of SqlParameter)
                lstParams.Add(New SqlParameter("@idFacturaComision", txtidFacturaComision.Text))
                'Busqueda por numero de documento
                If txtNumeroDocumento.Text.Trim.Length > 0 Then
                    strQuery.Append(" AND P.NumeroDocumento like @NumeroDocumento ")
                    ' Wildcards on both sides, so any document number containing the typed text
                    ' matches.
                    lstParams.Add(New SqlParameter("@NumeroDocumento", "%" & txtNumeroDocumento.Text.Trim & "%"))
                End If

                'Tipo de operacion
                If cbTipoOperacion.SelectedIndex > 0 Then
                    strQuery.Append(" AND P.idTipoOperacion = @idTipoOperacion")
                    lstParams.Add(New SqlParameter("@idTipoOperacion", cbTipoOperacion.SelectedValue))
                End If

                'Fecha
                If LimpiarFecha(txtFecha.Text).Trim.Length > 0 Then
                    strQuery.Append(" AND P.Fecha = @Fecha ")
                    lstParams.Add(New SqlParameter("@Fecha", FechaISO(CDate(txtFecha.Text))))
                End If

                strQuery.Append(" ORDER BY P.Fecha")

                Dim dtPagos As New System.Data.DataTable
                Using cmd As New SqlCommand(strQuery.ToString, strConx)
                    cmd.Parameters.AddRange(lstParams.ToArray())
                    Using da As New SqlDataAdapter(cmd)
                        da.Fill(dtPagos)
                    End Using
                End Using
                ' Column names come from the query aliases. "Cantidad" must stay named so, because
                ' the format lines here and btnGuardar_Click read it.
                dgPagosComisiones.DataSource = dtPagos
                dgPagosComisiones.Columns("Cantidad").DefaultCellStyle.Format = "c"
                ' Id columns are hidden rather than dropped, so their values stay in the rows.
                dgPagosComisiones.Columns("idPagoComision").Visible = False
                dgPagosComisiones.Columns("idTipoOperacion").Visible = False
                dgPagosComisiones.Columns("idFacturaComision").Visible = False
                dgPagosComisiones.Columns("idUsuario").Visible = False
                dgPagosComisiones.Columns("idCuentaBanco").Visible = False
                dgPagosComisiones.Columns("idBanco").Visible = False

                dgPagosComisiones.Columns("Cantidad").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgPagosComisiones.Columns("Fecha").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                ' No row is left selected after a reload, which matches the insert mode set by
                ' Clear.
                dgPagosComisiones.ClearSelection()

                ActualizaTotalComisionesPagadas()
                ' Pre-fills the next payment with the remaining balance.
                txtImporte.Text = txtSaldo.Text

                strQuery = Nothing
            Catch ex As Exception
                ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                btnBuscar.Cursor = Cursors.Hand
                cbTipoOperacion.Focus()
            End Try
        End Using
    End Sub

    Private Sub btnTipoOperacion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTipoOperacion.Click
        Dim frm As New frmTipoOperacion
        frm.StartPosition = FormStartPosition.CenterScreen
        frm.ShowDialog()
        FillTipoOperacion(cbTipoOperacion)
        ' After the dialog the list is refilled, and the last item in it is selected.
        cbTipoOperacion.SelectedIndex = cbTipoOperacion.Items.Count - 1
    End Sub

    Private Sub cbBanco_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbBanco.SelectedIndexChanged
        If Not cargando Then
            ' Keeps the account list limited to the selected bank once loading has finished.
            FillCuentasBancos(cbCuentaBanco, cbBanco.SelectedValue)
        End If

    End Sub


End Class
