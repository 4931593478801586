' Lists paid commissions for a date range and a chosen commissionist by running a stored procedure
' and binding its result to the grid. The grid's selection keeps a running currency total, and a
' click in its first column opens the PDF stored beside the row's XML path. Load sets the range to
' the first of the current month through now and fires the search at once. The search stores the
' filters it used in fields, and printing reads those fields rather than the pickers, so the
' search must run before printing.
Imports ClassDatos

Public Class frmReporteComisionesPagadas
    ''' <summary>
    ''' The date, commissionist and user filters that the search used last; they change only when a
    ''' search runs.
    ''' </summary>
    Private fInicial As String
    Private fFinal As String
    Private TipoDoc As String
    Private l_idCom As Integer

    Public Sub New()
        ' The rounded shape with radius 12 and the gray border are set before the designer
        ' controls are built.
        Shape = New Telerik.WinControls.RoundRectShape(12)
        BorderColor = Color.Gray
        BorderWidth = 2
        InitializeComponent()
    End Sub

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub frmReporteVentasPeriodo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.btnExport.Enabled = DatosUsuario.ExportarExcel

        FillComisionista(Me.cbComisionista)
        ' DateSerial builds day 1 of the current month and year, so a load on the 17th of a month
        ' starts the range on that month's 1st.
        Me.dtpFechaInicial.Value = DateSerial(Year(Now), Month(Now), 1)
        Me.dtpFechaFinal.Value = Now

        ' Running the search here fills the grid and sets the filter fields before printing can
        ' use them.
        Me.btnBuscar.PerformClick()
    End Sub

    Private Sub btnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExport.Click
        ExportToXML(Me.dgFacturas)
    End Sub

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        Dim idUsu As Integer = idUsuario

        ' A user allowed to see every user's reports sends 0 as the user id; any other user sends
        ' their own id.
        If DatosUsuario.ReportesTodosUsuarios = "1" Then idUsu = 0

        Using cn As New SqlClient.SqlConnection(StringConection)
            Try
                btnBuscar.Cursor = Cursors.WaitCursor

                ' The short date string drops the time of day before FechaISO converts it, so the
                ' range runs by whole days.
                fInicial = FechaISO(Me.dtpFechaInicial.Value.ToShortDateString)
                fFinal = FechaISO(Me.dtpFechaFinal.Value.ToShortDateString)
                l_idCom = Me.cbComisionista.SelectedValue

                Dim sel As New Text.StringBuilder
                ' Dates go into the command quoted and ids go in bare, producing text such as EXEC
                ' SPComisionesPagadas @FechaInicial = '…' ,@FechaFinal = '…' ,@idEmpresa = 1, and
                ' so on.
                sel.Append("EXEC SPComisionesPagadas ")
                sel.Append("@FechaInicial = '").Append(Me.fInicial).Append("' ")
                sel.Append(",@FechaFinal = '").Append(Me.fFinal).Append("' ")
                sel.Append(",@idEmpresa = ").Append(DatosEmpresa.idEmpresa)
                sel.Append(",@idComisionista = ").Append(Me.l_idCom)
                sel.Append(",@idUsuario = ").Append(idUsu)

                dgFacturas.DataSource = datos.LoadDataSet(sel.ToString, cn)

                ' Each column name must exist in the procedure's result; a missing one throws, the
                ' catch shows the message, and the grid keeps whatever formatting was already
                ' applied.
                Me.dgFacturas.Columns("FechaInicial").Visible = False
                Me.dgFacturas.Columns("fechaFinal").Visible = False
                Me.dgFacturas.Columns("RutaXML").Visible = False
                Me.dgFacturas.Columns("idFacturaComisionista").Visible = False

                dgFacturas.Columns("EmisorNombre").Visible = False

                Me.dgFacturas.Columns("MontoOriginal").DefaultCellStyle.Format = "c"
                Me.dgFacturas.Columns("MontoBase").DefaultCellStyle.Format = "c"
                Me.dgFacturas.Columns("ImporteComision").DefaultCellStyle.Format = "c"
                Me.dgFacturas.Columns("Pagado").DefaultCellStyle.Format = "c"

                Me.dgFacturas.Columns("PorcentajeComision").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                Me.dgFacturas.Columns("MontoOriginal").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                Me.dgFacturas.Columns("MontoBase").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                Me.dgFacturas.Columns("ImporteComision").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

                dgFacturas.Columns("Fecha").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                Me.dgFacturas.Columns("Pagado").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

                Me.dgFacturas.Columns("Folio").Width = 50
                Me.dgFacturas.Columns("Serie").Width = 50
                Me.dgFacturas.Columns("PorcentajeComision").Width = 80
                Me.dgFacturas.Columns("MontoOriginal").Width = 80
                Me.dgFacturas.Columns("MontoBase").Width = 80
                Me.dgFacturas.Columns("ImporteComision").Width = 80

                Me.dgFacturas.Columns("Cliente").Width = 250
                Me.dgFacturas.Columns("Comisionista").Width = 250

                ' Clearing the selection raises SelectionChanged, which resets the total to zero.
                Me.dgFacturas.ClearSelection()

                sel = Nothing
            Catch ex As System.Exception
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                ' The hand cursor comes back whether the search succeeded or failed.
                btnBuscar.Cursor = Cursors.Hand
            End Try
        End Using
    End Sub

    Private Sub btnImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprimir.Click
        Dim idUsu As Integer = idUsuario

        If DatosUsuario.ReportesTodosUsuarios = "1" Then idUsu = 0

        ' The print form receives the filters from the last search, but the user id is worked out
        ' again by the same rule.
        Dim frm As New frmImprimirReporteComisionesPagadas(Me.fInicial, Me.fFinal, Me.l_idCom, idUsu)
        frm.StartPosition = FormStartPosition.CenterScreen
        frm.ShowDialog()
        frm.Dispose()
        frm = Nothing
        GC.Collect()
    End Sub

    Private Sub dgFacturas_CellContentClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles dgFacturas.CellContentClick
        ' Only the first column opens a file, and a row index below zero means the header was
        ' clicked.
        If e.ColumnIndex = 0 AndAlso e.RowIndex >= 0 Then
            Dim f As Integer
            Dim ruta As String

            f = e.RowIndex

            ruta = sender.Rows(f).Cells("RutaXML").Value

            ' Only the file's extension becomes "pdf", so the PDF is looked for beside the XML
            ' under the same base name.
            ruta = System.IO.Path.ChangeExtension(ruta, ".pdf")

            If System.IO.File.Exists(ruta) Then
                Process.Start(ruta)
            Else
                datos.ShowErrorMessage("Imprima la factura para generer el archivo pdf.", DatosEmpresa.Nombre)
            End If

        End If
    End Sub

    Private Sub dgFacturas_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgFacturas.SelectionChanged
        Dim dw As DataGridViewRow
        Dim tot As Double

        ' The Pagado values of the selected rows are summed; with 100 and 250.5 selected, the
        ' total box shows 350.50 in currency format.
        For Each dw In Me.dgFacturas.SelectedRows

            tot += dw.Cells("Pagado").Value

        Next

        Me.txtTotal.Text = Format(tot, "c")

    End Sub

End Class
