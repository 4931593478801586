' Loads the rows for one idFacturaComisionista through SPFacturaComisionista, binds them to a
' crFacturaComisionista report and shows it in crFactura. Closing the form detaches and disposes
' that report.
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports ClassDatos

Public Class frmImprimirComision

    Dim ld_idFacturaComisionista As Integer

    Public Sub New(ByVal idFacturaComisionista As Integer)
        InitializeComponent()
        ld_idFacturaComisionista = idFacturaComisionista
    End Sub

    Private Sub frmImprimirFactura_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Dim Sql As String = "SPFacturaComisionista"
        Using conect As New SqlConnection(StringConection)
            Dim ParamArr(0) As SqlParameter
            Dim NombresTablas(0) As String
            Dim ds_regreso As New DataSet
            Dim cryRpt As ReportDocument
            ParamArr(0) = New SqlParameter("@idFacturaComisionista", SqlDbType.Int)
            ParamArr(0).Value = ld_idFacturaComisionista

            NombresTablas(0) = "tbl"
            ' NombresTablas names the result table "tbl", the name that SetDataSource's lookup
            ' uses below. If only one of the two is renamed, Tables("tbl") returns Nothing.
            SqlHelper.FillDataset(conect, CommandType.StoredProcedure, Sql, ds_regreso, NombresTablas, ParamArr)

            cryRpt = New crFacturaComisionista
            cryRpt.SetDataSource(ds_regreso.Tables("tbl"))
            crFactura.ReportSource = cryRpt
            crFactura.Show()
        End Using
    End Sub

    Private Sub frmImprimirComision_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' TryCast yields Nothing when no report was ever assigned, so the cleanup is skipped.
        Dim rpt As ReportDocument = TryCast(crFactura.ReportSource, ReportDocument)
        If rpt IsNot Nothing Then
            crFactura.ReportSource = Nothing
            rpt.Close()
            rpt.Dispose()
        End If
    End Sub
End Class
