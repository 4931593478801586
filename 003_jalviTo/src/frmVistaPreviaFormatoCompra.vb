Imports System.Data.SqlClient
Imports ClassDatos.SqlHelper

''' <summary>
''' Shows a purchase (SPCompra) in the purchase format the configuration screen is trying out,
''' so the user sees the format before choosing it.
''' </summary>
Public Class frmVistaPreviaFormatoCompra

    Private ld_idCompra As Integer
    Private ld_Reporte As CrystalDecisions.CrystalReports.Engine.ReportDocument

    Public Sub New(ByVal idCompra As Integer, ByVal Reporte As CrystalDecisions.CrystalReports.Engine.ReportDocument)
        InitializeComponent()
        ld_idCompra = idCompra
        ld_Reporte = Reporte
    End Sub

    Private Sub frmVistaPreviaFormatoCompra_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Using Sql_Command As SqlConnection = New SqlConnection(StringConection)

            Dim tbls(0) As String
            Dim params(0) As SqlParameter
            Dim ds As New DataSet
            params(0) = New SqlParameter("@idCompra", SqlDbType.Int)
            params(0).Value = ld_idCompra

            tbls(0) = "tbl"
            FillDataset(Sql_Command, CommandType.StoredProcedure, "SPCompra", ds, tbls, params)
            ld_Reporte.SetDataSource(ds.Tables("tbl"))
            crVistaPrevia.ReportSource = ld_Reporte
            crVistaPrevia.Show()

        End Using
    End Sub

    Private Sub frmVistaPreviaFormatoCompra_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles MyBase.FormClosed
        Dim rpt As CrystalDecisions.CrystalReports.Engine.ReportDocument = TryCast(Me.crVistaPrevia.ReportSource, CrystalDecisions.CrystalReports.Engine.ReportDocument)
        If rpt IsNot Nothing Then
            Me.crVistaPrevia.ReportSource = Nothing
            rpt.Close()
            rpt.Dispose()
        End If
    End Sub
End Class
