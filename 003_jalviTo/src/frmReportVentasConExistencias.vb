' Lets the user pick a date range and a product family, runs the SPVentasProductosConExistencia
' stored procedure with them and shows the result in the grid. The search handler writes the range
' and family into the three shared fields, builds the EXEC text, binds the returned data and then
' formats fixed columns. Export works on whatever the grid holds.
Imports System.Data.SqlClient
Imports System.Text
Imports ClassDatos

Public Class frmReportVentasConExistencias

    Private fInicial As String
    Private fFinal As String
    Private fidTipoProducto As String

    ''' <summary>
    ''' Sets the rounded shape and gray border before InitializeComponent builds the designer
    ''' controls.
    ''' </summary>
    Sub New()

        Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = System.Drawing.Color.Gray

        Me.BorderWidth = 2

        ' Llamada necesaria para el Diseñador.
        InitializeComponent()

    End Sub

    Private Sub frmReporteVentasMensuales_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The start date defaults to the first day of the current month, so on the 17th the range
        ' runs from the 1st to now.
        dtpFechaInicial.Value = DateSerial(Year(Now), Month(Now), 1)
        dtpFechaFinal.Value = Now
        FillTipoProducto(cbFamilia)
        ' Export is enabled only when the user's ExportarExcel setting converts to True.
        btnExport.Enabled = CBool(DatosUsuario.ExportarExcel)
        FechaServidor = CStr(fnFechaServidor())
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        Using ConexionSQL As New SqlConnection(StringConection)

            Try
                btnBuscar.Cursor = Cursors.WaitCursor
                fInicial = FechaISO(dtpFechaInicial.Value.ToShortDateString())
                fFinal = FechaISO(dtpFechaFinal.Value.ToShortDateString())
                fidTipoProducto = CStr(cbFamilia.SelectedValue)
                Dim strSQL As New StringBuilder
                strSQL.Append("EXEC SPVentasProductosConExistencia ")
                ' Single quotes in the ISO date text are doubled so they stay inside the SQL
                ' literal, and Val turns an empty or non-numeric family value into 0.
                strSQL.Append("@FechaInicial = '").Append(fInicial.Replace("'", "''")).Append("' ")
                strSQL.Append(",@FechaFinal = '").Append(fFinal.Replace("'", "''")).Append("' ")
                strSQL.Append(",@idTipoProducto = ").Append(Val(fidTipoProducto))
                dgFacturas.DataSource = datos.LoadDataSet(strSQL.ToString(), ConexionSQL)
                ' These column names must match the procedure's result; a missing one throws, and
                ' the Catch reports it while the grid keeps its new data.
                dgFacturas.Columns("FechaInicial").Visible = False
                dgFacturas.Columns("FechaFinal").Visible = False
                dgFacturas.Columns("Total").DefaultCellStyle.Format = "c"
                dgFacturas.Columns("Total").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgFacturas.Columns("Familia").Width = 120
                dgFacturas.ClearSelection()
                strSQL = Nothing
            Catch ex As Exception
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                ' The hand cursor comes back whether the query succeeds or fails.
                btnBuscar.Cursor = Cursors.Hand
            End Try
        End Using
    End Sub

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub btnImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprimir.Click
        fInicial = FechaISO(dtpFechaInicial.Value.ToShortDateString())
        fFinal = FechaISO(dtpFechaFinal.Value.ToShortDateString())
        fidTipoProducto = CStr(cbFamilia.SelectedValue)
        GC.Collect()
    End Sub

    Private Sub btnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExport.Click
        ' Exports the grid's current contents, so a search must run first to have data.
        ExportToXML(dgFacturas)
    End Sub
End Class
