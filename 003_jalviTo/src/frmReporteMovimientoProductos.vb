' Windows form that reports product movements between two dates, filtered by product type,
' warehouse and document type. Load fills the three filter combos and sets the default date range,
' and the search button runs a stored procedure and shows the result in the grid. The print button
' and a double click on a grid row open report forms. Search and print store the chosen dates in
' two shared fields, and the double-click reports read those fields.
Imports System.Data.SqlClient
Imports System.Text
Partial Public Class frmReporteMovimientoProductos


    ''' <summary>
    ''' Holds the start date as returned by FechaISO and is set by search or print. Double-click
    ''' reports use the period of the last search or print, not what the pickers show now.
    ''' </summary>
    Dim fInicial As String
    Dim fFinal As String

    Public Sub New()

        Me.Shape = New Telerik.WinControls.RoundRectShape(12)

        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2

        ' This call is required by the designer.
        InitializeComponent()

    End Sub

    Private Sub frmReporteVentasMensuales_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        FillTipoProducto(cbTipoProducto)

        FillAlmacenes(cbAlmacen)
        FillTipoDocumento(cbTipoDocumento)

        ' Export to Excel is enabled only when the user's ExportarExcel flag converts to True.
        btnExport.Enabled = CBool(DatosUsuario.ExportarExcel)

        ' The default range runs from the first day of the current month to now. For example,
        ' opened on the 15th, it covers the 1st through the 15th.
        dtpFechaInicial.Value = DateSerial(Year(Now), Month(Now), 1)
        dtpFechaFinal.Value = Now

        FechaServidor = CStr(fnFechaServidor())

    End Sub

    Private Sub btnBuscar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        ' The Using block disposes the connection even when the query or the column setup throws.
        ' The Catch shows any such error instead of letting it escape the click handler.
        Using cnn As New SqlConnection(StringConection)
            Try
                fInicial = FechaISO(dtpFechaInicial.Value.ToShortDateString)
                fFinal = FechaISO(dtpFechaFinal.Value.ToShortDateString)

                Dim strQuery As New StringBuilder

                ' The command is built as text. Both dates are quoted, while the company id and
                ' the three combo values are appended unquoted. For example, with company 1 and
                ' combo values 2, 3 and 4, the text ends in ",@idEmpresa = 1,@idTipoProducto =
                ' 2,@idAlmacen = 3,@idTipoDocumento = 4".
                strQuery.Append("EXEC SPProductosMasVendidos ")
                strQuery.Append("@FechaInicial = '")
                strQuery.Append(fInicial).Append("' ")
                strQuery.Append(",@FechaFinal = '")
                strQuery.Append(fFinal).Append("' ")
                strQuery.Append(",@idEmpresa = ")
                strQuery.Append(DatosEmpresa.idEmpresa)
                strQuery.Append(",@idTipoProducto = ")
                strQuery.Append(cbTipoProducto.SelectedValue)
                strQuery.Append(",@idAlmacen = ")
                strQuery.Append(cbAlmacen.SelectedValue)
                strQuery.Append(",@idTipoDocumento = ")
                strQuery.Append(cbTipoDocumento.SelectedValue)

                ' Each column name used below must exist in the procedure's result. Otherwise the
                ' lookup throws and the Catch reports it.
                dgFacturas.DataSource = datos.LoadDataSet(strQuery.ToString, cnn)
                dgFacturas.Columns("EmisorNombre").Visible = False
                dgFacturas.Columns("FechaInicial").Visible = False
                dgFacturas.Columns("FechaFinal").Visible = False
                ' The id columns are hidden rather than removed, so the double-click handler can
                ' still read idCliente and idProducto from the row's cells.
                dgFacturas.Columns("idCliente").Visible = False
                dgFacturas.Columns("idProducto").Visible = False

                dgFacturas.Columns("SubTotal").DefaultCellStyle.Format = "c"
                dgFacturas.Columns("IVA").DefaultCellStyle.Format = "c"
                dgFacturas.Columns("IEPS").DefaultCellStyle.Format = "c"
                dgFacturas.Columns("Total").DefaultCellStyle.Format = "c"

                dgFacturas.Columns("SubTotal").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgFacturas.Columns("IVA").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgFacturas.Columns("IEPS").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgFacturas.Columns("Total").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

                dgFacturas.Columns("fecha").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

                dgFacturas.Columns("Cantidad").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

                dgFacturas.Columns("Folio").Width = 50
                dgFacturas.Columns("SubTotal").Width = 65
                dgFacturas.Columns("IVA").Width = 65
                dgFacturas.Columns("IEPS").Width = 65
                dgFacturas.Columns("Total").Width = 120
                dgFacturas.Columns("Producto").Width = 320
                dgFacturas.Columns("fecha").Width = 75

                ' Clears the automatic first-row selection left after binding.
                dgFacturas.ClearSelection()
                strQuery = Nothing
            Catch ex As Exception
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub btnImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprimir.Click
        ' Recomputes the shared dates from the pickers, so a later double click also uses this
        ' period.
        fInicial = FechaISO(dtpFechaInicial.Value.ToShortDateString)
        fFinal = FechaISO(dtpFechaFinal.Value.ToShortDateString)

        Dim frmPV As New frmImprimirReporteMovimientoProductos(fInicial, fFinal, CStr(cbTipoProducto.SelectedValue), CStr(cbAlmacen.SelectedValue), CStr(cbTipoDocumento.SelectedValue))

        frmPV.StartPosition = FormStartPosition.CenterScreen
        frmPV.ShowDialog()
        ' A form shown with ShowDialog is not disposed when it closes, so it is disposed here.
        frmPV.Dispose()

        frmPV = Nothing
        '**** Limpiar memoria ocupada por el reporte
        GC.Collect()

    End Sub

    ''' <summary>
    ''' Double click on a line prints the movements of its product in the searched period, or on
    ''' its client's cell, the products that client bought in it.
    ''' </summary>
    Private Sub dgFacturas_CellDoubleClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles dgFacturas.CellDoubleClick
        ' A negative row index means the column header was clicked and has no data row.
        If e.RowIndex < 0 Then Exit Sub
        Dim fila As DataGridViewRow = dgFacturas.Rows(e.RowIndex)
        Dim frmMovimientos As Form
        ' Only the Cliente column opens the client report. Every other cell, and the row header
        ' (column index -1), opens the product report.
        If e.ColumnIndex >= 0 AndAlso dgFacturas.Columns(e.ColumnIndex).Name = "Cliente" Then
            frmMovimientos = New frmImprimirReporteMovimientosProductosCliente(fInicial, fFinal, fila.Cells("idCliente").Value.ToString)
        Else
            frmMovimientos = New frmImprimirMovimientosProducto(fInicial, fFinal, fila.Cells("idProducto").Value.ToString, 0)
        End If
        frmMovimientos.StartPosition = FormStartPosition.CenterScreen
        frmMovimientos.ShowDialog()
        frmMovimientos.Dispose()
    End Sub

    Private Sub btnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExport.Click
        ' Exports whatever the grid currently shows, including an empty grid if no search has run.
        ExportarDataGridAExcel(dgFacturas)
    End Sub
End Class
