' Lists purchases with Total, Pagado and Saldo columns for a date range, document type and user,
' loaded from the stored procedure SPComprasPorPagar into dgComprasPagar. On load, the form
' applies user permissions, fills the filter combos and runs the search once. The search stores
' its filter values in form fields, and the print button reuses those fields. The payment button
' opens a single or multiple payment dialog and then searches again. Clicking the first grid
' column opens a purchase print with a PDF path, Ctrl+T sends the selected ids to a
' change-expense-type form, and btnSubFamilia colors overdue rows.
Imports System.Data.SqlClient
Imports ClassDatos.datos
Imports System.IO

Public Class frmReporteComprasPorPagar

    ''' <summary>
    ''' These four fields keep the filters of the last search. btnImprimir reads them rather than
    ''' the current control values, so they stay Nothing until a search has got past their
    ''' assignment.
    ''' </summary>
    Dim fInicial As String
    Dim fFinal As String
    Dim TipoDoc As String
    Dim USU As String

    Public Sub New()
        ' The rounded shape and border are set before InitializeComponent runs.
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        BorderColor = Color.Gray
        BorderWidth = 2
        InitializeComponent()
    End Sub
    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub frmReporteVentasPeriodo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        btnPagos.Visible = DatosUsuario.CapturaPagosCobros
        btnExport.Enabled = DatosUsuario.ExportarExcel
        ' The combos are filled before the PerformClick below because the search reads their
        ' SelectedValue.
        FillTipoDocumento(cbTipoDocumento)
        FillUsuarios(cbUsuario)

        ' By default the range runs from one month ago to now.
        dtpFechaInicial.Value = Now.AddMonths(-1)
        dtpFechaFinal.Value = Now

        btnBuscar.PerformClick()

    End Sub

    Private Sub btnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExport.Click
        ExportToXML(dgComprasPagar)
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click

        Using cnn As New SqlConnection(StringConection)
            Try

                btnBuscar.Cursor = Cursors.WaitCursor

                ' ToShortDateString drops the time part before FechaISO formats the date.
                fInicial = FechaISO(dtpFechaInicial.Value.ToShortDateString)
                ' The final date is sent as the following day, e.g. a chosen end of the 10th is
                ' passed as the 11th. This way the whole last day falls before the bound.
                fFinal = FechaISO(DateAdd(DateInterval.Day, 1, dtpFechaFinal.Value).ToShortDateString)
                ' If no document type is selected, SelectedValue is Nothing and ToString throws.
                ' The Catch below turns that into a message.
                TipoDoc = cbTipoDocumento.SelectedValue.ToString
                USU = cbUsuario.SelectedValue

                Dim dtCompras As New DataTable
                Using cmd As New SqlCommand("SPComprasPorPagar", cnn)
                    cmd.CommandType = CommandType.StoredProcedure
                    cmd.Parameters.AddWithValue("@FechaInicial", fInicial)
                    cmd.Parameters.AddWithValue("@FechaFinal", fFinal)
                    cmd.Parameters.AddWithValue("@idEmpresa", DatosEmpresa.idEmpresa)
                    cmd.Parameters.AddWithValue("@idTipoDocumento", TipoDoc)
                    cmd.Parameters.AddWithValue("@idUsuario", USU)
                    Using da As New SqlDataAdapter(cmd)
                        da.Fill(dtCompras)
                    End Using
                End Using

                ' Rebinding replaces the rows and columns, so every column lookup below runs again
                ' on each search. Only Logotipo is checked with Contains; a missing column under
                ' any other name raises an error that the Catch reports, and the remaining layout
                ' steps are skipped.
                dgComprasPagar.DataSource = dtCompras
                dgComprasPagar.Columns("Nombre").HeaderText = "Proveedor"
                If dgComprasPagar.Columns.Contains("Logotipo") Then dgComprasPagar.Columns("Logotipo").Visible = False
                dgComprasPagar.Columns("EmisorNombre").Visible = False
                dgComprasPagar.Columns("MetodoPago").Visible = False
                dgComprasPagar.Columns("FormaPago").Visible = False
                dgComprasPagar.Columns("idCompra").Visible = False
                dgComprasPagar.Columns("FechaInicial").Visible = False
                dgComprasPagar.Columns("FechaFinal").Visible = False
                dgComprasPagar.Columns("RFC").Visible = False
                dgComprasPagar.Columns("ControlObra").Visible = False
                ' The Obra column stays visible unless ContaConfiguracion.ControlObras is exactly
                ' "0".
                If (ContaConfiguracion.ControlObras = "0") Then
                    dgComprasPagar.Columns("Obra").Visible = False
                End If

                dgComprasPagar.Columns("Total").DefaultCellStyle.Format = "c"
                dgComprasPagar.Columns("Pagado").DefaultCellStyle.Format = "c"
                dgComprasPagar.Columns("Saldo").DefaultCellStyle.Format = "c"

                dgComprasPagar.Columns("Total").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgComprasPagar.Columns("Pagado").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgComprasPagar.Columns("Saldo").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgComprasPagar.Columns("Dias").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                dgComprasPagar.Columns("Fecha").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

                dgComprasPagar.Columns("Dias").Width = 50
                dgComprasPagar.Columns("Nombre").Width = 300
                dgComprasPagar.Columns("Folio").Width = 50
                dgComprasPagar.Columns("TipoDocumento").Width = 200

                ' Clearing the selection raises SelectionChanged, which resets txtTotal to zero.
                dgComprasPagar.ClearSelection()

            Catch ex As Exception
                ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                ' The Finally block restores the hand cursor whether the search succeeded or
                ' failed.
                btnBuscar.Cursor = Cursors.Hand
            End Try
        End Using
    End Sub

    Private Sub btnImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprimir.Click
        ' The dialog gets the filters of the last search, not whatever the pickers show now.
        Dim oForm As New frmImprimirReporteComprasPorPagar(fInicial, fFinal, TipoDoc, USU)
        oForm.StartPosition = FormStartPosition.CenterScreen
        oForm.ShowDialog()
        oForm.Dispose()
        oForm = Nothing
        GC.Collect()
    End Sub

    Private Sub btnPagos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPagos.Click
        ' The branch is chosen by how many rows are selected: none shows an error, one opens
        ' frmPagos, and several open frmPagosMultiples.
        If dgComprasPagar.SelectedRows.Count = 0 Then
            ShowErrorMessage("Debe seleccionar una Compra", DatosEmpresa.Nombre)
        ElseIf dgComprasPagar.SelectedRows.Count = 1 Then
            ' The row index comes from the second selected cell, held as a String and converted
            ' back with CInt.
            Dim idRegPanel As String = dgComprasPagar.SelectedCells(1).RowIndex
            Me.Refresh()
            Dim oForm As New frmPagos(dgComprasPagar.Rows(CInt(idRegPanel)).Cells("Nombre").Value, dgComprasPagar.Rows(CInt(idRegPanel)).Cells("idCompra").Value, dgComprasPagar.Rows(CInt(idRegPanel)).Cells("Total").Value, dgComprasPagar.Rows(CInt(idRegPanel)).Cells("RFC").Value)
            oForm.StartPosition = FormStartPosition.CenterScreen
            oForm.ShowDialog()
            ' Searching again after the dialog closes reloads Pagado and Saldo for the updated
            ' purchases.
            btnBuscar.PerformClick()
        Else

            ' This branch builds comma-terminated lists. For example, rows with idCompra 5 and 9
            ' and Saldo 100 and 50 give "5,9,", "100,50," and a Total of 150. The order follows
            ' SelectedRows, not grid order.
            Dim Row As Integer
            Dim idRegPanel As String = ""
            Dim pagos As String = ""
            Dim Total As Double = 0

            For i = 0 To dgComprasPagar.SelectedRows.Count - 1
                Row = dgComprasPagar.SelectedRows.Item(i).Index
                idRegPanel = idRegPanel & dgComprasPagar.Rows(Row).Cells("idCompra").Value & ","
                pagos = pagos & dgComprasPagar.Rows(Row).Cells("Saldo").Value & ","
                Total = Total + CDbl(dgComprasPagar.Rows(Row).Cells("Saldo").Value)
            Next

            ' Supplier name and RFC are taken from a single selected row, even when several rows
            ' from different suppliers are selected.
            Dim idRow As String = dgComprasPagar.SelectedCells(1).RowIndex
            Me.Refresh()
            Dim oForm As New frmPagosMultiples(idRegPanel, pagos, Total, dgComprasPagar.Rows(CInt(idRow)).Cells("Nombre").Value, dgComprasPagar.Rows(CInt(idRow)).Cells("RFC").Value)
            oForm.StartPosition = FormStartPosition.CenterScreen
            oForm.ShowDialog()
            btnBuscar.PerformClick()
        End If


    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' Checking the box widens the start date to 100 years back and hides both pickers. The
        ' final date keeps its value, and a search runs either way.
        If sender.checked Then
            dtpFechaInicial.Value = Now.AddYears(-100)
            dtpFechaInicial.Visible = False
            dtpFechaFinal.Visible = False
        Else
            dtpFechaInicial.Value = Now.AddMonths(-1)
            dtpFechaInicial.Visible = True
            dtpFechaFinal.Visible = True
        End If
        btnBuscar.PerformClick()
    End Sub

    Private Sub dgComprasPagar_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgComprasPagar.SelectionChanged

        ' This sums Total, not Saldo, over the selected rows. Each cell Object is added to a
        ' Double through late binding.
        Dim tot As Double
        For Each Row As DataGridViewRow In dgComprasPagar.SelectedRows
            tot += Row.Cells("Total").Value
        Next
        txtTotal.Text = Format(tot, "c")
    End Sub

    Private Sub dgComprasPagar_CellContentClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgComprasPagar.CellContentClick
        ' Only clicks on column 0 act, and a RowIndex of -1 (the header) is excluded.
        If e.ColumnIndex = 0 AndAlso e.RowIndex >= 0 Then

            Dim idRow As Integer = e.RowIndex
            Dim Folio As String = sender.Rows(idRow).Cells("Folio").Value
            Dim idCompra As String = sender.Rows(idRow).Cells("idCompra").Value
            Dim Fecha As String = sender.Rows(idRow).Cells("Fecha").Value
            Dim RFC As String = sender.Rows(idRow).Cells("RFC").Value

            If Not String.IsNullOrEmpty(idCompra) Then
                ' The PDF path is RutaAplicacion & "Compras\" & the month from fnMesActual & "\" &
                ' RFC_Folio.pdf. The month folder is created if it is missing, and Fecha must be a
                ' string CDate can parse.
                Dim MES As String = fnMesActual(CDate(Fecha))
                If Not Directory.Exists(RutaAplicacion & "Compras\" & MES) Then Directory.CreateDirectory(RutaAplicacion & "Compras\" & MES)
                Dim RepositorioXML As String = RutaAplicacion & "Compras\" & MES & "\" & RFC & "_" & Folio & ".pdf"
                Dim oform As New frmImprimirCompra(CInt(idCompra), RepositorioXML)
                oform.StartPosition = FormStartPosition.CenterScreen
                oform.ShowDialog()
                oform.Dispose()
                oform = Nothing
                GC.Collect()
            Else
                ShowErrorMessage("Debe seleccionar una compra.", DatosEmpresa.Nombre)
            End If
        End If
    End Sub

    Private Sub btnSubFamilia_Click(sender As Object, e As EventArgs) Handles btnSubFamilia.Click
        ' A row is red when Vencimiento is earlier than the current time and white when it is
        ' later or null. Rows created by a later search are not colored until the button is
        ' pressed again.
        For Each Row As DataGridViewRow In dgComprasPagar.Rows
            If Not IsDBNull(Row.Cells("Vencimiento").Value) Then
                If CDate(Row.Cells("Vencimiento").Value) < Now Then Row.DefaultCellStyle.BackColor = Color.Red Else Row.DefaultCellStyle.BackColor = Color.White
            Else
                Row.DefaultCellStyle.BackColor = Color.White
            End If
        Next
    End Sub

    Private Sub dgComprasPagar_KeyUp(sender As Object, e As KeyEventArgs) Handles dgComprasPagar.KeyUp

        ' The ids are formatted as a parenthesized list. For ids 5 and 9 the string grows to
        ' "(,5,9,)", and the two Replace calls turn it into "(5,9)". A single id 5 gives "(5)".
        If e.KeyData = (Keys.Control Or Keys.T) Then
            Dim idCompras As String = ""
            Dim Compras As New List(Of Integer)
            For Each itm As DataGridViewRow In dgComprasPagar.SelectedRows
                Dim idCompra As Integer = itm.Cells("idCompra").Value
                Compras.Add(idCompra)
            Next
            If Compras.Count > 0 Then
                idCompras = "("
                For i As Integer = 0 To Compras.Count - 1
                    idCompras += "," & Compras(i).ToString
                Next
                idCompras = idCompras & ",)"
                idCompras = idCompras.Replace("(,", "(").Replace(",)", ")")
            End If

            ' The string stays empty only when no rows are selected.
            If idCompras = "" Then
                ShowErrorMessage("Debe seleccionar una Compra", DatosEmpresa.Nombre)
                Exit Sub
            End If

            Dim oForm As New frmCambiarTipoGasto(idCompras)
            oForm.StartPosition = FormStartPosition.CenterScreen
            oForm.ShowDialog()
            oForm.Dispose()
            oForm = Nothing
            GC.Collect()
        End If
    End Sub


End Class
