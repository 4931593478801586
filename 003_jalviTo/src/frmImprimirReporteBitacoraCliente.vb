Imports System.Data.SqlClient
Imports ClassDatos

''' <summary>
''' Prints the customer log (notes recorded on customers) of the range, user, channel and line of
''' business that frmReporteBitacoraCliente searched, through SPBitacoraCliente.
''' </summary>
Public Class frmImprimirReporteBitacoraCliente
    Private ld_FechaIni, ld_FechaFin, ld_Usuario As String
    Private ld_Canal, ld_Giro As Object

    Public Sub New(ByVal FechaInicial As String, ByVal FechaFinal As String, ByVal USU As String, ByVal idCanal As Object, ByVal idGiro As Object)
        InitializeComponent()
        ld_FechaIni = FechaInicial
        ld_FechaFin = FechaFinal
        ld_Usuario = USU
        ld_Canal = idCanal
        ld_Giro = idGiro
    End Sub

    Private Sub frmImprimirReporteBitacoraCliente_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Using conect As New SqlConnection(StringConection)
            Dim ds As New DataSet
            Dim p() As SqlParameter = {New SqlParameter("@FechaInicial", ld_FechaIni), New SqlParameter("@FechaFinal", ld_FechaFin),
                                       New SqlParameter("@idUsuario", Val(ld_Usuario)), New SqlParameter("@idCanal", Val(ld_Canal)), New SqlParameter("@idGiro", Val(ld_Giro))}
            SqlHelper.FillDataset(conect, CommandType.StoredProcedure, "SPBitacoraCliente", ds, New String() {"tbl"}, p)
            Dim rpt As New crBitacoraCliente
            rpt.SetDataSource(ds.Tables("tbl"))
            crReporte.ReportSource = rpt
            crReporte.Show()
        End Using
    End Sub

    Private Sub frmImprimirReporteBitacoraCliente_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        Dim rpt As CrystalDecisions.CrystalReports.Engine.ReportDocument = TryCast(crReporte.ReportSource, CrystalDecisions.CrystalReports.Engine.ReportDocument)
        If rpt IsNot Nothing Then
            crReporte.ReportSource = Nothing
            rpt.Close()
            rpt.Dispose()
        End If
    End Sub
End Class
