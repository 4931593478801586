' Lists non-CFDI sales (tickets by default) for a date range and the chosen filters, with a print
' preview, a running total of selected rows and a cancel action on the grid. Load fills the combo
' boxes, sets defaults and fires the search. btnBuscar_Click stores its filter values in private
' fields and binds the grid. btnImprimir_Click reuses those fields, so the preview follows the
' last search rather than whatever is typed now. A click on grid column 1 checks the row's
' Facturado flag, calls CancelacionTicket and then searches again.
Imports ClassDatos

Public Class frmReporteTicketReimprimir

    ''' <summary>
    ''' These filter fields are written only by btnBuscar_Click and read by btnImprimir_Click, which
    ''' keeps search and print on the same criteria.
    ''' </summary>
    Private fInicial As String
    Private fFinal As String
    Private TipoDoc As String
    Private Comisionista As String
    Private FolioInicial As String
    Private FolioFinal As String
    Private Proceso As String

    Public TipoComprobante As String

    Public Sub New()
        Shape = New Telerik.WinControls.RoundRectShape(12)
        BorderColor = Color.Gray
        BorderWidth = 2
        ' Llamada necesaria para el Diseñador.
        InitializeComponent()

    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The combos must be filled before "Ticket" is selected and before the search runs, because
    ''' the search reads SelectedValue from each of them. If "Ticket" is not in the list,
    ''' FindStringExact gives -1, SelectedValue is Nothing, and the ToString call in the search
    ''' fails into its Catch.
    ''' </summary>
    Private Sub frmReporteVentasPeriodo_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        FillTipoDocumentoTicket(cbTipoDocumento)
        FillComisionista(cbComisionista)
        FillFacturado(cbFacturado)
        FillCondicionesPago(cbCondicionesPago)

        cbTipoDocumento.SelectedIndex = cbTipoDocumento.FindStringExact("Ticket")

        dtpFechaInicial.Value = Now
        dtpFechaFinal.Value = Now

        ' Runs the search handler at once, so the grid opens showing today's records.
        btnBuscar.PerformClick()

    End Sub

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click

        ' The connection is never opened here: SqlDataAdapter.Fill opens a closed connection and
        ' closes it again afterwards.
        Using cn As New SqlClient.SqlConnection(StringConection)

            Try

                btnBuscar.Cursor = Cursors.WaitCursor

                'Se hacen las validaciones necesarias
                fInicial = FechaISO(dtpFechaInicial.Value.ToShortDateString)
                fFinal = FechaISO(dtpFechaFinal.Value.ToShortDateString)
                TipoDoc = cbTipoDocumento.SelectedValue.ToString
                Proceso = "0"

                ' SelectedValue is Nothing when nothing is chosen; the parameter below turns that
                ' into an empty string.
                Comisionista = cbComisionista.SelectedValue

                ' An empty folio box becomes "0", which means no folio filter. Any other value
                ' searches that one folio: "125" gives a range of 125 to 125. Typing "0" acts like
                ' leaving the box empty.
                If txtFolioInicial.Text = "" Then
                    FolioInicial = "0"
                Else
                    FolioInicial = txtFolioInicial.Text
                End If

                If FolioInicial = "0" Then
                    FolioFinal = "999999999"
                Else
                    FolioFinal = FolioInicial
                End If

                ' The EXEC text only names the procedure's parameters. All values are bound
                ' through cmd.Parameters, never joined into the SQL string.
                Dim Stb As New System.Text.StringBuilder
                Stb.Append("EXEC SPVentasNoCFDiPorFecha ")
                Stb.Append("@FechaInicial = @FechaInicial ")
                Stb.Append(",@FechaFinal = @FechaFinal ")
                Stb.Append(",@idEmpresa = @idEmpresa")
                Stb.Append(",@idTipoDocumento = @idTipoDocumento")
                Stb.Append(",@idComisionista = @idComisionista")
                Stb.Append(",@FolioInicial = @FolioInicial")
                Stb.Append(",@FolioFinal = @FolioFinal")
                Stb.Append(",@Facturado = @Facturado")
                Stb.Append(",@idCondicionesPago = @idCondicionesPago")
                Stb.Append(",@idProcesoTempladora = @idProcesoTempladora")

                Dim dtFacturas As New DataTable
                Using cmd As New SqlClient.SqlCommand(Stb.ToString, cn)
                    ' AddWithValue takes the SQL type from the .NET value, so dates and folios go
                    ' to the procedure as strings.
                    cmd.Parameters.AddWithValue("@FechaInicial", fInicial)
                    cmd.Parameters.AddWithValue("@FechaFinal", fFinal)
                    cmd.Parameters.AddWithValue("@idEmpresa", DatosEmpresa.idEmpresa)
                    cmd.Parameters.AddWithValue("@idTipoDocumento", TipoDoc)
                    cmd.Parameters.AddWithValue("@idComisionista", If(Comisionista, String.Empty))
                    cmd.Parameters.AddWithValue("@FolioInicial", FolioInicial)
                    cmd.Parameters.AddWithValue("@FolioFinal", FolioFinal)
                    cmd.Parameters.AddWithValue("@Facturado", cbFacturado.SelectedValue)
                    cmd.Parameters.AddWithValue("@idCondicionesPago", cbCondicionesPago.SelectedValue)
                    cmd.Parameters.AddWithValue("@idProcesoTempladora", Proceso)
                    Using da As New SqlClient.SqlDataAdapter(cmd)
                        da.Fill(dtFacturas)
                    End Using
                End Using

                ' Binding the DataTable creates the grid columns automatically. Every name lookup
                ' below expects the procedure to return that column; a missing one throws, and the
                ' Catch shows the error with the grid left only partly formatted.
                dgFacturas.DataSource = dtFacturas

                dgFacturas.Columns("TipoDocumento").HeaderText = "Tipo"
                dgFacturas.Columns("ClienteNombre").HeaderText = "Cliente"
                dgFacturas.Columns("SubTotalAntesDescuento").HeaderText = "Sub Total"
                dgFacturas.Columns("ImporteDescuento").HeaderText = "Desc."
                dgFacturas.Columns("ImporteIVA").HeaderText = "IVA"
                dgFacturas.Columns("FolioFacturaNotaVentaFacturada").HeaderText = "Serie/Folio"
                dgFacturas.Columns("MetodoPago").HeaderText = "Método"
                dgFacturas.Columns("FormaPago").HeaderText = "Forma"
                dgFacturas.Columns("CondicionesPago").HeaderText = "Condiciones"

                dgFacturas.Columns("idFactura").Visible = False
                dgFacturas.Columns("idUsuario").Visible = False
                dgFacturas.Columns("EmisorNombre").Visible = False
                dgFacturas.Columns("FechaInicial").Visible = False
                dgFacturas.Columns("fechaFinal").Visible = False
                dgFacturas.Columns("FechaSAT").Visible = False
                dgFacturas.Columns("RutaXML").Visible = False
                dgFacturas.Columns("idCondicionesPago").Visible = False
                dgFacturas.Columns("ImPorteISR").Visible = False
                dgFacturas.Columns("ImporteRetIVA").Visible = False
                dgFacturas.Columns("ImporteISSH").Visible = False
                dgFacturas.Columns("ImporteIEPS").Visible = False

                ' "c" formats amounts as currency in the current culture.
                dgFacturas.Columns("SubTotalAntesDescuento").DefaultCellStyle.Format = "c"
                dgFacturas.Columns("ImporteDescuento").DefaultCellStyle.Format = "c"
                dgFacturas.Columns("ImporteIVA").DefaultCellStyle.Format = "c"
                dgFacturas.Columns("SubTotal").DefaultCellStyle.Format = "c"
                dgFacturas.Columns("Total").DefaultCellStyle.Format = "c"
                dgFacturas.Columns("SubTotalAntesDescuento").DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
                dgFacturas.Columns("ImporteDescuento").DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
                dgFacturas.Columns("ImporteIVA").DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
                dgFacturas.Columns("Fecha").DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
                dgFacturas.Columns("SubTotal").DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
                dgFacturas.Columns("Total").DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight

                dgFacturas.Columns("Folio").Width = 50
                dgFacturas.Columns("Serie").Width = 50
                dgFacturas.Columns("SubTotalAntesDescuento").Width = 65
                dgFacturas.Columns("ImporteDescuento").Width = 65
                dgFacturas.Columns("ImporteIVA").Width = 65
                dgFacturas.Columns("TipoDocumento").Width = 100
                dgFacturas.Columns("ClienteNombre").Width = 300

                ' Starting with no selection keeps the total box in step with an empty selection.
                dgFacturas.ClearSelection()

            Catch ex As Exception
                ' Errors appear with the company name as the title. The Finally block restores the
                ' cursor whether or not the search succeeded.
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)

            Finally
                btnBuscar.Cursor = Cursors.Hand
            End Try
        End Using

    End Sub

    Private Sub btnImprimir_Click(sender As Object, e As EventArgs) Handles btnImprimir.Click

        ' Dates, type, salesperson and folios come from the last search. The Facturado and
        ' payment-terms values are read live from the combos.
        Dim vistaprevia As New frmImprimirReporteVentasPeriodo(fInicial, fFinal, TipoDoc, Comisionista, FolioInicial, FolioFinal, cbFacturado.SelectedValue, cbCondicionesPago.SelectedValue, 0, 0, 0, "")

        vistaprevia.StartPosition = FormStartPosition.CenterScreen
        vistaprevia.ShowDialog()
        ' A form shown with ShowDialog is not disposed when it closes, so it is disposed here
        ' explicitly.
        vistaprevia.Dispose()
        vistaprevia = Nothing
        GC.Collect()
    End Sub

    Private Sub dgFacturas_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgFacturas.CellContentClick

        Dim ROW As Integer
        Dim idFactura As String
        Dim Facturado As String

        ' Only clicks in column index 1 on a data row are handled; the header row has index -1.
        ' sender is late-bound, so the row and cell lookups are resolved at run time.
        If e.ColumnIndex = 1 AndAlso e.RowIndex >= 0 Then
            ROW = e.RowIndex
            idFactura = sender.Rows(ROW).Cells("idFactura").Value
            Facturado = sender.Rows(ROW).Cells("Facturado").Value

            ' A Facturado value of "1" blocks the action. Any other value, including an empty one,
            ' proceeds.
            If Facturado = "1" Then
                datos.ShowErrorMessage("No se puede cancelar porque ya está facturado.", DatosEmpresa.Nombre)
                Exit Sub
            Else
                CancelacionTicket(idFactura)
                ' Searches again so the grid reflects the action just taken.
                btnBuscar.PerformClick()
            End If

        End If

    End Sub

    Private Sub CancelacionTicket(idFact As String)

        Cursor.Current = Cursors.WaitCursor

    End Sub
    ''' <summary>
    ''' Adds up Total for every row in SelectedRows, which holds only fully selected rows. For
    ''' example, two selected rows with totals 100 and 50.5 show 150.5 as currency, and an empty
    ''' selection shows zero.
    ''' </summary>
    Private Sub dgFacturas_SelectionChanged(sender As Object, e As EventArgs) Handles dgFacturas.SelectionChanged

        Dim iSumTotal As Double
        For Each row As DataGridViewRow In dgFacturas.SelectedRows
            iSumTotal += row.Cells("Total").Value
        Next
        txtTotal.Text = Format(iSumTotal, "c")

    End Sub
End Class
