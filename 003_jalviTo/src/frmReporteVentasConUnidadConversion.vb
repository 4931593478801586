' Shows a sales report for a date range by running a stored procedure against the company database
' and binding the result to a grid. On load the range is set from the first of the current month
' to now, and a search runs at once. Each search rebuilds the command text, binds the rows, then
' renames, hides, formats and sizes the columns. The searched dates are kept in two fields so
' printing reuses that range, and export is enabled only when the user's export flag is set.
Imports System.Data.SqlClient
Imports ClassDatos.datos
Imports System.Text

Public Class frmReporteVentasConUnidadConversion

    ''' <summary>
    ''' Set on each search and read by the print handler, so printing uses the last searched range
    ''' even if the pickers were changed afterwards.
    ''' </summary>
    Private fInicial As String
    Private fFinal As String

    Public Sub New()
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2
        InitializeComponent()
    End Sub

    Private Sub btnCerrar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub frmReporteVentasPeriodo_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        btnExport.Enabled = CBool(DatosUsuario.ExportarExcel)
        ' DateSerial with day 1 gives the first of the current month, so on the 17th the start
        ' picker shows the 1st of that month.
        dtpFechaInicial.Value = DateSerial(Year(Now), Month(Now), 1)
        dtpFechaFinal.Value = Now
        ' Runs the search handler so the grid fills without user action; it must come after both
        ' pickers are set.
        btnBuscar.PerformClick()
    End Sub

    Private Sub btnExport_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnExport.Click
        ExportToXML(dgFacturas)
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnBuscar.Click
        ' === Establece conexión con la base de datos =============================================
        Using conEmpresa As New SqlConnection(StringConection)
            Try
                btnBuscar.Cursor = Cursors.WaitCursor

                ' ToShortDateString drops the time of day, so the end date from Now keeps only its
                ' day before conversion.
                fInicial = FechaISO(dtpFechaInicial.Value.ToShortDateString)
                fFinal = FechaISO(dtpFechaFinal.Value.ToShortDateString)
                ' === Consulta del SP =================================================================
                Dim sql1 As New StringBuilder
                ' Dates are inserted as quoted text and the company id as a bare number.
                sql1.Append("EXEC SPVentasProductosUnidadConversion ")
                sql1.Append("@FechaInicial = '")
                sql1.Append(fInicial).Append("' ")
                sql1.Append(",@FechaFinal = '")
                sql1.Append(fFinal).Append("' ")
                sql1.Append(",@idEmpresa = ")
                sql1.Append(DatosEmpresa.idEmpresa)
                ' The column lookups below assume the result has every named column; a missing one
                ' makes the lookup return Nothing, so the next property access throws, the Catch
                ' runs and the remaining formatting is skipped.
                dgFacturas.DataSource = LoadDataSet(sql1.ToString, conEmpresa)

                ' === Cambia el nombre de los encabezados de columnas =================================
                dgFacturas.Columns("Nombre").HeaderText = "Cliente"
                dgFacturas.Columns("TipoDocumento").HeaderText = "Doc."
                dgFacturas.Columns("FormaPago").HeaderText = "Forma"
                dgFacturas.Columns("MetodoPago").HeaderText = "Método"
                dgFacturas.Columns("CondicionesPago").HeaderText = "Condiciones"

                dgFacturas.Columns("EmisorNombre").Visible = False
                dgFacturas.Columns("FechaInicial").Visible = False
                dgFacturas.Columns("fechaFinal").Visible = False

                ' === Formatos de columna =============================================================
                dgFacturas.Columns("Fecha").DefaultCellStyle.Format = "d"
                dgFacturas.Columns("Costo").DefaultCellStyle.Format = "c"
                dgFacturas.Columns("CostoTotal").DefaultCellStyle.Format = "c"
                dgFacturas.Columns("Total").DefaultCellStyle.Format = "c"
                dgFacturas.Columns("Utilidad").DefaultCellStyle.Format = "c"
                ' Quantities and litres show five decimals, while "c" columns follow the current
                ' culture's currency format.
                dgFacturas.Columns("Cantidad").DefaultCellStyle.Format = "0.00000"
                dgFacturas.Columns("LitrosVenta").DefaultCellStyle.Format = "0.00000"
                dgFacturas.Columns("Litros").DefaultCellStyle.Format = "0.00000"
                dgFacturas.Columns("Costo").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgFacturas.Columns("CostoTotal").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgFacturas.Columns("Utilidad").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgFacturas.Columns("Total").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgFacturas.Columns("Cantidad").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgFacturas.Columns("LitrosVenta").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgFacturas.Columns("Litros").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgFacturas.Columns("Fecha").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                dgFacturas.Columns("Folio").Width = 50
                dgFacturas.Columns("Serie").Width = 50
                dgFacturas.Columns("Nombre").Width = 300
                ' Binding can leave a row selected, so selection is cleared to show none.
                dgFacturas.ClearSelection()
                sql1 = Nothing

            Catch ex As Exception
                ' Any failure, from the connection, the query or a missing column, is reported and
                ' the handler ends.
                ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                ' Runs on success or failure so the button never stays on the wait cursor.
                btnBuscar.Cursor = Cursors.Hand
            End Try
        End Using
    End Sub

    Private Sub btnImprimir_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnImprimir.Click
        ' Receives the stored fields rather than the pickers' current values.
        Dim frm As New frmImprimirReporteVentasConUnidadConversion(fInicial, fFinal)
        frm.StartPosition = FormStartPosition.CenterScreen
        frm.ShowDialog()
        ' A form shown with ShowDialog is not disposed on close, so it is disposed here before a
        ' full collection is forced.
        frm.Dispose()
        frm = Nothing
        GC.Collect()
    End Sub

End Class
