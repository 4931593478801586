' Shows contracts returned by a stored procedure for a chosen date range and the current company
' in a grid, with export and print options. Opening the form sets the range to the first of the
' current month through now and runs the search at once. Each search stores both dates in ISO form
' in fields, and printing passes those fields, so a printout uses the last searched range rather
' than the pickers' current values.
Imports System.Data.SqlClient
Imports Telerik.WinControls
Imports ClassDatos

Public Class frmReporteContratosProximosVencer

    ''' <summary>
    ''' Set by each search; read by the print button.
    ''' </summary>
    Private fInicial As String
    Private fFinal As String

    Public Sub New()

        Shape = New RoundRectShape(12)
        BorderColor = Color.Gray
        BorderWidth = 2
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub frmReporteVentasPeriodo_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Export is offered only when the current user's flag allows it.
        btnExport.Enabled = DatosUsuario.ExportarExcel

        ' Day 1 of the current month, e.g. any March date gives March 1.
        dtpFechaInicial.Value = DateSerial(Year(Now), Month(Now), 1)
        dtpFechaFinal.Value = Now
        btnBuscar.PerformClick()
    End Sub

    Private Sub btnExport_Click(sender As Object, e As EventArgs) Handles btnExport.Click
        ExportToXML(dgCotizaciones)
    End Sub

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        Using cnn As New SqlConnection(StringConection)
            Try
                btnBuscar.Cursor = Cursors.WaitCursor

                'Construir la fecha inicial y final del reporte en formato ISO
                fInicial = FechaISO(dtpFechaInicial.Value.ToShortDateString)
                fFinal = FechaISO(dtpFechaFinal.Value.ToShortDateString)

                Dim strSQL As New System.Text.StringBuilder
                strSQL.Append("EXEC SPContratosProximosVencer ")
                strSQL.Append("@FechaInicial = '").Append(fInicial).Append("' ")
                strSQL.Append(",@FechaFinal = '").Append(fFinal).Append("' ")
                strSQL.Append(",@idEmpresa = ").Append(DatosEmpresa.idEmpresa)

                ' The width settings below need these columns in the result; if one is missing,
                ' the catch shows the error.
                dgCotizaciones.DataSource = datos.LoadDataSet(strSQL.ToString, cnn)
                dgCotizaciones.Columns("Folio").Width = 50
                dgCotizaciones.Columns("Serie").Width = 50
                dgCotizaciones.Columns("ClienteNombre").Width = 300
                dgCotizaciones.Columns("RFC").Width = 120
                dgCotizaciones.ClearSelection()
                strSQL = Nothing

            Catch ex As Exception
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                ' Restores the cursor even when the query fails.
                btnBuscar.Cursor = Cursors.Hand
            End Try
        End Using
    End Sub

    Private Sub btnImprimir_Click(sender As Object, e As EventArgs) Handles btnImprimir.Click
        Dim f As New frmImprimirReporteContratosProximosVencer(fInicial, fFinal)
        f.StartPosition = FormStartPosition.CenterScreen
        ' Blocks until the print form closes, then releases it.
        f.ShowDialog()
        f.Dispose()
        f = Nothing
        GC.Collect()
    End Sub

End Class
