' Shows purchase costs in a grid for a date range, product type and warehouse, and passes the same
' filters to a print form. On load, the two combo boxes are filled, the dates are set from the
' first of the current month to now, and a search runs at once. Each search saves the formatted
' dates in fields that the print button reuses. Printing therefore uses the dates of the last
' search but reads the combos' current selections.
Imports ClassDatos

Public Class frmReporteCostoDeLoComprado
    ''' <summary>
    ''' These fields are set only by a search. The print form reads them, so they may differ from
    ''' what the date pickers currently show.
    ''' </summary>
    Private fInicial As String
    Private fFinal As String
    Private cargando As Boolean

    Public Sub New()

        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    Private Sub frmReporteVentasMensuales_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cargando = True

        Call FillTipoProducto(cbTipoProducto)
        Call FillAlmacenes(cbAlmacen)

        ' Sets the start date to day 1 of the current month.
        Me.dtpFechaInicial.Value = DateSerial(Year(Now), Month(Now), 1)
        Me.dtpFechaFinal.Value = Now()

        ' Runs the search so the grid is filled when the form opens. The combos must already be
        ' filled, because their SelectedValue is sent to the query.
        btnBuscar.PerformClick()
        cargando = False
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        Using cnn As New SqlClient.SqlConnection(StringConection)
            Try
                btnBuscar.Cursor = Cursors.WaitCursor

                fInicial = FechaISO(Me.dtpFechaInicial.Value.ToShortDateString)
                ' Sends the day after the chosen end date. For example, picking the 15th sends the
                ' 16th.
                fFinal = FechaISO(DateAdd(DateInterval.Day, 1, Me.dtpFechaFinal.Value).ToShortDateString)

                Dim sql As New System.Text.StringBuilder
                sql.Append("EXEC SPCostoDeLoComprado ")
                sql.Append("@FechaInicial = '").Append(fInicial).Append("' ")
                sql.Append(",@FechaFinal = '").Append(fFinal).Append("' ")
                sql.Append(",@idEmpresa = ").Append(DatosEmpresa.idEmpresa)
                sql.Append(",@idTipoProducto = ").Append(cbTipoProducto.SelectedValue)
                sql.Append(",@idAlmacen = ").Append(cbAlmacen.SelectedValue)

                dgFacturas.DataSource = datos.LoadDataSet(sql.ToString, cnn)
                ' These lookups assume the result set has these columns. If one is missing, the
                ' error goes to the Catch and is shown as a message.
                dgFacturas.Columns("FechaInicial").Visible = False
                dgFacturas.Columns("FechaFinal").Visible = False

                dgFacturas.Columns("CostoSinIva").DefaultCellStyle.Format = "c"
                dgFacturas.Columns("TotalIVA").DefaultCellStyle.Format = "c"
                dgFacturas.Columns("Costo").DefaultCellStyle.Format = "c"

                dgFacturas.Columns("TotalIVA").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgFacturas.Columns("CostoSinIva").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgFacturas.Columns("Costo").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

                dgFacturas.ClearSelection()
                sql = Nothing

            Catch ex As Exception
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                ' Runs whether the search succeeded or failed, so the wait cursor is always
                ' removed.
                btnBuscar.Cursor = Cursors.Hand
            End Try
        End Using
    End Sub

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Close()
    End Sub

    Private Sub btnImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprimir.Click
        Dim frmImprimirReporte As New frmImprimirReporteCostoDeLoComprado(fInicial, fFinal, cbTipoProducto.SelectedValue, cbAlmacen.SelectedValue)
        frmImprimirReporte.StartPosition = FormStartPosition.CenterScreen
        frmImprimirReporte.ShowDialog()
        frmImprimirReporte.Dispose()
        frmImprimirReporte = Nothing
        GC.Collect()
    End Sub
End Class
