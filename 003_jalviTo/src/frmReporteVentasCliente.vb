' Shows a per-customer sales report for a date range and an amount value. Searching builds an EXEC
' call to SPReporteVentasCliente from the ISO dates, the company id and the amount, binds the
' result to dgFacturas, then hides and formats columns. Printing reads the same inputs and passes
' them to a modal print form. Both handlers refill the shared fields before use, so they can run
' in any order.
Imports System.Data.SqlClient
Imports ClassDatos.datos
Imports System.Text

Public Class frmReporteVentasCliente
    ''' <summary>
    ''' Holds dates as text from ModuleGenerales.FechaISO; set by each handler, not by Load.
    ''' </summary>
    Dim fInicial As String
    Dim fFinal As String
    Dim fImporte As Integer
    Public Sub New()
        Shape = New Telerik.WinControls.RoundRectShape(12)
        BorderColor = Color.Gray
        BorderWidth = 2
        InitializeComponent()
    End Sub
    Private Sub frmReporteVentasMensuales_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        ' The default range runs from the first of the current month to now; on the 17th it covers
        ' the 1st through today.
        dtpFechaInicial.Value = DateSerial(Year(Now), Month(Now), 1)
        dtpFechaFinal.Value = Now
        FechaServidor = CStr(fnFechaServidor())

    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click

        Using cnx As New SqlConnection(StringConection)
            Try
                btnBuscar.Cursor = Cursors.WaitCursor

                fInicial = ModuleGenerales.FechaISO(dtpFechaInicial.Value.ToShortDateString)
                fFinal = ModuleGenerales.FechaISO(dtpFechaFinal.Value.ToShortDateString)
                ' Empty or non-numeric text makes CInt throw, so the Catch shows the message and
                ' no query runs.
                fImporte = CInt(txtPrecio.Text)

                Dim strSQL As New StringBuilder

                strSQL.Append("EXEC SPReporteVentasCliente ")

                strSQL.Append("@FechaInicial = '")
                ' Doubling single quotes keeps the date text inside its quoted literal.
                strSQL.Append(fInicial.Replace("'", "''")).Append("' ")
                strSQL.Append(",@FechaFinal = '")
                strSQL.Append(fFinal.Replace("'", "''")).Append("' ")
                strSQL.Append(",@idEMpresa = ")
                ' The company id and amount go in unquoted, as numeric arguments.
                strSQL.Append(DatosEmpresa.idEmpresa)
                strSQL.Append(",@Importe = ")
                strSQL.Append(fImporte)

                dgFacturas.DataSource = LoadDataSet(strSQL.ToString, cnx)

                ' These columns must exist in the procedure's result set; a missing name returns
                ' Nothing and the resulting NullReferenceException is shown through the Catch
                ' below.
                ' Mono's grid makes no column for a byte() field such as the logo.
                If dgFacturas.Columns.Contains("Logotipo") Then dgFacturas.Columns("Logotipo").Visible = False
                dgFacturas.Columns("FechaInicial").Visible = False
                dgFacturas.Columns("FechaFinal").Visible = False
                dgFacturas.Columns("Alias").Visible = False
                dgFacturas.Columns("EmisorNombre").Visible = False

                ' "c" uses the current culture's currency format; under en-US, 1500 shows as
                ' $1,500.00.
                dgFacturas.Columns("Total").DefaultCellStyle.Format = "c"
                dgFacturas.Columns("UltimaVenta").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                dgFacturas.Columns("Total").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

                dgFacturas.ClearSelection()

                strSQL = Nothing

            Catch ex As Exception
                ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                ' Runs in Finally, so the cursor is restored even after an error.
                btnBuscar.Cursor = Cursors.Hand
            End Try
        End Using
    End Sub

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Close()
    End Sub

    Private Sub btnImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprimir.Click
        fInicial = ModuleGenerales.FechaISO(dtpFechaInicial.Value.ToShortDateString)
        fFinal = ModuleGenerales.FechaISO(dtpFechaFinal.Value.ToShortDateString)
        Try
            ' Commas and "$" are stripped first, so "$1,500" becomes 1500; on failure the message
            ' is shown and no report opens.
            fImporte = CInt(txtPrecio.Text.Replace(",", "").Replace("$", ""))
        Catch ex As Exception
            ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Exit Sub
        End Try

        Dim form As New frmImprimirReporteVentasCliente(fInicial, fFinal, fImporte)
        form.StartPosition = FormStartPosition.CenterScreen
        form.ShowDialog()
        ' A form shown with ShowDialog is not disposed on close, so it is disposed here.
        form.Dispose()
        form = Nothing
        GC.Collect()
    End Sub

    Private Sub txtPrecio_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPrecio.KeyPress
        SoloEnterosTextBox(sender, e)
    End Sub


End Class
