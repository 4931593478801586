' Shows the printable report for one expense. The constructor keeps the expense id, load runs the
' stored procedure SPObrasGasto with it, and the resulting table is bound to the crObrasGasto
' report in the crCompra viewer. On close the report is detached from the viewer and released.
Imports ClassDatos
Imports System.Data.SqlClient

Public Class frmImprimirGasto
    Dim ld_idGasto As Integer
    Public Sub New(ByVal idGasto As Integer)

        ' Llamada necesaria para diseñador.
        InitializeComponent()

        ld_idGasto = idGasto
        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().

    End Sub

    Private Sub frmImprimirFactura_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Using con As New SqlConnection(StringConection)
            Dim lstrCad(0) As String
            Dim lprmParameter(0) As SqlParameter
            Dim ds As New DataSet
            Dim rptObrasGasto As CrystalDecisions.CrystalReports.Engine.ReportDocument


            lprmParameter(0) = New SqlParameter("@idGasto", SqlDbType.Int)
            lprmParameter(0).Value = ld_idGasto
            ' This table name must match the one read back when setting the report data source.
            lstrCad(0) = "tbl"

            SqlHelper.FillDataset(con, CommandType.StoredProcedure, "SPObrasGasto", ds, lstrCad, lprmParameter)

            rptObrasGasto = New crObrasGasto
            rptObrasGasto.SetDataSource(ds.Tables("tbl"))
            Me.crCompra.ReportSource = rptObrasGasto
            Me.crCompra.Show()
        End Using
    End Sub

    Private Sub frmImprimirGasto_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' The viewer holds the report document, so it is detached first, then closed and disposed
        ' to free its resources.
        Dim rpt As CrystalDecisions.CrystalReports.Engine.ReportDocument = TryCast(Me.crCompra.ReportSource, CrystalDecisions.CrystalReports.Engine.ReportDocument)
        If rpt IsNot Nothing Then
            Me.crCompra.ReportSource = Nothing
            rpt.Close()
            rpt.Dispose()
        End If
    End Sub
End Class
