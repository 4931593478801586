' Lists the cancelled credit notes for a date range and document type, taken from the stored
' procedure SPNotasCreditoCanceladasPorFecha, and shows them in a grid that can be exported,
' printed or used to open each note's PDF. Each search stores the start date, end date and
' document type in form fields, and the print form reads those fields. Loading the form picks a
' one-month default range and runs a search at once, so the grid and the fields are filled before
' the user can print. Clicking the first grid column opens the PDF that sits beside the row's XML
' file.
Imports System.Text
Imports System.Data.SqlClient
Public Class frmReporteNotasCreditoCanceladasPeriodo
    ''' <summary>
    ''' These three fields are set by each search and passed to the print form, so printing uses the
    ''' values of the last search rather than what the pickers show now.
    ''' </summary>
    Private fInicial As String
    Private fFinal As String
    Private TipoDoc As String

    Public Sub New()
        MyBase.New()
        ' The rounded shape and gray border are set before InitializeComponent builds the
        ' controls.
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = System.Drawing.Color.Gray
        Me.BorderWidth = 2
        InitializeComponent()
    End Sub

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub frmReporteVentasPeriodo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The export button is enabled only when the current user's ExportarExcel flag allows it.
        Me.btnExport.Enabled = DatosUsuario.ExportarExcel
        FillTipoDocumento(cbTipoDocumento)

        ' The default range runs from one month ago up to now.
        dtpFechaInicial.Value = Now.AddMonths(-1)
        dtpFechaFinal.Value = Now
        ' Running the search here fills the grid and the print fields as soon as the form opens.
        btnBuscar.PerformClick()
    End Sub

    Private Sub btnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExport.Click
        ExportToXML(dgFacturas)
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        ' The Using block closes the connection when the search ends, whether or not it throws.
        Using cnn As New System.Data.SqlClient.SqlConnection(StringConection)
            Try
                btnBuscar.Cursor = System.Windows.Forms.Cursors.WaitCursor

                fInicial = FechaISO(dtpFechaInicial.Value.ToShortDateString)
                ' One day is added to the chosen end date before it is passed, so a final day N is
                ' sent as day N+1.
                fFinal = FechaISO(DateAdd(DateInterval.Day, 1, dtpFechaFinal.Value).ToString)
                TipoDoc = cbTipoDocumento.SelectedValue

                Dim SQL As New System.Text.StringBuilder
                SQL.Append("EXEC SPNotasCreditoCanceladasPorFecha ")
                ' Each text value has its single quotes doubled so it stays inside its SQL string
                ' literal.
                SQL.Append("@FechaInicial = '").Append(Replace(fInicial, "'", "''")).Append("' ")
                SQL.Append(",@FechaFinal = '").Append(Replace(fFinal, "'", "''")).Append("' ")
                SQL.Append(",@idEmpresa = ").Append(DatosEmpresa.idEmpresa)
                SQL.Append(",@idTipoDocumento = '").Append(Replace(TipoDoc, "'", "''")).Append("'")


                ' The column setup below assumes these names exist in the result. A missing column
                ' raises an exception, and the Catch block shows its message.
                dgFacturas.DataSource = datos.LoadDataSet(SQL.ToString, cnn)
                dgFacturas.Columns("TipoDocumento").HeaderText = "Tipo"
                dgFacturas.Columns("ClienteNombre").HeaderText = "Cliente"
                dgFacturas.Columns("SubTotalAntesDescuento").HeaderText = "Sub Total"
                dgFacturas.Columns("ImporteDescuento").HeaderText = "Desc."
                dgFacturas.Columns("ImporteIVA").HeaderText = "IVA"


                dgFacturas.Columns("idUsuario").Visible = False
                dgFacturas.Columns("EmisorNombre").Visible = False
                dgFacturas.Columns("FechaInicial").Visible = False
                dgFacturas.Columns("fechaFinal").Visible = False
                dgFacturas.Columns("TipoDocumento").Visible = False
                dgFacturas.Columns("NombreCompleto").Visible = False
                dgFacturas.Columns("RutaXML").Visible = False
                dgFacturas.Columns("RutaCertificado").Visible = False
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

                dgFacturas.ClearSelection()
                SQL = Nothing
            Catch ex As Exception
                ' Any failure in the query or the grid setup is shown to the user with the company
                ' name as the caption.
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                ' The Finally block puts back the hand cursor even after an error.
                btnBuscar.Cursor = System.Windows.Forms.Cursors.Hand
            End Try
        End Using
    End Sub

    Private Sub btnImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprimir.Click
        ' If no search has finished since the form opened, the fields are still Nothing when they
        ' are passed here.
        Dim Reporte As New frmImprimirReporteNotasCreditoCanceladasPeriodo(fInicial, fFinal, TipoDoc)
        Reporte.StartPosition = FormStartPosition.CenterScreen
        Reporte.ShowDialog()
        Reporte.Dispose()
        Reporte = Nothing
        GC.Collect()
    End Sub

    Private Sub dgFacturas_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgFacturas.CellContentClick
        ' A click on the header row has index -1 and is ignored.
        If e.RowIndex < 0 Then Exit Sub
        ' The first column opens the note's PDF.
        If e.ColumnIndex = 0 Then
            Dim Fila As Integer = e.RowIndex
            Dim RutaXML As String = sender.Rows(Fila).Cells("RutaXML").Value
            ' The PDF is expected beside the XML under the same name, e.g. C:\xml\a.xml gives
            ' C:\xml\a.pdf.
            RutaXML = System.IO.Path.ChangeExtension(RutaXML, "pdf")
            ' Without a PDF the user is asked to print the invoice, since that creates the file.
            If System.IO.File.Exists(RutaXML) Then
                ' The path is handed to the shell, which opens it with the program linked to .pdf
                ' files.
                Process.Start(RutaXML)
            Else
                datos.ShowErrorMessage("Imprima la factura para generer el archivo pdf.", DatosEmpresa.Nombre)
            End If
        End If


        If e.ColumnIndex = 1 Then
            Dim Fila As Integer = e.RowIndex
            Dim UUID As String = sender.Rows(Fila).Cells("UUID").Value
            ' A row with no UUID counts as not stamped and only shows a message.
            If UUID <> "" Then
                Dim RutaXML As String = sender.Rows(Fila).Cells("RutaXML").Value
                Dim RutaCertificado As String = sender.Rows(Fila).Cells("RutaCertificado").Value
                Dim Fecha As String = sender.Rows(Fila).Cells("Fecha").Value

            Else
                datos.ShowErrorMessage("Documento no timbrado.", DatosEmpresa.Nombre)
            End If
        End If
    End Sub

End Class
