' Lists this company's invoice cancellation requests for a date range and status, and lets the
' user act on a row. On load the form fills the status combo, sets the range to the last month and
' runs the search. The search builds an EXEC call to a stored procedure, binds the result to the
' grid and formats its columns by name. The last search's parameters are kept in fields, so
' printing reflects the last search rather than the current pickers. Clicks on the first three
' columns query cancellation status through a web service, open the invoice's PDF, or download the
' cancellation acknowledgment; clicks that reach the end re-run the search.
Imports jalviTo.ModuleGenerales
Imports ClassDatos.datos
Imports System.Data.SqlClient
Imports System.Text
Imports System.Xml
Imports Telerik.WinControls
Imports Telerik.WinControls.Enumerations
Public Class frmSolicitudCancelacionEmitidas
    ''' <summary>
    ''' Sets the base form's rounded shape and gray border before InitializeComponent builds the
    ''' designer's controls.
    ''' </summary>
    Sub New()
        MyBase.Shape = New RoundRectShape(12)
        MyBase.BorderColor = System.Drawing.Color.Gray
        MyBase.BorderWidth = 2

        InitializeComponent()
    End Sub
    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Parameters of the most recent search, reused by btnImprimir. They stay empty until the first
    ''' search runs, which Load triggers.
    ''' </summary>
    Dim fInicial As String
    Dim fFinal As String
    Dim vEstatus As String

    Private Sub frmReporteVentasPeriodo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Export is available only when the current user's ExportarExcel flag is set.
        btnExport.Enabled = DatosUsuario.ExportarExcel

        FillEstatusSolicitudCancelacion(cbEstatus)

        ' The default range runs from one month ago to today.
        dtpFechaInicial.Value = Now.AddMonths(-1)
        dtpFechaFinal.Value = Now

        ' Runs the search at once so the grid is filled when the form opens.
        btnBuscar.PerformClick()
    End Sub

    Private Sub btnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExport.Click
        ExportToXML(dgFacturas)
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        Using cnn As New SqlConnection(StringConection)
            Try
                Me.btnBuscar.Cursor = Cursors.WaitCursor
                fInicial = FechaISO(dtpFechaInicial.Value.ToShortDateString)
                ' The end date is moved one day forward, so an end of the 10th is sent as the
                ' 11th. This leaves room for records with times during the chosen final day.
                fFinal = FechaISO(DateAdd(DateInterval.Day, 1, dtpFechaFinal.Value).ToString)
                ' SelectedValue can be Nothing when no status is chosen; the command below turns
                ' that into an empty string.
                vEstatus = cbEstatus.SelectedValue
                Dim cmd As New StringBuilder
                ' The call is assembled as text. Each quoted value has its single quotes doubled
                ' so the SQL literal stays closed. idEmpresa is appended unquoted as a number.
                cmd.Append("EXEC SPSolicitudCancelacionesEmitidas ")
                cmd.Append("@FechaInicial = '").Append(fInicial.Replace("'", "''")).Append("' ")
                cmd.Append(",@FechaFinal = '").Append(fFinal.Replace("'", "''")).Append("' ")
                cmd.Append(",@idEmpresa = ").Append(DatosEmpresa.idEmpresa)
                cmd.Append(",@Estatus = '").Append(If(vEstatus, "").Replace("'", "''")).Append("'")
                Me.dgFacturas.DataSource = LoadDataSet(cmd.ToString, cnn)

                ' These names must match the procedure's result columns. A missing column throws
                ' and lands in Catch, leaving the grid bound but only partly formatted.
                Me.dgFacturas.Columns("TipoDocumento").HeaderText = ("Tipo")
                Me.dgFacturas.Columns("ClienteNombre").HeaderText = ("Cliente")
                Me.dgFacturas.Columns("SubTotalAntesDescuento").HeaderText = ("Sub Total")
                Me.dgFacturas.Columns("ImporteDescuento").HeaderText = ("Desc.")
                Me.dgFacturas.Columns("ImporteIVA").HeaderText = ("IVA")

                Me.dgFacturas.Columns("idUsuario").Visible = False
                Me.dgFacturas.Columns("idFactura").Visible = False
                Me.dgFacturas.Columns("EmisorNombre").Visible = False
                Me.dgFacturas.Columns("FechaInicial").Visible = False
                Me.dgFacturas.Columns("fechaFinal").Visible = False
                Me.dgFacturas.Columns("TipoDocumento").Visible = False
                Me.dgFacturas.Columns("RutaXML").Visible = False
                Me.dgFacturas.Columns("RutaCertificado").Visible = False
                Me.dgFacturas.Columns("idPendienteCancelacionEmitidas").Visible = False

                ' Format "c" shows currency using the current culture's symbol and separators.
                Me.dgFacturas.Columns("SubTotalAntesDescuento").DefaultCellStyle.Format = "c"
                Me.dgFacturas.Columns("ImporteDescuento").DefaultCellStyle.Format = "c"
                Me.dgFacturas.Columns("ImporteIVA").DefaultCellStyle.Format = "c"
                Me.dgFacturas.Columns("SubTotal").DefaultCellStyle.Format = "c"
                Me.dgFacturas.Columns("Total").DefaultCellStyle.Format = "c"

                Me.dgFacturas.Columns("SubTotalAntesDescuento").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                Me.dgFacturas.Columns("ImporteDescuento").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                Me.dgFacturas.Columns("ImporteIVA").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

                Me.dgFacturas.Columns("Fecha").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

                Me.dgFacturas.Columns("SubTotal").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                Me.dgFacturas.Columns("Total").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

                Me.dgFacturas.Columns("Folio").Width = 50
                Me.dgFacturas.Columns("Serie").Width = 50

                Me.dgFacturas.Columns("SubTotalAntesDescuento").Width = 65
                Me.dgFacturas.Columns("ImporteDescuento").Width = 65
                Me.dgFacturas.Columns("ImporteIVA").Width = 65

                Me.dgFacturas.Columns("TipoDocumento").Width = 100
                Me.dgFacturas.Columns("ClienteNombre").Width = 300
                Me.dgFacturas.Columns("UUID").Width = 200

                ' Binding can leave a row selected; clearing it starts the grid with no selection.
                Me.dgFacturas.ClearSelection()

            Catch ex As Exception
                ' Any failure in the query or the formatting is shown to the user, with the
                ' company name as caption.
                ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)

            Finally
                ' Finally restores the button cursor whether the search succeeded or failed.
                Me.btnBuscar.Cursor = Cursors.Hand
            End Try
        End Using
    End Sub

    Private Sub btnImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprimir.Click
        ' The report gets the stored range and status from the last search, not the current picker
        ' values.
        Dim frm As New frmImprimirReporteSolicitudCanceladasEmitidas(fInicial, fFinal, vEstatus)
        frm.StartPosition = FormStartPosition.CenterScreen
        frm.ShowDialog()
        ' ShowDialog does not dispose the form on close, so it is disposed here explicitly.
        frm.Dispose()
        frm = Nothing
        GC.Collect()
    End Sub

    ''' <summary>
    ''' Dispatches on column index: 0 queries cancellation status, 1 opens the PDF and 2 downloads
    ''' the acknowledgment. Any other column only refreshes the grid.
    ''' </summary>
    Private Sub dgFacturas_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgFacturas.CellContentClick
        Dim renglon As Integer = e.RowIndex
        ' Clicks on the header row arrive with RowIndex -1 and are ignored.
        If renglon < 0 Then Exit Sub
        '1-----------------------------------------Consultar----------------------------------------------------------
        Dim uuid As String = sender.Rows(renglon).Cells("UUID").Value
        Dim idFactura As String = sender.Rows(renglon).Cells("idFactura").Value
        Dim RFC As String = sender.Rows(renglon).Cells("RFC").Value
        Dim RutaXML As String = sender.Rows(renglon).Cells("RutaXML").Value

        ' Strips currency formatting for the service, so "$1,234.50" becomes "1234.50".
        Dim vTotal As String = sender.Rows(renglon).Cells("Total").Value.ToString.Replace("$", "").Replace(",", "")

        Dim blnCancelacion As Boolean = False
        Dim EsCancelable As String = ""
        Dim CodigoEstatus As String = ""
        Dim strEstado As String = ""
        Dim strEstatusCancelacion As String = ""


        ' Only rows with status P (pending) are sent to the status query.
        If e.ColumnIndex = 0 Then
            If sender.Rows(renglon).Cells("Estatus").Value = "P" Then
                ' The service receives the issuer RFC, the receiver RFC, the total and the UUID,
                ' and returns a SOAP XML document. Both namespaces are registered so the XPath
                ' prefixes resolve.
                Dim doc As XmlDocument = ServiceCall(DatosEmpresa.RFC, RFC, vTotal, uuid)
                Dim nsmgr As XmlNamespaceManager = New XmlNamespaceManager(doc.NameTable)

                nsmgr.AddNamespace("a", "http://schemas.datacontract.org/2004/07/Sat.Cfdi.Negocio.ConsultaCfdi.Servicio")
                nsmgr.AddNamespace("s", "http://schemas.xmlsoap.org/soap/envelope/")

                ' All four elements must be present. A missing one makes SelectSingleNode return
                ' Nothing, and reading InnerText then throws.
                EsCancelable = doc.SelectSingleNode("//a:EsCancelable", nsmgr).InnerText
                CodigoEstatus = doc.SelectSingleNode("//a:CodigoEstatus", nsmgr).InnerText
                strEstado = doc.SelectSingleNode("//a:Estado", nsmgr).InnerText
                strEstatusCancelacion = doc.SelectSingleNode("//a:EstatusCancelacion", nsmgr).InnerText

                ' A status code starting with "N" is shown as an error and stops processing.
                If CodigoEstatus.Substring(0, 1) = "N" Then
                    ShowErrorMessage(CodigoEstatus, DatosEmpresa.Nombre)
                    Exit Sub
                End If
                ' Estado is checked before EstatusCancelacion. A cancelled document updates both
                ' the invoice and the pending request. CLng(Val(...)) turns "42" into 42 and
                ' non-numeric text into 0.
                If strEstado = "Cancelado" Then
                    ShowMessage("Solicitud aceptada o plazo vencido. CFDI cancelado. Asegúrese de descargar el acuse del SAT unos 20 minutos más tarde en caso de que en este momento no esté disponible aún.", DatosEmpresa.Nombre)
                    EjecutarQuerySinResultados("UPDATE Facturas Set Estatus = 'C', FechaCancelacion=getdate(), MotivoCancelacion='Cancelado con aceptación' Where idFactura =" & CLng(Val(idFactura)))

                    EjecutarQuerySinResultados("UPDATE PendienteCancelacionEmitidas SET Estatus = 'C', FechaRespuesta=getdate() WHERE idFactura = " & CLng(Val(idFactura)))
                    Exit Sub
                End If

                ' A request still in process changes nothing; the user is told to check again
                ' later.
                If strEstatusCancelacion = "En proceso" Then
                    ShowMessage("En proceso. Consulte mañana.", DatosEmpresa.Nombre)
                    Exit Sub
                End If

                ' A rejected request marks only the pending record as R; the invoice keeps its
                ' status.
                If strEstatusCancelacion = "Solicitud rechazada" Then
                    ShowMessage("Solicitud rechazada. CFDI NO cancelado.", DatosEmpresa.Nombre)
                    EjecutarQuerySinResultados("UPDATE PendienteCancelacionEmitidas SET Estatus = 'R', FechaRespuesta=getdate() WHERE idFactura = " & CLng(Val(idFactura)))
                    Exit Sub
                End If

                ' A valid document that cannot be cancelled is reported and stops here.
                If EsCancelable = "No cancelable" And strEstado = "Vigente" Then
                    ShowErrorMessage("No cancelable. Revise si tiene CFDI relacionados.", DatosEmpresa.Nombre)
                    Exit Sub
                End If

                ' Cancellation is attempted only when the document is valid and cancellable with
                ' acceptance. Other combinations fall through to the refresh.
                If EsCancelable = "Cancelable con aceptación" And strEstado = "Vigente" Then
                    blnCancelacion = CancelacionRALNEZO(RFC, uuid, RutaXML)
                End If

            Else
                ShowErrorMessage("Solo se consultan las facturas con estatus P (Pendiente).", DatosEmpresa.Nombre)
            End If
        End If

        '2----------------------------------------Ver Xml a pdf---------------------------------------------------------------
        If e.ColumnIndex = 1 Then
            Dim archivoPdf As String = sender.Rows(renglon).Cells("RutaXML").Value
            ' Replace changes every case-sensitive "xml" in the path, so "C:\xml\A.xml" becomes
            ' "C:\pdf\A.pdf".
            archivoPdf = archivoPdf.Replace("xml", "pdf")

            ' Process.Start opens the PDF with the program associated with that file type.
            If System.IO.File.Exists(archivoPdf) Then
                System.Diagnostics.Process.Start(archivoPdf)
            Else
                ShowErrorMessage("Imprima la factura para generer el archivo pdf.", DatosEmpresa.Nombre)
            End If
        End If

        '3---------------------------------------- Acuse de Cancelacion -------------------------------------------------
        If e.ColumnIndex = 2 Then
            Dim FechaAcuse As String
            Dim RutaXMLAcuse As String
            Dim RutaCerAcuse As String

            ' The acknowledgment is downloaded only for cancelled rows (status C) that have a
            ' UUID, meaning the document was stamped.
            If sender.Rows(renglon).Cells("Estatus").Value = "C" Then
                If Not uuid = "" Then
                    RutaXMLAcuse = sender.Rows(renglon).Cells("RutaXML").Value
                    RutaCerAcuse = sender.Rows(renglon).Cells("RutaCertificado").Value
                    FechaAcuse = sender.Rows(renglon).Cells("Fecha").Value

                    ' Passes the row's Fecha, XML path and UUID to the acknowledgment download.
                    AcuseCancelacionRALNEZO(FechaAcuse, RutaXMLAcuse, uuid)
                Else
                    ShowErrorMessage("Documento no timbrado.", DatosEmpresa.Nombre)
                End If
            Else
                ShowErrorMessage("Solo se descarga el acuse de las facturas con estatus C (Cancelada).", DatosEmpresa.Nombre)
            End If
        End If

        ' Re-running the search shows any status updates made above. The early exits in the column
        ' 0 branch skip this refresh.
        btnBuscar.PerformClick()

    End Sub

End Class
