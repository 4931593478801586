' Shows a per-user sales report: on load it fills the user list, sets the range from the first of
' the month to today and runs a search at once. Each search runs the stored procedure, binds the
' result to the grid and styles its columns. The search also stores the dates and user in fields,
' which printing passes on to the print form. Clicking a row opens the PDF stored beside that
' invoice's XML.
Imports ClassDatos.datos
Imports System.Text
Imports System.Data.SqlClient

Public Class frmReporteVentasUsuario
    ''' <summary>
    ''' Set by each search, before the query runs, and read by printing, so printing uses the last
    ''' searched values rather than what the pickers show now.
    ''' </summary>
    Dim fInicial, fFinal, Usu As String
    ''' <summary>
    ''' The rounded shape and border are set before InitializeComponent builds the controls.
    ''' </summary>
    Sub New()

        'inicio de shaped form
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = System.Drawing.Color.Gray
        Me.BorderWidth = 2
        'fin de shaped form

        ' Llamada necesaria para el diseñador.
        InitializeComponent()
        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
    End Sub

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub frmReporteVentasPeriodo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The export button is usable only when the current user's ExportarExcel flag is true.
        btnExport.Enabled = DatosUsuario.ExportarExcel
        FillUsuarios(cbUsuario)
        ' First day of the current month; on 17 March the range starts on 1 March.
        dtpFechaInicial.Value = DateSerial(Year(Now), Month(Now), 1)
        dtpFechaFinal.Value = Now
        ' Runs the search handler so the grid is filled when the form opens, and fills the fields
        ' that printing needs.
        btnBuscar.PerformClick()
    End Sub

    Private Sub btnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExport.Click
        ExportToXML(dgFacturas)
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        Using CnFact As New SqlConnection(StringConection)
            Try
                btnBuscar.Cursor = Cursors.WaitCursor
                ' ToShortDateString drops the time, so both ends are whole dates handed to
                ' FechaISO.
                fInicial = FechaISO(dtpFechaInicial.Value.ToShortDateString)
                fFinal = FechaISO(dtpFechaFinal.Value.ToShortDateString)
                ' "0" is the --TODOS-- row: every user.
                Usu = If(cbUsuario.SelectedValue.ToString = "0", "", cbUsuario.SelectedValue.ToString)
                Dim SQL = New StringBuilder()
                SQL.Append("EXEC SPVentasPorUsuario ")
                SQL.Append("@FechaInicial = '").Append(fInicial).Append("' ")
                SQL.Append(",@FechaFinal = '").Append(fFinal).Append("' ")
                SQL.Append(",@idEmpresa = ").Append(DatosEmpresa.idEmpresa)
                ' Doubling any apostrophe keeps the user id inside its quoted literal in the EXEC
                ' text.
                SQL.Append(",@idUsuario = '").Append(Usu.Replace("'", "''")).Append("'")

                ' Every column named below must exist in the result; a missing one throws, and the
                ' Catch reports it.
                dgFacturas.DataSource = LoadDataSet(SQL.ToString, CnFact)
                dgFacturas.Columns("TipoDocumento").HeaderText = "Tipo"
                dgFacturas.Columns("ClienteNombre").HeaderText = "Cliente"
                dgFacturas.Columns("SubTotalAntesDescuento").HeaderText = "Sub Total"
                dgFacturas.Columns("ImporteDescuento").HeaderText = "Desc."
                dgFacturas.Columns("ImporteIVA").HeaderText = "IVA"

                ' Mono's grid makes no column for a byte() field such as the logo.
                If dgFacturas.Columns.Contains("Logotipo") Then dgFacturas.Columns("Logotipo").Visible = False
                dgFacturas.Columns("idUsuario").Visible = False
                dgFacturas.Columns("EmisorNombre").Visible = False
                dgFacturas.Columns("FechaInicial").Visible = False
                dgFacturas.Columns("fechaFinal").Visible = False
                dgFacturas.Columns("TipoDocumento").Visible = False
                dgFacturas.Columns("RutaXML").Visible = False

                ' "c" shows the amount as currency in the current culture.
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

                ' Without this the first row would appear selected after binding.
                dgFacturas.ClearSelection()
                SQL = Nothing

            Catch ex As Exception
                ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                ' Runs whether the query succeeded or failed, so the wait cursor never stays.
                btnBuscar.Cursor = Cursors.Hand
            End Try
        End Using
    End Sub

    Private Sub btnImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprimir.Click
        ' Passes the values from the last search; if the pickers changed without a new search, the
        ' printout uses the old range.
        Dim dlg = New frmImprimirReporteVentasUsuario(fInicial, fFinal, Usu)
        dlg.StartPosition = FormStartPosition.CenterScreen
        dlg.ShowDialog()
        ' A form shown with ShowDialog is not disposed when it closes, so it is disposed here.
        dlg.Dispose()
        dlg = Nothing
        GC.Collect()
    End Sub

    Private Sub dgFacturas_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgFacturas.CellContentClick
        Dim fila = e.RowIndex
        ' A RowIndex of -1 means the header was clicked, where there is no invoice path.
        If fila < 0 Then Exit Sub
        Dim ArchivoPDF As String = (sender.Rows(fila).Cells("RutaXML").Value)
        ' The PDF is looked for beside the XML: only the extension becomes .pdf.
        ArchivoPDF = IO.Path.ChangeExtension(ArchivoPDF, ".pdf")

        If System.IO.File.Exists(ArchivoPDF) Then
            ' Opens the PDF in the program the system links to .pdf files.
            Process.Start(ArchivoPDF)
        Else
            ' If no PDF is found, the user is told to print the invoice, which is what creates it.
            ShowErrorMessage("Imprima la factura para generer el archivo pdf.", DatosEmpresa.Nombre)
        End If
    End Sub
End Class
