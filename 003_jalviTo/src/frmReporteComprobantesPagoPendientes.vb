' Lists the company's invoices that still await a payment complement within a chosen date range,
' and lets the user open an invoice's PDF or issue a full-payment complement for one invoice.
' Loading the form sets the default dates and triggers the search, which fills dgFacturas from a
' stored procedure. btnTimbrar reads the selected row, loads the invoice with fnDameDatosFactura,
' and builds the complement with DatosComplementoPagos. Both results are kept in the DatosFactura
' and DatosComplemento fields and passed to frmCrearComplementoPagosCobros. The search then runs
' again so the grid reflects the new payment.
Imports System.Data.SqlClient
Imports System.IO
Imports System.Diagnostics.Process
Public Class frmReporteComprobantesPagoPendientes
    ''' <summary>
    ''' The ISO-formatted dates of the most recent search, overwritten each time btnBuscar runs.
    ''' </summary>
    Dim fInicial As String
    Dim fFinal As String
    ''' <summary>
    ''' Filled in btnTimbrar_Click just before the complement form opens; they hold the last invoice
    ''' processed.
    ''' </summary>
    Dim DatosFactura As TFactura
    Dim DatosComplemento As Pagos

    Sub New()
        MyBase.New()
        ' The rounded shape and border are set before InitializeComponent builds the controls.
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2
        Me.InitializeComponent()
    End Sub
    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub frmReporteVentasPeriodo_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Export is available only when the current user's ExportarExcel flag is set.
        btnExport.Enabled = DatosUsuario.ExportarExcel

        ' The default range runs from the first day of the current month to now; on the 17th, for
        ' example, it starts on the 1st of that month.
        Me.dtpFechaInicial.Value = DateSerial(Year(Now), Month(Now), 1)
        Me.dtpFechaFinal.Value = Now()

        ' Running the search here means the grid is already filled when the form first appears.
        btnBuscar.PerformClick()
    End Sub
    Private Sub btnExport_Click(sender As System.Object, e As System.EventArgs) Handles btnExport.Click
        ExportToXML(dgFacturas)
    End Sub
    Private Sub btnBuscar_Click(sender As System.Object, e As System.EventArgs) Handles btnBuscar.Click
        Using cn As New SqlConnection(StringConection)
            Try
                btnBuscar.Cursor = Cursors.WaitCursor
                fInicial = FechaISO(Me.dtpFechaInicial.Value.ToShortDateString)
                fFinal = FechaISO(Me.dtpFechaFinal.Value.ToShortDateString)
                Dim sQl As New System.Text.StringBuilder
                sQl.Append("EXEC SPFacturasPendientesComplementoPago ")
                sQl.Append("@FechaInicial = '").Append(fInicial).Append("' ")
                sQl.Append(",@FechaFinal = '").Append(fFinal).Append("' ")
                sQl.Append(",@idEmpresa = ").Append(DatosEmpresa.idEmpresa)

                dgFacturas.DataSource = datos.LoadDataSet(sQl.ToString, cn)
                dgFacturas.Columns("ImportePagado").HeaderText = "Pagado"
                dgFacturas.Columns("EmisorNombre").Visible = False
                dgFacturas.Columns("FechaInicial").Visible = False
                dgFacturas.Columns("fechaFinal").Visible = False
                dgFacturas.Columns("idFactura").Visible = False
                dgFacturas.Columns("RFCEmisor").Visible = False
                dgFacturas.Columns("RutaXML").Visible = False
                dgFacturas.Columns("ImportePagado").DefaultCellStyle.Format = "c"
                dgFacturas.Columns("Total").DefaultCellStyle.Format = "c"
                dgFacturas.Columns("Fecha").DefaultCellStyle.Format = "d"
                dgFacturas.Columns("ImportePagado").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgFacturas.Columns("Total").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgFacturas.Columns("Fecha").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                dgFacturas.Columns("Folio").Width = 50
                dgFacturas.Columns("Serie").Width = 50
                dgFacturas.Columns("ImportePagado").Width = 65
                dgFacturas.Columns("Total").Width = 65
                dgFacturas.Columns("Cliente").Width = 300
                ' With no row preselected, btnTimbrar asks the user to pick an invoice explicitly,
                ' since it requires exactly one selected row.
                dgFacturas.ClearSelection()
                sQl = Nothing
            Catch ex As Exception
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                ' The Finally restores the hand cursor whether the load succeeded or failed.
                btnBuscar.Cursor = Cursors.Hand
            End Try
        End Using
    End Sub
    Private Sub dgFacturas_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgFacturas.CellContentClick
        ' A click on the header row arrives with RowIndex -1 and is ignored.
        If e.RowIndex < 0 Then Exit Sub
        If e.ColumnIndex = 0 Then
            Dim rowIndex As Integer = e.RowIndex
            ' RutaXML is one of the columns hidden by the search but still readable from the row.
            Dim xml As String = sender.Rows(rowIndex).Cells("RutaXML").Value
            ' The PDF is looked for beside the XML: only the extension becomes .pdf.
            xml = IO.Path.ChangeExtension(xml, ".pdf")
            If File.Exists(xml) Then
                Process.Start(xml)
            Else
                ' When no PDF exists, the invoice is shown in the viewer instead. After the viewer
                ' closes, a message asks the user to print it so the PDF gets created.
                Dim idFactura As String = sender.Rows(rowIndex).Cells("idFactura").Value
                Dim form As New frmVisualizarFactura(idFactura)
                form.StartPosition = FormStartPosition.CenterScreen
                form.ShowDialog()
                form.Dispose()
                form = Nothing
                GC.Collect()
                datos.ShowErrorMessage("Imprima la factura para generer el archivo pdf.", DatosEmpresa.Nombre)
            End If
        End If
    End Sub

    Private Sub btnTimbrar_Click(sender As Object, e As EventArgs) Handles btnTimbrar.Click
        ' Sino is True when the user answers No, which cancels the whole operation.
        Dim Sino As Boolean = MessageBox.Show("Esta función solo se utiliza para pagos finales." & Chr(13) & _
                                              "Si es pago parcial debe realizarlo en la pantalla de CFDI." & Chr(13) & _
                                              "¿Desea continuar?", "Alerta.", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No
        If Sino = True Then
            Exit Sub
        End If
        If dgFacturas.SelectedRows.Count <> 1 Then
            datos.ShowErrorMessage("Debe seleccionar una factura.", DatosEmpresa.Nombre)
            Exit Sub
        End If

        ' The invoice id is read from the row that holds SelectedCells(1).
        Dim idfact As String = dgFacturas.Rows.Item(dgFacturas.SelectedCells(1).RowIndex).Cells("idFactura").Value
        DatosFactura = fnDameDatosFactura(idfact)

        ' The query turns a null UUID into an empty string, so an empty value here means the
        ' invoice has no UUID.
        If DatosFactura.UUID = "" Then
            datos.ShowErrorMessage("La factura que se está cobrando debe estar timbrada.", DatosEmpresa.Nombre)
            Exit Sub
        End If

        ' Only invoices in MXN are handled here; other currencies are sent to the invoicing
        ' screen.
        If DatosFactura.Moneda <> "MXN" Then
            datos.ShowErrorMessage("La factura no es en MXN. Debe hacer el Complemento de Pagos en la pantalla de facturación.", DatosEmpresa.Nombre)
            Exit Sub
        End If

        If DatosFactura.UUID <> "" Then
            ' The outstanding balance is Total minus ImportePagado; for example, 1160 - 400 gives
            ' 760, which becomes the full amount of the complement.
            Dim Importe As Double = CDbl(dgFacturas.Rows.Item(dgFacturas.SelectedCells(1).RowIndex).Cells("Total").Value) - _
                CDbl(dgFacturas.Rows.Item(dgFacturas.SelectedCells(1).RowIndex).Cells("ImportePagado").Value)
            DatosComplemento = DatosComplementoPagos(DatosFactura, Importe)
        End If

        ' The complement form is modal. The search is repeated after it closes so the grid
        ' reflects the new payment.
        Dim form As New frmCrearComplementoPagosCobros(DatosFactura, DatosComplemento)
        form.StartPosition = FormStartPosition.CenterScreen
        form.ShowDialog()
        form.Dispose()
        form = Nothing
        GC.Collect()
        Me.btnBuscar.PerformClick()
    End Sub


    ''' <summary>
    ''' Loads one invoice with its client and currency abbreviation through a parameterized query.
    ''' The fields are filled and returned only when the reader has a row. Errors are shown in a
    ''' message box, and the Finally closes the connection if it is still open.
    ''' </summary>
    Private Function fnDameDatosFactura(idfact As String) As TFactura
        Dim Datos As New TFactura

        Using cnn As New SqlConnection(StringConection)
            Try
                Using cmd As New SqlCommand()
                    With cmd
                        .CommandType = CommandType.Text
                        ' isnull makes UUID and Serie empty strings instead of DBNull, so the
                        ' assignments below succeed and the empty-UUID check in btnTimbrar_Click
                        ' can apply.
                        .CommandText = "Select isnull(F.UUID,'') as UUID, isnull(F.Serie,'') as Serie, F.Folio, F.idCliente, C.RFC, C.Nombre, M.Abreviatura, F.TipoCambio, F.idTipoDocumento " & _
                            "From Facturas F,Cliente C, Monedas M " & _
                            "Where C.idCLiente = F.idCliente And F.idFactura=@idFact  And F.idMoneda = M.idMoneda "
                        .Parameters.AddWithValue("@idFact", idfact)
                        .Connection = cnn
                        .Connection.Open()
                        Using reader As SqlDataReader = .ExecuteReader()
                            reader.Read()
                            If reader.HasRows Then
                                Datos.idFactura = idfact
                                Datos.UUID = reader("UUID")
                                Datos.Folio = reader("Folio")
                                Datos.Serie = reader("Serie")
                                Datos.idCliente = reader("idCliente")
                                Datos.RFCCliente = reader("RFC")
                                Datos.NombreCliente = reader("Nombre")
                                Datos.Moneda = reader("Abreviatura")
                                Datos.TipoCambio = reader("TipoCambio")
                                Datos.idTipoDocumento = reader("idTipoDocumento")
                                Return Datos
                            End If
                        End Using
                    End With
                End Using
            Catch ex As Exception
                MessageBox.Show(ex.Message, DatosEmpresa.Nombre, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                If cnn.State = ConnectionState.Open Then cnn.Close()
            End Try
        End Using
    End Function

    ''' <summary>
    ''' Builds a version 1.0 Pagos with exactly one payment dated now in MXN. That payment relates
    ''' to exactly one document, the given invoice, as instalment 1. The previous balance and the
    ''' paid amount both equal Importe, which settles the invoice in a single payment.
    ''' </summary>
    Private Function DatosComplementoPagos(datosFact As TFactura, Importe As Double) As Pagos
        Dim Datos As New Pagos
        Datos.Version = "1.0"
        Dim DatosPagos As New List(Of PagosPago)
        Dim Unpago As New PagosPago
        Unpago.FechaPago = Now
        Unpago.FormaDePagoP = "01"
        Unpago.MonedaP = "MXN"
        ' Amounts are formatted with two decimals; 760.5 becomes 760.50.
        Unpago.Monto = Format(Importe, "0.00")
        Unpago.NumOperacion = ""
        Dim DatosRelacion As New List(Of PagosPagoDoctoRelacionado)
        Dim Relacion As New PagosPagoDoctoRelacionado
        Relacion.IdDocumento = datosFact.UUID
        Relacion.Serie = datosFact.Serie
        Relacion.Folio = datosFact.Folio
        Relacion.MonedaDR = datosFact.Moneda
        ' The exchange rate is stored inverted and flagged as specified only when it exceeds 1; a
        ' TipoCambio of 20 gives 0.05.
        If datosFact.TipoCambio > 1 Then
            Relacion.TipoCambioDR = 1 / datosFact.TipoCambio
            Relacion.TipoCambioDRSpecified = True
        End If
        Relacion.MetodoDePagoDR = "PPD"
        Relacion.NumParcialidad = 1
        Relacion.ImpSaldoAnt = Format(Importe, "0.00")
        Relacion.ImpSaldoAntSpecified = True
        ' A remaining balance of zero marks the invoice as fully paid, matching the warning that
        ' this screen is only for final payments.
        Relacion.ImpSaldoInsoluto = Format(0, "0.00")
        Relacion.ImpSaldoInsolutoSpecified = True
        Relacion.ImpPagado = Format(Importe, "0.00")
        Relacion.ImpPagadoSpecified = True
        DatosRelacion.Add(Relacion)
        Unpago.DoctoRelacionado = DatosRelacion.ToArray
        DatosPagos.Add(Unpago)
        Datos.Pago = DatosPagos.ToArray()
        Return Datos
    End Function

   
End Class
