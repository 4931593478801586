Imports ClassDatos

Partial Public Class frmObra
    Inherits Telerik.WinControls.UI.ShapedForm

    Private presupuestoCargado As Boolean = True

    Private Sub Buscar()
        Buscando = True
        Dim cnn As New SqlClient.SqlConnection(StringConection)

        Try
            btnBuscar.Cursor = Cursors.WaitCursor
            Dim cadena As New System.Text.StringBuilder

            cadena.Append("SELECT O.idObra ")
            cadena.Append(",O.idEmpresa ")
            cadena.Append(",C.RFC ")
            cadena.Append(",isnull(P.Identificador,'') as Identificador ")
            cadena.Append(",O.Descripcion ")
            cadena.Append(",EM.NombreEmpleado as Responsable ")
            cadena.Append(",C.Nombre ")
            cadena.Append(",TiOb.TipoObra ")
            cadena.Append(",O.FechaInicioContrato ")
            cadena.Append(",O.FechaFinContrato ")
            cadena.Append(",O.FechaInicioReal ")
            cadena.Append(",O.FechaFinReal ")
            cadena.Append(",DateDiff(day, FechaInicioContrato, FechaFinContrato) +1 as Dias ")
            cadena.Append(",isNull(O.Anno,'2019') as Anno ")
            cadena.Append(",isnull(O.Total,0) as Total ")
            cadena.Append(",isnull(O.NumeroContrato,'') as NumeroContrato ")
            cadena.Append(",O.Calle ")
            cadena.Append(",O.NumeroExterior ")
            cadena.Append(",O.NumeroInterior ")
            cadena.Append(",O.Colonia ")
            cadena.Append(",O.Localidad ")
            cadena.Append(",O.Municipio ")
            cadena.Append(",O.CodigoPostal ")
            cadena.Append(",O.Estado ")
            cadena.Append(",O.Pais ")
            cadena.Append(",O.Lugar ")
            cadena.Append(",O.LugarDos ")
            cadena.Append(",O.idTipoObra ")
            cadena.Append(",O.Presupuesto ")
            cadena.Append(",O.idEmpleadoResponsable ")
            cadena.Append(",O.idCliente ")
            cadena.Append(",O.Estatus ")
            cadena.Append(",isnull(O.Observaciones,'') as Observaciones ")
            cadena.Append(",isnull(O.SubTotal,0) as SubTotal ")
            cadena.Append(",isnull(O.CincoAlMillar,0) as CincoAlMillar ")
            cadena.Append(",isnull(O.Amortizacion,0) as Amortizacion ")
            cadena.Append(",isnull(O.IVA,0) as IVA ")
            cadena.Append(",isnull(O.idPresupuesto,0) as idPresupuesto ")
            cadena.Append(",isnull(O.idProducto,0) as idProducto ")
            cadena.Append(",dbo.fnViaticoComprobacionObra(O.idObra) as Viaticos ")
            cadena.Append(",dbo.fnObraMateriales(O.idObra) as Acumulado ")
            cadena.Append(",isNull(dbo.fnTotalFacturasObra(O.idObra, O.idEmpresa),0.00) as TotalFacturas ")
            cadena.Append(",isnull(O.Total,0)-isNull(dbo.fnTotalFacturasObra(O.idObra, O.idEmpresa),0.00) as Diferencia ")
            cadena.Append(",isnull(dbo.fnObraTotalCompra(O.idObra),0) as Gastos ")
            cadena.Append(",isnull(dbo.fnObraTotalPagado(O.idObra),0) as Pagado ")
            cadena.Append(",isnull(dbo.fnObraSaldo(O.idObra),0) as Saldo ")
            cadena.Append("FROM Obras O  with (NOLOCK) ")
            cadena.Append("INNER JOIN Cliente C  with (NOLOCK) on O.idCliente=C.idCliente ")
            cadena.Append("Inner Join Empresa E  with (NOLOCK) on E.idEmpresa=O.idEmpresa ")
            cadena.Append("Inner Join Empleados EM  with (NOLOCK) on EM.idEmpleado= O.idEmpleadoResponsable ")
            cadena.Append("Inner Join TipoObra TiOb  with (NOLOCK) On TiOb.idTipoObra = O.idTipoObra ")
            cadena.Append("left outer Join Productos P  with (NOLOCK) On P.idProducto = O.idProducto ")
            cadena.Append("Where O.idEmpresa = ") : cadena.Append(txtidEmpresa.Text)
            If txtDescripcion.Text.Trim.Length > 0 Then cadena.Append(" AND O.Descripcion like '%").Append(txtDescripcion.Text.Trim.Replace("'", "''")).Append("%' ")
            If txtCalle.Text.Trim.Length > 0 Then cadena.Append(" AND O.Calle like '%").Append(txtCalle.Text.Trim.Replace("'", "''")).Append("%' ")
            If txtAnno.Text.Trim.Length > 0 Then cadena.Append(" AND isnull(O.Anno,'2019') = '").Append(txtAnno.Text.Trim.Replace("'", "''")).Append("' ")
            If txtColonia.Text.Trim.Length > 0 Then cadena.Append(" AND O.Colonia like '%").Append(txtColonia.Text.Trim.Replace("'", "''")).Append("%' ")
            If txtLocalidad.Text.Trim.Length > 0 Then cadena.Append(" AND O.Localidad like '%").Append(txtLocalidad.Text.Trim.Replace("'", "''")).Append("%' ")
            If txtMunicipio.Text.Trim.Length > 0 Then cadena.Append(" AND O.Municipio like '%").Append(txtMunicipio.Text.Trim.Replace("'", "''")).Append("%' ")
            If txtEstado.Text.Trim.Length > 0 Then cadena.Append(" AND O.Estado like '%").Append(txtEstado.Text.Trim.Replace("'", "''")).Append("%' ")
            If txtCodigoPostal.Text.Trim.Length > 0 Then cadena.Append(" AND O.CodigoPostal like '%").Append(txtCodigoPostal.Text.Trim.Replace("'", "''")).Append("%' ")
            If cbEstatus.SelectedIndex > 0 Then cadena.Append(" AND O.Estatus = '").Append(cbEstatus.SelectedValue).Append("' ")
            cadena.Append(" ORDER BY O.idObra")
            dgObra.DataSource = datos.LoadDataSet(cadena.ToString, cnn)

            dgObra.Columns("Nombre").HeaderText = "Cliente"
            dgObra.Columns("FechaInicioContrato").HeaderText = "Inicio Contrato"
            dgObra.Columns("FechaFinContrato").HeaderText = "Fin Contrato"
            dgObra.Columns("FechaInicioReal").HeaderText = "Inicio Real"
            dgObra.Columns("FechaFinReal").HeaderText = "Fin Real"
            dgObra.Columns("Total").HeaderText = "Importe"
            dgObra.Columns("NumeroContrato").HeaderText = "No. Contrato"
            dgObra.Columns("Anno").HeaderText = "Año"
            dgObra.Columns("TotalFacturas").HeaderText = "Facturado"
            dgObra.Columns("idCliente").Visible = False
            dgObra.Columns("idPresupuesto").Visible = False
            dgObra.Columns("idEmpleadoResponsable").Visible = False
            dgObra.Columns("idEmpresa").Visible = False
            dgObra.Columns("idObra").Visible = False
            dgObra.Columns("idTipoObra").Visible = False
            dgObra.Columns("idProducto").Visible = False
            dgObra.Columns("Viaticos").Visible = False
            dgObra.Columns("Acumulado").Visible = False
            dgObra.Columns("NumeroExterior").Visible = False
            dgObra.Columns("NumeroInterior").Visible = False
            dgObra.Columns("Colonia").Visible = False
            dgObra.Columns("Localidad").Visible = False
            dgObra.Columns("Municipio").Visible = False
            dgObra.Columns("CodigoPostal").Visible = False
            dgObra.Columns("Estado").Visible = False
            dgObra.Columns("Pais").Visible = False
            dgObra.Columns("Lugar").Visible = False
            dgObra.Columns("LugarDos").Visible = False

            dgObra.Columns("Observaciones").Visible = False
            dgObra.Columns("SubTotal").Visible = False
            dgObra.Columns("CincoAlMillar").Visible = False
            dgObra.Columns("Amortizacion").Visible = False
            dgObra.Columns("IVA").Visible = False
            dgObra.Columns("Presupuesto").Visible = False
            dgObra.Columns("RFC").Visible = False
            dgObra.Columns("Calle").Visible = False
            dgObra.Columns("Estatus").Visible = False
            dgObra.Columns("NumeroContrato").Visible = False

            dgObra.Columns("Presupuesto").DefaultCellStyle.Format = "c"
            dgObra.Columns("Total").DefaultCellStyle.Format = "c"
            dgObra.Columns("TotalFacturas").DefaultCellStyle.Format = "c"
            dgObra.Columns("Diferencia").DefaultCellStyle.Format = "c"
            dgObra.Columns("Gastos").DefaultCellStyle.Format = "c"
            dgObra.Columns("Pagado").DefaultCellStyle.Format = "c"
            dgObra.Columns("Saldo").DefaultCellStyle.Format = "c"
            dgObra.Columns("Gastos").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            dgObra.Columns("Pagado").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            dgObra.Columns("Saldo").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            dgObra.Columns("Presupuesto").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            dgObra.Columns("Total").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            dgObra.Columns("TotalFacturas").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            dgObra.Columns("Diferencia").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

            dgObra.Columns("FechaInicioContrato").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            dgObra.Columns("FechaFinContrato").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            dgObra.Columns("FechaInicioReal").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            dgObra.Columns("FechaFinReal").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            dgObra.Columns("Anno").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            dgObra.Columns("Dias").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            dgObra.Columns("Anno").Width = 50
            dgObra.Columns("Dias").Width = 50

            dgObra.ClearSelection()
        Catch ex As Exception
            datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        Finally
            btnBuscar.Cursor = Cursors.Hand
            If Not cnn Is Nothing Then cnn.Dispose()
        End Try
        calcularTotalesAcumulados()
        Buscando = False
    End Sub

    Private Sub calcularTotalesAcumulados()
        Dim Total As Double = 0
        Dim TotalFacturas As Double = 0
        Dim Diferencia As Double = 0
        For i As Integer = 0 To dgObra.Rows.Count - 1
            Total += CDbl(dgObra.Rows(i).Cells("Total").Value)
            TotalFacturas += CDbl(dgObra.Rows(i).Cells("TotalFacturas").Value)
            Diferencia += CDbl(dgObra.Rows(i).Cells("Diferencia").Value)
        Next
        Total = Math.Round(Total, 2)
        TotalFacturas = Math.Round(TotalFacturas, 2)
        Diferencia = Math.Round(Diferencia, 2)
        RadPanelBarGroupElement1.Caption = "Mantenimiento a obras                                                       Ctrl+T = Cargar presupuesto                           Importe: " + Format(Total, "c") + "                             Facturado: " + Format(TotalFacturas, "c") + "                             Diferencia: " + Format(Diferencia, "c")
    End Sub

    Private Sub btnLimpiar_Click(sender As System.Object, e As System.EventArgs) Handles btnLimpiar.Click
        datos.AddItem(dgObra, hsFields, Me)
        strOptType = String.Empty
        txtidEmpresa.Text = DatosEmpresa.idEmpresa
        ' A works typed by hand has no quote nor product: "0", as btnGuardar and BuscarDetallesCotizacion write.
        txtidPresupuesto.Text = "0"
        txtidProducto.Text = "0"
        dgPresupuesto.Rows.Clear()
        presupuestoCargado = True
        txtRFCCliente.Text = ""
        lblNombreCliente.Text = ""
        txtViaticos.Text = "0.00"
        txtAcumulado.Text = "0.00"
        txtDiasContrato.Text = "0"
        ld_idObraDesdeObra = 0
        txtDescripcion.Select()
    End Sub

    Private Sub GuardarPresupuesto(idObra As String)
        If Not presupuestoCargado Then Exit Sub
        Using cnn As New SqlClient.SqlConnection(StringConection)
            cnn.Open()
            Using tran As SqlClient.SqlTransaction = cnn.BeginTransaction()
            Using Cmd As New SqlClient.SqlCommand("Delete From ObraPresupuesto Where idObra = @idObra", cnn, tran)
                Cmd.CommandType = CommandType.Text
                Cmd.Parameters.AddWithValue("@idObra", idObra)
                Cmd.ExecuteNonQuery()
            End Using
            For i As Integer = 0 To dgPresupuesto.Rows.Count - 1
                Dim fechaPresupuesto As String = dgPresupuesto.Rows(i).Cells("clFechaPresupuesto").Value
                Dim Presupuesto = dgPresupuesto.Rows(i).Cells("clPresupuesto").Value.ToString.Replace("$", "").Replace(",", "")
                Using Cmd As New SqlClient.SqlCommand("insert into ObraPresupuesto (idObra, FechaPresupuesto, Presupuesto) VALUES (@idObra, @FechaPresupuesto, @Presupuesto)", cnn, tran)
                    Cmd.CommandType = CommandType.Text
                    Cmd.Parameters.AddWithValue("@idObra", idObra)
                    Cmd.Parameters.AddWithValue("@FechaPresupuesto", FechaISO(fechaPresupuesto))
                    Cmd.Parameters.AddWithValue("@Presupuesto", Presupuesto)
                    Cmd.ExecuteNonQuery()
                End Using
            Next
            tran.Commit()
            End Using
        End Using

    End Sub

    Private Sub btnGuardar_Click(sender As System.Object, e As System.EventArgs) Handles btnGuardar.Click
        Try
            Dim cnn As New SqlClient.SqlConnection(StringConection)

            Try
                Dim msg As Boolean

                If String.IsNullOrEmpty(strOptType) Then
                    msg = datos.ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre)
                    If msg Then
                        txtidObra.Text = "0"
                        If vidCotizacion <> 0 Then
                            txtidPresupuesto.Text = vidCotizacion
                        Else
                            txtidPresupuesto.Text = "0"
                        End If
                        datos.CreateItem(hsFields, strTableName, Me, cnn)

                        Buscar()
                        ' The search is ordered by idObra, so the new obra is the last row.
                        Dim filaNueva As Integer = dgObra.Rows.Count - 1
                        Me.dgObra.Rows(filaNueva).Selected = True
                        Me.dgObra.CurrentCell = Me.dgObra.Rows(filaNueva).Cells(0)
                        datos.FillControlsOnSelectRow(dgObra, hsFields, Me)
                        GuardarPresupuesto(txtidObra.Text)

                        datos.ShowMessage("Obra guardada correctamente.", DatosEmpresa.Nombre)
                        strOptType = "U"

                    End If
                ElseIf strOptType = "U" Then
                    msg = datos.ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre)
                    If msg Then
                        datos.UpdateItem(dgObra, hsFields, strTableName, Me, cnn, DatosEmpresa.Nombre)
                        GuardarPresupuesto(txtidObra.Text)
                        Dim idActual As String = txtidObra.Text

                        Buscar()
                        For i As Integer = 0 To dgObra.Rows.Count - 1
                            If Not dgObra.Rows(i).IsNewRow AndAlso dgObra.Rows(i).Cells("idObra").Value.ToString = idActual Then
                                Me.dgObra.Rows(i).Selected = True
                                Me.dgObra.CurrentCell = Me.dgObra.Rows(i).Cells(0)
                                datos.FillControlsOnSelectRow(dgObra, hsFields, Me)
                                Exit For
                            End If
                        Next
                    End If
                End If
            Finally
                If Not cnn Is Nothing Then cnn.Dispose()
            End Try
            HuboCambios = False
        Catch ex As Exception
            If InStr(ex.Message, "idx_Obra", CompareMethod.Binary) > 0 Then
                datos.ShowErrorMessage("Obra ya existe.", DatosEmpresa.Nombre)
            Else
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            End If
        End Try
    End Sub

    Sub LlenarGridPresupuesto(idObra As String)
        presupuestoCargado = False
        Dim cnn As New SqlClient.SqlConnection(StringConection)
        Try
            Using Cmd As New SqlClient.SqlCommand
                With Cmd
                    .CommandType = CommandType.Text
                    .CommandText = "Select * from ObraPresupuesto Where idObra=@idObra"
                    .Parameters.AddWithValue("@idObra", idObra)
                    .Connection = cnn
                    If .Connection.State = ConnectionState.Closed Then .Connection.Open()
                    Using reader As SqlClient.SqlDataReader = .ExecuteReader()
                        While reader.Read()
                            dgPresupuesto.Rows.Add(Format(CDate(reader("FechaPresupuesto")), "d"), Format(CDbl(reader("Presupuesto")), "c"))
                        End While
                    End Using
                End With
            End Using
            presupuestoCargado = True
        Catch ex As Exception
            datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        Finally
            If cnn.State = ConnectionState.Open Then cnn.Close()
            If Not cnn Is Nothing Then cnn.Dispose()
        End Try
    End Sub

    Private Sub dgProveedores_CellClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgObra.CellClick
        Try
            If dgObra.RowCount > 0 Then
                datos.FillControlsOnSelectRow(sender, hsFields, Me)
                txtViaticos.Text = dgObra.Rows(dgObra.SelectedCells(1).RowIndex).Cells.Item("Viaticos").Value
                txtAcumulado.Text = dgObra.Rows(dgObra.SelectedCells(1).RowIndex).Cells.Item("Acumulado").Value
                dgPresupuesto.Rows.Clear()
                LlenarGridPresupuesto(Me.txtidObra.Text)

                txtRFCCliente.Text = dgObra.Rows(dgObra.SelectedCells(1).RowIndex).Cells.Item("RFC").Value
                lblNombreCliente.Text = dgObra.Rows(dgObra.SelectedCells(1).RowIndex).Cells.Item("Nombre").Value
                txtDiasContrato.Text = CalculaDiasContrato()
                txtDiasReales.Text = CalculaDiasReales()
                dgClientes.Visible = False
                HuboCambios = False
                strOptType = "U"
            End If
        Catch ex As Exception
            datos.ShowErrorMessage(ex.Message + ex.StackTrace, DatosEmpresa.Nombre)
        End Try
    End Sub


    Private Sub dgProveedores_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgObra.KeyUp
        Dim intKey As Integer
        Try
            If CType(sender, DataGridView).RowCount > 0 Then
                intKey = e.KeyValue
                Select Case intKey
                    Case Keys.Up, Keys.Down, Keys.Enter, Keys.PageUp, Keys.PageDown
                        datos.FillControlsOnSelectRow(sender, hsFields, Me)
                        txtViaticos.Text = dgObra.Rows(dgObra.SelectedCells(1).RowIndex).Cells.Item("Viaticos").Value
                        txtAcumulado.Text = dgObra.Rows(dgObra.SelectedCells(1).RowIndex).Cells.Item("Acumulado").Value
                        dgPresupuesto.Rows.Clear()
                        LlenarGridPresupuesto(Me.txtidObra.Text)
                        txtRFCCliente.Text = dgObra.Rows(dgObra.SelectedCells(1).RowIndex).Cells.Item("RFC").Value
                        lblNombreCliente.Text = dgObra.Rows(dgObra.SelectedCells(1).RowIndex).Cells.Item("Nombre").Value
                        txtDiasContrato.Text = CalculaDiasContrato()
                        txtDiasReales.Text = CalculaDiasReales()
                        dgClientes.Visible = False
                        strOptType = "U"
                        HuboCambios = False

                End Select
            End If
        Catch ex As Exception
            datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        End Try
    End Sub

    Private Sub opHuboCambios(sender As System.Object, e As System.EventArgs) Handles txtCodigoPostal.TextChanged, txtColonia.TextChanged, txtNumeroInterior.TextChanged, txtNumeroExterior.TextChanged, txtCalle.TextChanged, txtDescripcion.TextChanged, txtLocalidad.TextChanged, txtMunicipio.TextChanged
        HuboCambios = True
    End Sub

    Private Sub txtPrecioPresupuesto_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtPrecioPresupuesto.KeyPress
        NumConFracTextBox(sender, e)
    End Sub

    Private Sub txtFechaInicio_Enter(sender As Object, e As System.EventArgs) Handles txtFechaFinContrato.Enter, txtFechaFinReal.Enter, txtFechaInicioContrato.Enter, txtFechaInicioReal.Enter
        sender.SelectAll()
    End Sub

    Private Function CalculaDiasContrato() As Integer
        CalculaDiasContrato = 0
        If Not txtFechaInicioContrato.Text.Trim = "/  /" And Not txtFechaFinContrato.Text.Trim = "/  /" Then
            Try
                CalculaDiasContrato = DateDiff(DateInterval.Day, CDate(txtFechaInicioContrato.Text), CDate(txtFechaFinContrato.Text)) + 1
            Catch ex As Exception
                datos.ShowErrorMessage("Formato de fecha no válido.", DatosEmpresa.Nombre)
                CalculaDiasContrato = 0
            End Try
        End If

    End Function

    Private Function CalculaDiasReales() As Integer
        CalculaDiasReales = 0
        If Not txtFechaInicioReal.Text.Trim = "/  /" And Not txtFechaFinReal.Text.Trim = "/  /" Then
            Try
                CalculaDiasReales = DateDiff(DateInterval.Day, CDate(txtFechaInicioReal.Text), CDate(txtFechaFinReal.Text)) + 1
            Catch ex As Exception
                datos.ShowErrorMessage("Formato de fecha no válido.", DatosEmpresa.Nombre)
                CalculaDiasReales = 0
            End Try
        End If

    End Function
End Class
