' Loads one quotation's data through the SPCotizacion stored procedure into a dataset table, binds
' it to a report class chosen by the company's RFC, and shows it in the viewer. If a file path was
' supplied, the same report is also exported to that path as a PDF. The constructor stores the
' quotation id and the path that the Load handler reads. FormClosed detaches the report from the
' viewer and releases it.
Imports System
Imports System.Data
Imports System.Data.SqlClient
Imports ClassDatos.SqlHelper
Imports CrystalDecisions.Shared
Imports System.Web

Public Class frmImprimirCotizacion

    Private ld_idCotizacion As Integer
    Private ld_ArchivoPDF As String


    ''' <summary>
    ''' An empty ArchivoPDF means the report is only displayed and never written to disk.
    ''' </summary>
    Public Sub New(byVal idCotizacion as integer, ByVal ArchivoPDF as String)
        InitializeComponent()
        ld_idCotizacion = idCotizacion
        ld_ArchivoPDF = ArchivoPDF
    End Sub

    Private Sub frmImprimirFactura_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Sql_Command As SqlConnection = New SqlConnection(StringConection)
        Try
            Dim params(0) As SqlParameter

            Dim ds As New DataSet
            params(0) = New SqlParameter("@idCotizacion", SqlDbType.Int)
            params(0).Value = ld_idCotizacion

            Dim tbls(0) As String
            ' The table name must match the one read back in SetDataSource, or Tables("tbl")
            ' returns Nothing.
            tbls(0) = "tbl"

            FillDataset(Sql_Command, CommandType.StoredProcedure, "SPCotizacion", ds, tbls, params)
            Dim rpt As CrystalDecisions.CrystalReports.Engine.ReportDocument

            ' Contains matches the RFC anywhere in the string, and any RFC that matches neither
            ' value falls back to FormatoCotizaciones.
            If DatosEmpresa.RFC.Contains("CIN140721KI8") Then
                rpt = New crCotizacion_Galvivik
            ElseIf (DatosEmpresa.RFC.Contains("DAC1008094W7")) Then
                rpt = New crCotizacion_RALNEZO
            Else
                rpt = FormatoCotizaciones
            End If


            rpt.SetDataSource(ds.Tables("tbl"))

            crCotizacion.ReportSource = rpt
            crCotizacion.Show()

            Dim crDiskFileDestinationOptions As New DiskFileDestinationOptions()

            ' Get the export options from the report
            Dim crExportOptions As ExportOptions = rpt.ExportOptions
            ' The export options are filled in even when the path is empty, because only the
            ' Export call is skipped for an empty path.
            crDiskFileDestinationOptions.DiskFileName = ld_ArchivoPDF

            With crExportOptions
                .DestinationOptions = crDiskFileDestinationOptions
                .ExportDestinationType = ExportDestinationType.DiskFile
                .ExportFormatType = ExportFormatType.PortableDocFormat
            End With

            If ld_ArchivoPDF <> "" Then
                rpt.Export()
            End If

        Finally
            ' The connection is disposed even when filling, binding or exporting throws, and the
            ' exception still leaves the Load handler.
            If Not (Sql_Command Is Nothing) Then Sql_Command.Dispose()
        End Try
    End Sub

    Private Sub frmImprimirCotizacion_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' The report is detached from the viewer before Close and Dispose, so the viewer is no
        ' longer pointing at it when it is released.
        Dim rpt As CrystalDecisions.CrystalReports.Engine.ReportDocument = TryCast(crCotizacion.ReportSource, CrystalDecisions.CrystalReports.Engine.ReportDocument)
        If rpt IsNot Nothing Then
            crCotizacion.ReportSource = Nothing
            rpt.Close()
            rpt.Dispose()
        End If
    End Sub
End Class
