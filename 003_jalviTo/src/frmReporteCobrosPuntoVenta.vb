' Builds a report of payment collections: a date range and filters from the form are sent to the
' SPCobros stored procedure, and the returned rows are shown in a grid. The Load handler fills the
' combo boxes, sets default dates and triggers a search. The search and print handlers compute the
' same filter values into shared fields; printing passes them to another form instead of querying
' here. Selecting rows shows their summed amount, and clicking the first column opens the row's
' receipt file.
Imports ClassDatos.datos
Imports System.Data.SqlClient
Public Class frmReporteCobrosPuntoVenta
    ''' <summary>
    ''' Filter values shared by the search and print handlers; each handler recomputes them before
    ''' use, so no call order between the two is needed.
    ''' </summary>
    Dim fInicial As String
    Dim fFinal As String
    Dim FormaPago As String
    Dim Filtro As String
    Dim Comisionista As String
    Dim TipoDocumento As String
    Dim CuentaBanco As String
    Public Sub New()

        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

    End Sub

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub frmReporteVentasPeriodo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        btnExport.Enabled = DatosUsuario.ExportarExcel
        FillTipoDocumentoTicket(cbTipoDocumento)
        FillComisionista(cbComisionista)
        FillTipoOperacion(cbTipoOperacion)
        FillFormaPago33(cbFormaPago)

        ' The default range runs from the first day of the current month to today.
        dtpFechaInicial.Value = DateSerial(Year(Now), Month(Now), 1)
        dtpFechaFinal.Value = Now
        cbTipoDocumento.SelectedIndex = cbTipoDocumento.FindStringExact("Ticket")
        ' Runs the search once so the grid is filled when the form opens.
        btnBuscar.PerformClick()
    End Sub

    Private Sub btnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExport.Click
        ExportToXML(dgCobros)
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        Using Conn As New SqlConnection(StringConection)
            Try
                btnBuscar.Cursor = Cursors.WaitCursor

                ' Both dates go through FechaISO before being placed inside quoted literals in the
                ' SQL text.
                fInicial = FechaISO(dtpFechaInicial.Value.ToShortDateString)
                FormaPago = cbFormaPago.SelectedValue.ToString.Trim
                Comisionista = cbComisionista.SelectedValue
                TipoDocumento = cbTipoDocumento.SelectedValue

                ' With deposit date chosen (Filtro 1), the end date is sent as picked. With
                ' capture date (Filtro 2), one day is added: a chosen end of the 15th is sent as
                ' the 16th.
                If rbFechaDeposito.Checked Then
                    fFinal = FechaISO(dtpFechaFinal.Value.ToShortDateString)
                    Filtro = "1"
                Else
                    fFinal = FechaISO(DateAdd(DateInterval.Day, 1, dtpFechaFinal.Value).ToShortDateString)
                    Filtro = "2"
                End If

                Dim sqlSelect As New Text.StringBuilder
                sqlSelect.Append("EXEC SPCobros ")
                sqlSelect.Append("@FechaInicial = '").Append(fInicial).Append("' ")
                sqlSelect.Append(",@FechaFinal = '").Append(fFinal).Append("' ")
                sqlSelect.Append(",@idEmpresa = ").Append(DatosEmpresa.idEmpresa)
                ' Single quotes are doubled so user or combo text stays inside its SQL string
                ' literal.
                sqlSelect.Append(",@idFormaPago = '").Append(FormaPago.Replace("'", "''")).Append("'")
                sqlSelect.Append(",@numDoc = '").Append(txtNumDoc.Text.Replace("'", "''")).Append("'")
                sqlSelect.Append(",@Filtro = ").Append(Filtro)
                sqlSelect.Append(",@idComisionista = ").Append(Comisionista)
                sqlSelect.Append(",@idTipoDocumento = ").Append(TipoDocumento)
                ' Bank account, payment terms, client and user are always sent as 0 from this
                ' form.
                sqlSelect.Append(",@idCuentaBanco = 0")
                sqlSelect.Append(",@idCondicionesPago = 0")
                sqlSelect.Append(",@idCliente = 0")
                sqlSelect.Append(",@idUsuario = 0")


                ' A failed query or binding goes to the Catch, which shows the message instead of
                ' letting the exception escape.
                dgCobros.DataSource = LoadDataSet(sqlSelect.ToString, Conn)

                ' These column names must be present in the procedure's result. A missing one
                ' throws and lands in the Catch, which skips the formatting that follows.
                dgCobros.Columns("EmisorNombre").Visible = False
                dgCobros.Columns("idFactura").Visible = False
                dgCobros.Columns("idUsuario").Visible = False
                dgCobros.Columns("idUsuarioFactura").Visible = False
                dgCobros.Columns("NombreCompleto").Visible = False
                dgCobros.Columns("FechaInicial").Visible = False
                dgCobros.Columns("FechaFinal").Visible = False
                dgCobros.Columns("RFC").Visible = False
                dgCobros.Columns("RutaComprobante").Visible = False

                dgCobros.Columns("Cantidad").DefaultCellStyle.Format = "c"
                dgCobros.Columns("FechaCaptura").DefaultCellStyle.Format = "d"
                dgCobros.Columns("Cantidad").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgCobros.Columns("Fecha").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                dgCobros.Columns("FechaCobro").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                dgCobros.Columns("FechaCaptura").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

                dgCobros.Columns("Nombre").Width = 400
                dgCobros.Columns("Serie").Width = 50
                dgCobros.Columns("Folio").Width = 50
                dgCobros.Columns("NumeroDocumento").Width = 200

                ' Clearing the selection raises SelectionChanged, which resets the shown total to
                ' zero for the new data.
                dgCobros.ClearSelection()

            Catch ex As Exception
                ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                ' Runs on success or error, so the button never keeps the wait cursor.
                btnBuscar.Cursor = Cursors.Hand
            End Try
        End Using
    End Sub

    Private Sub btnImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprimir.Click
        fInicial = FechaISO(dtpFechaInicial.Value.ToShortDateString)
        FormaPago = cbFormaPago.SelectedValue.ToString.Trim
        Comisionista = cbComisionista.SelectedValue
        TipoDocumento = cbTipoDocumento.SelectedValue
        ' Matches the fixed zero bank account used by the search. The trailing four zeros likewise
        ' match the search's zero payment terms, client and user.
        CuentaBanco = "0"

        If rbFechaDeposito.Checked Then
            fFinal = FechaISO(dtpFechaFinal.Value.ToShortDateString)
            Filtro = "1"
        Else
            fFinal = FechaISO(DateAdd(DateInterval.Day, 1, dtpFechaFinal.Value).ToShortDateString)
            Filtro = "2"
        End If

        ' The print form gets the same filters as the search, so the printout should reflect what
        ' the grid query used.
        Dim x As New frmImprimirReporteCobros(fInicial, fFinal, FormaPago, txtNumDoc.Text, Filtro, Comisionista, TipoDocumento, CuentaBanco, 0, 0, 0, 0)
        x.StartPosition = FormStartPosition.CenterScreen
        x.ShowDialog()
        x.Dispose()
        x = Nothing

        GC.Collect()
    End Sub

    Private Sub dgCobros_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgCobros.SelectionChanged
        Dim total As Double
        For Each row As DataGridViewRow In dgCobros.SelectedRows
            ' Adds each selected row's Cantidad; for example, 100 and 50.25 give 150.25, shown
            ' with currency format.
            total += row.Cells("Cantidad").Value
        Next
        txtTotal.Text = Format(total, "c")
    End Sub

    ''' <summary>
    ''' Both radio buttons rerun the search, so changing the date mode refreshes the grid at once.
    ''' </summary>
    Private Sub rbFechaCaptura_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbFechaCaptura.Click, rbFechaDeposito.Click
        btnBuscar.PerformClick()
    End Sub

    Private Sub dgCobros_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgCobros.CellContentClick
        ' Column 0 acts as the receipt link. A RowIndex of -1 is the header row and is ignored.
        If e.ColumnIndex = 0 AndAlso e.RowIndex >= 0 Then
            Dim i As Integer = e.RowIndex
            Dim rutaComprobante As String = sender.Rows(i).Cells("RutaComprobante").Value

            ' The stored path is opened with its associated program only if the file exists;
            ' otherwise an error message is shown.
            If IO.File.Exists(rutaComprobante) Then
                Process.Start(rutaComprobante)
            Else
                ShowErrorMessage("No existe el archivo del comprobante de pago.", DatosEmpresa.Nombre)
            End If
        End If
    End Sub
End Class
