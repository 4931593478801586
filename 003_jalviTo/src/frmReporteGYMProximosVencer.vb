' Shows, in a grid, the rows that stored procedure SPGYMProximosVencer returns for a date range
' and the current company, and can export them. On load the range is set from the first of the
' current month to now, and a search runs at once. Each search builds an EXEC command, binds the
' result to the grid and then adjusts its columns.
Imports System.Text
Imports System.Data.SqlClient
Imports ClassDatos
Imports Telerik.WinControls

Public Class frmReporteGYMProximosVencer

    ''' <summary>
    ''' Hold the dates of the last search in the text form FechaISO returns, replaced on each
    ''' search.
    ''' </summary>
    Private fInicial As String
    Private fFinal As String

    Sub New()

        Me.Shape = New RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2

        ' Esta llamada es exigida por el diseñador.
        InitializeComponent()
    End Sub


    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub frmReporteVentasPeriodo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' DateSerial with day 1 gives the first day of the current month; PerformClick fills the
        ' grid when the form opens.
        dtpFechaInicial.Value = DateSerial(DateAndTime.Year(Now), DateAndTime.Month(Now), 1)
        dtpFechaFinal.Value = Now
        btnBuscar.PerformClick()
    End Sub

    Private Sub btnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExport.Click
        ' Exports whatever the grid currently holds.
        ModuleGenerales.ExportToXML(dgCotizaciones)
    End Sub


    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        Using ConSQL As SqlConnection = New SqlConnection(ModuleGenerales.StringConection)
            Try
                Me.btnBuscar.Cursor = Cursors.WaitCursor
                ' Only the short date text is passed to FechaISO, so the time of day is dropped.
                fInicial = ModuleGenerales.FechaISO(dtpFechaInicial.Value.ToShortDateString)
                fFinal = ModuleGenerales.FechaISO(dtpFechaFinal.Value.ToShortDateString)

                Dim sbSQLstring As StringBuilder = New StringBuilder
                sbSQLstring.Append("EXEC SPGYMProximosVencer ")
                sbSQLstring.Append("@FechaInicial = '").Append(fInicial).Append("' ")
                sbSQLstring.Append(",@FechaFinal = '").Append(fFinal).Append("' ")
                ' The dates go in quoted, while idEmpresa goes in as a bare number.
                sbSQLstring.Append(",@idEmpresa = ").Append(DatosEmpresa.idEmpresa)
                Me.dgCotizaciones.DataSource = datos.LoadDataSet(sbSQLstring.ToString, ConSQL)
                ' These name lookups expect the result to hold these columns; if one is missing,
                ' the exception is caught below and shown as a message.
                dgCotizaciones.Columns("FechaProximoPago").HeaderText = "Fecha"
                dgCotizaciones.Columns("EmisorNombre").Visible = False
                dgCotizaciones.Columns("FechaInicial").Visible = False
                dgCotizaciones.Columns("FechaFinal").Visible = False
                dgCotizaciones.Columns("FechaProximoPago").DefaultCellStyle.Format = "d"
                dgCotizaciones.Columns("FechaProximoPago").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

                dgCotizaciones.Columns("ClienteNombre").Width = 300
                dgCotizaciones.ClearSelection()

                sbSQLstring = Nothing
            Catch ex As Exception
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                ' Runs even after an error, so the button's cursor is always restored.
                Me.btnBuscar.Cursor = Cursors.Hand
            End Try

        End Using
    End Sub


End Class
