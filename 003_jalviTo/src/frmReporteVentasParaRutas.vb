' Lists route sales in a grid, filtered by date range, document type, commission agent and
' paid/credit status, and totals the rows the user selects. Load fills the three filter combos,
' sets the default dates and runs Buscar at once. Buscar saves the filter values into the form's
' fields before querying. The print button sends those saved fields to the print form, so it
' prints the last search, not whatever the combos show now.
Imports System.Data.SqlClient
Imports ClassDatos

Public Class frmReporteVentasParaRutas
    ''' <summary>
    ''' These fields hold the filters of the most recent Buscar call and are read later by
    ''' btnImprimir_Click.
    ''' </summary>
    Dim fInicial As String
    Dim fFinal As String
    Dim Comisionista As String
    Dim FolioInicial As String
    Dim FolioFinal As String
    Dim TipoDoc As String
    Dim pagado As Integer

    Public Sub New()
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2

        InitializeComponent()
    End Sub

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub FillPagada(ByVal ctrlList As ListControl)
        Using cnn As New SqlClient.SqlConnection(StringConection)
            Try
                Dim cSQL As New System.Text.StringBuilder("select 0 as idStatus, '---- Todos ----' as Descripcion UNION ")
                cSQL.Append("select 1 as idStatus, 'PAGADA' as Descripcion UNION ")
                cSQL.Append("select -1 as idStatus, 'CREDITO' as Descripcion ORDER BY DESCRIPCION")
                ctrlList.DataSource = datos.LoadDataSet(cSQL.ToString, cnn)
                ctrlList.DisplayMember = "Descripcion"
                ctrlList.ValueMember = "idStatus"
                cSQL = Nothing
            Catch ex As Exception
                datos.ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub


    ''' <summary>
    ''' The combos must be filled before Buscar runs, because Buscar reads their SelectedValue.
    ''' </summary>
    Private Sub frmReporteVentasPeriodo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        FillTipoDocumentoNoCFD(Me.cbTipoDocumento)
        FillPagada(Me.cbPagado)
        FillComisionista(Me.cbComisionista)
        ' Sets the start date to day 1 of the current month; any date in a month gives the 1st of
        ' that same month.
        Me.dtpFechaInicial.Value = DateSerial(Year(Now), Month(Now), 1)
        Me.dtpFechaFinal.Value = Now
        Me.btnExport.Enabled = DatosUsuario.ExportarExcel
        Buscar()
    End Sub
    Private Sub btnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExport.Click
        ExportToXML(Me.dgFacturas)
    End Sub


    Private Sub Buscar()
        Using cnn As New SqlClient.SqlConnection(StringConection)
            Try
                Me.btnBuscar.Cursor = Cursors.WaitCursor
                ' Dates go through FechaISO and are written into the query inside quotes. The
                ' numeric filters after them are appended without quotes.
                fInicial = FechaISO(Me.dtpFechaInicial.Value.ToShortDateString)
                fFinal = FechaISO(Me.dtpFechaFinal.Value.ToShortDateString)
                Comisionista = Me.cbComisionista.SelectedValue
                TipoDoc = Me.cbTipoDocumento.SelectedValue.ToString
                pagado = Me.cbPagado.SelectedValue

                Dim cSQL As New System.Text.StringBuilder
                cSQL.Append("EXEC SPVentasParaRutas ")
                cSQL.Append("@FechaInicial = '").Append(fInicial).Append("' ")
                cSQL.Append(",@FechaFinal = '").Append(fFinal).Append("' ")
                cSQL.Append(",@idEmpresa = ").Append(DatosEmpresa.idEmpresa)
                cSQL.Append(",@idTipoDocumento = ").Append(TipoDoc)
                cSQL.Append(",@idComisionista = ").Append(Comisionista)
                cSQL.Append(",@Pagado = ").Append(pagado)

                ' The column settings below expect these column names in the result. If a name is
                ' missing, an exception is raised and the catch block shows its message.
                Me.dgFacturas.DataSource = datos.LoadDataSet(cSQL.ToString, cnn)


                Me.dgFacturas.Columns("TipoDocumento").HeaderText = "Tipo"
                Me.dgFacturas.Columns("ClienteNombre").HeaderText = "Cliente"
                Me.dgFacturas.Columns("EmisorNombre").Visible = False
                Me.dgFacturas.Columns("FechaInicial").Visible = False
                Me.dgFacturas.Columns("fechaFinal").Visible = False

                Me.dgFacturas.Columns("Total").DefaultCellStyle.Format = "c"
                Me.dgFacturas.Columns("Cantidad").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                Me.dgFacturas.Columns("Total").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

                Me.dgFacturas.Columns("Folio").Width = 50
                Me.dgFacturas.Columns("Serie").Width = 50
                Me.dgFacturas.Columns("TipoDocumento").Width = 100
                Me.dgFacturas.Columns("ClienteNombre").Width = 300

                ' Clearing the selection raises SelectionChanged with no rows selected, so
                ' txtTotal resets to a currency-formatted zero.
                Me.dgFacturas.ClearSelection()
                cSQL = Nothing
            Catch ex As Exception
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                ' Restores the hand cursor whether or not the query failed.
                Me.btnBuscar.Cursor = Cursors.Hand
            End Try
        End Using
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        Buscar()
    End Sub

    Private Sub btnImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprimir.Click

        ' Passes the filters saved by the last Buscar call, not the current control values.
        Dim f As New frmImprimirReporteVentasParaRutas(fInicial, fFinal, Comisionista, TipoDoc, pagado)
        f.StartPosition = FormStartPosition.CenterScreen
        f.ShowDialog()
        f.Dispose()
        f = Nothing
        GC.Collect()
    End Sub

    ''' <summary>
    ''' Adds up the Total cell of each selected row. For example, selected rows with 100 and 250.5
    ''' give 350.5, shown in the current culture's currency format.
    ''' </summary>
    Private Sub dgFacturas_SelectionChanged(sender As System.Object, e As System.EventArgs) Handles dgFacturas.SelectionChanged
        Dim Total As Double

        For Each row As DataGridViewRow In dgFacturas.SelectedRows
            Total += row.Cells("Total").Value
        Next
        Me.txtTotal.Text = Format(Total, "c")
    End Sub

End Class
