' Shows one client's invoices for the signed-in company within a date range, with each invoice's
' collected amount, balance and age in days, and lets the user open an invoice's PDF, export the
' grid or print a movements report. On load the range is set to the last month and a search is
' run. The search stores the converted dates in fInicial and fFinal, and the print button reuses
' those stored values. The client id lives in txtidCliente, which is filled by the constructor and
' read by both the search and the print button.
Imports ClassDatos.datos
Imports System.Text

Public Class frmFacturasCliente
    Inherits Telerik.WinControls.UI.ShapedForm

    ''' <summary>
    ''' Set only by the search, so printing uses the range of the last search, not what the date
    ''' pickers currently show.
    ''' </summary>
    Dim fInicial As String
    Dim fFinal As String

    Public Sub New(ByVal IDCliente As Integer, ByVal NombreCliente As String)

        Shape = New Telerik.WinControls.RoundRectShape(12)
        BorderColor = Color.Gray
        BorderWidth = 2

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' The id is kept as text because the search appends it straight into the query text.
        txtidCliente.Text = IDCliente
        lblCliente.Text = NombreCliente
    End Sub

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        ' se cierrra esta ventana
        Me.Close()
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        ' The Using block disposes the connection when the handler ends, even when the query
        ' throws.
        Using cnx As SqlClient.SqlConnection = New SqlClient.SqlConnection(StringConection)
            Try
                btnBuscar.Cursor = Cursors.WaitCursor
                Dim sStr As New StringBuilder

                ' ToShortDateString drops the time of day, so each bound is a whole date before
                ' FechaISO converts it.
                fInicial = FechaISO(dtpFechaInicial.Value.ToShortDateString)
                fFinal = FechaISO(dtpFechaFinal.Value.ToShortDateString)

                sStr.Append("SELECT F.idFactura,F.idEmpresa ,F.idTipoDocumento,TD.TipoDocumento,F.idCliente")
                sStr.Append(",C.Nombre as NombreCliente, F.idFormaPago,F.idMetodoPago")
                sStr.Append(",F.Serie,F.Folio,F.Fecha,F.FechaSAT")
                sStr.Append(",F.CadenaOriginal,F.SelloDigital,F.PorcentajeDescuento")
                sStr.Append(",F. SubTotalAntesDescuento ,F.ImporteDescuento, F.ImporteIEPS ")
                sStr.Append(",F.ImporteIVA,F.ImporteRetIVA, F.ImporteISR,F.Estatus,F.DatosEnvio, F.RutaXML ")
                ' Saldo is Total minus the collected amount. For example, a total of 1000 with 400
                ' collected gives 600. Dias counts the days from the invoice date to today.
                sStr.Append(",F.Total, dbo.fnFacturaTotalCobrado(F.idFactura) AS Cobrado, F.Total - dbo.fnFacturaTotalCobrado(F.idFactura) AS Saldo, DATEDIFF(day, F.Fecha, GETDATE()) AS Dias ")
                sStr.Append("FROM Facturas F, TipoDocumento TD, Cliente C ")
                sStr.Append("WHERE F.idTipoDocumento = TD.idTipoDocumento AND ")
                sStr.Append("F.idCliente = C.idCliente AND ")
                sStr.Append("F.idEmpresa  = ").Append(DatosEmpresa.idEmpresa)
                sStr.Append(" And F.idCliente  = ").Append(txtidCliente.Text)
                sStr.Append(" and F.Fecha >= '").Append(fInicial).Append("' ")
                ' The end bound is one day after the final date and is exclusive, so the whole
                ' final day is included. For example, with a final date of the 15th, invoices up
                ' to just before midnight starting the 16th are listed.
                sStr.Append(" and F.Fecha < DATEADD(day, 1, '").Append(fFinal).Append("') ")

                dgFacturas.DataSource = LoadDataSet(sStr.ToString, cnx)

                ' idFactura and RutaXML always come back from this query, so they are hidden
                ' without checking for them first.
                dgFacturas.Columns("idFactura").Visible = False
                ' This query returns no Nombre, RFC, issuer or period column: each of those is hidden
                ' only where present.
                If dgFacturas.Columns.Contains("Nombre") Then dgFacturas.Columns("Nombre").Visible = False
                If dgFacturas.Columns.Contains("RFC") Then dgFacturas.Columns("RFC").Visible = False
                If dgFacturas.Columns.Contains("EmisorNombre") Then dgFacturas.Columns("EmisorNombre").Visible = False
                If dgFacturas.Columns.Contains("Logotipo") Then dgFacturas.Columns("Logotipo").Visible = False
                dgFacturas.Columns("RutaXML").Visible = False
                If dgFacturas.Columns.Contains("FechaInicial") Then dgFacturas.Columns("FechaInicial").Visible = False
                If dgFacturas.Columns.Contains("FechaFinal") Then dgFacturas.Columns("FechaFinal").Visible = False

                ' The "c" format shows these amounts as currency in the current culture.
                dgFacturas.Columns("Cobrado").DefaultCellStyle.Format = "c"
                dgFacturas.Columns("Saldo").DefaultCellStyle.Format = "c"
                dgFacturas.Columns("Total").DefaultCellStyle.Format = "c"

                dgFacturas.Columns("Cobrado").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgFacturas.Columns("Saldo").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgFacturas.Columns("Total").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

                dgFacturas.Columns("Dias").Width = 50
                dgFacturas.Columns("Folio").Width = 50
                dgFacturas.Columns("Serie").Width = 50

                ' Clears the selection so that no row shows as selected after binding.
                dgFacturas.ClearSelection()

                sStr = Nothing

            Catch ex As Exception
                ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                ' Restores the hand cursor whether or not the search failed.
                btnBuscar.Cursor = Cursors.Hand
            End Try
        End Using
    End Sub

    Private Sub frmComprasDetalle_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Export is available only if the user's data allows it.
        btnExport.Enabled = DatosUsuario.ExportarExcel

        ' Default range is one month back up to now.
        dtpFechaInicial.Value = Now.AddMonths(-1)
        dtpFechaFinal.Value = Now

        btnBuscar.PerformClick()
    End Sub

    Private Sub btnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExport.Click
        ExportToXML(dgFacturas)
    End Sub

    Private Sub dgFacturas_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgFacturas.CellContentClick
        ' A negative row index means the header was clicked, so there is no invoice to open.
        If e.RowIndex < 0 Then Exit Sub
        If dgFacturas.Columns(e.ColumnIndex).Name = "clPDF" Then
            Dim fila As Integer = e.RowIndex
            Dim rutaPDF As String = sender.Rows(fila).Cells("RutaXML").Value
            ' The PDF is looked for beside the XML: only the extension becomes .pdf.
            rutaPDF = IO.Path.ChangeExtension(rutaPDF, ".pdf")
            Dim IsExistFile As Boolean
            ' If no PDF exists yet, the user is told to print the invoice to create it.
            IsExistFile = System.IO.File.Exists(rutaPDF)
            If IsExistFile Then
                System.Diagnostics.Process.Start(rutaPDF)
            Else
                ShowErrorMessage("Imprima la factura para generer el archivo pdf.", DatosEmpresa.Nombre)
            End If

        End If
    End Sub

    Private Sub btnImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprimir.Click
        Dim f As frmImprimirReporteMovimientosCliente
        ' Passes the dates stored by the last search together with the client id.
        f = New frmImprimirReporteMovimientosCliente(fInicial, fFinal, txtidCliente.Text, "ingreso", "0")
        f.StartPosition = FormStartPosition.CenterScreen
        f.ShowDialog()
        f.Dispose()
        f = Nothing
        GC.Collect()
    End Sub

End Class
