' Shows a cost-of-goods-sold report for a date range, filtered by product type, warehouse,
' commission agent and profit/loss status. On load, the filter combo boxes are filled, the range
' is set to the current month to date, and a search runs at once. The search reads the current
' filter values into the form's fields, calls the stored procedure SPCostoDeLoVendido and binds
' the result to the grid with currency formatting. Printing re-reads the same filters, adds the
' ids of the selected grid rows, and passes everything to a separate print form shown modally.
Imports ClassDatos.datos
Imports System.Text
Imports System.Data.SqlClient
Imports Telerik.WinControls

Public Class frmReporteCostoDeLoVendido


    ''' <summary>
    ''' The dates and filter values are shared by the search and print handlers. Both handlers
    ''' overwrite all six from the controls before using them, so the initial defaults only matter
    ''' until then.
    ''' </summary>
    Dim fInicial As String
    Dim fFinal As String
    Dim vFamilia As String = "0"
    Dim vAlmacen As String = "0"
    Dim vVendedor As String = "0"
    Dim cargando As Boolean
    Dim vGanancia As String = "1"


    Public Sub New()
        ' The rounded shape and border are set before the designer-generated controls are created.
        Shape = New RoundRectShape(12)
        BorderColor = Color.Gray
        BorderWidth = 2
        ' Esta llamada es exigida por el diseñador.
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Fills a list control with three fixed profit filters built by a SQL union: '0' for all, '1'
    ''' for profit and '-1' for loss. The values must stay integer strings, because printing
    ''' converts the chosen one with CInt. Any failure shows only a generic error.
    ''' </summary>
    Public Sub FillTipoReporte(ByVal ctrlList As ListControl)
        Using cnx As New SqlConnection(StringConection)
            Try
                Dim sql As New StringBuilder("select '0' as idTipoReporte,'----Todos---' as TipoReporte UNION ")
                sql.Append("select '1' as idTipoReporte,'Con ganancia' as TipoReporte UNION ")
                sql.Append("select '-1' as idTipoReporte,'Con pérdida' as TipoReporte ")
                ctrlList.DataSource = LoadDataSet(sql.ToString, cnx)

                ctrlList.DisplayMember = "TipoReporte"
                ctrlList.ValueMember = "idTipoReporte"
                sql = Nothing

            Catch ex As Exception
                ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

    Private Sub frmReporteVentasMensuales_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The flag stays true while the controls are filled and the first search runs.
        cargando = True
        FillTipoProducto(cbTipoProducto)
        FillTipoReporte(cbGanancia)
        FillAlmacenes(cbAlmacen)
        FillComisionista(cbComisionista)


        ' The range defaults to the first day of the current month through now, so on the 17th it
        ' covers the 1st to the 17th. Both dates must be set before the search below is triggered,
        ' because the search reads them.
        dtpFechaInicial.Value = DateSerial(Year(Now), Month(Now), 1)
        dtpFechaFinal.Value = Now
        btnBuscar.PerformClick()
        cargando = False
    End Sub

    Private Sub btnBuscar_Click(sender As System.Object, e As System.EventArgs) Handles btnBuscar.Click

        Using cnx As New SqlConnection(StringConection)
            Dim cmd As SqlCommand
            Try
                btnBuscar.Cursor = Cursors.WaitCursor

                ' Only the date part is kept; it is converted by FechaISO and passed to the
                ' procedure as a text parameter.
                fInicial = FechaISO(Me.dtpFechaInicial.Value.ToShortDateString)
                fFinal = FechaISO(Me.dtpFechaFinal.Value.ToShortDateString)

                vGanancia = cbGanancia.SelectedValue
                vAlmacen = cbAlmacen.SelectedValue
                vVendedor = cbComisionista.SelectedValue
                vFamilia = cbTipoProducto.SelectedValue

                cmd = New SqlCommand("SPCostoDeLoVendido", cnx)
                cmd.CommandType = CommandType.StoredProcedure
                cmd.Parameters.AddWithValue("@FechaInicial", fInicial)
                cmd.Parameters.AddWithValue("@FechaFinal", fFinal)
                cmd.Parameters.AddWithValue("@idEmpresa", DatosEmpresa.idEmpresa)
                cmd.Parameters.AddWithValue("@idTipoProducto", vFamilia)
                cmd.Parameters.AddWithValue("@Ganancia", vGanancia)
                cmd.Parameters.AddWithValue("@idAlmacen", vAlmacen)
                cmd.Parameters.AddWithValue("@idComisionista", vVendedor)

                ' The adapter opens and closes the connection itself while filling.
                Dim dt As New DataTable
                Using da As New SqlDataAdapter(cmd)
                    da.Fill(dt)
                End Using
                Me.dgFacturas.DataSource = dt

                ' These columns must exist in the procedure result. A missing name yields Nothing,
                ' and the resulting exception is reported by the catch below.
                Me.dgFacturas.Columns("SubTotal").HeaderText = "Venta Sin"
                Me.dgFacturas.Columns("TotalDetalle").HeaderText = "Venta Con"
                Me.dgFacturas.Columns("CostoSinIva").HeaderText = "Costo Sin"
                Me.dgFacturas.Columns("Costo").HeaderText = "Costo Con"

                Me.dgFacturas.Columns("FechaInicial").Visible = False
                Me.dgFacturas.Columns("FechaFinal").Visible = False
                Me.dgFacturas.Columns("idFactura").Visible = False
                Me.dgFacturas.Columns("PrecioCompra").DefaultCellStyle.Format = "c"
                Me.dgFacturas.Columns("SubTotal").DefaultCellStyle.Format = "c"
                Me.dgFacturas.Columns("CostoSinIva").DefaultCellStyle.Format = "c"

                Me.dgFacturas.Columns("TotalIVA").DefaultCellStyle.Format = "c"
                Me.dgFacturas.Columns("Costo").DefaultCellStyle.Format = "c"
                Me.dgFacturas.Columns("TotalDetalle").DefaultCellStyle.Format = "c"
                Me.dgFacturas.Columns("Utilidad").DefaultCellStyle.Format = "c"

                Me.dgFacturas.Columns("PrecioCompra").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                Me.dgFacturas.Columns("SubTotal").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                Me.dgFacturas.Columns("TotalIVA").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                Me.dgFacturas.Columns("CostoSinIva").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

                Me.dgFacturas.Columns("Costo").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                Me.dgFacturas.Columns("TotalDetalle").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                Me.dgFacturas.Columns("Utilidad").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

                dgFacturas.ClearSelection()
                cmd = Nothing
            Catch ex As Exception
                ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                ' The cursor is restored whether or not the search failed.
                btnBuscar.Cursor = Cursors.Hand
            End Try
        End Using
    End Sub

    Private Sub btnCerrar_Click(sender As System.Object, e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub btnImprimir_Click(sender As System.Object, e As System.EventArgs) Handles btnImprimir.Click

        Dim vfacturas As String = ""
        Dim arr As New List(Of Integer)
        For Each dr As DataGridViewRow In dgFacturas.SelectedRows
            Dim idFactura As Integer = CInt(dr.Cells("idFactura").Value)
            arr.Add(idFactura)
        Next

        ' Ids are joined only when more than one row is selected; with zero or one row, an empty
        ' string is passed. For example, ids 5 and 8 build "(,5,8,)", and stripping "(," and ",)"
        ' leaves "5,8".
        If arr.Count > 1 Then
            vfacturas = "("
            For i As Integer = 0 To arr.Count - 1
                vfacturas += "," + arr(i).ToString
            Next
            vfacturas += ",)"
            vfacturas = vfacturas.Replace("(,", "").Replace(",)", "")
        End If
        ' The filters are re-read so the printout matches what the controls show now, even if they
        ' changed after the last search.
        fInicial = FechaISO(Me.dtpFechaInicial.Value.ToShortDateString)
        fFinal = FechaISO(Me.dtpFechaFinal.Value.ToShortDateString)

        vGanancia = cbGanancia.SelectedValue
        vAlmacen = cbAlmacen.SelectedValue
        vVendedor = cbComisionista.SelectedValue
        vFamilia = cbTipoProducto.SelectedValue

        Dim f As New frmImprimirReporteCostoDeLoVendido(fInicial, fFinal, vFamilia, CInt(vGanancia), vAlmacen, vVendedor, vfacturas)
        f.StartPosition = FormStartPosition.CenterScreen
        ' A form shown with ShowDialog is not disposed when it closes, so it is disposed
        ' explicitly here.
        f.ShowDialog()
        f.Dispose()
        f = Nothing
        GC.Collect()
    End Sub
End Class
