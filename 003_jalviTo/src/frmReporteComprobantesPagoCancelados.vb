' Lists the payment receipts that the stored procedure returns with status 'C' between two picked
' dates, shows them in a grid, and lets the user export, print or open each one. Loading the form
' presets the dates and fires the search at once. The search stores the ISO dates in two shared
' fields, which the print form then reuses. Clicking the first grid column opens the receipt's
' PDF, or falls back to an invoice viewer.
Imports System.Text
Imports System.IO
Imports ClassDatos

Public Class frmReporteComprobantesPagoCancelados
    ''' <summary>
    ''' Set only by a search, so printing uses the dates of the last search, not what the pickers
    ''' show now.
    ''' </summary>
    Dim fInicial As String
    Dim fFinal As String

    Public Sub New()
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2
        InitializeComponent()
    End Sub

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub frmReporteVentasPeriodo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Export is offered only when the current user's flag allows it.
        Me.btnExport.Enabled = DatosUsuario.ExportarExcel
        ' Start of the current month, e.g. the 17th becomes the 1st of the same month and year.
        dtpFechaInicial.Value = DateSerial(Year(Now), Month(Now), 1)
        dtpFechaFinal.Value = Now

        ' Running the search here fills the grid and sets fInicial/fFinal before the user can
        ' print.
        btnBuscar.PerformClick()
    End Sub

    Private Sub btnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExport.Click
        ExportToXML(Me.dgFacturas)
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        Using con As New SqlClient.SqlConnection(StringConection)
            Try
                Me.btnBuscar.Cursor = Cursors.WaitCursor

                ' ToShortDateString drops the time part, so only the calendar date reaches
                ' FechaISO.
                fInicial = FechaISO(Me.dtpFechaInicial.Value.ToShortDateString)
                fFinal = FechaISO(Me.dtpFechaFinal.Value.ToShortDateString)

                Dim query As New StringBuilder
                ' The dates are quoted into the SQL text itself. Status 'C' here must match the
                ' "C" passed to the print form.
                query.Append("EXEC SPComprobantesPagoEmitidosYCancelados ")
                query.Append("@FechaInicial = '")
                query.Append(fInicial).Append("' ")
                query.Append(",@FechaFinal = '")
                query.Append(fFinal).Append("' ")
                query.Append(",@Estatus = 'C'")

                dgFacturas.DataSource = datos.LoadDataSet(query.ToString, con)

                ' These column names must exist in the procedure's result. A missing one throws,
                ' and the Catch shows the message.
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

                query = Nothing
            Catch ex As Exception
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                ' Runs on success and failure alike, so the button never stays on the wait cursor.
                Me.btnBuscar.Cursor = Cursors.Hand
            End Try
        End Using
    End Sub

    Private Sub btnImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprimir.Click
        Dim frm As frmImprimirReporteComprobantesPagoEmitidosYCancelados
        frm = New frmImprimirReporteComprobantesPagoEmitidosYCancelados(fInicial, fFinal, "C")
        frm.StartPosition = FormStartPosition.CenterScreen
        frm.ShowDialog()
        frm.Dispose()
        frm = Nothing
        GC.Collect()
    End Sub

    Private Sub dgFacturas_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgFacturas.CellContentClick
        ' Reacts only to the first column, and RowIndex -1 (the header) is excluded.
        If e.ColumnIndex = 0 AndAlso e.RowIndex >= 0 Then
            Dim index As Integer = e.RowIndex
            Dim ruta As String = sender.Rows(index).Cells("RutaXML").Value
            ' The PDF is expected next to the XML with the same name: only the file's extension
            ' becomes "pdf", e.g. C:\CFDI\A1.xml becomes C:\CFDI\A1.pdf.
            ruta = Path.ChangeExtension(ruta, ".pdf")

            ' An existing PDF is opened with the shell's default program for that file type.
            If System.IO.File.Exists(ruta) Then
                System.Diagnostics.Process.Start(ruta)
            Else
                ' Without a PDF, the invoice viewer opens with the row's idFactura.
                Dim idFactura As String = sender.Rows(index).Cells("idFactura").Value

                Dim frmFactura As frmVisualizarFactura
                frmFactura = New frmVisualizarFactura(idFactura)
                frmFactura.StartPosition = FormStartPosition.CenterScreen
                frmFactura.ShowDialog()
                frmFactura.Dispose()
                frmFactura = Nothing
                GC.Collect()

                ' This message appears only after the viewer dialog has closed.
                datos.ShowErrorMessage("Imprima la factura para generer el archivo pdf.", DatosEmpresa.Nombre)
            End If
        End If
    End Sub
End Class
