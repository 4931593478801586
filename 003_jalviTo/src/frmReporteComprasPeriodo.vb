' Lists the purchases in a date range for one document type and lets the user total, print, export
' or open them. Load fills the type list, sets the range from the first day of the current month
' to now, and clicks Search. Search runs a stored procedure into the grid and keeps its date and
' type values in form fields. Print later reads those fields, so it shows the last search rather
' than the current picker values. Clicking the first column opens a single purchase, with a PDF
' path under a per-month Compras folder.
Imports System.IO
Imports ClassDatos.datos
Imports System.Text

Public Class frmReporteComprasPeriodo
    ''' <summary>
    ''' Written only by btnBuscar_Click and read by btnImprimir_Click; they stay Nothing until a
    ''' search has run.
    ''' </summary>
    Dim fInicial, fFinal, TipoDoc As String
    Public Sub New()
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2
        InitializeComponent()
    End Sub
    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub frmReporteVentasPeriodo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        FillTipoDocumento(cbTipoDocumento)
        btnExport.Enabled = DatosUsuario.ExportarExcel
        ' Start of the default range is day 1 of the current month and year.
        dtpFechaInicial.Value = DateSerial(Year(Now), Month(Now), 1)
        dtpFechaFinal.Value = Now
        ' Running the search here fills the grid and the three fields before the user can press
        ' Print.
        btnBuscar.PerformClick()
    End Sub

    Private Sub btnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExport.Click
        ExportToXML(dgCompras)
    End Sub

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        Using cn As New SqlClient.SqlConnection(StringConection)
            Try
                btnBuscar.Cursor = Cursors.WaitCursor

                fInicial = FechaISO(dtpFechaInicial.Value.ToShortDateString)
                ' Passes the day after the chosen final date, so choosing the 15th sends the 16th
                ' and the range reaches past the whole final day.
                fFinal = FechaISO(DateAdd(DateInterval.Day, 1, dtpFechaFinal.Value).ToShortDateString)
                ' Throws if no type is selected; the Catch below turns that into a message.
                TipoDoc = cbTipoDocumento.SelectedValue.ToString

                Dim ssql As New StringBuilder
                ssql.Append("EXEC SPComprasPorFecha ")
                ssql.Append("@FechaInicial = '").Append(fInicial).Append("' ")
                ssql.Append(",@FechaFinal = '").Append(fFinal).Append("' ")
                ssql.Append(",@idProv = 0")
                ssql.Append(",@idEmpresa = ").Append(DatosEmpresa.idEmpresa)
                ' Single quotes are doubled because the type value is embedded inside a quoted SQL
                ' literal.
                ssql.Append(",@idTipoDocumento = '").Append(TipoDoc.Replace("'", "''")).Append("' ")

                dgCompras.DataSource = LoadDataSet(ssql.ToString, cn)
                dgCompras.Columns("ProveedorNombre").HeaderText = "Proveedor"
                dgCompras.Columns("idCompra").Visible = False
                dgCompras.Columns("idProveedor").Visible = False
                dgCompras.Columns("EmisorNombre").Visible = False
                ' Only Logotipo is tested with Contains. The other columns are indexed directly,
                ' so a missing one throws, and the remaining formatting is skipped through the
                ' Catch.
                If dgCompras.Columns.Contains("Logotipo") Then dgCompras.Columns("Logotipo").Visible = False
                dgCompras.Columns("FechaInicial").Visible = False
                dgCompras.Columns("FechaFinal").Visible = False
                dgCompras.Columns("FormaPago").Visible = False
                dgCompras.Columns("MetodoPago").Visible = False
                dgCompras.Columns("Observaciones").Visible = False
                dgCompras.Columns("RFC").Visible = False
                dgCompras.Columns("idusuario").Visible = False
                dgCompras.Columns("Estatus").Visible = False
                dgCompras.Columns("NombreCompleto").Visible = False
                dgCompras.Columns("ControlObra").Visible = False
                ' The Obra column stays visible unless the setting is exactly "0".
                If ContaConfiguracion.ControlObras = "0" Then
                    dgCompras.Columns("Obra").Visible = False
                End If

                dgCompras.Columns("SubTotal").DefaultCellStyle.Format = "c"
                dgCompras.Columns("Descuento").DefaultCellStyle.Format = "c"
                dgCompras.Columns("IVA").DefaultCellStyle.Format = "c"
                dgCompras.Columns("Total").DefaultCellStyle.Format = "c"

                dgCompras.Columns("SubTotal").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgCompras.Columns("Descuento").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgCompras.Columns("IVA").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgCompras.Columns("Total").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgCompras.Columns("Fecha").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                dgCompras.Columns("Numero").Width = 50
                dgCompras.Columns("ProveedorNombre").Width = 300
                dgCompras.Columns("TipoDocumento").Width = 100

                ' Clearing the selection raises SelectionChanged, which resets the total box to
                ' zero currency.
                dgCompras.ClearSelection()

                ssql = Nothing

            Catch ex As Exception
                ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                ' Restores the Hand cursor whether the search succeeded or failed.
                btnBuscar.Cursor = Cursors.Hand
            End Try

        End Using
    End Sub

    Private Sub btnImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprimir.Click
        ' Uses the values from the last search, not the pickers, so the report matches the grid.
        Dim infrmReporte As New frmImprimirReporteComprasPeriodo(fInicial, fFinal, TipoDoc)
        infrmReporte.StartPosition = FormStartPosition.CenterScreen
        infrmReporte.ShowDialog()
        infrmReporte.Dispose()
        infrmReporte = Nothing
        GC.Collect()
    End Sub

    Private Sub dgCompras_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgCompras.SelectionChanged
        Dim total As Double
        For Each row As DataGridViewRow In dgCompras.SelectedRows
            ' Sums the late-bound Total cells of the selected rows. For example, rows of 100 and
            ' 50 show 150 in currency format.
            total += row.Cells("Total").Value
        Next
        txtTotal.Text = Format(total, "c")
    End Sub


    Private Sub dgCompras_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgCompras.CellContentClick
        ' Reacts only to the first column and skips the header row, whose index is -1.
        If e.ColumnIndex = 0 AndAlso e.RowIndex >= 0 Then
            Dim RowIndex As Integer = e.RowIndex
            ' Here sender is the grid, accessed late-bound. The Folio value becomes the Serie part
            ' of the PDF file name.
            Dim Serie As String = sender.Rows(RowIndex).Cells("Folio").Value
            Dim idCompra As String = sender.Rows(RowIndex).Cells("idCompra").Value
            Dim Fecha As String = sender.Rows(RowIndex).Cells("Fecha").Value
            Dim RFCProveedor As String = sender.Rows(RowIndex).Cells("RFC").Value
            If Not String.IsNullOrEmpty(idCompra) Then
                Dim MesAnterior As String = fnMesActual(CDate(Fecha))
                ' The month folder must exist before a path inside it is handed to the print form.
                If Not Directory.Exists(RutaAplicacion & "Compras\" & MesAnterior) Then
                    Directory.CreateDirectory(RutaAplicacion & "Compras\" & MesAnterior)
                End If
                ' Builds a path of the form RutaAplicacion + "Compras\" + month folder + "\" + RFC
                ' + "_" + Folio + ".pdf".
                Dim PDFPath As String = RutaAplicacion & "Compras\" & MesAnterior & "\" & RFCProveedor & "_" & Serie & ".pdf"

                ' CInt converts the idCompra text, which was already checked as non-empty.
                Dim infrmReporte As New frmImprimirCompra(CInt(idCompra), PDFPath)
                infrmReporte.StartPosition = FormStartPosition.CenterScreen
                infrmReporte.ShowDialog()
                infrmReporte.Dispose()
                infrmReporte = Nothing
                GC.Collect()
            Else
                ShowErrorMessage("Debe seleccionar una compra.", DatosEmpresa.Nombre)
            End If
        End If
    End Sub

End Class
