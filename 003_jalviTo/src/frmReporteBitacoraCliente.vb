' Shows a client log report, filtered by a date range, user, channel and business line, in a grid
' that can be exported or printed. On load, the filter combos are filled and one search runs at
' once. Each search builds a stored-procedure call from the filters, binds the result to the grid
' and formats its columns. The date and user values from the most recent search are kept in
' fields, and the print form reuses them.
Imports System.Data.SqlClient
Imports System.Text
Imports ClassDatos.datos

Public Class frmReporteBitacoraCliente
    ''' <summary>
    ''' Set only by a search that gets past the date and user steps; until then the print button
    ''' passes their default empty values.
    ''' </summary>
    Private fInicial As String
    Private fFinal As String
    Private Usu As String

    Public Sub New()
        Shape = New Telerik.WinControls.RoundRectShape(12)
        BorderColor = Color.Gray
        BorderWidth = 2
        InitializeComponent()
    End Sub

    Private Sub btnCerrar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub frmReporteBitacoraCliente_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        btnExport.Enabled = DatosUsuario.ExportarExcel
        FillUsuarios(cbUsuario)

        ' The range defaults to the first day of the current month through today.
        dtpFechaInicial.Value = DateSerial(Year(Now), Month(Now), 1)
        dtpFechaFinal.Value = Now

        FillGiroComercial(cbGiroComercial)
        FillCanal(cbCanal)
        ' Runs last so that the search reads combos that are already filled.
        btnBuscar.PerformClick()
    End Sub

    Private Sub btnExport_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnExport.Click
        ExportToXML(dgBitacoraCliente)
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnBuscar.Click
        Using DbConection As New SqlConnection(StringConection)
            Dim cmd As StringBuilder

            Try
                btnBuscar.Cursor = Cursors.WaitCursor

                fInicial = FechaISO(dtpFechaInicial.Value.ToShortDateString)
                ' Sends the day after the chosen end date, so an end date of the 15th is passed as
                ' the 16th.
                fFinal = FechaISO(DateAdd(DateInterval.Day, 1, dtpFechaFinal.Value).ToShortDateString)
                Usu = cbUsuario.SelectedValue

                cmd = New StringBuilder
                cmd.Append("EXEC SPBitacoraCliente ")
                cmd.Append("@FechaInicial = '")
                cmd.Append(fInicial).Append("' ")
                cmd.Append(",@FechaFinal = '")
                cmd.Append(fFinal).Append("' ")
                cmd.Append(",@idUsuario = '")
                ' Doubling single quotes keeps a quote in the user id inside the quoted T-SQL
                ' literal.
                cmd.Append(Replace(Usu, "'", "''"))
                cmd.Append("'")
                cmd.Append(",@idCanal = ")
                ' The channel and business line values are appended unquoted, as numbers.
                cmd.Append(cbCanal.SelectedValue)
                cmd.Append(",@idGiro = ")
                cmd.Append(cbGiroComercial.SelectedValue)

                dgBitacoraCliente.DataSource = LoadDataSet(cmd.ToString, DbConection)

                ' These columns are looked up by the names the procedure returns. Any exception in
                ' this block shows its message instead of ending the search.
                dgBitacoraCliente.Columns("Nombre").HeaderText = "Cliente"
                dgBitacoraCliente.Columns("NombreCompleto").HeaderText = "Usuario"
                dgBitacoraCliente.Columns("idClienteObservaciones").Visible = False
                dgBitacoraCliente.Columns("idCliente").Visible = False
                dgBitacoraCliente.Columns("idUsuario").Visible = False
                dgBitacoraCliente.Columns("FechaInicial").Visible = False
                dgBitacoraCliente.Columns("fechaFinal").Visible = False
                dgBitacoraCliente.Columns("EmisorNombre").Visible = False
                dgBitacoraCliente.Columns("Nombre").Width = 300
                dgBitacoraCliente.Columns("Observaciones").Width = 300
                dgBitacoraCliente.Columns("NombreCompleto").Width = 200
                dgBitacoraCliente.Columns("Fecha").Width = 120
                dgBitacoraCliente.ClearSelection()

                cmd = Nothing

            Catch ex As Exception
                ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                btnBuscar.Cursor = Cursors.Hand
            End Try
        End Using
    End Sub

    Private Sub btnImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprimir.Click
        ' Channel and business line are read from the combos now, while the dates and user come
        ' from the last search.
        Dim sRep As frmImprimirReporteBitacoraCliente = New frmImprimirReporteBitacoraCliente(fInicial, fFinal, Usu, cbCanal.SelectedValue, cbGiroComercial.SelectedValue)
        sRep.StartPosition = FormStartPosition.CenterScreen
        sRep.ShowDialog()
        sRep.Dispose()
        sRep = Nothing
        GC.Collect()
    End Sub
End Class
