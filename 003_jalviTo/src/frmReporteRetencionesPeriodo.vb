' Lists retention records for a date range and the current company, and lets the user export,
' print, open a record's PDF and total the selected amounts. On load the range runs from the first
' of the current month to one day after today, and a search runs at once. btnBuscar_Click runs the
' stored procedure, fills dgFacturas and keeps the converted dates in fInicial and fFinal.
' Imprimir reuses those fields, so it prints the last search, not what the date pickers show now.
Imports ClassDatos

Public Class frmReporteRetencionesPeriodo
    Private fInicial As String
    Private fFinal As String
    Private TipoDoc As String
    Private Comisionista As String
    Private FolioInicial As String
    Private FolioFinal As String


    Public Sub New()

        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2

        ' This call is required by Designer.
        InitializeComponent()
    End Sub
    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub
    Private Sub frmReporteVentasPeriodo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' If today is the 17th, the range starts on the 1st and ends on the 18th.
        dtpFechaInicial.Value = DateSerial(Year(Now), Month(Now), 1)
        dtpFechaFinal.Value = DateAdd(DateInterval.Day, 1, Now)
        'Revisa si puede exportar al excel
        btnExport.Enabled = DatosUsuario.ExportarExcel
        ' Runs the search straight away, which fills the grid and sets fInicial and fFinal before
        ' Imprimir can use them.
        Me.btnBuscar.PerformClick()
    End Sub
    Private Sub btnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExport.Click
        ExportToXML(dgFacturas)
    End Sub
    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        Using cn As New SqlClient.SqlConnection(StringConection)
            Try
                Me.btnBuscar.Cursor = Cursors.WaitCursor
                ' ToShortDateString drops the time, so only the day part reaches FechaISO.
                fInicial = FechaISO(Me.dtpFechaInicial.Value.ToShortDateString)
                fFinal = FechaISO(Me.dtpFechaFinal.Value.ToShortDateString)

                Dim sql As New Text.StringBuilder
                ' The command is built as text: both dates are quoted, and idEmpresa is appended
                ' without quotes.
                sql.Append("EXEC SPRetencionesPorFecha ")
                sql.Append("@FechaInicial = '")
                sql.Append(fInicial).Append("' ")
                sql.Append(",@FechaFinal = '")
                sql.Append(fFinal).Append("' ")
                sql.Append(",@idEmpresa = ")
                sql.Append(DatosEmpresa.idEmpresa)

                Me.dgFacturas.DataSource = datos.LoadDataSet(sql.ToString, cn)
                ' Columns are looked up by name, so these lines depend on the procedure returning
                ' each of these columns; any error is caught below.
                dgFacturas.Columns("idCFDIRetencion").Visible = False
                dgFacturas.Columns("idEmpresa").Visible = False
                dgFacturas.Columns("SelloDigital").Visible = False
                dgFacturas.Columns("FechaInicial").Visible = False
                dgFacturas.Columns("fechaFinal").Visible = False
                dgFacturas.Columns("NumeroCertificado").Visible = False
                dgFacturas.Columns("Certificado").Visible = False
                dgFacturas.Columns("RutaCertificado").Visible = False
                dgFacturas.Columns("RutaXML").Visible = False
                ' "c" formats the amount as currency in the current culture.
                dgFacturas.Columns("MontoTotalOperacion").DefaultCellStyle.Format = "c"
                dgFacturas.Columns("FechaExpedicion").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                dgFacturas.Columns("MontoTotalOperacion").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                ' Clearing the selection raises SelectionChanged, which resets txtTotal to zero
                ' for the new results.
                dgFacturas.ClearSelection()
                sql = Nothing
            Catch ex As Exception
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                ' Runs on success and on error, so the button never keeps the wait cursor.
                Me.btnBuscar.Cursor = Cursors.Hand
            End Try
        End Using
    End Sub
    Private Sub btnImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprimir.Click
        Dim frm As New frmImprimirReporteRetencionesPeriodo(fInicial, fFinal)
        frm.StartPosition = FormStartPosition.CenterScreen
        frm.ShowDialog()
        frm.Dispose()
        frm = Nothing
        System.GC.Collect()
    End Sub
    Private Sub dgFacturas_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgFacturas.CellContentClick
        ' Responds only to the first column, and RowIndex -1 (the header) is excluded.
        If e.ColumnIndex = 0 AndAlso e.RowIndex >= 0 Then
            Dim row As Integer = e.RowIndex
            Dim files As String = sender.Rows(row).Cells("RutaXML").Value
            ' The PDF is looked for beside the XML: only the extension becomes .pdf.
            files = IO.Path.ChangeExtension(files, ".pdf")
            If System.IO.File.Exists(files) Then
                System.Diagnostics.Process.Start(files)
            Else
                ' With no PDF beside the XML, the record is shown by its id, and the user is then
                ' told to print it to create the PDF.
                Dim id As String = sender.Rows(row).Cells("idCFDIRetencion").Value
                Dim frm As New frmVisualizarFactura(CInt(id))
                frm.StartPosition = FormStartPosition.CenterScreen
                frm.ShowDialog()
                frm.Dispose()
                frm = Nothing
                System.GC.Collect()
                datos.ShowErrorMessage("Imprima la constancia para generer el archivo pdf.", DatosEmpresa.Nombre)
            End If
        End If
    End Sub

    Private Sub dgFacturas_SelectionChanged(sender As Object, e As System.EventArgs) Handles dgFacturas.SelectionChanged
        Dim total As Double

        For Each row As DataGridViewRow In dgFacturas.SelectedRows
            ' Amounts of all selected rows are added; rows 100 and 250.50 show 350.50 as currency.
            total += row.Cells("MontoTotalOperacion").Value
        Next

        txtTotal.Text = Format(total, "c")
    End Sub
End Class
