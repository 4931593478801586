Imports System.Data.SqlClient
Imports ClassDatos.SqlHelper

''' <summary>
''' Prints a devolucion: the constructor stores its id, Load runs the SPCompra stored procedure with
''' that id and binds the returned rows to a new crCompra report that is then shown, and FormClosed
''' detaches, closes and disposes any ReportDocument still attached.
''' </summary>
Public Class frmImprimirDevolucion

    Private ld_idDevolucion As Integer

    Public Sub New(byVal idDevolucion As Integer)
        InitializeComponent()
        ld_idDevolucion = idDevolucion
    End Sub


    Private Sub frmImprimirFactura_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Using disposes the connection even if FillDataset throws.
        Using Sql_Command As SqlConnection = New SqlConnection(StringConection)

            Dim tbls(0) As String
            Dim params(0) As SqlParameter
            Dim ds As New DataSet
            ' The id from the constructor is sent to SPCompra under the name @idCompra.
            params(0) = New SqlParameter("@idCompra", SqlDbType.Int)
            params(0).Value = ld_idDevolucion

            ' The table name given to FillDataset is the one read back by ds.Tables("tbl") below,
            ' so both strings must stay equal.
            tbls(0) = "tbl"
            FillDataset(Sql_Command, CommandType.StoredProcedure, "SPCompra", ds, tbls, params)
            Dim rpt = New crCompra
            rpt.SetDataSource(ds.Tables("tbl"))
            crCompra.ReportSource = rpt
            crCompra.Show()

        End Using
    End Sub

    Private Sub frmImprimirDevolucion_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles MyBase.FormClosed
        Dim rpt As CrystalDecisions.CrystalReports.Engine.ReportDocument = TryCast(crCompra.ReportSource, CrystalDecisions.CrystalReports.Engine.ReportDocument)
        ' TryCast yields Nothing for an empty or non-ReportDocument source, so closing then does
        ' nothing.
        If rpt IsNot Nothing Then
            ' Detaching first keeps crCompra from referring to a report after it is disposed.
            crCompra.ReportSource = Nothing
            rpt.Close()
            rpt.Dispose()
        End If
    End Sub
End Class
