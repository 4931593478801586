' Shows a report of prescribed medicines for a date range chosen by the user. The form opens with
' the range set from the first of the current month to now. Searching converts both picker dates
' to ISO text, runs the SPMedicamentosReceta stored procedure through ClassDatos.datos.LoadDataSet
' and binds the result to the grid. Export hands whatever the grid currently holds to
' ModuleGenerales.ExportToXML.
Imports Telerik.WinControls.UI
Imports System.Text
Imports System.Data.SqlClient
Public Class frmReportMedicamentoReceta
    ''' <summary>
    ''' ISO date text for the range, rewritten by both the search and print handlers.
    ''' </summary>
    Dim fInicial As String
    Dim fFinal As String
    Public Sub New()
        MyBase.New
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = System.Drawing.Color.Gray
        Me.BorderWidth = 2
        InitializeComponent()
    End Sub
    Private Sub frmReporteVentasMensuales_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' If today is the 20th, the range runs from the 1st of this month to today.
        dtpFechaInicial.Value = DateSerial(Year(Now), Month(Now), 1)
        dtpFechaFinal.Value = Now
    End Sub
    Private Sub btnBuscar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBuscar.Click

        Using cnConsultaFacturas As SqlConnection = New SqlConnection(ModuleGenerales.StringConection)
            Try
                btnBuscar.Cursor = Cursors.WaitCursor
                ' Going through ToShortDateString drops the time of day before FechaISO formats
                ' the date.
                fInicial = ModuleGenerales.FechaISO(dtpFechaInicial.Value.ToShortDateString)
                fFinal = ModuleGenerales.FechaISO(dtpFechaFinal.Value.ToShortDateString)

                Dim cSQL As New StringBuilder

                ' The dates are written into the EXEC text as quoted literals.
                cSQL.Append("EXEC SPMedicamentosReceta ")
                cSQL.Append("@FechaInicial = '")
                cSQL.Append(fInicial).Append("' ")
                cSQL.Append(",@FechaFinal = '")
                cSQL.Append(fFinal).Append("' ")

                dgFacturas.DataSource = ClassDatos.datos.LoadDataSet(cSQL.ToString, cnConsultaFacturas)
                ' Looking these columns up by name throws if the result lacks them, and the Catch
                ' below reports it.
                dgFacturas.Columns.Item("FechaInicial").Visible = False
                dgFacturas.Columns.Item("FechaFinal").Visible = False
                dgFacturas.ClearSelection()
                cSQL = Nothing
            Catch ex As Exception
                ClassDatos.datos.ShowErrorMessage(ex.Message, ModuleGenerales.DatosEmpresa.Nombre)
            Finally
                ' Finally restores the button cursor whether the search succeeded or failed.
                btnBuscar.Cursor = Cursors.Hand
            End Try
        End Using
    End Sub

    Private Sub btnCerrar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub btnImprimir_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnImprimir.Click
        fInicial = ModuleGenerales.FechaISO(dtpFechaInicial.Value.ToShortDateString)
        fFinal = ModuleGenerales.FechaISO(dtpFechaFinal.Value.ToShortDateString)

        GC.Collect()
    End Sub

    Private Sub btnExport_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnExport.Click
        ModuleGenerales.ExportToXML(dgFacturas)
    End Sub
End Class
