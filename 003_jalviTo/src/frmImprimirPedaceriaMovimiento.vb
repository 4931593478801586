' Shows the report crPedaceriaMovimiento for one movement id. Load runs stored procedure
' SPPedaceriaMovimiento with that id, binds the resulting table "tbl" to a new report and displays
' it in the viewer. This happens once, on Load. The report is also kept in a field so FormClosed
' can close and dispose it.
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports ClassDatos

Public Class frmImprimirPedaceriaMovimiento

    Dim ld_idPedaceriaMovimiento As Integer
    Dim ld_repPedaceria As ReportDocument

    Public Sub New(ByVal idPedaceriaMovimiento As Integer)

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ld_idPedaceriaMovimiento = idPedaceriaMovimiento
        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().

    End Sub

    Private Sub frmImprimirFactura_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Using disposes the connection when the block ends, even if filling or binding throws.
        Using ConnLoc As New SqlConnection(StringConection)
            Dim paramLoc(0) As SqlParameter
            Dim Tablas(0) As String
            Dim dsLoc As New DataSet
            Dim repLoc As ReportDocument
            paramLoc(0) = New SqlParameter("@idPedaceriaMovimiento", SqlDbType.Int)
            paramLoc(0).Value = ld_idPedaceriaMovimiento
            Tablas(0) = "tbl"
            SqlHelper.FillDataset(ConnLoc, CommandType.StoredProcedure, "SPPedaceriaMovimiento", dsLoc, Tablas, paramLoc)

            repLoc = New crPedaceriaMovimiento
            ' Kept in the field because the viewer alone does not let FormClosed release it.
            ld_repPedaceria = repLoc

            repLoc.SetDataSource(dsLoc.Tables("tbl"))
            crPedaceriaMovimiento.ReportSource = repLoc
            crPedaceriaMovimiento.Show()

        End Using

    End Sub

    Private Sub frmImprimirPedaceriaMovimiento_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles MyBase.FormClosed
        If ld_repPedaceria IsNot Nothing Then
            ld_repPedaceria.Close()
            ld_repPedaceria.Dispose()
            ' Clearing the field makes the If skip on any later call, so the report is not
            ' disposed twice.
            ld_repPedaceria = Nothing
        End If
    End Sub
End Class
