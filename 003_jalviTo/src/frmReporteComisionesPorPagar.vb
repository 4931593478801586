''' <summary>
''' Shows a grid of commissions payable, filtered by date range, company, commission agent and user,
''' and loaded from the SPComisionesPorPagar stored procedure. From that grid the user can export,
''' print, open an invoice's PDF, open invoice detail, or register payments. The search stores its
''' date range and agent id in fields that the print button reuses, so printing reflects the last
''' search. The form runs a search when it loads, and every payment dialog reruns it when it closes,
''' so paid amounts and totals are refreshed.
''' </summary>
Public Class frmReporteComisionesPorPagar

    ''' <summary>
    ''' These three fields are set only by the search and read by the print button, so changing the
    ''' pickers without searching again does not change what is printed.
    ''' </summary>
    Private fInicial As String
    Private fFinal As String
    Private l_idCom As Integer
    Public Sub New()

        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
    End Sub
    Private Sub btnCerrar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub frmReporteVentasPeriodo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Export is available only when the user's ExportarExcel permission allows it.
        Me.btnExport.Enabled = DatosUsuario.ExportarExcel
        FillComisionista(Me.cbComisionista)
        ' The default range runs from the first day of the current month to now, and the search is
        ' then triggered so the grid is filled as soon as the form opens.
        Me.dtpFechaInicial.Value = DateSerial(Year(Now), Month(Now), 1)

        Me.dtpFechaFinal.Value = Now
        Me.btnBuscar.PerformClick()
    End Sub

    Private Sub btnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExport.Click
        ExportToXML(Me.dgFacturas)
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        Dim idUsuario As Integer = ModuleGenerales.idUsuario
        ' When the user may see reports for all users, 0 is passed instead of the logged-in user's
        ' id; the print button applies the same rule so both use the same user filter.
        If DatosUsuario.ReportesTodosUsuarios = "1" Then idUsuario = 0

        Using cnx As New SqlClient.SqlConnection(StringConection)
            Try
                Me.btnBuscar.Cursor = Cursors.WaitCursor
                ' ToShortDateString drops the time part, so only the calendar dates of the pickers
                ' reach FechaISO.
                fInicial = FechaISO(dtpFechaInicial.Value.ToShortDateString)
                fFinal = FechaISO(dtpFechaFinal.Value.ToShortDateString)

                ' The agent combo's value is also checked against 0 in the payments button, which
                ' refuses multi-row payments when that value is 0.
                l_idCom = Me.cbComisionista.SelectedValue

                Dim sql As New System.Text.StringBuilder
                sql.Append("EXEC SPComisionesPorPagar ")
                sql.Append("@FechaInicial = '").Append(fInicial).Append("' ")
                sql.Append(",@FechaFinal = '").Append(fFinal).Append("' ")
                sql.Append(",@idEmpresa = ").Append(DatosEmpresa.idEmpresa)
                sql.Append(",@idComisionista = ").Append(l_idCom)
                sql.Append(",@idUsuario = ").Append(idUsuario)
                ' Every column lookup below needs its column to exist in the result; a missing one
                ' throws and is reported by the Catch.
                Me.dgFacturas.DataSource = datos.LoadDataSet(sql.ToString, cnx)

                ' The hidden columns still hold values that other handlers read: idFactura for
                ' invoice detail, RutaXML for the PDF, and idFacturaComisionista for payments.
                Me.dgFacturas.Columns("idFactura").Visible = False
                Me.dgFacturas.Columns("FechaInicial").Visible = False
                Me.dgFacturas.Columns("fechaFinal").Visible = False
                Me.dgFacturas.Columns("RutaXML").Visible = False
                Me.dgFacturas.Columns("idFacturaComisionista").Visible = False
                Me.dgFacturas.Columns("EmisorNombre").Visible = False

                ' The "c" format shows these amounts as currency in the current culture.
                Me.dgFacturas.Columns("MontoOriginal").DefaultCellStyle.Format = "c"
                Me.dgFacturas.Columns("MontoBase").DefaultCellStyle.Format = "c"
                Me.dgFacturas.Columns("ImporteComision").DefaultCellStyle.Format = "c"
                Me.dgFacturas.Columns("Pagado").DefaultCellStyle.Format = "c"


                Me.dgFacturas.Columns("PorcentajeComision").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                Me.dgFacturas.Columns("MontoOriginal").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                Me.dgFacturas.Columns("MontoBase").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                Me.dgFacturas.Columns("ImporteComision").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                Me.dgFacturas.Columns("Fecha").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                Me.dgFacturas.Columns("Pagado").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

                Me.dgFacturas.Columns("Folio").Width = 50
                Me.dgFacturas.Columns("Serie").Width = 50
                Me.dgFacturas.Columns("PorcentajeComision").Width = 80
                Me.dgFacturas.Columns("MontoOriginal").Width = 80
                Me.dgFacturas.Columns("MontoBase").Width = 80
                Me.dgFacturas.Columns("ImporteComision").Width = 80
                Me.dgFacturas.Columns("Cliente").Width = 250
                Me.dgFacturas.Columns("Comisionista").Width = 250
                ' After a reload no row is selected, so the total and the payment actions start
                ' from an empty selection.
                dgFacturas.ClearSelection()

                sql = Nothing

            Catch ex As Exception
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                ' The hand cursor is restored whether the search succeeds or fails.
                Me.btnBuscar.Cursor = Cursors.Hand
            End Try
        End Using
    End Sub

    Private Sub btnImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprimir.Click
        Dim idUsuario As Integer = ModuleGenerales.idUsuario
        If DatosUsuario.ReportesTodosUsuarios = "1" Then idUsuario = 0
        ' The report gets the dates and agent from the last search, with the ids converted to
        ' strings.
        Dim l_facturas As New frmImprimirReporteComisionesPorPagar(fInicial, fFinal, CStr(l_idCom), CStr(idUsuario))
        l_facturas.StartPosition = FormStartPosition.CenterScreen
        l_facturas.ShowDialog()
        l_facturas.Dispose()
        l_facturas = Nothing
        GC.Collect()
    End Sub


    Private Sub dgFacturas_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgFacturas.CellContentClick

        Dim i As Integer
        ' Only clicks in the first column react, and only on data rows; the header row has index
        ' -1.
        If e.ColumnIndex = 0 AndAlso e.RowIndex >= 0 Then
            i = e.RowIndex
            Dim file = CStr(sender.Rows(i).Cells("RutaXML").Value)
            ' Only the file's extension is replaced. For example, C:\xml\F1.xml becomes
            ' C:\xml\F1.pdf.
            file = IO.Path.ChangeExtension(file, ".pdf")
            ' The PDF is expected beside the XML with the same name; if it is not there, the user
            ' is told to print the invoice first.
            If IO.File.Exists(file) Then
                Process.Start(file)
            Else
                datos.ShowErrorMessage("Imprima la factura para generer el archivo pdf.", DatosEmpresa.Nombre)
            End If

        End If
    End Sub

    Private Sub btnPagos_Click(sender As Object, e As EventArgs) Handles btnPagos.Click

        ' There are three cases: nothing selected shows an error, one row opens a single-payment
        ' dialog, and several rows open the multiple-payment dialog.
        If dgFacturas.SelectedRows.Count = 0 Then
            datos.ShowErrorMessage("Debe seleccionar una Factura", DatosEmpresa.Nombre)
        ElseIf dgFacturas.SelectedRows.Count = 1 Then

            Dim Idx As String
            Idx = CStr(dgFacturas.SelectedCells.Item(1).RowIndex)
            Me.Refresh()
            ' When Nivel is "1" the row goes to frmPagosComisiones, otherwise to
            ' frmPagosComisiones2. Both get the agent name, the commission-invoice id and the
            ' commission amount as strings, and the grid is reloaded after the dialog closes.
            If dgFacturas.Rows(Idx).Cells("Nivel").Value = "1" Then
                Dim l_pagos = New frmPagosComisiones(CStr(dgFacturas.Rows(Idx).Cells("Comisionista").Value), CStr(dgFacturas.Rows(Idx).Cells("idFacturaComisionista").Value), CStr(dgFacturas.Rows(Idx).Cells("ImporteComision").Value))
                l_pagos.StartPosition = FormStartPosition.CenterScreen
                l_pagos.ShowDialog()
                l_pagos.Dispose()
                Me.btnBuscar.PerformClick()
            Else
                Dim l_pagos = New frmPagosComisiones2(CStr(dgFacturas.Rows(Idx).Cells("Comisionista").Value), CStr(dgFacturas.Rows(Idx).Cells("idFacturaComisionista").Value), CStr(dgFacturas.Rows(Idx).Cells("ImporteComision").Value))
                l_pagos.StartPosition = FormStartPosition.CenterScreen
                l_pagos.ShowDialog()
                l_pagos.Dispose()
                Me.btnBuscar.PerformClick()
            End If
        Else
            ' solo si son facturas de un comisionista
            If Me.cbComisionista.SelectedValue = 0 Then
                datos.ShowErrorMessage("Debe filtrar por solo un comisionista", DatosEmpresa.Nombre)
                Return
            End If

            ' These build parallel comma-separated lists, each ending in a comma. For example,
            ' rows with ids 5 and 8, commission 100 with 40 paid and commission 50 with nothing
            ' paid, give idFacCom "5,8,", Pendiente "60,50," and ImporteDisponible 110.
            Dim idFacCom As String = "", Nivel As String = "", lIdx As Integer, lFila As Integer
            Dim Pendiente As String = ""
            Dim ImporteDisponible As Double = 0
            ' Rows are read in SelectedRows order, so the ids, levels and pending amounts stay
            ' aligned by position.
            For lIdx = 0 To Me.dgFacturas.SelectedRows.Count - 1
                lFila = Me.dgFacturas.SelectedRows(lIdx).Index
                idFacCom = idFacCom & Me.dgFacturas.Rows(lFila).Cells("idFacturaComisionista").Value & ","
                Nivel = Nivel & Me.dgFacturas.Rows(lFila).Cells("Nivel").Value & ","
                Pendiente = Pendiente & (Me.dgFacturas.Rows(lFila).Cells("ImporteComision").Value - Me.dgFacturas.Rows(lFila).Cells("Pagado").Value) & ","
                ImporteDisponible = ImporteDisponible + Me.dgFacturas.Rows(lFila).Cells("ImporteComision").Value - Me.dgFacturas.Rows(lFila).Cells("Pagado").Value
            Next
            Me.Refresh()
            Dim l_pagos = New frmPagosComisionesMultiples(CStr(Me.cbComisionista.SelectedValue), idFacCom, Pendiente, CStr(ImporteDisponible), Nivel)
            l_pagos.StartPosition = FormStartPosition.CenterScreen
            l_pagos.ShowDialog()
            l_pagos.Dispose()
            Me.btnBuscar.PerformClick()
        End If

    End Sub

    ''' <summary>
    ''' The total is recalculated on every selection change as commission minus paid, summed over
    ''' the selected rows. For example, 100-40 plus 50-0 shows 110 formatted as currency.
    ''' </summary>
    Private Sub dgFacturas_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgFacturas.SelectionChanged
        Dim imp As Double = 0
        Dim row As DataGridViewRow
        For Each row In dgFacturas.SelectedRows
            imp = imp + (row.Cells("ImporteComision").Value - row.Cells("Pagado").Value)
        Next

        txtTotal.Text = Format(imp, "c")

    End Sub

    Private Sub dgFacturas_CellContentDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgFacturas.CellContentDoubleClick
        ' A double-click on any cell of a data row opens that invoice's detail, using idFactura
        ' converted to an integer.
        If (e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0) Then
            Dim i As Integer = e.RowIndex
            Dim idFac As String = sender.Rows(i).Cells("idFactura").Value
            Dim l_Fac As New frmBuscarFacturaDetalle33(CInt(idFac))
            l_Fac.StartPosition = FormStartPosition.CenterScreen
            l_Fac.ShowDialog()
            l_Fac.Dispose()
            l_Fac = Nothing
            GC.Collect()
        End If

    End Sub
End Class
