' Lists canceled retention documents for a date range and the current company, and shows them in a
' grid with its internal columns hidden. On load, the form sets a default range and runs the
' search. The search stores the ISO dates in fInicial and fFinal. The print button passes those
' stored values on, so printing uses the last search, not the current pickers. Clicking the first
' grid column opens the PDF stored beside the row's XML, or a viewer form if that PDF is missing.
' Selecting rows sums their operation totals into a text box.
Imports System.Data.SqlClient
Public Class frmReporteRetencionesCanceladasPeriodo
    ''' <summary>
    ''' fInicial and fFinal are written only by the search handler and stay empty until a search has
    ''' run.
    ''' </summary>
    Dim fInicial As String
    Dim fFinal As String

    Dim TipoDoc As String
    Dim Comisionista As String
    Dim FolioInicial As String
    Dim FolioFinal As String


    Public Sub New()
        MyBase.New()
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2
        InitializeComponent()
    End Sub
    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub frmReporteVentasPeriodo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The default range runs from the first day of the current month to one day after now. For
        ' example, on 15 March it is 1 March to 16 March, so the whole current day falls before
        ' the end date.
        dtpFechaInicial.Value = DateSerial(Year(Now), Month(Now), 1)
        dtpFechaFinal.Value = DateAdd(DateInterval.Day, 1, Now)
        btnExport.Enabled = DatosUsuario.ExportarExcel
        ' Triggering the search here fills the grid as the form opens and also sets the dates used
        ' for printing.
        Me.btnBuscar.PerformClick()
    End Sub

    Private Sub btnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExport.Click
        ExportToXML(dgFacturas)
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        Using cnx As New SqlConnection(StringConection)
            Try
                btnBuscar.Cursor = Cursors.WaitCursor
                ' Only the date part is kept: each picker value becomes a short date string, which
                ' FechaISO converts before it is quoted into the procedure call.
                fInicial = FechaISO(dtpFechaInicial.Value.ToShortDateString)
                fFinal = FechaISO(dtpFechaFinal.Value.ToShortDateString)
                Dim sSQL As New Text.StringBuilder
                sSQL.Append("EXEC SPRetencionesCanceladasPorFecha ")
                sSQL.Append("@FechaInicial = '")
                sSQL.Append(fInicial).Append("' ")
                sSQL.Append(",@FechaFinal = '")
                sSQL.Append(fFinal).Append("' ")
                sSQL.Append(",@idEmpresa = ")
                sSQL.Append(DatosEmpresa.idEmpresa)
                ' Every column named below must exist in the result set. A missing name throws, so
                ' the remaining formatting steps are skipped and the error message is shown.
                dgFacturas.DataSource = datos.LoadDataSet(sSQL.ToString, cnx)
                dgFacturas.Columns("idCFDIRetencion").Visible = False
                dgFacturas.Columns("idEmpresa").Visible = False
                dgFacturas.Columns("SelloDigital").Visible = False
                dgFacturas.Columns("FechaInicial").Visible = False
                dgFacturas.Columns("fechaFinal").Visible = False
                dgFacturas.Columns("NumeroCertificado").Visible = False
                dgFacturas.Columns("Certificado").Visible = False
                dgFacturas.Columns("RutaCertificado").Visible = False
                dgFacturas.Columns("RutaXML").Visible = False
                dgFacturas.Columns("MontoTotalOperacion").DefaultCellStyle.Format = "c"
                dgFacturas.Columns("FechaExpedicion").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                dgFacturas.Columns("MontoTotalOperacion").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                ' No row starts selected, so the summed total covers no rows until the user
                ' selects some.
                dgFacturas.ClearSelection()
                sSQL = Nothing
            Catch ex As Exception
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                ' The hand cursor is restored whether the query succeeded or failed.
                btnBuscar.Cursor = Cursors.Hand
            End Try
        End Using
    End Sub

    Private Sub btnImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprimir.Click
        Dim frm As New frmImprimirReporteRetencionesCanceladasPeriodo(fInicial, fFinal)
        frm.StartPosition = FormStartPosition.CenterScreen
        frm.ShowDialog()
        frm.Dispose()
        frm = Nothing
        GC.Collect()
    End Sub

    Private Sub dgFacturas_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgFacturas.CellContentClick

        ' Header clicks report a row index of -1 and are ignored.
        If e.RowIndex < 0 Then Exit Sub
        If e.ColumnIndex = 0 Then
            Dim indice As Integer = e.RowIndex
            Dim RutaXML As String = sender.Rows(indice).Cells("RutaXML").Value
            ' The PDF path is built from the XML path by changing only its extension to "pdf",
            ' for example C:\CFDI\A1.xml becomes C:\CFDI\A1.pdf.
            RutaXML = System.IO.Path.ChangeExtension(RutaXML, "pdf")

            ' An existing PDF opens with the shell's default program. Otherwise the viewer form is
            ' shown, followed by a message asking the user to print the document.
            If System.IO.File.Exists(RutaXML) Then
                Diagnostics.Process.Start(RutaXML)
            Else
                ' The id comes from the hidden idCFDIRetencion column, which stays in the row data
                ' even though it is not displayed.
                Dim idMov As String = sender.Rows(indice).Cells("idCFDIRetencion").Value
                Dim frm As New frmVisualizarFactura(idMov)
                frm.StartPosition = FormStartPosition.CenterScreen
                frm.ShowDialog()
                frm.Dispose()
                frm = Nothing
                GC.Collect()
                datos.ShowErrorMessage("Imprima la constancia para generer el archivo pdf.", DatosEmpresa.Nombre)
            End If
        End If

        If e.ColumnIndex = 1 Then
            Dim indice As Integer = e.RowIndex
            Dim uuid As String = sender.Rows(indice).Cells("UUID").Value
            ' An empty UUID means the document is not stamped.
            If Not uuid = "" Then
                Dim xml As String = sender.Rows(indice).Cells("RutaXML").Value
            Else
                datos.ShowErrorMessage("Documento no timbrado.", DatosEmpresa.Nombre)
            End If
        End If
    End Sub

    Private Sub dgFacturas_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgFacturas.SelectionChanged
        Dim dRow As DataGridViewRow
        Dim Total As Double
        ' Each cell value is converted to Double as it is added. For example, selected rows of 100
        ' and 250.5 give 350.5, which is then shown in currency format.
        For Each dRow In dgFacturas.SelectedRows
            Total = Total + dRow.Cells("MontoTotalOperacion").Value
        Next
        txtTotal.Text = Format(Total, "c")
    End Sub


End Class
