' Lets the user pick a document type and a date range, then runs SPEstadisticaVentas for the
' current company and shows the result in a sales-statistics report. On load, the type combo is
' filled and the range defaults to the first day of the current month through now. Each click
' builds a new report and disposes the one it replaces.
Imports System.Data.SqlClient
Imports ClassDatos.SqlHelper

Public Class frmImprimirEstadisticasVentas

    Dim fInicial As String
    Dim fFinal As String

    Private Sub frmImprimirFacturaConst_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        FillTipoDocumento(cbTipoDocumento)

        dtpFechaInicial.Value = DateSerial(Year(Now), Month(Now), 1)
        dtpFechaFinal.Value = Now
    End Sub

    Private Sub btnImprimir_Click(sender As System.Object, e As System.EventArgs) Handles btnImprimir.Click

        'deterimar rango de fechas
        fInicial = FechaISO(dtpFechaInicial.Value.ToShortDateString())
        fFinal = FechaISO(dtpFechaFinal.Value.ToShortDateString())

        Using Sql_Command As SqlConnection = New SqlConnection(StringConection)
            Dim StoredProcedure As String = "SPEstadisticaVentas"


            Dim tbls(0) As String
            Dim params(3) As SqlParameter
            Dim ds As New DataSet


            params(0) = New SqlParameter("@FechaInicial", SqlDbType.VarChar, 20)
            params(0).Value = fInicial

            params(1) = New SqlParameter("@FechaFinal", SqlDbType.VarChar, 20)
            params(1).Value = fFinal

            params(2) = New SqlParameter("@idEmpresa", SqlDbType.Int)
            params(2).Value = DatosEmpresa.idEmpresa

            params(3) = New SqlParameter("@idTipoDocumento", SqlDbType.Int)
            params(3).Value = cbTipoDocumento.SelectedValue

            tbls(0) = "tbl"
            ' The Using block closes the connection once the dataset is filled, even if the fill
            ' throws.
            FillDataset(Sql_Command, CommandType.StoredProcedure, StoredProcedure, ds, tbls, params)

            Dim rpt = New crEstadisticasVentas
            rpt.SetDataSource(ds.Tables("tbl"))

            ' The previous report is captured before it is replaced and disposed only afterwards,
            ' so repeated clicks don't leave old reports open.
            Dim rptAnterior As IDisposable = TryCast(crEstadisticas.ReportSource, IDisposable)
            crEstadisticas.ReportSource = rpt
            If rptAnterior IsNot Nothing Then rptAnterior.Dispose()
            crEstadisticas.Show()

        End Using
    End Sub
End Class
