' Lists purchase orders for a date range, company and status in a grid, and lets the user export
' them or open a status form per order. Loading the form sets default dates, fills the status
' combo and runs the first search. The search runs a stored procedure with the chosen filters,
' binds the result to dgOrdenesCompra and then relabels, hides and formats columns by name.
' Selection, click and formatting handlers then read the hidden Total, idPedido and Color columns
' from that grid.
Imports ClassDatos.datos
Imports System.Data.SqlClient
Imports System.Text
Imports Telerik.WinControls.UI
Imports Telerik.WinControls

Public Class frmReporteOrdenesCompraPeriodo

    ''' <summary>
    ''' Holds the start and end dates of the last search, set only in buscar after conversion by
    ''' ModuleGenerales.FechaISO.
    ''' </summary>
    Private fInicial As String
    Private fFinal As String

    Sub New()

        ' The rounded shape and gray border are set before InitializeComponent builds the
        ' controls.
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2
        InitializeComponent()

    End Sub

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub frmReporteVentasPeriodo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Export is offered only when the user's data allows Excel export.
        btnExport.Enabled = DatosUsuario.ExportarExcel
        ' The default range runs from the first day of the current month to now.
        dtpFechaInicial.Value = DateSerial(Year(Now), Month(Now), 1)
        dtpFechaFinal.Value = Now
        ' The status combo is filled before buscar, because buscar reads its SelectedValue into
        ' the query.
        Call FillProcesoTempladora(cbEstatus)
        buscar()
    End Sub

    Private Sub btnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExport.Click
        Call ExportToXML(dgOrdenesCompra)
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        buscar()
    End Sub

    Private Sub buscar()
        Using con As New SqlConnection(StringConection)
            Try
                btnBuscar.Cursor = Cursors.WaitCursor
                ' Only the date part of each picker is kept.
                fInicial = ModuleGenerales.FechaISO(dtpFechaInicial.Value.ToShortDateString)
                fFinal = ModuleGenerales.FechaISO(dtpFechaFinal.Value.ToShortDateString)
                Dim str As New StringBuilder
                str.Append("EXEC SPOrdenesCompraPorFecha ")
                str.Append("@FechaInicial = '")
                str.Append(fInicial).Append("' ")
                str.Append(",@FechaFinal = '")
                str.Append(fFinal).Append("' ")
                str.Append(",@idEmpresa = ")
                str.Append(DatosEmpresa.idEmpresa)
                str.Append(",@idEstatus = ")
                str.Append(cbEstatus.SelectedValue)
                ' The grid columns are created from the result set, so the column names below must
                ' match what SPOrdenesCompraPorFecha returns. A missing column throws and is
                ' reported by the Catch block.
                dgOrdenesCompra.DataSource = LoadDataSet(str.ToString(), con)
                dgOrdenesCompra.Columns("SubTotal").HeaderText = "Sub Total"
                dgOrdenesCompra.Columns("ImporteDescuento").HeaderText = "Desc."
                dgOrdenesCompra.Columns("ImporteIVA").HeaderText = "IVA"
                dgOrdenesCompra.Columns("ImporteIEPS").HeaderText = "IEPS"
                dgOrdenesCompra.Columns("ProveedorNombre").HeaderText = "Proveedor"
                dgOrdenesCompra.Columns("NumeroPedido").HeaderText = "No.OC."
                dgOrdenesCompra.Columns("FechaPromesa").HeaderText = "Promesa"
                ' Hidden columns stay readable in code. Color and idPedido are still used by the
                ' row handlers below.
                dgOrdenesCompra.Columns("EmisorNombre").Visible = False
                dgOrdenesCompra.Columns("FechaInicial").Visible = False
                dgOrdenesCompra.Columns("FechaFinal").Visible = False
                dgOrdenesCompra.Columns("idPedido").Visible = False
                dgOrdenesCompra.Columns("idEmpresa").Visible = False
                dgOrdenesCompra.Columns("idProveedor").Visible = False
                dgOrdenesCompra.Columns("idUsuario").Visible = False
                dgOrdenesCompra.Columns("idEstatus").Visible = False
                dgOrdenesCompra.Columns("Color").Visible = False
                dgOrdenesCompra.Columns("PorcentajeDescuento").Visible = False

                ' The "c" format shows amounts as currency in the current culture.
                dgOrdenesCompra.Columns("SubTotal").DefaultCellStyle.Format = "c"
                dgOrdenesCompra.Columns("ImporteDescuento").DefaultCellStyle.Format = "c"
                dgOrdenesCompra.Columns("ImporteIVA").DefaultCellStyle.Format = "c"
                dgOrdenesCompra.Columns("ImporteIEPS").DefaultCellStyle.Format = "c"
                dgOrdenesCompra.Columns("Total").DefaultCellStyle.Format = "c"

                dgOrdenesCompra.Columns("SubTotal").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgOrdenesCompra.Columns("ImporteDescuento").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgOrdenesCompra.Columns("ImporteIVA").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgOrdenesCompra.Columns("ImporteIEPS").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgOrdenesCompra.Columns("Fecha").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                dgOrdenesCompra.Columns("Total").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

                dgOrdenesCompra.Columns("ProveedorNombre").Width = 250
                dgOrdenesCompra.Columns("RFC").Width = 120
                dgOrdenesCompra.ClearSelection()
                str = Nothing
            Catch ex As Exception
                ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                ' Finally restores the hand cursor whether the query succeeded or failed.
                btnBuscar.Cursor = Cursors.Hand
            End Try
        End Using
    End Sub

    Private Sub btnImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprimir.Click

    End Sub

    ''' <summary>
    ''' Sums Total over the selected rows, for example 100 and 50.5 giving 150.5. With nothing
    ''' selected, t stays 0 and the box shows zero currency.
    ''' </summary>
    Private Sub dgCotizaciones_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgOrdenesCompra.SelectionChanged
        Dim t As Double
        Dim row As DataGridViewRow
        For Each row In dgOrdenesCompra.SelectedRows
            t += row.Cells("Total").Value
        Next
        txtTotal.Text = Format(t, "c")
    End Sub

    Private Sub dgCotizaciones_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgOrdenesCompra.CellContentClick
        Dim indice As Integer = e.RowIndex
        ' Reacts only to the first column and ignores the header row, whose index is negative.
        If e.ColumnIndex = 0 AndAlso indice >= 0 Then
            Dim estatus As String = sender.Rows(indice).Cells("idPedido").Value
            ' The form gets the order's idPedido and the row index. ShowDialog blocks until it
            ' closes.
            Dim formulario As New frmEstatusOrdenCompra(estatus, indice)
            formulario.StartPosition = FormStartPosition.CenterScreen
            formulario.ShowDialog()
            formulario.Dispose()
            formulario = Nothing
            GC.Collect()
            ' After the dialog closes, the row's Color value is applied again as its background. A
            ' value of "0" leaves the row's color unchanged.
            If sender.Rows(indice).Cells("Color").Value <> "0" Then
                sender.Rows(indice).DefaultCellStyle.BackColor = Color.FromArgb(sender.Rows(indice).Cells("Color").Value)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs for each cell as it is painted. Any row whose Color value is not "0" gets that value,
    ''' converted to an ARGB integer, as its background color.
    ''' </summary>
    Private Sub dgCotizaciones_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles dgOrdenesCompra.CellFormatting
        If e.RowIndex < 0 Then Return
        Dim row As DataGridViewRow = dgOrdenesCompra.Rows(e.RowIndex)
        Dim statusColor As String = row.Cells("Color").Value
        If statusColor <> "0" Then row.DefaultCellStyle.BackColor = Color.FromArgb(statusColor)
    End Sub
End Class
