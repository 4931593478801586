' Lists the payment receipts with status 'A' for a date range and the current company, and lets
' the user export, print or open them. On load, the range is set from the first of the month to
' now, and a search runs at once. The search runs a stored procedure, binds the result to the grid
' and formats its columns. It also saves the ISO dates that printing reuses. Clicking a row's
' first column opens the PDF next to its XML, or falls back to the invoice viewer.
Imports Telerik.WinControls.Themes
Imports Telerik.WinControls
Imports System.Data.SqlClient
Imports System.Text
Imports System.IO
Imports ClassDatos

Public Class frmReporteComprobantesPagoEmitidos
    ''' <summary>
    ''' Set by each search and read by printing, so a print uses the last searched range, not
    ''' whatever the pickers show now.
    ''' </summary>
    Dim fInicial, fFinal As String

    Public Sub New()
        Me.Shape = New RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2
        InitializeComponent()
    End Sub

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub frmReporteVentasPeriodo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Export is enabled only when the user's data allows Excel export.
        btnExport.Enabled = DatosUsuario.ExportarExcel
        ' If today is the 15th, the range runs from the 1st of this month through the current
        ' moment.
        dtpFechaInicial.Value = DateSerial(Year(Now), Month(Now), 1)
        dtpFechaFinal.Value = Now
        btnBuscar.PerformClick()
    End Sub

    Private Sub btnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExport.Click
        ExportToXML(dgFacturas)
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click

        Using conection As New SqlConnection(StringConection)

            Try

                btnBuscar.Cursor = Cursors.WaitCursor

                ' ToShortDateString drops the time part before FechaISO reformats it; the result
                ' is quoted as text in the EXEC string.
                fInicial = FechaISO(dtpFechaInicial.Value.ToShortDateString())
                fFinal = FechaISO(dtpFechaFinal.Value.ToShortDateString())

                Dim top As New StringBuilder
                top.Append("EXEC SPComprobantesPagoEmitidosYCancelados ")
                top.Append("@FechaInicial = '")
                top.Append(fInicial).Append("' ")
                top.Append(",@FechaFinal = '")
                top.Append(fFinal).Append("' ")
                ' The status is fixed at 'A'; printing passes the same 'A' to the report form.
                top.Append(",@Estatus = 'A'")
                top.Append(",@idEmpresa = ")

                top.Append(DatosEmpresa.idEmpresa)


                ' Every column named below must come back from the procedure; a missing one
                ' throws, and the Catch shows the message instead of a half-formatted grid.
                dgFacturas.DataSource = datos.LoadDataSet(top.ToString, conection)

                dgFacturas.Columns("ImpPagado").HeaderText = "Pagado"
                dgFacturas.Columns("FechaPago").HeaderText = "Fecha Pago"

                dgFacturas.Columns("EmisorNombre").Visible = False
                dgFacturas.Columns("FechaInicial").Visible = False
                dgFacturas.Columns("fechaFinal").Visible = False
                dgFacturas.Columns("RutaXML").Visible = False

                dgFacturas.Columns("ImpPagado").DefaultCellStyle.Format = "c"
                dgFacturas.Columns("Monto").DefaultCellStyle.Format = "c"
                dgFacturas.Columns("Fecha").DefaultCellStyle.Format = "d"
                dgFacturas.Columns("FechaPago").DefaultCellStyle.Format = "d"

                dgFacturas.Columns("ImpPagado").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgFacturas.Columns("Monto").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgFacturas.Columns("Fecha").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                dgFacturas.Columns("FechaPago").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

                dgFacturas.Columns("Folio").Width = 50
                dgFacturas.Columns("Serie").Width = 50
                dgFacturas.Columns("ImpPagado").Width = 65
                dgFacturas.Columns("Monto").Width = 65
                dgFacturas.Columns("Cliente").Width = 300

                dgFacturas.ClearSelection()

            Catch ex As Exception
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                ' Runs on success or failure, so the wait cursor never stays after a search.
                btnBuscar.Cursor = Cursors.Hand
            End Try

        End Using
       
    End Sub

    Private Sub btnImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprimir.Click
       
        ' If the search threw before assigning the dates, the report gets whatever the fields held
        ' before.
        Dim frm As New frmImprimirReporteComprobantesPagoEmitidosYCancelados(fInicial, fFinal, "A")
        frm.StartPosition = FormStartPosition.CenterScreen
        frm.ShowDialog()
        frm.Dispose()
        frm = Nothing
        GC.Collect()

    End Sub

    Private Sub dgFacturas_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgFacturas.CellContentClick
        ' Only clicks on the first column count; RowIndex is -1 on the header, so header clicks
        ' are ignored.
        If e.ColumnIndex = 0 AndAlso e.RowIndex >= 0 Then

            Dim i As Integer = e.RowIndex
            Dim rutaXML, numFactura As String
            ' sender is used late-bound as the grid, so the Rows lookup is resolved at run time.
            rutaXML = sender.Rows(i).Cells("RutaXML").Value

            ' The PDF is looked for beside the XML, under the same path with the extension
            ' changed to "pdf".
            rutaXML = Path.ChangeExtension(rutaXML, ".pdf")
            If File.Exists(rutaXML) Then
                ' The file opens in the program the system has associated with PDF.
                Process.Start(rutaXML)
            Else
                numFactura = sender.Rows(i).Cells("idFactura").Value
                Dim frmFatura As New frmVisualizarFactura(numFactura)
                frmFatura.StartPosition = FormStartPosition.CenterScreen
                frmFatura.ShowDialog()
                frmFatura.Dispose()
                frmFatura = Nothing
                GC.Collect()
                ' Shown only after the viewer closes, to say that printing creates the missing
                ' PDF.
                datos.ShowErrorMessage("Imprima la factura para generer el archivo pdf.", DatosEmpresa.Nombre)


            End If


        End If
    End Sub
End Class
