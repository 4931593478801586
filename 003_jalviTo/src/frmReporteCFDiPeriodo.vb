' Lists billing documents for a date range and filter set by running a stored procedure, then lets
' the user view, print, total, zip and mail them. Loading fills the combo boxes, sets the range to
' the current month so far and clicks the search button, so the grid is filled when the form
' opens. The search handler stores its filter values in form fields, and the print handler reuses
' those stored values. Printing therefore reflects the last search, not later edits to the dates,
' type, commission agent or folios. Grid events open the PDF or a viewer for a row, sum the Total
' of selected rows, and open the payments report for rows that have payment documents.
Imports System.Text
Imports System.Data.SqlClient
Imports Telerik.WinControls.UI
Imports ClassDatos

Public Class frmReporteCFDiPeriodo

    ''' <summary>
    ''' These hold the filters captured by the last search, and btnImprimir_Click passes them
    ''' unchanged to the print form; Load triggers a search before the user can print.
    ''' </summary>
    Dim fInicial As String
    Dim fFinal As String
    Dim TipoDoc As String
    Dim Comisionista As String
    ''' <summary>
    ''' Folio bounds are kept as text; an empty textbox becomes "0" or "99999999" at search time, so
    ''' the procedure always receives both bounds.
    ''' </summary>
    Dim FolioInicial As String
    Dim FolioFinal As String

    Public Sub New()

        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2


        ' Llamada necesaria para el Diseñador de Windows Forms.
        InitializeComponent()

    End Sub

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub frmReporteVentasPeriodo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Export is available only when the user's ExportarExcel flag is true.
        btnExport.Enabled = DatosUsuario.ExportarExcel

        'Cargar el tipo de documento
        FillTipoDocumento(cbTipoDocumento)

        'Cargar el Comisionista 
        FillComisionista(cbComisionista)

        'Cargar las condiciones de pago
        FillCondicionesPago(cbCondicionesPago)

        'Fecha inicial será el primer día del mes
        'Fecha final será el fecha actual
        dtpFechaInicial.Value = DateSerial(Year(Date.Now), Month(Date.Now), 1)
        ' For example, on day 17 of a month the range runs from day 1 through day 17; the time of
        ' day is dropped later by ToShortDateString.
        dtpFechaFinal.Value = Date.Now

        ' PerformClick runs btnBuscar_Click synchronously, so the grid already holds the default
        ' range when the form first appears.
        btnBuscar.PerformClick()

    End Sub

    Private Sub btnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExport.Click

        'Llamada a la funcion generica que exporta los datos del datagridview
        ExportToXML(dgFacturas)

    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        ' When the user may see every user's reports, @idUsuario is sent as 0 instead of the
        ' signed-in user's id; btnImprimir_Click repeats this rule so the printout matches the
        ' search.
        Dim idUsuarioB As Integer = idUsuario

        If DatosUsuario.ReportesTodosUsuarios = "1" Then
            idUsuarioB = 0
        End If

        ' The connection is handed to the data loader and disposed when the Using block ends, even
        ' if the query throws.
        Using connection As New SqlConnection(StringConection)

            Try

                Me.btnBuscar.Cursor = Cursors.WaitCursor

                ' Only the date part reaches the procedure, after ToShortDateString and FechaISO,
                ' quoted as a string literal.
                fInicial = FechaISO(dtpFechaInicial.Value.ToShortDateString)
                fFinal = FechaISO(dtpFechaFinal.Value.ToShortDateString)
                TipoDoc = cbTipoDocumento.SelectedValue
                Comisionista = cbComisionista.SelectedValue
                ' Empty folio boxes widen the range to "0" through "99999999"; any other text is
                ' passed through as typed.
                If txtFolioInicial.Text = "" Then
                    FolioInicial = "0"
                Else
                    FolioInicial = txtFolioInicial.Text
                End If
                If txtFolioFinal.Text = "" Then
                    FolioFinal = "99999999"
                Else
                    FolioFinal = txtFolioFinal.Text
                End If

                ' The EXEC statement is built as one text command with every argument inlined:
                ' text arguments are wrapped in single quotes, while idEmpresa, the
                ' payment-condition id and the user id are appended bare.
                Dim sql_Enc As New StringBuilder
                sql_Enc.Append("EXEC SPVentasPorFecha ")
                sql_Enc.Append("@FechaInicial = '")
                sql_Enc.Append(fInicial).Append("' ")
                sql_Enc.Append(",@FechaFinal = '")
                sql_Enc.Append(fFinal).Append("' ")
                sql_Enc.Append(",@idEmpresa = ")
                sql_Enc.Append(DatosEmpresa.idEmpresa)
                sql_Enc.Append(",@idTipoDocumento = '")
                sql_Enc.Append(TipoDoc)
                sql_Enc.Append("'")
                sql_Enc.Append(",@idComisionista = '")
                sql_Enc.Append(Comisionista)
                sql_Enc.Append("'")
                sql_Enc.Append(",@FolioInicial = '")
                ' Single quotes in the folio text are doubled, so a folio typed as A'1 is sent as
                ' 'A''1' and stays inside its literal.
                sql_Enc.Append(Replace(FolioInicial, "'", "''"))
                sql_Enc.Append("'")
                sql_Enc.Append(",@FolioFinal = '")
                sql_Enc.Append(Replace(FolioFinal, "'", "''"))
                sql_Enc.Append("'")
                sql_Enc.Append(",@idCondicionesPago = ")
                sql_Enc.Append(cbCondicionesPago.SelectedValue)
                sql_Enc.Append(",@idUsuario = ")
                sql_Enc.Append(idUsuarioB)

                ' The result set becomes the grid's data source. The formatting below looks
                ' columns up by name, so each named column must be present; otherwise the lookup
                ' raises an exception, the Catch reports it and the remaining formatting is
                ' skipped.
                dgFacturas.DataSource = datos.LoadDataSet(sql_Enc.ToString, connection)

                'Nombres de las columnas
                dgFacturas.Columns.Item("TipoDocumento").HeaderText = "Tipo"
                dgFacturas.Columns.Item("ClienteNombre").HeaderText = "Cliente"
                dgFacturas.Columns.Item("SubTotalAntesDescuento").HeaderText = "Sub Total"
                dgFacturas.Columns.Item("ImporteDescuento").HeaderText = "Desc."
                dgFacturas.Columns.Item("ImporteIVA").HeaderText = "IVA"
                dgFacturas.Columns.Item("ImporteISR").HeaderText = "Ret ISR"
                dgFacturas.Columns.Item("ImporteRetIVA").HeaderText = "Ret IVA"
                dgFacturas.Columns.Item("ImporteIEPS").HeaderText = "IEPS"
                dgFacturas.Columns.Item("ImporteISSH").HeaderText = "ISH"
                dgFacturas.Columns.Item("MetodoPago").HeaderText = "Método"
                dgFacturas.Columns.Item("FormaPago").HeaderText = "Forma"
                dgFacturas.Columns.Item("CondicionesPago").HeaderText = "Condiciones"
                dgFacturas.Columns.Item("FolioFacturaNotaVentaFacturada").HeaderText = "FolioNV"
                dgFacturas.Columns.Item("TieneCFDiPago").HeaderText = "Pago"

                'Columnas ocultas
                dgFacturas.Columns.Item("idFactura").Visible = False
                dgFacturas.Columns.Item("idUsuario").Visible = False
                dgFacturas.Columns.Item("idCondicionesPago").Visible = False
                dgFacturas.Columns.Item("EmisorNombre").Visible = False
                dgFacturas.Columns.Item("FechaInicial").Visible = False
                dgFacturas.Columns.Item("fechaFinal").Visible = False
                dgFacturas.Columns.Item("FechaSAT").Visible = False
                dgFacturas.Columns.Item("RutaXML").Visible = False
                dgFacturas.Columns.Item("NotariaEscritura").Visible = False

                'Aplicar formato moneda a los campos
                dgFacturas.Columns.Item("SubTotalAntesDescuento").DefaultCellStyle.Format = "c"
                dgFacturas.Columns.Item("ImporteDescuento").DefaultCellStyle.Format = "c"
                dgFacturas.Columns.Item("ImporteIVA").DefaultCellStyle.Format = "c"
                dgFacturas.Columns.Item("SubTotal").DefaultCellStyle.Format = "c"
                dgFacturas.Columns.Item("Total").DefaultCellStyle.Format = "c"
                dgFacturas.Columns.Item("ImporteISR").DefaultCellStyle.Format = "c"
                dgFacturas.Columns.Item("ImporteRetIVA").DefaultCellStyle.Format = "c"
                dgFacturas.Columns.Item("ImporteIEPS").DefaultCellStyle.Format = "c"
                dgFacturas.Columns.Item("ImporteISSH").DefaultCellStyle.Format = "c"

                'Alineación de columnas
                dgFacturas.Columns.Item("SubTotalAntesDescuento").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgFacturas.Columns.Item("ImporteDescuento").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgFacturas.Columns.Item("ImporteIVA").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

                dgFacturas.Columns.Item("Fecha").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

                dgFacturas.Columns.Item("SubTotal").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgFacturas.Columns.Item("Total").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgFacturas.Columns.Item("ImporteISR").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgFacturas.Columns.Item("ImporteRetIVA").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgFacturas.Columns.Item("ImporteIEPS").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgFacturas.Columns.Item("ImporteISSH").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

                'Ancho de columnas
                dgFacturas.Columns.Item("Folio").Width = 50
                dgFacturas.Columns.Item("Serie").Width = 50
                dgFacturas.Columns.Item("SubTotalAntesDescuento").Width = 65
                dgFacturas.Columns.Item("ImporteDescuento").Width = 65
                dgFacturas.Columns.Item("ImporteIVA").Width = 65
                dgFacturas.Columns.Item("ImporteISR").Width = 65
                dgFacturas.Columns.Item("ImporteRetIVA").Width = 65
                dgFacturas.Columns.Item("ImporteIEPS").Width = 65
                dgFacturas.Columns.Item("ImporteISSH").Width = 65
                dgFacturas.Columns.Item("TipoDocumento").Width = 100
                dgFacturas.Columns.Item("ClienteNombre").Width = 300
                dgFacturas.Columns.Item("TieneCFDiPago").Width = 50

                'Inicializar la seleccion
                dgFacturas.ClearSelection()

                sql_Enc = Nothing

            Catch ex As Exception
                ' Any failure, from the query or from the column setup, goes to
                ' datos.ShowErrorMessage along with the company name.
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                ' Finally restores the hand cursor whether the search succeeded or failed.
                Me.btnBuscar.Cursor = Cursors.Hand
            End Try
        End Using

    End Sub

    Private Sub btnImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprimir.Click
        Dim idUsuarioB As Integer = idUsuario

        If DatosUsuario.ReportesTodosUsuarios = "1" Then
            idUsuarioB = 0
        End If


        ' The selected rows' idFactura values are collected to narrow the printed report to those
        ' documents.
        Dim selected As DataGridViewSelectedRowCollection = dgFacturas.SelectedRows
        Dim strFolio As String = ""
        Dim IdF As Integer

        Dim miLista As New List(Of Integer)

        For Each Row As DataGridViewRow In selected
            IdF = CInt(Row.Cells.Item("idFactura").Value)
            miLista.Add(IdF)
        Next

        ' Only two or more selected rows produce a list; with zero or one the folio argument stays
        ' "". For ids 5 and 9 the loop builds "(,5,9,)", and the two Replace calls strip "(," and
        ' ",)" to leave "5,9".
        If miLista.Count > 1 Then 'Hace el filtro cuando es más de una venta
            strFolio = "("
            For x As Integer = 0 To miLista.Count - 1
                strFolio += "," + miLista(x).ToString()
            Next
            strFolio += ",)"
            strFolio = strFolio.Replace("(,", "").Replace(",)", "")
        End If


        ' The print form receives the filters stored by the last search, but the payment condition
        ' is read from the combo box now, so changing that box after searching affects only the
        ' printout.
        Dim f As New frmImprimirReporteCFDiPeriodo(fInicial, fFinal, TipoDoc, Comisionista, FolioInicial, FolioFinal, cbCondicionesPago.SelectedValue, idUsuarioB, strFolio)
        f.StartPosition = FormStartPosition.CenterScreen
        f.ShowDialog()
        f.Dispose()
        ' The modal dialog is disposed once it closes, then the reference is released and a
        ' collection is forced.
        f = Nothing
        'Aqui se libera la memoria que tomo el formulario
        GC.Collect()

    End Sub

    Private Sub dgFacturas_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgFacturas.CellContentClick

        ' Only clicks in the first column of a data row open a document; RowIndex is -1 for the
        ' header row.
        If e.ColumnIndex = 0 AndAlso e.RowIndex >= 0 Then

            Dim rowindex As Integer
            rowindex = e.RowIndex

            ' sender is used late-bound here, so Rows and Cells are resolved at run time against
            ' the grid that raised the event.
            Dim rutaArchivo As String = sender.Rows(rowindex).Cells("RutaXML").Value
            ' The PDF is expected beside the XML under the same name; only the extension changes.
            rutaArchivo = System.IO.Path.ChangeExtension(rutaArchivo, ".pdf")

            If System.IO.File.Exists(rutaArchivo) Then

                ' An existing PDF is opened through the shell with the program associated with its
                ' extension.
                System.Diagnostics.Process.Start(rutaArchivo)

            Else
                ' Without a PDF, the document is shown in a modal viewer by its idFactura.
                Dim idFactura As String = sender.Rows(rowindex).Cells("idFactura").Value

                'Imprimir la factura y luego generarle el pdf.
                Dim f As New frmVisualizarFactura(CInt(idFactura))
                f.StartPosition = FormStartPosition.CenterScreen
                f.ShowDialog()
                f.Dispose()
                f = Nothing
                'Aqui se libera la memoria que tomo el formulario
                GC.Collect()

                ' This message appears after the viewer closes, whether or not the user printed.
                datos.ShowErrorMessage("Imprima la factura para generer el archivo pdf.", DatosEmpresa.Nombre)
            End If
        End If
    End Sub

    Private Sub dgFacturas_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgFacturas.SelectionChanged
        ' Each selected row's Total is added late-bound into a Double; for rows totaling 100 and
        ' 50.5 the box shows 150.5 in currency format, and with no selection it shows zero.
        Dim total As Double
        For Each Row As DataGridViewRow In dgFacturas.SelectedRows
            total += Row.Cells.Item("Total").Value
        Next
        txtTotal.Text = Format(total, "c")
    End Sub

    Private Sub btnZIP_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnZIP.Click
        'Validar si existe el folder, si no existe el directorio entonces lo crea
        If Not IO.Directory.Exists(RutaArchivosZIP) Then
            IO.Directory.CreateDirectory(RutaArchivosZIP)
        End If

        ' The archive name embeds the dates currently in the pickers, not the last searched range,
        ' and is appended directly to RutaArchivosZIP, so that path needs its trailing separator.
        Dim arc As String = RutaArchivosZIP & "Facturas_del_" & FechaISO(dtpFechaInicial.Value.ToShortDateString) & "_al_" & FechaISO(dtpFechaFinal.Value.ToShortDateString) & ".zip"

        Dim j As Ionic.Utils.Zip.ZipFile
        j = New Ionic.Utils.Zip.ZipFile(arc)

        Dim ArchivoXML As String
        Dim ArchivoPDF As String

        ' Every grid row is included, not just the selected ones; for each row the XML and its PDF
        ' sibling are added only when the file exists on disk.
        For i As Integer = 0 To dgFacturas.Rows.Count - 1

            ArchivoXML = dgFacturas.Rows(i).Cells("RutaXML").Value
            ' Here the PDF name comes from replacing the text ".xml" wherever it appears, matched
            ' case-sensitively, unlike the ChangeExtension call used when a row is clicked.
            ArchivoPDF = (dgFacturas.Rows(i).Cells("RutaXML").Value.ToString.Replace(".xml", ".pdf"))

            If System.IO.File.Exists(ArchivoXML) = True Then

                j.AddFile(ArchivoXML)

            End If

            If System.IO.File.Exists(ArchivoPDF) = True Then

                j.AddFile(ArchivoPDF)

            End If

        Next

        j.Save()

        ' The mail form opens only when saving actually left the archive on disk.
        If System.IO.File.Exists(arc) Then
            'Abrir el form para mandar el ZIP por correo
            Dim frm As New frmMailZIP(arc)
            frm.StartPosition = FormStartPosition.CenterScreen
            frm.ShowDialog()
            frm.Dispose()
            frm = Nothing
            'Aqui se libera la memoria que tomo el formulario
            GC.Collect()
        End If

    End Sub

    Private Sub dgFacturas_CellContentDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgFacturas.CellContentDoubleClick
        ' Double-clicks count only on the TieneCFDiPago cell of a data row.
        If e.RowIndex >= 0 AndAlso dgFacturas.Columns(e.ColumnIndex).Name = "TieneCFDiPago" Then
            Dim rowindex As Integer = e.RowIndex

            ' The cell is converted to a number; zero means no payment documents are linked, so
            ' the user is told and nothing opens, while any other value opens the payments report
            ' for the row's idFactura.
            If CDbl(dgFacturas.Rows(rowindex).Cells("TieneCFDiPago").Value) = 0 Then
                datos.ShowErrorMessage("Esta factura no tiene ningún CFDi de pagos asociado.", DatosEmpresa.Nombre)
                Exit Sub
            End If


            'Abrir el reporte de facturas con pagos que ha sido timbradas.
            Dim f As New frmReporteCFDiPagos(CInt(dgFacturas.Rows(rowindex).Cells("idFactura").Value))
            f.StartPosition = FormStartPosition.CenterScreen
            f.ShowDialog()
            f.Dispose()
            f = Nothing
            'Aqui se libera la memoria que tomo el formulario
            GC.Collect()
        End If
    End Sub

End Class
