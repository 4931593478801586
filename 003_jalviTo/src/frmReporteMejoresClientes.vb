' Lists a company's best customers for a chosen date range by running a stored procedure and
' binding the result to a grid. On load the range is set to the first of the current month through
' now, and the search runs at once. Each search stores the formatted dates in fields, and printing
' passes those same fields to a separate print form. Excel export is enabled only when the current
' user's export flag is set.
Imports System.Data.SqlClient
Imports Telerik.WinControls.UI
Imports Telerik.WinControls
Imports System.Text

Public Class frmReporteMejoresClientes
    ''' <summary>
    ''' Set only by a search, so printing uses the last searched range, not whatever the pickers
    ''' currently show.
    ''' </summary>
    Dim fInicial As String
    Dim fFinal As String
    Dim Usu As String

    Public Sub New()
        Shape = New RoundRectShape(12)
        BorderColor = Color.Gray
        BorderWidth = 2
        InitializeComponent()
    End Sub

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub frmReporteVentasPeriodo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        btnExport.Enabled = CBool(DatosUsuario.ExportarExcel)

        ' Example: opened on 15 March, the range becomes 1 March through the current moment.
        dtpFechaInicial.Value = DateSerial(Year(Now), Month(Now), 1)
        dtpFechaFinal.Value = Now

        ' Running the search here fills the grid and the date fields before the user can print.
        btnBuscar.PerformClick()
    End Sub

    Private Sub btnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExport.Click
        ExportToXML(Me.dgFacturas)
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        Using cn As New SqlConnection(StringConection)
            Try
                btnBuscar.Cursor = Cursors.WaitCursor

                ' Only the short date text is formatted, so the time part of the picker is
                ' dropped.
                fInicial = FechaISO(dtpFechaInicial.Value.ToShortDateString)
                fFinal = FechaISO(dtpFechaFinal.Value.ToShortDateString)

                Dim strSQl As New StringBuilder
                ' Dates go in quoted and idEmpresa unquoted in the EXEC text.
                strSQl.Append("EXEC SPreporteMejoresClientes ")
                strSQl.Append("@FechaInicial = '")
                strSQl.Append(fInicial).Append("' ")
                strSQl.Append(",@FechaFinal = '")
                strSQl.Append(fFinal).Append("' ")
                strSQl.Append(",@idEmpresa = ")
                strSQl.Append(DatosEmpresa.idEmpresa)

                dgFacturas.DataSource = datos.LoadDataSet(strSQl.ToString, cn)

                ' These names must match the procedure's result columns; a missing one throws and
                ' is reported by the Catch below.
                dgFacturas.Columns("EmisorNombre").Visible = False
                dgFacturas.Columns("FechaInicial").Visible = False
                dgFacturas.Columns("fechaFinal").Visible = False
                dgFacturas.Columns("Ventas").DefaultCellStyle.Format = "c"
                dgFacturas.Columns("Saldo").DefaultCellStyle.Format = "c"
                dgFacturas.Columns("Ventas").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgFacturas.Columns("Saldo").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgFacturas.Columns("Cliente").Width = 300
                dgFacturas.ClearSelection()

                strSQl = Nothing
            Catch ex As Exception
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                ' Restores the cursor whether or not the search failed.
                btnBuscar.Cursor = Cursors.Hand
            End Try
        End Using
    End Sub

    Private Sub btnImprimir_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnImprimir.Click
        Dim frmReporteMejoresClientes As New frmImprimirReporteMejoresClientes(fInicial, fFinal)
        frmReporteMejoresClientes.StartPosition = FormStartPosition.CenterScreen
        frmReporteMejoresClientes.ShowDialog()
        ' Disposed only after the modal dialog closes.
        frmReporteMejoresClientes.Dispose()
        frmReporteMejoresClientes = Nothing
        GC.Collect()
    End Sub

End Class
