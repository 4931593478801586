' Runs a stored procedure to load one policy's data into a dataset. It binds that data to a
' Crystal report shown in the form's viewer and can also export the report to a PDF file. The
' constructor must set the policy id and target path before Load runs, because Load reads both
' fields. On close, the report bound to the viewer is detached, closed and disposed.
Imports System.Data.SqlClient
Imports System.Windows.Forms.DialogResult
Imports CrystalDecisions.Shared
Imports ClassDatos
Public Class frmImprimirRentaAnual

    Private ld_idPoliza As Integer
    Private ld_ArchivoPDF As String
    Dim l_conexion As New SqlClient.SqlConnection(StringConection)

    ''' <summary>
    ''' Stores the values Load uses; an empty ArchivoPDF means the report is only shown, not
    ''' exported.
    ''' </summary>
    Public Sub New(ByVal idPoliza As Integer, ByVal ArchivoPDF As String)
        InitializeComponent()
        ld_idPoliza = idPoliza
        ld_ArchivoPDF = ArchivoPDF
    End Sub
    Private Sub frmImprimirReciboNomina33_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim lconexion As New SqlClient.SqlConnection(StringConection)
        Try
            Dim tables(0) As String
            Dim lparam(0) As SqlClient.SqlParameter
            Dim dts As New DataSet
            Dim diskOpts As DiskFileDestinationOptions
            Dim exportOpts As ExportOptions

            lparam(0) = New SqlClient.SqlParameter("@idPoliza", SqlDbType.Int)
            lparam(0).Value = ld_idPoliza
            ' This name must match the one read back in SetDataSource, or Tables returns Nothing.
            tables(0) = "tbl"

            SqlHelper.FillDataset(lconexion, CommandType.StoredProcedure, "SPImprimePolizaServicio", dts, tables, lparam)

            Dim cryRpt As New CrystalDecisions.CrystalReports.Engine.ReportDocument
            cryRpt.SetDataSource(dts.Tables("tbl"))
            crPoliza.ReportSource = cryRpt
            crPoliza.Show()

            diskOpts = New DiskFileDestinationOptions() ' set export options and destination type
            exportOpts = cryRpt.ExportOptions

            'Se asigna el archivo
            diskOpts.DiskFileName = ld_ArchivoPDF

            ' Uso estandar de las opciones
            With exportOpts
                .DestinationOptions = diskOpts
                .ExportDestinationType = CrystalDecisions.[Shared].ExportDestinationType.DiskFile

                .ExportFormatType = CrystalDecisions.[Shared].ExportFormatType.PortableDocFormat

            End With

            'Si se indica ruta, entonces se exporta el reporte
            If ld_ArchivoPDF <> "" Then
                cryRpt.Export()
            End If

        Finally
            If lconexion IsNot Nothing Then
                lconexion.Dispose()
            End If
        End Try
    End Sub

    Private Sub frmImprimirRentaAnual_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' TryCast yields Nothing if Load failed before assigning a source, so cleanup is then
        ' skipped.
        Dim rpt As CrystalDecisions.CrystalReports.Engine.ReportDocument = TryCast(crPoliza.ReportSource, CrystalDecisions.CrystalReports.Engine.ReportDocument)
        If rpt IsNot Nothing Then
            ' Detaching first keeps the viewer from holding a disposed document.
            crPoliza.ReportSource = Nothing
            rpt.Close()
            rpt.Dispose()
        End If
    End Sub
End Class
