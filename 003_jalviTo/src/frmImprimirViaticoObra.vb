Imports System.Data.SqlClient
Imports ClassDatos

''' <summary>
''' Shows the travel expenses proven against one works (SPViaticosObra) in the report viewer.
''' </summary>
Public Class frmImprimirViaticoObra
    Dim ld_idObra As Integer

    Public Sub New(ByVal idObra As Integer)
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        InitializeComponent()
        ld_idObra = idObra
    End Sub

    Private Sub frmImprimirViaticoObra_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Using lConn As New SqlClient.SqlConnection(StringConection)
            Dim lParameters(0) As SqlParameter
            Dim lDs As New DataSet
            lParameters(0) = New SqlParameter("@idObra", SqlDbType.Int)
            lParameters(0).Value = ld_idObra
            SqlHelper.FillDataset(lConn, CommandType.StoredProcedure, "SPViaticosObra", lDs, {"tbl"}, lParameters)
            Dim lReporte As New crViaticosObra
            lReporte.SetDataSource(lDs.Tables("tbl"))
            crViaticos.ReportSource = lReporte
            crViaticos.Show()
        End Using
    End Sub

    Private Sub frmImprimirViaticoObra_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Dim lo_Reporte As CrystalDecisions.CrystalReports.Engine.ReportDocument = TryCast(Me.crViaticos.ReportSource, CrystalDecisions.CrystalReports.Engine.ReportDocument)
        If lo_Reporte IsNot Nothing Then
            Me.crViaticos.ReportSource = Nothing
            lo_Reporte.Close()
            lo_Reporte.Dispose()
        End If
    End Sub
End Class
