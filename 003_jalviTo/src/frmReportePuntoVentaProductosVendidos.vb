' Runs a point-of-sale products report for a chosen date range and user, and shows the rows in a
' grid that can be printed or exported. Load must run first, since it sets the default dates and
' fills the user list that both the search and the print read. The search and print handlers each
' refresh the shared fields fInicial, fFinal and fidUsuario from the controls before using them.
Imports Telerik.WinControls
Imports Telerik.WinControls.UI
Imports System.Data.SqlClient
Imports ClassDatos
Imports System.Text
Imports ClassCFDiv33

Public Class frmReportePuntoVentaProductosVendidos
    Private fInicial As String
    Private fFinal As String
    Private fidUsuario As String
    ''' <summary>
    ''' The rounded shape and border are set before InitializeComponent.
    ''' </summary>
    Public Sub New()
        ' This call is required by the Windows Form Designer.
        Me.Shape = New RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    Private Sub frmReporteVentasMensuales_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Day 1 of the current month, so any date in March gives March 1 and the default range is
        ' month-to-date.
        dtpFechaInicial.Value = DateSerial(Year(Now), Month(Now), 1)
        dtpFechaFinal.Value = Now
        FillUsuarios(cbUsuario)
        ' The export button follows the current user's export permission flag.
        btnExport.Enabled = DatosUsuario.ExportarExcel
        FechaServidor = fnFechaServidor()
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        Using cn As New SqlConnection(StringConection)
            Try

                btnBuscar.Cursor = Cursors.WaitCursor
                'Convertimos a formato ISO (YYYY/MM/DD)
                fInicial = ModuleGenerales.FechaISO(dtpFechaInicial.Value.ToShortDateString)
                fFinal = ModuleGenerales.FechaISO(dtpFechaFinal.Value.ToShortDateString)
                fidUsuario = cbUsuario.SelectedValue
                Dim sql As New StringBuilder
                sql.Append("EXEC SPReportePuntoVentaProductosVendidos ")
                sql.Append("@FechaInicial = '")
                ' Single quotes are doubled so each date stays inside its SQL string literal.
                sql.Append(fInicial.Replace("'", "''")).Append("' ")
                sql.Append(",@FechaFinal = '")
                sql.Append(fFinal.Replace("'", "''")).Append("' ")
                sql.Append(",@idUsuario = ")
                ' CLng throws if the selected value is not numeric, and the Catch below reports
                ' it.
                sql.Append(CLng(fidUsuario))
                sql.Append(",@idEmpresa = ")
                sql.Append(DatosEmpresa.idEmpresa)
                dgFacturas.DataSource = datos.LoadDataSet(sql.ToString, cn)
                ' A column name missing from the result makes this access fail, which also ends in
                ' the Catch.
                dgFacturas.Columns("Logotipo").Visible = False
                dgFacturas.Columns("FechaInicial").Visible = False
                dgFacturas.Columns("FechaFinal").Visible = False
                dgFacturas.Columns("Alias").Visible = False
                dgFacturas.Columns("EmisorNombre").Visible = False
                ' The "c" format shows currency in the current culture.
                dgFacturas.Columns("Total").DefaultCellStyle.Format = "c"
                dgFacturas.Columns("Fecha").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                dgFacturas.Columns("Total").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

                dgFacturas.ClearSelection()

                sql = Nothing
            Catch ex As Exception
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                ' The Finally block restores the cursor even after an error.
                btnBuscar.Cursor = Cursors.Hand
            End Try
        End Using
    End Sub

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub


    Private Sub btnImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprimir.Click
        'Convertimos a formato ISO (YYYY/MM/DD)
        fInicial = ModuleGenerales.FechaISO(dtpFechaInicial.Value.ToShortDateString)
        fFinal = ModuleGenerales.FechaISO(dtpFechaFinal.Value.ToShortDateString)
        fidUsuario = cbUsuario.SelectedValue
        ' The print form gets the unescaped converted dates and the user id as a string.
        Dim fImprimirReporteFacturasFechas As New frmImprimirReportePuntoVentaProductosVendidos(fInicial, fFinal, fidUsuario)
        fImprimirReporteFacturasFechas.StartPosition = FormStartPosition.CenterScreen
        fImprimirReporteFacturasFechas.ShowDialog()
        ' Disposed only after the modal dialog has closed.
        fImprimirReporteFacturasFechas.Dispose()
        fImprimirReporteFacturasFechas = Nothing
        GC.Collect()
    End Sub


    Private Sub btnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExport.Click
        ' Exports whatever the grid holds now, so nothing is exported before a search.
        ModuleGenerales.ExportToXML(dgFacturas)
    End Sub
End Class
