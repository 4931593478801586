' Reports payment collections: the user filters by date range, payment method, commission agent,
' collector, document type, bank account, payment terms, client and document number, and the form
' runs the SPCobros stored procedure and shows the result in dgCobros. On load it fills the combo
' boxes, sets the range from the first of the month to today and clicks Buscar itself. The search
' and print handlers read the same controls into the shared fields and differ only in where the
' values go: into an EXEC statement or into the print form's constructor. A client is picked
' through a search grid that opens as the user types, and leaving that grid stores the client id
' in vidCliente. Ticking the Verificado checkbox writes straight to the Cobros table.
Imports ClassDatos.datos
Imports System.Text
Imports Telerik.WinControls.UI
Imports Telerik.WinControls
Imports Telerik.WinControls.Data


Public Class frmReporteCobros
    ''' <summary>
    ''' Both dates hold FechaISO output; fFinal is one day past the chosen end date when filtering
    ''' by capture date.
    ''' </summary>
    Dim fInicial As String
    Dim fFinal As String
    Dim FormaPago As String
    Dim Filtro As String
    Dim Comisionista As String
    Dim Cobrador As String
    Dim TipoDocumento As String
    Dim CuentaBanco As String
    Dim vidCliente As Integer


    Public Sub New()

        ' The rounded shape with radius 12 and the 2-pixel gray border are set before the designer
        ' code builds the controls.
        Me.Shape = New RoundRectShape(12)
        BorderColor = System.Drawing.Color.Gray
        BorderWidth = 2

        ' Llamada necesaria para el diseñador.
        InitializeComponent()
    End Sub

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub frmReporteVentasPeriodo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        btnExport.Enabled = DatosUsuario.ExportarExcel
        Call FillTipoDocumento(cbTipoDocumento)
        Call FillComisionista(cbComisionista)
        ModuleGenerales.FillFormaPago33(cbFormaPago)
        Call FillCondicionesPago(cbCondicionesPago)
        ' Banks are filled before accounts because the account list is built from the selected
        ' bank.
        Call FillBancos(cbBanco)
        Call FillCuentasBancos(cbCuentaBanco, cbBanco.SelectedValue)
        Call FillCobrador(cbCobrador)

        ' DateSerial gives the first day of the current month, so on 17 March the range runs from
        ' 1 March to now.
        dtpFechaInicial.Value = DateSerial(Year(Now), Month(Now), 1)
        dtpFechaFinal.Value = Now
        ' Runs the search at once, so the grid opens already filled for the default range.
        btnBuscar.PerformClick()

    End Sub

    Private Sub btnExport_Click(sender As System.Object, e As System.EventArgs) Handles btnExport.Click
        ExportarDataGridAExcel(dgCobros)
    End Sub

    Private Sub btnBuscar_Click(sender As System.Object, e As System.EventArgs) Handles btnBuscar.Click
        Dim idUsuario As Integer = ModuleGenerales.idUsuario
        ' Users allowed to see every user's reports send 0 as @idUsuario instead of their own id.
        If DatosUsuario.ReportesTodosUsuarios = "1" Then
            idUsuario = 0
        End If
        ' The Finally block disposes this connection whether the search succeeds or fails.
        Dim cnSQL As New SqlClient.SqlConnection(StringConection)
        Try
            Dim Sql As StringBuilder
            btnBuscar.Cursor = Cursors.WaitCursor

            fInicial = FechaISO(dtpFechaInicial.Value.ToShortDateString())

            FormaPago = cbFormaPago.SelectedValue.ToString().Trim()
            Comisionista = cbComisionista.SelectedValue
            Cobrador = cbCobrador.SelectedValue
            TipoDocumento = cbTipoDocumento.SelectedValue
            CuentaBanco = cbCuentaBanco.SelectedValue
            ' ToShortDateString drops the time of day, so each bound is a whole date.
            If rbFechaDeposito.Checked = True Then
                fFinal = FechaISO(dtpFechaFinal.Value.ToShortDateString())
                Filtro = "1"
            Else
                ' For capture dates the end is moved forward one day, so an end date of 10 March
                ' is sent as 11 March.
                fFinal = FechaISO(DateAdd(DateInterval.Day, 1, dtpFechaFinal.Value).ToShortDateString())
                Filtro = "2"
            End If
            Sql = New StringBuilder()

            ' Dates and the payment method are sent as quoted literals and the ids are written
            ' inline; apostrophes in the document number are doubled so they cannot close its
            ' literal early.
            Sql.Append("EXEC SPCobros ")
            Sql.Append("@FechaInicial = '").Append(fInicial).Append("' ")
            Sql.Append(",@FechaFinal = '").Append(fFinal).Append("' ")
            Sql.Append(",@idEmpresa = ").Append(DatosEmpresa.idEmpresa)
            Sql.Append(",@idFormaPago = '").Append(FormaPago).Append("'")
            Sql.Append(",@numDoc = '").Append(txtNumDoc.Text.Replace("'", "''")).Append("'")
            Sql.Append(",@Filtro = ").Append(Filtro)
            Sql.Append(",@idComisionista = ").Append(Comisionista)
            Sql.Append(",@idTipoDocumento = ").Append(TipoDocumento)
            Sql.Append(",@idCuentaBanco = ").Append(CuentaBanco)
            Sql.Append(",@idCondicionesPago = ").Append(cbCondicionesPago.SelectedValue)
            Sql.Append(",@idCliente = ").Append(vidCliente)
            Sql.Append(",@idUsuario = ").Append(idUsuario)
            Sql.Append(",@idCobrador = ").Append(Cobrador)

            ' All the column settings below expect SPCobros to return these exact column names. If
            ' one is missing, an exception is raised after the grid is already bound, and the
            ' Catch shows its message.
            dgCobros.DataSource = LoadDataSet(Sql.ToString(), cnSQL)
            dgCobros.Columns("NombreCompleto").HeaderText = "Usuario cobró"
            dgCobros.Columns("Cantidad").HeaderText = "Cobrado"
            dgCobros.Columns("UsuarioFactura").HeaderText = "Usuario facturó"
            dgCobros.Columns("FolioFacturaNotaVentaFacturada").HeaderText = "FolioNV"
            dgCobros.Columns("SubTotalAntesDescuento").HeaderText = "Sub Total"
            dgCobros.Columns("ImporteDescuento").HeaderText = "Descuento"
            dgCobros.Columns("SubTotal").HeaderText = "Sub Total"
            dgCobros.Columns("ImporteIVA").HeaderText = "IVA"
            dgCobros.Columns("ImporteIEPS").HeaderText = "IEPS"

            dgCobros.Columns("EmisorNombre").Visible = False
            dgCobros.Columns("idFactura").Visible = False
            dgCobros.Columns("idUsuario").Visible = False
            dgCobros.Columns("idUsuarioFactura").Visible = False
            dgCobros.Columns("FechaInicial").Visible = False
            dgCobros.Columns("FechaFinal").Visible = False
            dgCobros.Columns("RFC").Visible = False
            dgCobros.Columns("RutaComprobante").Visible = False
            dgCobros.Columns("idCobro").Visible = False
            dgCobros.Columns("CualFecha").Visible = False
            ' Verificado is visible only to users whose VerificarCobrosPagos setting is not 0.
            If DatosUsuario.VerificarCobrosPagos = 0 Then
                dgCobros.Columns("Verificado").Visible = False
            End If

            ' "c" shows currency in the current culture and "d" shows a short date.
            dgCobros.Columns("Cantidad").DefaultCellStyle.Format = "c"
            dgCobros.Columns("Total").DefaultCellStyle.Format = "c"
            dgCobros.Columns("SubTotalAntesDescuento").DefaultCellStyle.Format = "c"
            dgCobros.Columns("ImporteDescuento").DefaultCellStyle.Format = "c"
            dgCobros.Columns("ImporteIVA").DefaultCellStyle.Format = "c"
            dgCobros.Columns("ImporteIEPS").DefaultCellStyle.Format = "c"
            dgCobros.Columns("SubTotal").DefaultCellStyle.Format = "c"
            dgCobros.Columns("Saldo").DefaultCellStyle.Format = "c"
            dgCobros.Columns("FechaCaptura").DefaultCellStyle.Format = "d"

            dgCobros.Columns("Cantidad").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            dgCobros.Columns("Total").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            dgCobros.Columns("SubTotalAntesDescuento").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            dgCobros.Columns("ImporteDescuento").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            dgCobros.Columns("ImporteIVA").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            dgCobros.Columns("ImporteIEPS").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            dgCobros.Columns("SubTotal").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            dgCobros.Columns("Saldo").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            dgCobros.Columns("Fecha").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            dgCobros.Columns("FechaCobro").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            dgCobros.Columns("FechaCaptura").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

            dgCobros.Columns("Nombre").Width = 400
            dgCobros.Columns("Serie").Width = 50
            dgCobros.Columns("Folio").Width = 50
            dgCobros.Columns("NumeroDocumento").Width = 200

            ' Starts with no rows selected, so the selected-total box covers no rows until the
            ' user picks some.
            dgCobros.ClearSelection()
            Sql = Nothing
        Catch ex As Exception
            ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        Finally
            btnBuscar.Cursor = Cursors.Hand
            If Not cnSQL Is Nothing Then cnSQL.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Builds the same values as btnBuscar_Click, including the shift of the end date for capture
    ''' dates, and hands them to the print form.
    ''' </summary>
    Private Sub btnImprimir_Click(sender As System.Object, e As System.EventArgs) Handles btnImprimir.Click
        fInicial = FechaISO(dtpFechaInicial.Value.ToShortDateString())
        FormaPago = cbFormaPago.SelectedValue.ToString()

        Dim idUsuario As Integer = ModuleGenerales.idUsuario
        If DatosUsuario.ReportesTodosUsuarios = "1" Then
            idUsuario = 0
        End If
        Comisionista = cbComisionista.SelectedValue
        TipoDocumento = cbTipoDocumento.SelectedValue
        CuentaBanco = cbCuentaBanco.SelectedValue
        Cobrador = cbCobrador.SelectedValue

        If rbFechaDeposito.Checked = True Then
            fFinal = FechaISO(dtpFechaFinal.Value.ToShortDateString())
            Filtro = "1"
        Else
            fFinal = FechaISO(DateAdd(DateInterval.Day, 1, dtpFechaFinal.Value).ToShortDateString())
            Filtro = "2"
        End If

        ' The arguments must stay in the order the print form's constructor expects.
        Dim frm As New frmImprimirReporteCobros(fInicial, fFinal, FormaPago, txtNumDoc.Text, Filtro, Comisionista, TipoDocumento, CuentaBanco, cbCondicionesPago.SelectedValue, vidCliente, idUsuario, Cobrador)
        frm.StartPosition = FormStartPosition.CenterScreen
        frm.ShowDialog()
        ' The dialog is disposed once ShowDialog returns, that is, after the user closes it.
        frm.Dispose()
        frm = Nothing
        GC.Collect()
    End Sub

    ''' <summary>
    ''' Adds up Cantidad over the selected rows. Two rows of 100 and 250.50 show 350.50 in currency
    ''' format, and no selection shows zero.
    ''' </summary>
    Private Sub dgCobros_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgCobros.SelectionChanged
        Dim Total As Double
        For Each Row As DataGridViewRow In dgCobros.SelectedRows
            Total += Row.Cells("Cantidad").Value
        Next
        txtTotal.Text = Format(Total, "c")
    End Sub
    ''' <summary>
    ''' Switching between deposit date and capture date reruns the search right away.
    ''' </summary>
    Private Sub rbFechaCaptura_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbFechaDeposito.Click, rbFechaCaptura.Click
        btnBuscar.PerformClick()
    End Sub

    Private Sub dgCobros_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgCobros.CellContentClick
        ' Only clicks on data rows of the first column count; a RowIndex of -1 means the header
        ' was clicked.
        If e.ColumnIndex = 0 AndAlso e.RowIndex >= 0 Then
            Dim fila As Integer = e.RowIndex
            Dim RutaComprobante As String = sender.Rows(fila).Cells("RutaComprobante").Value
            If System.IO.File.Exists(RutaComprobante) Then
                ' Process.Start opens the receipt file with the program linked to its file type.
                Process.Start(RutaComprobante)
            Else
                ClassDatos.datos.ShowErrorMessage("No existe el archivo del comprobante de pago.", ModuleGenerales.DatosEmpresa.Nombre)
            End If
        End If
    End Sub

    ''' <summary>
    ''' The grid becomes editable only while the Verificado cell is clicked, and the CellLeave
    ''' handler makes it read-only again, so the other columns stay uneditable.
    ''' </summary>
    Private Sub dgCobros_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgCobros.CellClick
        If dgCobros.Columns(e.ColumnIndex).Name = "Verificado" Then
            If e.RowIndex >= 0 Then
                dgCobros.ReadOnly = False
            End If
        End If
    End Sub

    Private Sub dgCobros_CellLeave(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgCobros.CellLeave
        If dgCobros.Columns(e.ColumnIndex).Name = "Verificado" Then
            If e.RowIndex >= 0 Then
                dgCobros.ReadOnly = True
            End If
        End If
    End Sub

    Private Sub dgCobros_CurrentCellDirtyStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgCobros.CurrentCellDirtyStateChanged
        ' Column index 1 is taken to be the Verificado checkbox column.
        If dgCobros.CurrentCellAddress.X = 1 Then
            Dim estatus As Integer
            Dim idCobro As Integer

            Dim CheckBoxCell As DataGridViewCheckBoxCell = CType(dgCobros.CurrentRow.Cells(1), DataGridViewCheckBoxCell)
            If dgCobros.IsCurrentCellDirty Then
                ' Committing the edit at once stores the new checkbox state in Value, so each tick
                ' is saved immediately rather than when the cell loses focus.
                dgCobros.CommitEdit(DataGridViewDataErrorContexts.Commit)
                idCobro = dgCobros.CurrentRow.Cells("idCobro").Value
                ' Converting a Boolean to Integer in VB gives -1 for True and 0 for False, which
                ' is why the checks below compare with -1 and 0.
                estatus = CType(CheckBoxCell.Value, Integer)

                If estatus = -1 Then
                    'Significa que le acaban de dar Click a la selección del CheckBox.
                    EjecutarQuerySinResultados("Update Cobros set Verificado =1 Where idCobro =" & idCobro)
                ElseIf estatus = 0 Then
                    'Le acaban de quitar la selección del CheckBox.
                    EjecutarQuerySinResultados("Update Cobros set Verificado =0 Where idCobro =" & idCobro)
                End If
            End If
        End If
    End Sub


    Private Sub cbBanco_Leave(sender As System.Object, e As System.EventArgs) Handles cbBanco.Leave
        ' Refills the account list for whatever bank is selected when focus leaves the bank combo.
        Call FillCuentasBancos(cbCuentaBanco, cbBanco.SelectedValue)
    End Sub

    Private Sub dgClientes_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgClientes.CellContentClick
        Try
            Dim index As Integer = e.RowIndex
            ' This row is read before the index check, so a header click with index -1 raises an
            ' exception, and the Catch then asks the user to select the client.
            Dim idCliente As Integer = sender.Rows(index).Cells("idCliente").Value

            If index >= 0 Then
                txtRFCCliente.Text = sender.Rows(index).Cells("RFC").Value
                vidCliente = idCliente
            Else
                lblNombreCliente.Text = ""
                vidCliente = 0
            End If
        Catch ex As Exception
            ShowErrorMessage("Seleccione el cliente.", DatosEmpresa.Nombre)
        End Try
    End Sub

    Private Sub txtRFCCliente_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRFCCliente.TextChanged
        ' Each keystroke reruns the client search. Emptying the box clears the chosen client and
        ' hides the grid.
        If txtRFCCliente.Text.Length > 0 Then


            dgClientes.Visible = True
            BuscarClientes()
        Else
            lblNombreCliente.Text = ""
            vidCliente = 0
            dgClientes.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Lists active clients of the current company, where a null Estatus counts as active, ordered
    ''' by name. The typed text may match anywhere in the RFC, the client code or the name.
    ''' </summary>
    Private Sub BuscarClientes()

        Dim cnSQL As New SqlClient.SqlConnection(StringConection)
        Try
            Dim sql As StringBuilder
            btnBuscar.Cursor = Cursors.WaitCursor

            sql = New StringBuilder()
            sql.Append("SELECT idCliente,RFC,isnull(CodigoCliente,'') as Codigo,C.Nombre,Calle,Colonia,Municipio, ")
            sql.Append("isNull(dbo.fnUltimaObservacionCliente(idCliente),'') as Observaciones,   ")
            sql.Append("isNull(CM.Nombre,'') as Vendedor, isNull(C.Referencia,'') as Referencia  ")
            sql.Append("FROM Cliente C ")
            sql.Append("LEFT OUTER JOIN  Comisionista CM On C.idComisionista= CM.idComisionista ")
            sql.Append(" Where isNull(C.Estatus,'A') = 'A' and  C.idEmpresa =").Append(DatosEmpresa.idEmpresa)

            ' Text made only of spaces trims to empty, so no text filter is added and every active
            ' client is listed.
            If txtRFCCliente.Text.Trim().Length > 0 Then
                sql.Append(" and (RFC like '%").Append(txtRFCCliente.Text.Trim().Replace("'", "''")).Append("%' ")
                sql.Append(" Or  CodigoCliente like '%").Append(txtRFCCliente.Text.Trim().Replace("'", "''")).Append("%' ")
                sql.Append(" Or  C.Nombre like '%").Append(txtRFCCliente.Text.Trim().Replace("'", "''")).Append("%') ")
            End If
            sql.Append(" ORDER BY C.Nombre")

            dgClientes.DataSource = LoadDataSet(sql.ToString(), cnSQL)
            ' Column 0 (idCliente) is hidden, so column 1 (RFC) is the first visible column.
            dgClientes.Columns("idCliente").Visible = False
            dgClientes.Columns("RFC").Width = 100
            dgClientes.Columns("Nombre").Width = 200
            dgClientes.Columns("Observaciones").Width = 200
            dgClientes.Columns("Calle").Width = 100
            dgClientes.Columns("Colonia").Width = 100
            dgClientes.Columns("Municipio").Width = 100
            dgClientes.ClearSelection()
            sql = Nothing
        Catch ex As Exception
            ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        Finally
            btnBuscar.Cursor = Cursors.Hand
            If Not cnSQL Is Nothing Then cnSQL.Dispose()
        End Try
    End Sub

    Private Sub dgClientes_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgClientes.Enter
        If dgClientes.RowCount > 0 Then
            ' Entering the grid selects the first row and makes its RFC cell current, so Enter or
            ' Tab can pick a client without the mouse.
            dgClientes.Rows(0).Selected = True
            dgClientes.CurrentCell = dgClientes.Rows(0).Cells(1)
        End If
    End Sub

    Private Sub dgClientes_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgClientes.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Marking Enter as handled stops the grid from moving to the next row. KeyUp then
            ' moves focus to Buscar, which fires Leave and records the client.
            e.Handled = True
        End If
    End Sub

    Private Sub dgClientes_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgClientes.KeyUp
        If e.KeyCode = Keys.Enter Then
            btnBuscar.Focus()
        End If
    End Sub

    Private Sub dgClientes_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgClientes.Leave
        Try
            If dgClientes.RowCount > 0 Then
                If (dgClientes.SelectedCells.Count > 0) Then
                    ' The row is taken from the second selected cell, so this needs at least two
                    ' selected cells. With fewer, the exception goes to the Catch and shows
                    ' "Seleccione Cliente".
                    Dim index As Integer = dgClientes.SelectedCells(1).RowIndex
                    Dim idCliente As Integer = dgClientes.Rows(index).Cells("idCliente").Value
                    Dim nombre As String = dgClientes.Rows(index).Cells("Nombre").Value

                    If index >= 0 Then
                        ' Setting this text fires TextChanged, which runs the search again and
                        ' shows the grid. The last line of this method hides the grid afterwards.
                        txtRFCCliente.Text = dgClientes.Rows(index).Cells("RFC").Value
                        vidCliente = idCliente
                        lblNombreCliente.Text = nombre
                    End If
                End If
            Else

                lblNombreCliente.Text = ""
                ' Leaving an empty result grid means no client matched the text.
                MessageBox.Show("Cliente no existe", DatosEmpresa.Nombre)

            End If
        Catch ex As Exception
            ShowErrorMessage("Seleccione Cliente", DatosEmpresa.Nombre)
        End Try
        ' Runs after the Try in every case, so the grid always ends up hidden when focus leaves
        ' it.
        dgClientes.Visible = False
    End Sub
End Class
