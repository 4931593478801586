' Shows the cancelled sales documents for the current company within a date range, optionally
' filtered by document type. Loading the form sets default filters and clicks Buscar right away.
' The search builds an EXEC statement for a stored procedure, binds the result to the grid and
' styles its columns by name. The search also stores its parameters in form fields, which Imprimir
' later passes to the print form. Clicking the first grid column opens the PDF that sits next to
' the row's XML file.
Imports System.Data.SqlClient
Imports ClassDatos.datos

Public Class frmReporteVentasCanceladasPeriodo
    ''' <summary>
    ''' These fields hold the parameters as last set by btnBuscar_Click. Imprimir sends these stored
    ''' values rather than the current pickers, so the printout follows the last search.
    ''' </summary>
    Dim fInicial As String, fFinal As String, TipoDoc As String

#Region "Constructor"
    ''' <summary>
    ''' Before the designer builds the controls, the window gets a rounded shape with a radius of 12
    ''' and a gray border 2 pixels wide.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2

        Me.InitializeComponent()
    End Sub
#End Region

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub frmReporteVentasPeriodo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Export is only available when the user's ExportarExcel flag allows it.
        btnExport.Enabled = DatosUsuario.ExportarExcel

        ' The combo must be filled before the search below, because the search reads its
        ' SelectedValue.
        FillTipoDocumentoNoCFD(cbTipoDocumento)

        ' The default range runs from one month back up to now. For example, opened on the 20th,
        ' it spans the 20th of the previous month to today.
        dtpFechaInicial.Value = Now.AddMonths(-1)
        dtpFechaFinal.Value = Now

        btnBuscar.PerformClick()
    End Sub

    Private Sub btnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExport.Click
        ExportToXML(dgFacturas)
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        Using Con As New SqlConnection(StringConection)
            Try
                btnBuscar.Cursor = Cursors.WaitCursor
                ' Only the date part of the start picker is used.
                fInicial = FechaISO(dtpFechaInicial.Value.ToShortDateString())
                ' The final date sent is one day after the chosen one. A final date of the 15th
                ' sends the 16th.
                fFinal = FechaISO(DateAdd(DateInterval.Day, 1, dtpFechaFinal.Value).ToString())
                ' A selected value of "0" is sent as an empty string (every type). A missing
                ' selection throws here and is reported by the Catch.
                TipoDoc = If(cbTipoDocumento.SelectedValue.ToString = "0", "", cbTipoDocumento.SelectedValue.ToString)

                ' The values are written into the SQL text itself. The dates and the type go in
                ' single quotes, while idEmpresa is written as a bare number.
                Dim strSQL As New Text.StringBuilder
                strSQL.Append("EXEC SPCanceladasPorFecha ")
                strSQL.Append("@FechaInicial = '").Append(fInicial).Append("' ")
                strSQL.Append(",@FechaFinal = '").Append(fFinal).Append("' ")
                strSQL.Append(",@idEmpresa = ").Append(DatosEmpresa.idEmpresa)
                strSQL.Append(",@idTipoDocumento = '").Append(TipoDoc).Append("'")

                ' Columns are then set up by name, so each name used below must exist in the
                ' result. If one is missing, the exception goes to the Catch and the remaining
                ' styling is skipped.
                dgFacturas.DataSource = LoadDataSet(strSQL.ToString, Con)

                dgFacturas.Columns("TipoDocumento").HeaderText = "Tipo"
                dgFacturas.Columns("ClienteNombre").HeaderText = "Cliente"
                dgFacturas.Columns("SubTotalAntesDescuento").HeaderText = "Sub Total"
                dgFacturas.Columns("ImporteDescuento").HeaderText = "Desc."
                dgFacturas.Columns("ImporteIVA").HeaderText = "IVA"

                ' Hidden columns stay in the data source. The cell-click handler still reads
                ' RutaXML from them.
                dgFacturas.Columns("idUsuario").Visible = False
                dgFacturas.Columns("idUsuarioCancela").Visible = False
                dgFacturas.Columns("EmisorNombre").Visible = False
                dgFacturas.Columns("FechaInicial").Visible = False
                dgFacturas.Columns("fechaFinal").Visible = False
                dgFacturas.Columns("TipoDocumento").Visible = False
                dgFacturas.Columns("NombreCompleto").Visible = False
                dgFacturas.Columns("RutaXML").Visible = False
                dgFacturas.Columns("RutaCertificado").Visible = False

                ' "c" formats these amounts as currency in the current culture.
                dgFacturas.Columns("SubTotalAntesDescuento").DefaultCellStyle.Format = "c"
                dgFacturas.Columns("ImporteDescuento").DefaultCellStyle.Format = "c"
                dgFacturas.Columns("ImporteIVA").DefaultCellStyle.Format = "c"
                dgFacturas.Columns("SubTotal").DefaultCellStyle.Format = "c"
                dgFacturas.Columns("Total").DefaultCellStyle.Format = "c"

                dgFacturas.Columns("SubTotalAntesDescuento").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgFacturas.Columns("ImporteDescuento").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgFacturas.Columns("ImporteIVA").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgFacturas.Columns("Fecha").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                dgFacturas.Columns("SubTotal").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgFacturas.Columns("Total").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

                dgFacturas.Columns("Folio").Width = 50
                dgFacturas.Columns("Serie").Width = 50
                dgFacturas.Columns("SubTotalAntesDescuento").Width = 65
                dgFacturas.Columns("ImporteDescuento").Width = 65
                dgFacturas.Columns("ImporteIVA").Width = 65
                dgFacturas.Columns("TipoDocumento").Width = 100
                dgFacturas.Columns("ClienteNombre").Width = 300
                dgFacturas.Columns("UUID").Width = 200
                ' No row appears selected after binding.
                dgFacturas.ClearSelection()
                strSQL = Nothing
            Catch ex As Exception
                ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                ' The cursor goes back to Hand whether the query succeeded or failed.
                btnBuscar.Cursor = Cursors.Hand
            End Try
        End Using
    End Sub

    Private Sub btnImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprimir.Click
        ' If no search has completed its assignments yet, these arguments may still be Nothing.
        With New frmImprimirReporteCFDiCanceladasPeriodo(fInicial, fFinal, TipoDoc)
            .StartPosition = FormStartPosition.CenterScreen
            .ShowDialog()
        End With

        GC.Collect()
    End Sub

    Private Sub dgFacturas_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgFacturas.CellContentClick
        ' Clicks on the header row arrive with RowIndex -1 and are ignored.
        If e.RowIndex < 0 Then Exit Sub
        If e.ColumnIndex = 0 Then
            Dim row As Integer = e.RowIndex
            ' Here sender is used late-bound as the grid, and the path is read from the hidden
            ' RutaXML column.
            Dim strFileName As String = sender.Rows(row).Cells("RutaXML").Value
            ' The PDF is looked for beside the XML: only the extension becomes .pdf.
            strFileName = IO.Path.ChangeExtension(strFileName, ".pdf")

            If IO.File.Exists(strFileName) Then
                ' The file opens in whatever program the system associates with .pdf.
                Process.Start(strFileName)
            Else
                ShowErrorMessage("Imprima la factura para generer el archivo pdf.", DatosEmpresa.Nombre)
            End If
        End If
    End Sub

End Class
