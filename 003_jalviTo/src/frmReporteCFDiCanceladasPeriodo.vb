' Lists cancelled CFDI documents for a date range and document type, and lets the user print or
' export that list, open a document's PDF, or query its status and get its cancellation
' acknowledgement. On load the form picks a one-month range and clicks search, so the grid is
' filled and the three filter fields are set before any other action. The print button passes
' those stored fields on, so it reflects the last search, not the current picker values. The
' grid's second column and the acknowledgement button run the same per-row sequence: query status,
' request cancellation unless already cancelled, then fetch the acknowledgement.
Imports ClassDatos
Public Class frmReporteCFDiCanceladasPeriodo
    ''' <summary>
    ''' Filter values of the most recent search, set at its start before the query runs and read by
    ''' the print handler.
    ''' </summary>
    Private fInicial As String
    Private fFinal As String
    Private TipoDoc As String
    Sub New()
        MyBase.New()
        ' Rounded outline with radius 12 and a 2-pixel gray border, set on the base form before
        ' the designer builds the controls.
        Shape = New Telerik.WinControls.RoundRectShape(12)
        BorderColor = Color.Gray
        BorderWidth = 2
        ' This call is required by the designer.
        Me.InitializeComponent()
    End Sub

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub frmReporteVentasPeriodo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Export is available only when the current user's data carries the export flag.
        btnExport.Enabled = DatosUsuario.ExportarExcel
        FillTipoDocumento(cbTipoDocumento)
        ' Default range runs from one month back up to the current moment; PerformClick then runs
        ' the search so the grid starts filled.
        dtpFechaInicial.Value = Now.AddMonths(-1)
        dtpFechaFinal.Value = Now
        btnBuscar.PerformClick()
    End Sub

    Private Sub btnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExport.Click
        ExportToXML(dgFacturas)
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        Using cnn As New SqlClient.SqlConnection(StringConection)
            Dim sql As System.Text.StringBuilder
            Try
                btnBuscar.Cursor = Cursors.WaitCursor
                fInicial = FechaISO(dtpFechaInicial.Value.ToShortDateString)
                ' The bound sent is the day after the picked final date, so picking the 15th sends
                ' the 16th; unlike the start date, ToString keeps the time part in the text given
                ' to FechaISO.
                fFinal = FechaISO(DateAdd(DateInterval.Day, 1, dtpFechaFinal.Value).ToString)
                TipoDoc = cbTipoDocumento.SelectedValue
                sql = New System.Text.StringBuilder
                ' The procedure call is built as one text command: the dates and the document type
                ' go in as quoted literals, while the company id is appended without quotes.
                sql.Append("EXEC SPCanceladasPorFecha ")
                sql.Append("@FechaInicial = '")
                sql.Append(fInicial).Append("' ")
                sql.Append(",@FechaFinal = '")
                sql.Append(fFinal).Append("' ")
                sql.Append(",@idEmpresa = ")
                sql.Append(DatosEmpresa.idEmpresa)
                sql.Append(",@idTipoDocumento = '")
                ' Each single quote in the type is doubled, so a value like A'B arrives as A''B
                ' and stays inside its quoted literal.
                sql.Append(Replace(TipoDoc, "'", "''"))
                sql.Append("'")
                ' Every column named below must be in the returned set; if one is missing, the
                ' indexer returns Nothing, and the exception that follows is reported by the
                ' catch, leaving the rest of the formatting undone.
                dgFacturas.DataSource = datos.LoadDataSet(sql.ToString, cnn)
                dgFacturas.Columns("TipoDocumento").HeaderText = "Tipo"
                dgFacturas.Columns("ClienteNombre").HeaderText = "Cliente"
                dgFacturas.Columns("SubTotalAntesDescuento").HeaderText = "Sub Total"
                dgFacturas.Columns("ImporteDescuento").HeaderText = "Desc."
                dgFacturas.Columns("ImporteIVA").HeaderText = "IVA"
                dgFacturas.Columns("idUsuario").Visible = False
                dgFacturas.Columns("idUsuarioCancela").Visible = False
                dgFacturas.Columns("EmisorNombre").Visible = False
                dgFacturas.Columns("FechaInicial").Visible = False
                dgFacturas.Columns("fechaFinal").Visible = False
                ' TipoDocumento was given a header above but is hidden here, so that header never
                ' shows.
                dgFacturas.Columns("TipoDocumento").Visible = False
                dgFacturas.Columns("idPAC").Visible = False
                dgFacturas.Columns("RutaXML").Visible = False
                dgFacturas.Columns("RutaCertificado").Visible = False
                ' Format "c" shows the amounts as currency in the current culture.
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
                sql = Nothing
            Catch ex As Exception
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                ' Runs whether the search succeeded or failed, so the button never stays on the
                ' wait cursor.
                btnBuscar.Cursor = Cursors.Hand
            End Try

        End Using
    End Sub

    Private Sub btnImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprimir.Click
        ' Uses the stored filter from the last search; moving the pickers without searching again
        ' does not change what is printed.
        Dim showReporte As New frmImprimirReporteCFDiCanceladasPeriodo(fInicial, fFinal, TipoDoc)
        showReporte.StartPosition = FormStartPosition.CenterScreen
        showReporte.ShowDialog()
        showReporte.Dispose()
        showReporte = Nothing
        GC.Collect()
    End Sub

    Private Sub dgFacturas_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgFacturas.CellContentClick
        ' A negative row index means the header row, so header clicks do nothing.
        If e.RowIndex < 0 Then Exit Sub
        ' Column 0 opens the row's PDF, found beside its XML, with whatever program is registered
        ' for .pdf files.
        If e.ColumnIndex = 0 Then
            Dim rowIndex As Integer = e.RowIndex
            Dim ruta As String = sender.Rows(rowIndex).Cells("RutaXML").Value
            ' The PDF is looked for beside the XML: only the extension becomes .pdf.
            ruta = IO.Path.ChangeExtension(ruta, ".pdf")
            If System.IO.File.Exists(ruta) Then
                System.Diagnostics.Process.Start(ruta)
            Else
                datos.ShowErrorMessage("Imprima la factura para generer el archivo pdf.", DatosEmpresa.Nombre)
            End If
        End If
        ' Column 1 acts on every selected row, not just the clicked one; sender is the grid
        ' itself, reached late-bound.
        If e.ColumnIndex = 1 Then
            Dim uuid As String
            Dim r As DataGridViewRow
            For Each r In dgFacturas.SelectedRows
                Dim rowIndex As Integer = r.Index
                uuid = sender.Rows(rowIndex).Cells("UUID").Value
                ' Rows without a UUID get a not-stamped message and are skipped; the loop
                ' continues with the next selected row.
                If Not uuid = "" Then

                    Dim ruta As String = sender.Rows(rowIndex).Cells("RutaXML").Value
                    Dim rutaCer As String = sender.Rows(rowIndex).Cells("RutaCertificado").Value
                    Dim fecha As String = sender.Rows(rowIndex).Cells("Fecha").Value
                    Dim total As String = sender.Rows(rowIndex).Cells("Total").Value
                    Dim RFC As String = sender.Rows(rowIndex).Cells("RFC").Value
                    Dim respuest As Boolean = False
                    Dim EsCancelable As String = ""
                    Dim CodigoEstatus As String = ""
                    Dim Estado As String = ""
                    Dim EstatusCancelacion As String = ""

                    ' The status reply is searched for four elements in the data-contract
                    ' namespace; each of them must be present in the reply.
                    Dim SOAPDoc As Xml.XmlDocument = ServiceCall(DatosEmpresa.RFC, RFC, total, uuid)
                    Dim namespaceManager As New Xml.XmlNamespaceManager(SOAPDoc.NameTable)
                    namespaceManager.AddNamespace("a", "http://schemas.datacontract.org/2004/07/Sat.Cfdi.Negocio.ConsultaCfdi.Servicio")
                    namespaceManager.AddNamespace("s", "http://schemas.xmlsoap.org/soap/envelope/")
                    EsCancelable = SOAPDoc.SelectSingleNode("//a:EsCancelable", namespaceManager).InnerText
                    CodigoEstatus = SOAPDoc.SelectSingleNode("//a:CodigoEstatus", namespaceManager).InnerText
                    Estado = SOAPDoc.SelectSingleNode("//a:Estado", namespaceManager).InnerText
                    EstatusCancelacion = SOAPDoc.SelectSingleNode("//a:EstatusCancelacion", namespaceManager).InnerText

                    ' Only Estado picks the branch: an already cancelled document just gets its
                    ' acknowledgement, while any other state is first sent for cancellation and
                    ' then gets the acknowledgement, whatever the cancellation returned.
                    If Estado = "Cancelado" Then
                        AcuseCancelacionRALNEZO(fecha, ruta, uuid)
                    Else
                        respuest = CancelacionRALNEZO(RFC, uuid, ruta)
                        AcuseCancelacionRALNEZO(fecha, ruta, uuid)
                    End If
                Else
                    datos.ShowErrorMessage("Documento no timbrado.", DatosEmpresa.Nombre)
                End If
            Next

        End If
    End Sub

    Private Sub btnAcuse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAcuse.Click
        Dim uuid As String
        Dim r As DataGridViewRow
        ' Same sequence as the grid's second column, but the cells are read straight from each
        ' selected row, and nothing happens when no row is selected.
        For Each r In dgFacturas.SelectedRows
            uuid = r.Cells("UUID").Value
            Dim idPAC As String = r.Cells("idPAC").Value
            If Not uuid = "" Then

                Dim rutaXML As String = r.Cells("RutaXML").Value
                Dim rutaCer As String = r.Cells("RutaCertificado").Value
                Dim fecha As String = r.Cells("Fecha").Value
                Dim total As String = r.Cells("Total").Value
                Dim RFC As String = r.Cells("RFC").Value
                Dim respuest As Boolean = False
                Dim EsCancelable As String = ""
                Dim CodigoEstatus As String = ""
                Dim Estado As String = ""
                Dim EstatusCancelacion As String = ""

                Dim SOAPDoc As Xml.XmlDocument = ServiceCall(DatosEmpresa.RFC, RFC, total, uuid)
                Dim namespaceManager As New Xml.XmlNamespaceManager(SOAPDoc.NameTable)
                namespaceManager.AddNamespace("a", "http://schemas.datacontract.org/2004/07/Sat.Cfdi.Negocio.ConsultaCfdi.Servicio")
                namespaceManager.AddNamespace("s", "http://schemas.xmlsoap.org/soap/envelope/")
                EsCancelable = SOAPDoc.SelectSingleNode("//a:EsCancelable", namespaceManager).InnerText
                CodigoEstatus = SOAPDoc.SelectSingleNode("//a:CodigoEstatus", namespaceManager).InnerText
                Estado = SOAPDoc.SelectSingleNode("//a:Estado", namespaceManager).InnerText
                EstatusCancelacion = SOAPDoc.SelectSingleNode("//a:EstatusCancelacion", namespaceManager).InnerText

                ' Same rule as in the grid handler: the acknowledgement is always fetched, and
                ' cancellation is requested first only when the state is not Cancelado.
                If Estado = "Cancelado" Then
                    AcuseCancelacionRALNEZO(fecha, rutaXML, uuid)
                Else
                    respuest = CancelacionRALNEZO(RFC, uuid, rutaXML)
                    AcuseCancelacionRALNEZO(fecha, rutaXML, uuid)
                End If
            Else
                datos.ShowErrorMessage("Documento no timbrado.", DatosEmpresa.Nombre)
            End If
        Next

    End Sub
End Class
