' Shows the result of the stored procedure SPVentasPorFamiliaAgrupado in a grid, filtered by a
' date range, product type and warehouse. On load it fills both combos, defaults the range to the
' current month and runs a search at once. Each search stores its filter values in the form's
' fields, then binds the result to the grid. Printing passes those stored values to a report
' dialog, while export takes the grid as it stands.
Imports System.Windows.Forms
Imports Telerik.WinControls
Imports Telerik.WinControls.UI
Imports System.Data.SqlClient
Public Class frmVentasFamiliaSubFamilia
    ''' <summary>
    ''' Set only by the search and read by printing, so printing before any search sends Nothing.
    ''' </summary>
    Private fInicial As String
    Private fFinal As String
    Private fTipoProducto As String
    Private fAlmacen As String
    Sub New()

        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2
        ' Llamada necesaria para el diseñador.
        InitializeComponent()

    End Sub
    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub frmReporteVentasPeriodo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        FillTipoProducto(cbTipoProducto)
        btnExport.Enabled = CBool(DatosUsuario.ExportarExcel)
        FillAlmacenes(cbAlmacen)


        ' Sets the range from the first day of the current month to the current moment.
        dtpFechaInicial.Value = DateSerial(Year(Now), Month(Now), 1)
        dtpFechaFinal.Value = Now
        ' Runs the search as the form opens, so both combos must already be filled on the lines
        ' above.
        btnBuscar.PerformClick()
    End Sub

    Private Sub btnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExport.Click
        ExportToXML(dgFacturas)
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        Using oConn As New SqlClient.SqlConnection(StringConection)
            Try
                btnBuscar.Cursor = Cursors.WaitCursor
                ' Converts the picker dates to text through FechaISO, and these strings are quoted
                ' into the command below.
                fInicial = FechaISO(dtpFechaInicial.Value.ToShortDateString)
                fFinal = FechaISO(dtpFechaFinal.Value.ToShortDateString)
                fTipoProducto = CStr(cbTipoProducto.SelectedValue)
                fAlmacen = CStr(cbAlmacen.SelectedValue)
                Dim sb As New Text.StringBuilder
                sb.Append("EXEC SPVentasPorFamiliaAgrupado ")
                sb.Append("@FechaInicial = '").Append(fInicial).Append("' ")
                sb.Append(",@FechaFinal = '").Append(fFinal).Append("' ")
                sb.Append(",@idEmpresa = ").Append(DatosEmpresa.idEmpresa)
                sb.Append(",@idTipoProducto = ").Append(cbTipoProducto.SelectedValue)
                sb.Append(",@idAlmacen = ").Append(cbAlmacen.SelectedValue)
                dgFacturas.DataSource = ClassDatos.datos.LoadDataSet(sb.ToString, oConn)

                ' Hides the filter columns the procedure returns with each row. If a name does not
                ' match the result set, the catch below shows the error.
                dgFacturas.Columns("FechaInicial").Visible = False
                dgFacturas.Columns("fechaFinal").Visible = False
                dgFacturas.Columns("IdTipoProducto").Visible = False
                dgFacturas.Columns("idAlmacen").Visible = False
                dgFacturas.ClearSelection()
                sb = Nothing
            Catch ex As Exception
                ClassDatos.datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                ' Restores the button's hand cursor whether the search succeeded or failed.
                btnBuscar.Cursor = Cursors.Hand
            End Try
        End Using
    End Sub

    Private Sub btnImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprimir.Click
        ' Dates, family and warehouse all come from the last search, so the report
        ' matches the grid even if a combo has changed since.
        Dim fr As New frmImprimirVentasPorFamiliaSubFamilia(fInicial, fFinal, fTipoProducto, fAlmacen)
        fr.StartPosition = FormStartPosition.CenterScreen
        fr.ShowDialog()
        ' ShowDialog blocks until the report form closes, so disposing it here is done only after
        ' the user finishes with it.
        fr.Dispose()
        fr = Nothing
        GC.Collect()
    End Sub
End Class
