Imports ClassDatos.datos
Imports System.Text

Public Class frmReporteVentasPeriodo

    Private fInicial As String
    Private fFinal As String
    Private TipoDoc As String
    Private Comisionista As String
    Private Proceso As String
    Private Giro As String
    Private FolioInicial As String
    Private FolioFinal As String


    ''' <summary>
    ''' Sets a rounded shape with a 12-pixel corner radius and a 2-pixel gray border on the form
    ''' before InitializeComponent builds the controls.
    ''' </summary>
    Public Sub New()
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = System.Drawing.Color.Gray
        Me.BorderWidth = 2
        InitializeComponent()
    End Sub


    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Each combo is filled before the date pickers are set and Buscar runs, because Buscar reads
    ''' SelectedValue from every combo and would fail on an unfilled one. The date range defaults to
    ''' the first day of the current month through today.
    ''' </summary>
    Private Sub frmReporteVentasPeriodo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        FillTipoDocumentoNoCFD(cbTipoDocumento)
        FillComisionista(cbComisionista)
        FillFacturado(cbFacturado)
        FillCondicionesPago(cbCondicionesPago)
        FillProcesoTempladora(cbProcesoTempladora)
        FillGiroComercial(cbGiroComercial)
        dtpFechaInicial.Value = DateSerial(Year(Now()), Month(Now), 1)
        dtpFechaFinal.Value = Now()

        ' Export is available only to users whose profile allows exporting to Excel.
        btnExport.Enabled = DatosUsuario.ExportarExcel

        ' The process combo and grid columns 1 and 2 appear only for the two listed RFCs and only
        ' when the user's EstatusPedaceria flag is "1". Columns 1 and 2 are the ones
        ' dgFacturas_CellContentClick treats as the status and observations buttons.
        If (DatosEmpresa.RFC = "XAA010101AB1" Or DatosEmpresa.RFC = "XBB010101CD2") And DatosUsuario.EstatusPedaceria = "1" Then
            cbProcesoTempladora.Visible = True
            lblProcesoTempladora.Visible = True
            dgFacturas.Columns(1).Visible = True
            dgFacturas.Columns(2).Visible = True
        Else
            cbProcesoTempladora.Visible = False
            lblProcesoTempladora.Visible = False
            dgFacturas.Columns(1).Visible = False
            dgFacturas.Columns(2).Visible = False
        End If

        Buscar()
    End Sub

    Private Sub btnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExport.Click
        ExportToXML(Me.dgFacturas)
    End Sub

    ''' <summary>
    ''' Builds an EXEC call to SPVentasNoCFDiPorFecha from the current filters, binds the result to
    ''' the grid, and then labels, hides, formats and sizes the returned columns by name. Any
    ''' failure, including a column name the procedure does not return, goes to the Catch and is
    ''' shown as a message.
    ''' </summary>
    Private Sub Buscar()

        Dim idUser As Integer = idUsuario
        ' An idUsuario of 0 is passed when the user may see every user's reports; otherwise the
        ' procedure gets the current user's id.
        If DatosUsuario.ReportesTodosUsuarios = "1" Then
            idUser = 0
        End If

        Using cnn As New SqlClient.SqlConnection(StringConection)
            Try

                Me.btnBuscar.Cursor = Cursors.WaitCursor

                ' The filter fields are overwritten here on every search, so btnImprimir_Click
                ' prints with the values from the most recent search.
                fInicial = FechaISO((Me.dtpFechaInicial.Value).ToShortDateString)
                fFinal = FechaISO((Me.dtpFechaFinal.Value).ToShortDateString)
                TipoDoc = cbTipoDocumento.SelectedValue.ToString
                Comisionista = cbComisionista.SelectedValue
                Proceso = cbProcesoTempladora.SelectedValue
                Giro = cbGiroComercial.SelectedValue

                ' Empty folio boxes widen the range to its limits: start "0" and end "99999999",
                ' so leaving both empty matches folios 0 through 99999999.
                If txtFolioInicial.Text = "" Then FolioInicial = "0" Else FolioInicial = txtFolioInicial.Text
                If txtFolioFinal.Text = "" Then FolioFinal = "99999999" Else FolioFinal = txtFolioFinal.Text

                Dim sql As New StringBuilder()
                sql.Append("EXEC SPVentasNoCFDiPorFecha ")
                sql.Append("@FechaInicial = '").Append(Me.fInicial).Append("' ")
                sql.Append(",@FechaFinal = '").Append(Me.fFinal).Append("' ")
                sql.Append(",@idEmpresa = ").Append(DatosEmpresa.idEmpresa)
                ' Text values go inside single-quoted literals, and each embedded quote is doubled
                ' so the value stays one literal; for example O'Hara becomes 'O''Hara'.
                sql.Append(",@idTipoDocumento = '").Append(TipoDoc.Replace("'", "''")).Append("'")
                sql.Append(",@idComisionista = '").Append(Comisionista.Replace("'", "''")).Append("'")
                sql.Append(",@FolioInicial = '").Append(FolioInicial.Replace("'", "''")).Append("'")
                sql.Append(",@FolioFinal = '").Append(FolioFinal.Replace("'", "''")).Append("'")
                sql.Append(",@Facturado = ").Append(cbFacturado.SelectedValue)
                sql.Append(",@idCondicionesPago = ").Append(cbCondicionesPago.SelectedValue)
                sql.Append(",@idProcesoTempladora = ").Append(Proceso)
                sql.Append(",@idGiroComercial = ").Append(Giro)
                sql.Append(",@idUsuario = ").Append(idUser)
                Me.dgFacturas.DataSource = LoadDataSet(sql.ToString, cnn)

                Me.dgFacturas.Columns("TipoDocumento").HeaderText = "Tipo"
                Me.dgFacturas.Columns("ClienteNombre").HeaderText = "Cliente"
                Me.dgFacturas.Columns("SubTotalAntesDescuento").HeaderText = "Sub Total"
                Me.dgFacturas.Columns("ImporteDescuento").HeaderText = "Desc."
                Me.dgFacturas.Columns("ImporteIVA").HeaderText = "IVA"
                Me.dgFacturas.Columns("FolioFacturaNotaVentaFacturada").HeaderText = "Serie/Folio"
                Me.dgFacturas.Columns("MetodoPago").HeaderText = "Método"
                Me.dgFacturas.Columns("FormaPago").HeaderText = "Forma"
                Me.dgFacturas.Columns("CondicionesPago").HeaderText = "Condiciones"
                Me.dgFacturas.Columns("ClaveProcesoTempladora").HeaderText = "Proceso"
                Me.dgFacturas.Columns("VendedorDevolucion").HeaderText = "Devuelto de"

                ' The "Devuelto de" column appears only when the chosen document type's text
                ' contains "DEVOLUC", in any letter case.
                If cbTipoDocumento.Text.ToUpper.Contains("DEVOLUC") = False Then
                    Me.dgFacturas.Columns("VendedorDevolucion").Visible = False
                Else
                    Me.dgFacturas.Columns("VendedorDevolucion").Visible = True
                End If
                Me.dgFacturas.Columns("idFactura").Visible = False
                Me.dgFacturas.Columns("idUsuario").Visible = False
                Me.dgFacturas.Columns("EmisorNombre").Visible = False
                Me.dgFacturas.Columns("FechaInicial").Visible = False
                Me.dgFacturas.Columns("fechaFinal").Visible = False
                Me.dgFacturas.Columns("FechaSAT").Visible = False
                Me.dgFacturas.Columns("RutaXML").Visible = False
                Me.dgFacturas.Columns("idCondicionesPago").Visible = False
                Me.dgFacturas.Columns("ImPorteISR").Visible = False
                Me.dgFacturas.Columns("ImporteRetIVA").Visible = False
                Me.dgFacturas.Columns("ImporteISSH").Visible = False
                Me.dgFacturas.Columns("ImporteIEPS").Visible = False
                Me.dgFacturas.Columns("idProcesoTempladora").Visible = False
                Me.dgFacturas.Columns("Color").Visible = False
                ' The process key is hidden for everyone and shown again only for the two listed
                ' RFCs. This check does not look at EstatusPedaceria, unlike the one in the Load
                ' handler.
                Me.dgFacturas.Columns("ClaveProcesoTempladora").Visible = False
                If DatosEmpresa.RFC = "XAA010101AB1" Or DatosEmpresa.RFC = "XBB010101CD2" Then
                    Me.dgFacturas.Columns("ClaveProcesoTempladora").Visible = True
                End If

                ' Format "c" shows amounts as currency in the current culture.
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
                Me.dgFacturas.ClearSelection()

                sql = Nothing

            Catch ex As Exception
                ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                ' The cursor is reset in Finally so the button leaves its wait state even when the
                ' query or column setup throws.
                Me.btnBuscar.Cursor = Cursors.Hand
            End Try
        End Using
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        Buscar()
    End Sub

    ''' <summary>
    ''' Opens the print form with the last searched dates, document type, agent and folios, but
    ''' reads the Facturado, payment-terms, process and business-line combos as they are now. Those
    ''' four can therefore differ from the grid if they were changed without searching again.
    ''' </summary>
    Private Sub btnImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprimir.Click
        Dim idUser As Integer = idUsuario
        If DatosUsuario.ReportesTodosUsuarios = "1" Then
            idUser = 0
        End If

        Dim SelectedIdFacturas As String = ""
        Dim lista As New List(Of Integer)
        ' Reads idFactura from each selected row; SelectedRows lists rows in the order they were
        ' selected, not grid order.
        For Each Row As DataGridViewRow In dgFacturas.SelectedRows
            Dim id As Integer = Row.Cells("idFactura").Value
            lista.Add(id)
        Next

        ' A list is built only when more than one row is selected. With ids 5 and 7 the string
        ' grows "(", "(,5", "(,5,7", "(,5,7,)", and the two Replace calls strip "(," and ",)" to
        ' leave "5,7". With zero or one selected row, an empty string is passed.
        If lista.Count > 1 Then
            SelectedIdFacturas = "("
            For item As Integer = 0 To lista.Count - 1
                SelectedIdFacturas = SelectedIdFacturas & "," & lista(item).ToString
            Next
            SelectedIdFacturas = SelectedIdFacturas & ",)"
            SelectedIdFacturas = SelectedIdFacturas.Replace("(,", "").Replace(",)", "")
        End If

        Dim frmImprimir As New frmImprimirReporteVentasPeriodo(fInicial, fFinal, TipoDoc, Comisionista, FolioInicial, FolioFinal,
                                                               cbFacturado.SelectedValue, cbCondicionesPago.SelectedValue,
                                                               cbProcesoTempladora.SelectedValue, cbGiroComercial.SelectedValue,
                                                               idUser, SelectedIdFacturas)
        frmImprimir.StartPosition = FormStartPosition.CenterScreen
        frmImprimir.ShowDialog()
        frmImprimir.Dispose()
        frmImprimir = Nothing
        GC.Collect()
    End Sub

    ''' <summary>
    ''' Clicks on the header row (index -1) are ignored. Column 0 opens the invoice PDF, column 1
    ''' opens the process-status form, and column 2 opens the process-observations form.
    ''' </summary>
    Private Sub dgFacturas_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgFacturas.CellContentClick
        If e.RowIndex < 0 Then Exit Sub
        Dim idFila As Integer = e.RowIndex
        If e.ColumnIndex = 0 Then
            'ABRIR ARCHIVO PDF
            Dim FilePdf As String = sender.Rows(idFila).Cells("RutaXML").Value
            FilePdf = IO.Path.ChangeExtension(FilePdf, ".pdf")

            If System.IO.File.Exists(FilePdf) Then
                'ABRIMOS CON LA APLICACIÓN PREDETERMINADA
                System.Diagnostics.Process.Start(FilePdf)
            Else
                ' When no PDF exists, the invoice viewer opens first and the message asking the
                ' user to print is shown only after it closes.
                Dim idPedido As String = sender.Rows(idFila).Cells("idFactura").Value
                Dim frm As New frmVisualizarFactura(CInt(idPedido))
                frm.StartPosition = FormStartPosition.CenterScreen
                frm.ShowDialog()
                frm.Dispose()
                frm = Nothing
                GC.Collect()
                ShowErrorMessage("Imprima la factura para generer el archivo pdf.", DatosEmpresa.Nombre)
            End If
        End If

        If e.ColumnIndex = 1 Then
            Dim idPedido As String = sender.Rows(idFila).Cells("idFactura").Value
            ' The status form gets the row index along with the id. After it closes, the row is
            ' recolored from its Color cell, so a value that changed in that cell shows at once.
            Dim frm As New frmEstatusProceso(idPedido, idFila)
            frm.StartPosition = FormStartPosition.CenterScreen
            frm.ShowDialog()
            frm.Dispose()
            frm = Nothing
            GC.Collect()
            ' Color holds a whole-number ARGB value; "0" means the row keeps its default
            ' background.
            If sender.Rows(idFila).Cells("Color").Value <> "0" Then
                sender.Rows(idFila).DefaultCellStyle.BackColor = System.Drawing.Color.FromArgb(sender.Rows(idFila).Cells("Color").Value)
            End If
        End If

        If e.ColumnIndex = 2 Then
            Dim idPedido As String = sender.Rows(idFila).Cells("idFactura").Value
            Dim frm As New frmObservacionesProceso(CInt(idPedido))
            frm.StartPosition = FormStartPosition.CenterScreen
            frm.ShowDialog()
            frm.Dispose()
            frm = Nothing
            GC.Collect()
        End If
    End Sub

    ''' <summary>
    ''' Shows the sum of Total over the selected rows in txtTotal. For example, rows of 100 and
    ''' 250.5 show 350.5 in the culture's currency format, and no selection shows 0.
    ''' </summary>
    Private Sub dgFacturas_SelectionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgFacturas.SelectionChanged
        Dim sumaTotal As Double
        For Each r As DataGridViewRow In dgFacturas.SelectedRows
            sumaTotal += r.Cells("Total").Value
        Next
        txtTotal.Text = Format(sumaTotal, "c")

    End Sub

    ''' <summary>
    ''' Runs for each cell as it is painted and reapplies the row background from its Color cell, so
    ''' row colors survive re-binding and scrolling. Rows with "0" keep the grid's default color.
    ''' </summary>
    Private Sub dgFacturas_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles dgFacturas.CellFormatting
        Dim dgvr As DataGridViewRow = dgFacturas.Rows(e.RowIndex)
        Dim cl As String = dgvr.Cells("Color").Value

        If cl <> "0" Then
            dgvr.DefaultCellStyle.BackColor = System.Drawing.Color.FromArgb(cl)
        End If
    End Sub

End Class
