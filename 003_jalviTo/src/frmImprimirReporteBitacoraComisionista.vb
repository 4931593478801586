Imports System.Data.SqlClient
Imports ClassDatos

''' <summary>
''' Prints the commission agents' log (notes recorded on agents) of the range and user that
''' frmReporteBitacoraComisionista searched, through SPBitacoraComisionista.
''' </summary>
Public Class frmImprimirReporteBitacoraComisionista
    Private ld_FechaIni, ld_FechaFin, ld_Usuario As String

    Public Sub New(ByVal FechaInicial As String, ByVal FechaFinal As String, ByVal USU As String)
        InitializeComponent()
        ld_FechaIni = FechaInicial
        ld_FechaFin = FechaFinal
        ld_Usuario = USU
    End Sub

    Private Sub frmImprimirReporteBitacoraComisionista_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Using conect As New SqlConnection(StringConection)
            Dim ds As New DataSet
            Dim p() As SqlParameter = {New SqlParameter("@FechaInicial", ld_FechaIni), New SqlParameter("@FechaFinal", ld_FechaFin), New SqlParameter("@idUsuario", Val(ld_Usuario))}
            SqlHelper.FillDataset(conect, CommandType.StoredProcedure, "SPBitacoraComisionista", ds, New String() {"tbl"}, p)
            Dim rpt As New crBitacoraComisionista
            rpt.SetDataSource(ds.Tables("tbl"))
            crReporte.ReportSource = rpt
            crReporte.Show()
        End Using
    End Sub

    Private Sub frmImprimirReporteBitacoraComisionista_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        Dim rpt As CrystalDecisions.CrystalReports.Engine.ReportDocument = TryCast(crReporte.ReportSource, CrystalDecisions.CrystalReports.Engine.ReportDocument)
        If rpt IsNot Nothing Then
            crReporte.ReportSource = Nothing
            rpt.Close()
            rpt.Dispose()
        End If
    End Sub
End Class
