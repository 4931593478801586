''' <summary>
''' Lists the orders in a date range in a grid, filtered by user, invoiced status and commission
''' agent, and lets the user export them, print the report or open one order's PDF. Loading fills
''' the filter combos, sets the range to the first of the current month through today and runs a
''' search at once. Each search stores its dates and user in fields that the print button passes on,
''' so the printed report follows the last search. Selecting rows sums their Total into a text box.
''' </summary>
Public Class frmReportePedidosPeriodo
    ''' <summary>
    ''' These three are set at the start of each search and read only by the print handler.
    ''' </summary>
    Dim fInicial As String
    Dim fFinal As String
    Dim Usuario As String
    Sub New()
        Shape = New Telerik.WinControls.RoundRectShape(12)

        BorderColor = Color.Gray
        BorderWidth = 2

        ' This call is required by the designer.
        InitializeComponent()
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub frmReporteVentasPeriodo_Load(sender As Object, e As EventArgs) Handles Me.Load
        FillComisionista(cbComisionista)
        FillUsuarios(cbUsuarios)
        ' Export is available only when the current user's permission flag allows it.
        btnExport.Enabled = DatosUsuario.ExportarExcel
        FillFacturado(cbFacturado)
        ' DateSerial with day 1 gives the first day of the current month, so any day in March
        ' makes the range start on March 1.
        dtpFechaInicial.Value = DateSerial(Year(Now), Month(Now), 1)
        dtpFechaFinal.Value = Now
        ' The combos are filled first because this simulated click runs the search, which reads
        ' their selected values.
        btnBuscar.PerformClick()
    End Sub

    Private Sub btnExport_Click(sender As Object, e As EventArgs) Handles btnExport.Click
        ModuleGenerales.ExportToXML(dgPedidos)
    End Sub

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        Using db As New SqlClient.SqlConnection(ModuleGenerales.StringConection)
            Try
                btnBuscar.Cursor = Cursors.WaitCursor
                ' Turning the date into a short-date string drops the time of day before FechaISO
                ' reformats it, so the final date Now becomes just today's date.
                fInicial = FechaISO(dtpFechaInicial.Value.ToShortDateString)
                fFinal = FechaISO(dtpFechaFinal.Value.ToShortDateString)
                ' With no user selected, SelectedValue is Nothing and ToString throws; the Catch
                ' below shows that as a message.
                Usuario = cbUsuarios.SelectedValue.ToString
                Dim strSQL As System.Text.StringBuilder = New System.Text.StringBuilder()
                ' The dates are quoted in the statement, while the ids and filter values are
                ' appended unquoted, so they must be numeric text.
                strSQL.Append("EXEC SPPedidosPorFecha ")
                strSQL.Append("@FechaInicial = '")
                strSQL.Append(fInicial).Append("' ")
                strSQL.Append(",@FechaFinal = '")
                strSQL.Append(fFinal).Append("' ")
                strSQL.Append(",@idEmpresa = ")
                strSQL.Append(DatosEmpresa.idEmpresa)
                strSQL.Append(",@idUsuario = ")
                strSQL.Append(Usuario)
                strSQL.Append(",@Facturado = ")
                strSQL.Append(cbFacturado.SelectedValue)
                strSQL.Append(",@idComisionista = ")
                strSQL.Append(cbComisionista.SelectedValue)
                ' Each column lookup below needs that exact name in the procedure's result; a
                ' missing name throws, and the formatting after it is skipped.
                dgPedidos.DataSource = ClassDatos.datos.LoadDataSet(strSQL.ToString, db)
                dgPedidos.Columns("NombreCliente").HeaderText = "Cliente"
                dgPedidos.Columns("SubTotalAntesDescuento").HeaderText = "Sub Total"
                dgPedidos.Columns("ImporteDescuento").HeaderText = "Desc."
                dgPedidos.Columns("ImporteIVA").HeaderText = "IVA"
                dgPedidos.Columns("FolioFacturaPedidoFacturado").HeaderText = "Serie/Folio"
                dgPedidos.Columns("NumeroPedidoCliente").HeaderText = "Número"
                dgPedidos.Columns("PorcentajeDescuento").HeaderText = "% desc."

                ' This hides internal ids, the PDF path and the range values that come back in
                ' each row.
                dgPedidos.Columns("idFactura").Visible = False
                dgPedidos.Columns("idFactura").Visible = False
                dgPedidos.Columns("idUsuario").Visible = False
                dgPedidos.Columns("idEmpresa").Visible = False
                dgPedidos.Columns("FechaInicial").Visible = False
                dgPedidos.Columns("fechaFinal").Visible = False
                dgPedidos.Columns("idCliente").Visible = False
                dgPedidos.Columns("RutaPDF").Visible = False
                dgPedidos.Columns("CantidadLetra").Visible = False
                dgPedidos.Columns("idPedidoCliente").Visible = False
                dgPedidos.Columns("PorcentajeDescuento").Visible = False

                ' The "c" format shows amounts in the current culture's currency.
                dgPedidos.Columns("SubTotalAntesDescuento").DefaultCellStyle.Format = ("c")
                dgPedidos.Columns("ImporteDescuento").DefaultCellStyle.Format = ("c")
                dgPedidos.Columns("ImporteIVA").DefaultCellStyle.Format = ("c")
                dgPedidos.Columns("Total").DefaultCellStyle.Format = ("c")
                dgPedidos.Columns("TotalFactura").DefaultCellStyle.Format = ("c")

                dgPedidos.Columns("SubTotalAntesDescuento").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgPedidos.Columns("ImporteDescuento").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgPedidos.Columns("ImporteIVA").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgPedidos.Columns("Fecha").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                dgPedidos.Columns("Total").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgPedidos.Columns("TotalFactura").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

                dgPedidos.Columns("NumeroPedidoCliente").Width = 50
                dgPedidos.Columns("SubTotalAntesDescuento").Width = 65
                dgPedidos.Columns("ImporteDescuento").Width = 65
                dgPedidos.Columns("ImporteIVA").Width = 65
                dgPedidos.Columns("NombreCliente").Width = 300
                ' Clearing the selection raises SelectionChanged, which resets the total box to
                ' zero after each search.
                dgPedidos.ClearSelection()
                strSQL = Nothing
            Catch ex As Exception
                ClassDatos.datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                ' This runs even when the search fails, so the button's cursor always goes back to
                ' the hand.
                btnBuscar.Cursor = Cursors.Hand
            End Try
        End Using
    End Sub

    Private Sub btnImprimir_Click(sender As Object, e As EventArgs) Handles btnImprimir.Click
        ' The dates and user come from the last search, but the invoiced and agent filters are
        ' read from the combos as they are now.
        Dim frm As New frmImprimirReportePedidosPeriodo(fInicial, fFinal, Usuario, cbFacturado.SelectedValue, cbComisionista.SelectedValue)
        frm.StartPosition = FormStartPosition.CenterScreen
        frm.ShowDialog()
        frm.Dispose()
        frm = Nothing
        GC.Collect()
    End Sub
    Private Sub dgFacturas_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgPedidos.CellContentClick
        ' Only clicks in the first column open an order; the header row, with index -1, is
        ' excluded.
        If e.ColumnIndex = 0 AndAlso e.RowIndex >= 0 Then
            Dim index As Integer = e.RowIndex
            ' sender is typed Object, so Rows is resolved late, and the order date is turned into
            ' a prefix for the PDF file name.
            Dim fecha As String = fnMesActual(CDate(sender.Rows(index).Cells("Fecha").Value))
            Dim idPedidoCliente As Integer = CInt(sender.Rows(index).Cells("idPedidoCliente").Value)
            ' For order 42 the path is RutaAplicacion & "Pedidos\" & prefix & "Pedido_42.pdf".
            Dim RutaPDF As String = RutaAplicacion & "Pedidos\" & fecha & "Pedido_" & idPedidoCliente.ToString & ".pdf"
            Dim frm As New frmImprimirPedidoCliente(idPedidoCliente.ToString, RutaPDF)
            frm.StartPosition = FormStartPosition.CenterScreen
            frm.ShowDialog()
            frm.Dispose()
            frm = Nothing
            GC.Collect()
        End If
    End Sub
    Private Sub dgFacturas_SelectionChanged(sender As Object, e As EventArgs) Handles dgPedidos.SelectionChanged
        Dim total As Double
        For Each fila As DataGridViewRow In dgPedidos.SelectedRows
            ' Only selected rows are summed, so with none selected the box shows zero in currency
            ' format.
            total += fila.Cells("Total").Value
        Next
        txtTotal.Text = Format(total, "c")
    End Sub
End Class
