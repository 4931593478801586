' Shows commission payments for a date range and the current company by running a stored procedure
' and loading its result into a grid. On load the range defaults to the first of the current month
' through today, and a search runs at once. Each search stores its ISO-formatted dates in shared
' fields, which printing later passes to the print form. Selecting grid rows adds their Cantidad
' values into a total box.
Imports System.Data.SqlClient

Public Class frmReportePagoComisiones
    ''' <summary>
    ''' Set by each search and reused by printing, so a print uses the dates last searched, not
    ''' later changes to the pickers.
    ''' </summary>
    Dim fInicial, fFinal As String
    Public Sub New()

        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2

        ' This call is required by the designer.
        InitializeComponent()

    End Sub

    Private Sub btnCerrar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub frmReporteVentasPeriodo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        btnExport.Enabled = DatosUsuario.ExportarExcel

        FillComisionista(cbComisionista)

        ' On any day of March, the start becomes March 1 of the same year.
        dtpFechaInicial.Value = DateSerial(Year(Now), Month(Now), 1)
        dtpFechaFinal.Value = Now

        ' Runs the search so the grid is already filled when the form opens.
        btnBuscar.PerformClick()
    End Sub

    Private Sub btnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExport.Click
        ExportToXML(dgFacturas)
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        Using objConexion As New SqlConnection(StringConection)
                Dim strConsulta As System.Text.StringBuilder
                Try
                    btnBuscar.Cursor = Cursors.WaitCursor
                    ' Only the date part is kept, because the value goes through ToShortDateString
                    ' before FechaISO.
                    fInicial = FechaISO(dtpFechaInicial.Value.ToShortDateString)
                    fFinal = FechaISO(dtpFechaFinal.Value.ToShortDateString)
                    strConsulta = New System.Text.StringBuilder

                    strConsulta.Append("EXEC SPPagosComisiones ")
                    strConsulta.Append("@FechaInicial = '").Append(fInicial).Append("' ")
                    strConsulta.Append(",@FechaFinal = '").Append(fFinal).Append("' ")
                    strConsulta.Append(",@idEmpresa = ").Append(DatosEmpresa.idEmpresa)
                    dgFacturas.DataSource = ClassDatos.datos.LoadDataSet(strConsulta.ToString, objConexion)
                    ' Each of these column names must come back from the procedure; if one is
                    ' missing, the exception goes to the catch and shows as an error message.
                    dgFacturas.Columns("FechaInicial").Visible = False
                    dgFacturas.Columns("fechaFinal").Visible = False
                dgFacturas.Columns("idFacturaComision").Visible = False
                dgFacturas.Columns("idPagoComision").Visible = False
                dgFacturas.Columns("idTipoOperacion").Visible = False
                dgFacturas.Columns("EmisorNombre").Visible = False

                ' Shows amounts in the current culture's currency format.
                dgFacturas.Columns("Cantidad").DefaultCellStyle.Format = "c"
                    dgFacturas.Columns("Cantidad").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                    dgFacturas.Columns("Fecha").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

                    dgFacturas.Columns("Folio").Width = 50
                    dgFacturas.Columns("Serie").Width = 50
                    dgFacturas.Columns("Comisionista").Width = 250
                    ' Clearing the selection raises SelectionChanged, which resets the total to
                    ' zero.
                    dgFacturas.ClearSelection()
                    strConsulta = Nothing
                Catch ex As Exception
                    ClassDatos.datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
                Finally
                    ' Restores the cursor whether or not the search failed.
                    btnBuscar.Cursor = Cursors.Hand
                End Try
        End Using
    End Sub

    Private Sub btnImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprimir.Click
        Dim frmI As New frmImprimirReportePagoComisiones(fInicial, fFinal)
        frmI.StartPosition = FormStartPosition.CenterScreen
        frmI.ShowDialog()
        frmI.Dispose()
        frmI = Nothing
        GC.Collect()
    End Sub

    Private Sub dgFacturas_SelectionChanged(sender As Object, e As EventArgs) Handles dgFacturas.SelectionChanged
        Dim total As Double
        For Each row As DataGridViewRow In dgFacturas.SelectedRows
            ' Selecting rows of 100 and 50.5 gives 150.5, shown as currency.
            total += row.Cells("Cantidad").Value
        Next
        txtTotal.Text = Format(total, "c")
    End Sub
End Class
