' Shows quotations for a date range, filtered by salesperson, status, invoiced flag, channel and
' business line, and lets the user export them, print the selected rows, total them, and open a
' row's status dialog or PDF. Load fills the filter combos and then runs buscar. buscar builds a
' stored-procedure call from those filters, binds the result to the grid and styles its columns.
' It also stores the formatted dates in two fields, which printing reads later. Each row's
' background comes from its hidden Color column.
Imports Telerik.WinControls

Public Class frmReporteCotizacionesPeriodo

    Public Sub New()

        Shape = New RoundRectShape(12)
        BorderColor = Color.Gray
        BorderWidth = 2

        ' This call is required by the designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Only buscar writes these and only the print handler reads them, so a printout uses the range
    ''' of the last search, not the pickers' current values.
    ''' </summary>
    Private fInicial As String
    Private fFinal As String

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub frmReporteVentasPeriodo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Export is available only when the user's ExportarExcel flag allows it.
        btnExport.Enabled = DatosUsuario.ExportarExcel

        ' The default range runs from the first day of the current month up to the present moment.
        dtpFechaInicial.Value = DateSerial(Year(Now), Month(Now), 1)
        dtpFechaFinal.Value = Now


        ModuleGenerales.FillComisionista(cbComisionista)
        ModuleGenerales.FillProcesoTempladora(cbEstatus)
        ModuleGenerales.FillFacturado(cbFacturado)
        ModuleGenerales.FillGiroComercial(cbGiroComercial)
        ModuleGenerales.FillCanal(cbCanal)

        ' With ControlObras "0", the status filter and grid column 0 are hidden. CellContentClick
        ' treats column 0 as the status link.
        If ContaConfiguracion.ControlObras = "0" Then
            cbEstatus.Visible = False
            lblEstatus.Visible = False
            dgCotizaciones.Columns(0).Visible = False
        End If

        ' The first search runs after the combos are filled, because buscar reads each combo's
        ' SelectedValue.
        buscar()

    End Sub

    Private Sub btnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExport.Click
        ModuleGenerales.ExportToXML(dgCotizaciones)
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        buscar()
    End Sub

    Private Sub buscar()

        ' The Using block disposes the connection whether the load succeeds or fails.
        Using conn As New SqlClient.SqlConnection(StringConection)

            Try
                btnBuscar.Cursor = Cursors.WaitCursor

                fInicial = FechaISO(dtpFechaInicial.Value.ToShortDateString())
                ' The end date is moved forward one day before formatting, so choosing the same
                ' day in both pickers still covers a one-day span.
                fFinal = FechaISO(DateAdd(DateInterval.Day, 1, dtpFechaFinal.Value).ToString())

                ' Each combo's SelectedValue is written into the call text exactly as it stands.
                Dim Sql As New System.Text.StringBuilder()
                Sql.Append("EXEC SPCotizacionesPorFecha ")
                Sql.Append("@FechaInicial = '")
                Sql.Append(fInicial).Append("' ")
                Sql.Append(",@FechaFinal = '")
                Sql.Append(fFinal).Append("' ")
                Sql.Append(",@idEmpresa = ")
                Sql.Append(DatosEmpresa.idEmpresa)
                Sql.Append(",@idVendedor = ")
                Sql.Append(cbComisionista.SelectedValue)
                Sql.Append(",@CotizacionesListar = ''")
                Sql.Append(",@idProceso = ")
                Sql.Append(cbEstatus.SelectedValue)
                Sql.Append(",@Facturado = ")
                Sql.Append(cbFacturado.SelectedValue)
                Sql.Append(",@idCanal = ")
                Sql.Append(cbCanal.SelectedValue)
                Sql.Append(",@idGiro = ")
                Sql.Append(cbGiroComercial.SelectedValue)

                ' The styling below looks columns up by name. If the result lacks any of them, an
                ' exception jumps to the Catch and the remaining formatting is skipped.
                dgCotizaciones.DataSource = ClassDatos.datos.LoadDataSet(Sql.ToString(), conn)


                dgCotizaciones.Columns("SubTotal").HeaderText = "Sub Total"
                dgCotizaciones.Columns("ImporteDescuento").HeaderText = "Desc."
                dgCotizaciones.Columns("ImporteIVA").HeaderText = "IVA"
                dgCotizaciones.Columns("ClienteNombre").HeaderText = "Cliente"
                dgCotizaciones.Columns("NumeroCotizacion").HeaderText = "No. Cotiz."
                dgCotizaciones.Columns("NombreVendedor").HeaderText = "Vendedor"

                dgCotizaciones.Columns("EmisorNombre").Visible = False

                dgCotizaciones.Columns("FechaInicial").Visible = False
                dgCotizaciones.Columns("FechaFinal").Visible = False
                dgCotizaciones.Columns("idCotizacion").Visible = False
                dgCotizaciones.Columns("idProcesoTempladora").Visible = False
                dgCotizaciones.Columns("Color").Visible = False

                ' The Estatus column is hidden on every search under the same ControlObras rule
                ' that Load applies.
                If ContaConfiguracion.ControlObras = "0" Then
                    dgCotizaciones.Columns("Estatus").Visible = False
                End If

                dgCotizaciones.Columns("SubTotal").DefaultCellStyle.Format = "c"
                dgCotizaciones.Columns("ImporteDescuento").DefaultCellStyle.Format = "c"
                dgCotizaciones.Columns("ImporteIVA").DefaultCellStyle.Format = "c"
                dgCotizaciones.Columns("Total").DefaultCellStyle.Format = "c"
                dgCotizaciones.Columns("TotalFactura").DefaultCellStyle.Format = "c"

                dgCotizaciones.Columns("SubTotal").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgCotizaciones.Columns("ImporteDescuento").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgCotizaciones.Columns("ImporteIVA").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

                dgCotizaciones.Columns("Fecha").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                dgCotizaciones.Columns("Total").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgCotizaciones.Columns("TotalFactura").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

                dgCotizaciones.Columns("Folio").Width = 50
                dgCotizaciones.Columns("Serie").Width = 50
                dgCotizaciones.Columns("ClienteNombre").Width = 250
                dgCotizaciones.Columns("NombreVendedor").Width = 250
                dgCotizaciones.Columns("RFC").Width = 120

                ' Clearing the selection lets SelectionChanged run over no rows, which resets the
                ' displayed total to zero.
                dgCotizaciones.ClearSelection()


            Catch ex As Exception
                ClassDatos.datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                ' The Finally block restores the hand cursor even when the search throws.
                btnBuscar.Cursor = Cursors.Hand
            End Try

        End Using

    End Sub

    Private Sub btnImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprimir.Click

        Dim sqlCotizaciones As String = ""

        Dim itemCotizacion As New List(Of Integer)
        Dim rowCotizacion As DataGridViewRow

        Dim idCotizacion As Integer

        Dim selectRows = dgCotizaciones.SelectedRows
        Dim ctSel As Boolean = False

        ' This collects the hidden idCotizacion of every selected row.
        For Each rowCotizacion In selectRows
            idCotizacion = rowCotizacion.Cells("idCotizacion").Value
            itemCotizacion.Add(idCotizacion)
        Next

        ' With one row or none selected, the list stays empty. With several, the ids are joined by
        ' commas. For ids 5 and 8 the string builds to "(,5,8,)", removing "(," gives "5,8,)", and
        ' removing ",)" leaves "5,8".
        If itemCotizacion.Count > 1 Then
            sqlCotizaciones = "("
            For i As Integer = 0 To itemCotizacion.Count - 1
                sqlCotizaciones += "," & itemCotizacion(i).ToString()
            Next
            sqlCotizaciones += ",)"
            sqlCotizaciones = sqlCotizaciones.Replace("(,", "").Replace(",)", "")
        End If

        ' The print form gets the dates from the last search, the current combo values and the id
        ' list.
        Dim frmImprimirReporteCotizacionesPeriodo As New frmImprimirReporteCotizacionesPeriodo(fInicial, fFinal, cbComisionista.SelectedValue, sqlCotizaciones, cbEstatus.SelectedValue, cbFacturado.SelectedValue, cbCanal.SelectedValue, cbGiroComercial.SelectedValue)
        frmImprimirReporteCotizacionesPeriodo.StartPosition = FormStartPosition.CenterScreen
        frmImprimirReporteCotizacionesPeriodo.ShowDialog()
        frmImprimirReporteCotizacionesPeriodo.Dispose()
        frmImprimirReporteCotizacionesPeriodo = Nothing
        GC.Collect()

    End Sub

    Private Sub dgCotizaciones_SelectionChanged(sender As Object, e As EventArgs) Handles dgCotizaciones.SelectionChanged

        ' This sums Total over the selected rows and shows the result in the local currency
        ' format.
        Dim _total As Double

        For Each r As DataGridViewRow In dgCotizaciones.SelectedRows
            _total += r.Cells("Total").Value
        Next

        txtTotal.Text = Format(_total, "c")

    End Sub

    Private Sub dgCotizaciones_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgCotizaciones.CellContentClick

        Dim i As Integer = e.RowIndex

        ' Clicks on the header row arrive with RowIndex -1 and are ignored.
        If i < 0 Then Exit Sub

        ' Column 0 opens the status dialog with the row's quotation id and row index. Afterwards
        ' the row is recoloured from its Color cell unless that cell is "0".
        If e.ColumnIndex = 0 Then
            Dim idCotizacion As String = sender.Rows(i).Cells("idCotizacion").Value
            Dim frmEstatusPresupuesto As New frmEstatusPresupuesto(idCotizacion, i)
            frmEstatusPresupuesto.StartPosition = FormStartPosition.CenterScreen
            frmEstatusPresupuesto.ShowDialog()
            frmEstatusPresupuesto.Dispose()
            frmEstatusPresupuesto = Nothing
            GC.Collect()
            If sender.Rows(i).Cells("Color").Value <> "0" Then
                ' The Color value is treated as an ARGB integer and passed to FromArgb.
                sender.Rows(i).DefaultCellStyle.BackColor = Color.FromArgb(sender.Rows(i).Cells("Color").Value)
            End If
        End If

        ' Column 1 opens the path stored in RutaPDF with the shell's default program, and only
        ' when that file exists.
        If e.ColumnIndex = 1 Then

            Dim rvrCotizacion As String = sender.Rows(i).Cells("RutaPDF").Value

            If System.IO.File.Exists(rvrCotizacion) Then
                System.Diagnostics.Process.Start(rvrCotizacion)
            End If

        End If

    End Sub

    ''' <summary>
    ''' This runs for each cell being formatted and colours the whole row from its Color value. A
    ''' value of "0" keeps the default background.
    ''' </summary>
    Private Sub dgCotizaciones_CellFormatting(sender As Object, e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles dgCotizaciones.CellFormatting
        Dim dr As DataGridViewRow = dgCotizaciones.Rows(e.RowIndex)
        Dim estrCollor As String = dr.Cells("Color").Value
        If estrCollor <> "0" Then
            dr.DefaultCellStyle.BackColor = Color.FromArgb(estrCollor)
        End If
    End Sub

End Class
