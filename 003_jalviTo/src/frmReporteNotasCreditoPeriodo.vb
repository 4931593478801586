' Shows a period report of credit notes, filtered by date range, document type, commission agent,
' folio range and payment terms, in the grid dgFacturas. Loading the form fills the filter combos,
' sets the dates and runs a search. The search calls the stored procedure SPNotasCreditoPorFecha,
' binds the result and then lays out the grid columns by name. Each search saves its filters in
' private fields, and printing reuses them. Clicking a row opens the invoice PDF or a viewer, and
' changing the selection updates a running total.
Option Explicit On

Imports System.Text
Imports Telerik.WinControls
Imports ClassDatos


Public Class frmReporteNotasCreditoPeriodo
    ''' <summary>
    ''' These filter fields are written only by btnBuscar_Click and read by btnImprimir_Click, so a
    ''' printout repeats the last search rather than whatever the controls show now.
    ''' </summary>
    Private fInicial As String
    Private fFinal As String
    Private TipoDoc As String
    Private Comisionista As String
    Private FolioInicial As String
    Private FolioFinal As String


    Public Sub New()
        ' The Telerik rounded shape and the gray 2-pixel border are set before InitializeComponent
        ' builds the controls.
        Shape = New RoundRectShape(12)
        BorderColor = Color.Gray
        BorderWidth = 2
        InitializeComponent()
    End Sub

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub frmReporteVentasPeriodo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Export is available only when the current user's ExportarExcel flag allows it.
        Me.btnExport.Enabled = DatosUsuario.ExportarExcel

        ' The combos must be filled before the search below, because the search reads their
        ' SelectedValue.
        FillTipoDocumento(cbTipoDocumento)
        FillComisionista(cbComisionista)
        FillCondicionesPago(cbCondicionesPago)

        ' The default range runs from the first of the current month to now; opened on the 17th,
        ' it covers the 1st through the 17th.
        dtpFechaInicial.Value = DateSerial(Year(Microsoft.VisualBasic.Now()), Month(Microsoft.VisualBasic.Now()), 1)
        dtpFechaFinal.Value = Microsoft.VisualBasic.Now()

        ' Runs a search straight away, so the grid already holds this month's credit notes when
        ' the form opens.
        btnBuscar.PerformClick()
    End Sub

    Private Sub btnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExport.Click
        ExportToXML(dgFacturas)
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        Using acceso = New SqlClient.SqlConnection(StringConection)
            Try
                ' The Finally block restores the hand cursor even when the query or the grid setup
                ' throws.
                btnBuscar.Cursor = Cursors.WaitCursor

                ' Each date is reduced to its short date string before FechaISO converts it, so
                ' any time of day is dropped.
                fInicial = FechaISO(dtpFechaInicial.Value.ToShortDateString)
                fFinal = FechaISO(dtpFechaFinal.Value.ToShortDateString)

                TipoDoc = CType(cbTipoDocumento.SelectedValue, String)
                Comisionista = CType(cbComisionista.SelectedValue, String)
                ' An empty folio box widens the range to "0" through "99999999", so that bound
                ' does not filter; typed text is passed on unchanged as a string.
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
                Using cmd As New SqlClient.SqlCommand("SPNotasCreditoPorFecha", acceso)
                    cmd.CommandType = CommandType.StoredProcedure
                    ' If(x, "") sends an empty string when a value is Nothing, for example when no
                    ' combo item is selected. Payment terms send DBNull instead.
                    cmd.Parameters.AddWithValue("@FechaInicial", If(fInicial, ""))
                    cmd.Parameters.AddWithValue("@FechaFinal", If(fFinal, ""))
                    cmd.Parameters.AddWithValue("@idEmpresa", DatosEmpresa.idEmpresa)
                    cmd.Parameters.AddWithValue("@idTipoDocumento", If(TipoDoc, ""))
                    cmd.Parameters.AddWithValue("@idComisionista", If(Comisionista, ""))
                    cmd.Parameters.AddWithValue("@FolioInicial", FolioInicial)
                    cmd.Parameters.AddWithValue("@FolioFinal", FolioFinal)
                    cmd.Parameters.AddWithValue("@idCondicionesPago", If(cbCondicionesPago.SelectedValue, DBNull.Value))
                    Dim tabla As New DataTable
                    Using da As New SqlClient.SqlDataAdapter(cmd)
                        da.Fill(tabla)
                    End Using
                    ' The columns below are looked up by the names the procedure returns, so any
                    ' name missing from its result set makes this setup fail into the Catch.
                    dgFacturas.DataSource = tabla
                End Using

                dgFacturas.Columns("TipoDocumento").HeaderText = "Tipo"
                dgFacturas.Columns("ClienteNombre").HeaderText = "Cliente"
                dgFacturas.Columns("SubTotalAntesDescuento").HeaderText = "Sub Total"
                dgFacturas.Columns("ImporteDescuento").HeaderText = "Desc."
                dgFacturas.Columns("ImporteIVA").HeaderText = "IVA"
                dgFacturas.Columns("ImporteISR").HeaderText = "Ret ISR"
                dgFacturas.Columns("ImporteRetIVA").HeaderText = "Ret IVA"
                dgFacturas.Columns("ImporteIEPS").HeaderText = "IEPS"
                dgFacturas.Columns("ImporteISSH").HeaderText = "ISH"

                ' The hidden columns stay bound because the cell-click handler reads RutaXML and
                ' idFactura from them.
                dgFacturas.Columns("idFactura").Visible = False
                dgFacturas.Columns("idUsuario").Visible = False
                dgFacturas.Columns("EmisorNombre").Visible = False
                dgFacturas.Columns("FechaInicial").Visible = False
                dgFacturas.Columns("fechaFinal").Visible = False
                dgFacturas.Columns("FechaSAT").Visible = False
                dgFacturas.Columns("RutaXML").Visible = False

                ' The "c" format displays these amounts as currency in the current culture.
                dgFacturas.Columns("SubTotalAntesDescuento").DefaultCellStyle.Format = "c"
                dgFacturas.Columns("ImporteDescuento").DefaultCellStyle.Format = "c"
                dgFacturas.Columns("ImporteIVA").DefaultCellStyle.Format = "c"
                dgFacturas.Columns("SubTotal").DefaultCellStyle.Format = "c"
                dgFacturas.Columns("Total").DefaultCellStyle.Format = "c"

                dgFacturas.Columns("ImporteISR").DefaultCellStyle.Format = "c"
                dgFacturas.Columns("ImporteRetIVA").DefaultCellStyle.Format = "c"
                dgFacturas.Columns("ImporteIEPS").DefaultCellStyle.Format = "c"
                dgFacturas.Columns("ImporteISSH").DefaultCellStyle.Format = "c"

                dgFacturas.Columns("SubTotalAntesDescuento").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgFacturas.Columns("ImporteDescuento").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgFacturas.Columns("ImporteIVA").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

                dgFacturas.Columns("Fecha").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                dgFacturas.Columns("SubTotal").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgFacturas.Columns("Total").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

                dgFacturas.Columns("ImporteISR").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgFacturas.Columns("ImporteRetIVA").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgFacturas.Columns("ImporteIEPS").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgFacturas.Columns("ImporteISSH").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

                dgFacturas.Columns("Folio").Width = 50
                dgFacturas.Columns("Serie").Width = 50
                dgFacturas.Columns("SubTotalAntesDescuento").Width = 65
                dgFacturas.Columns("ImporteDescuento").Width = 65
                dgFacturas.Columns("ImporteIVA").Width = 65
                dgFacturas.Columns("ImporteISR").Width = 65
                dgFacturas.Columns("ImporteRetIVA").Width = 65
                dgFacturas.Columns("ImporteIEPS").Width = 65
                dgFacturas.Columns("ImporteISSH").Width = 65
                dgFacturas.Columns("TipoDocumento").Width = 100
                dgFacturas.Columns("ClienteNombre").Width = 300

                ' Clearing the selection leaves no rows selected, so the selection total starts
                ' over after each search.
                dgFacturas.ClearSelection()
            Catch ex As Exception
                ' Any failure in the query or the column setup is reported through
                ' datos.ShowErrorMessage, with the company name passed as the second argument.
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                btnBuscar.Cursor = Cursors.Hand
            End Try
        End Using
    End Sub

    Private Sub btnImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprimir.Click
        ' The saved filters come from the last search, but payment terms are read from the combo
        ' at print time.
        Dim f As New frmImprimirReporteNotasCreditoPeriodo(fInicial, fFinal, TipoDoc, Comisionista, FolioInicial, FolioFinal, CType(cbCondicionesPago.SelectedValue, String))
        f.StartPosition = FormStartPosition.CenterScreen
        f.ShowDialog()
        ' The dialog is disposed once it closes, so its resources are freed before the next print.
        f.Dispose()
        f = Nothing
        GC.Collect()
    End Sub

    Private Sub dgFacturas_CellContentClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles dgFacturas.CellContentClick
        ' Only clicks in column 0 act, and only on data rows; a RowIndex of -1 is the header.
        If e.ColumnIndex = 0 AndAlso e.RowIndex >= 0 Then
            Dim index = e.RowIndex
            Dim xmlFile = CType(sender.Rows(index).Cells("RutaXML").Value, String)
            ' The PDF is expected beside the XML under the same name, so C:\docs\A12.xml becomes
            ' C:\docs\A12.pdf.
            xmlFile = System.IO.Path.ChangeExtension(xmlFile, "pdf")
            If System.IO.File.Exists(xmlFile) Then
                ' Process.Start opens the PDF in whatever program the system associates with that
                ' file type.
                Process.Start(xmlFile)
            Else
                Dim noFactura = CType(sender.Rows(index).Cells("idFactura").Value, String)
                ' With no PDF present, the invoice is shown in frmVisualizarFactura using its
                ' idFactura. The message below appears only after that viewer closes.
                Dim f As New frmVisualizarFactura(CInt(noFactura))
                f.StartPosition = FormStartPosition.CenterScreen
                f.ShowDialog()
                f.Dispose()
                f = Nothing
                GC.Collect()

                datos.ShowErrorMessage("Imprima la factura para generer el archivo pdf.", DatosEmpresa.Nombre)
            End If
        End If
    End Sub

    Private Sub dgFacturas_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgFacturas.SelectionChanged
        ' Sums the Total cell of every selected row into a Double, then shows it as currency. With
        ' no rows selected, it shows zero.
        Dim Total As Double
        For Each row As DataGridViewRow In dgFacturas.SelectedRows
            Total += row.Cells("Total").Value
        Next
        txtTotal.Text = Format(Total, "c")
    End Sub

End Class
