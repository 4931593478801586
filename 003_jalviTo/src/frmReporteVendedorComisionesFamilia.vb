' Shows one sales-commission report per product family in a grid, filtered by a date range,
' family, commission agent and user. A search runs the stored procedure SPComisionesPorFamilia,
' binds the result, then renames, hides, formats and aligns its columns by name. Selecting rows
' updates the commission, sales and profit totals. Print reads the filters again and passes them,
' with the ids of the selected invoices, to a separate modal print form. The shared fields hold
' the last filter values that were read.
Imports System.Data.SqlClient
Imports ClassDatos.datos
Imports System.Text
Public Class frmReporteVendedorComisionesFamilia
    ''' <summary>
    ''' Filter values are kept as strings because they are spliced straight into the EXEC text or
    ''' passed to the print form. Both the search and print handlers overwrite them.
    ''' </summary>
    Dim fInicial As String
    Dim fFinal As String
    Dim fidTipoProducto As String
    Dim fidComisionista As String
    Dim fidUsuario As String


    ''' <summary>
    ''' The rounded shape and border are set before InitializeComponent runs.
    ''' </summary>
    Sub New()
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = System.Drawing.Color.Gray
        Me.BorderWidth = 2
        ' This call is required by the designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' The default range runs from the first day of the current month to now. For example, on the
    ''' 17th of a month it starts on the 1st of that month.
    ''' </summary>
    Private Sub frmReporteVentasMensuales_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        btnExport.Enabled = DatosUsuario.ExportarExcel
        dtpFechaInicial.Value = DateSerial(Year(Now), Month(Now), 1)
        dtpFechaFinal.Value = Now
        FillTipoProducto(cbFamilia)
        FillComisionista(cbComisionista)
        FillUsuarios(cbUsuario)
        FechaServidor = fnFechaServidor()


    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        ' The connection is disposed when the Using block ends, even if the Catch handles an
        ' error.
        Using cnn As New SqlConnection(StringConection)
            Try
                btnBuscar.Cursor = Cursors.WaitCursor
                ' The culture-dependent short date string is converted by FechaISO and later
                ' wrapped in single quotes inside the EXEC text.
                fInicial = FechaISO(dtpFechaInicial.Value.ToShortDateString)
                fFinal = FechaISO(dtpFechaFinal.Value.ToShortDateString)
                fidTipoProducto = cbFamilia.SelectedValue
                fidComisionista = cbComisionista.SelectedValue
                fidUsuario = cbUsuario.SelectedValue


                Dim sb As New StringBuilder
                ' The command is plain text with named parameters. The date values are quoted,
                ' while the ids are appended unquoted as numbers.
                sb.Append("EXEC SPComisionesPorFamilia ")
                sb.Append("@FechaInicial = '").Append(fInicial).Append("' ")
                sb.Append(",@FechaFinal = '").Append(fFinal).Append("' ")
                sb.Append(",@idEmpresa = ").Append(DatosEmpresa.idEmpresa)
                sb.Append(",@idVendedor = ").Append(fidComisionista)
                sb.Append(",@idTipoProducto = ").Append(fidTipoProducto)
                sb.Append(",@idUsuario = ").Append(fidUsuario)
                ' Every column named below must come back from SPComisionesPorFamilia; a missing
                ' one throws, and the Catch reports it. It returns "utilidad" and "producto" in
                ' lower case, and Mono's column lookup heeds case.
                dgFacturas.DataSource = LoadDataSet(sb.ToString, cnn)

                dgFacturas.Columns("TipoDocumento").HeaderText = "Familia"
                dgFacturas.Columns("producto").HeaderText = "Producto"
                dgFacturas.Columns("PrecioOriginal").HeaderText = "Precio orig"
                dgFacturas.Columns("PrecioRealVenta").HeaderText = "Precio real"
                dgFacturas.Columns("PrecioCompra").HeaderText = "Precio Compra"
                dgFacturas.Columns("TotalVenta").HeaderText = "Venta"
                dgFacturas.Columns("DescuentoDetalle").HeaderText = "Descuento"
                dgFacturas.Columns("PorcentajeComision").HeaderText = "% Comisión"
                dgFacturas.Columns("NombreCompleto").HeaderText = "Usuario"
                dgFacturas.Columns("utilidad").HeaderText = "Utilidad"


                ' The hidden idFactura column is still read by the print handler to collect the
                ' selected invoice ids.
                dgFacturas.Columns("idFactura").Visible = False
                dgFacturas.Columns("FechaInicial").Visible = False
                dgFacturas.Columns("FechaFinal").Visible = False
                dgFacturas.Columns("PrecioOriginal").DefaultCellStyle.Format = "c"
                dgFacturas.Columns("PrecioRealVenta").DefaultCellStyle.Format = "c"
                dgFacturas.Columns("PrecioCompra").DefaultCellStyle.Format = "c"
                dgFacturas.Columns("DescuentoDetalle").DefaultCellStyle.Format = "c"
                dgFacturas.Columns("utilidad").DefaultCellStyle.Format = "c"
                dgFacturas.Columns("Comision").DefaultCellStyle.Format = "c"
                dgFacturas.Columns("TotalVenta").DefaultCellStyle.Format = "c"
                ' P2 multiplies by 100, so a stored value of 0.05 displays as 5.00% in a culture
                ' that formats percentages that way.
                dgFacturas.Columns("PorcentajeComision").DefaultCellStyle.Format = "P2"
                dgFacturas.Columns("PrecioOriginal").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgFacturas.Columns("PrecioRealVenta").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgFacturas.Columns("PrecioCompra").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgFacturas.Columns("DescuentoDetalle").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgFacturas.Columns("utilidad").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgFacturas.Columns("Comision").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgFacturas.Columns("PorcentajeComision").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgFacturas.Columns("TotalVenta").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgFacturas.Columns("Cantidad").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgFacturas.Columns("Fecha").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                dgFacturas.Columns("TipoDocumento").Width = 120
                dgFacturas.Columns("producto").Width = 150

                ' Clearing the selection leaves no rows selected after binding. The
                ' SelectionChanged totals then sum an empty set and show zero.
                dgFacturas.ClearSelection()
            Catch ex As Exception
                ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                ' The cursor goes back to Hand in Finally, so a failed search does not leave the
                ' wait cursor showing.
                btnBuscar.Cursor = Cursors.Hand
            End Try
        End Using
    End Sub


    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub btnImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprimir.Click
        Dim vFormImprimir As frmImprimirReporteComisionFamilia
        Dim selectedFacturas As String = ""
        Dim selected As DataGridViewSelectedRowCollection = Me.dgFacturas.SelectedRows
        Dim items As New List(Of Integer)
        ' Each selected row must have an idFactura value that converts to Integer.
        For Each dr As DataGridViewRow In selected
            Dim idFactura As Integer = dr.Cells("idFactura").Value
            items.Add(idFactura)
        Next

        ' The id list is only built when more than one row is selected. With one or no rows
        ' selected, selectedFacturas stays an empty string.
        If items.Count > 1 Then
            selectedFacturas = "("
            For i As Integer = 0 To items.Count - 1
                ' Each id gets a leading comma. For ids 5 and 9 this gives "(,5,9", then "(,5,9,)"
                ' after the next line.
                selectedFacturas &= "," & items(i).ToString()

            Next
            selectedFacturas &= ",)"
            ' Removing "(," and ",)" strips the markers. The example "(,5,9,)" becomes "5,9".
            selectedFacturas = selectedFacturas.Replace("(,", "").Replace(",)", "")
        End If

        ' The filters are read again here, so printing uses the current control values even if
        ' Buscar was never clicked.
        Me.fInicial = FechaISO(dtpFechaInicial.Value.ToShortDateString)
        Me.fFinal = FechaISO(dtpFechaFinal.Value.ToShortDateString)
        Me.fidTipoProducto = cbFamilia.SelectedValue
        Me.fidComisionista = cbComisionista.SelectedValue
        Me.fidUsuario = cbUsuario.SelectedValue

        vFormImprimir = New frmImprimirReporteComisionFamilia(Me.fInicial, Me.fFinal, Me.fidUsuario, Me.fidTipoProducto, Me.fidComisionista, selectedFacturas)
        vFormImprimir.StartPosition = FormStartPosition.CenterScreen
        ' The dialog is disposed explicitly because a form shown with ShowDialog is not disposed
        ' when it closes.
        vFormImprimir.ShowDialog()
        vFormImprimir.Dispose()
        vFormImprimir = Nothing
        GC.Collect()
    End Sub

    Private Sub btnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExport.Click
        ExportToXML(dgFacturas)
    End Sub

    Private Sub dgFacturas_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgFacturas.SelectionChanged


        ' The Double totals start at zero. Each cell value is converted implicitly when it is
        ' added, so the Comision, TotalVenta and utilidad columns must exist in the bound data.
        Dim TotalComision, TotalVenta, TotalUtilidad As Double

        For Each dr As DataGridViewRow In dgFacturas.SelectedRows
            TotalComision += dr.Cells("Comision").Value
            TotalVenta += dr.Cells("TotalVenta").Value
            TotalUtilidad += dr.Cells("utilidad").Value
        Next

        ' The "c" format uses the current culture's currency symbol and decimals.
        Me.txtTotalComisiones.Text = Format(TotalComision, "c")
        Me.txtTotalVentas.Text = Format(TotalVenta, "c")
        Me.txtTotalUtilidad.Text = Format(TotalUtilidad, "c")
    End Sub
End Class
