' Shows one invoice as a report and can also export it to a PDF file. The constructor stores the
' invoice id, the PDF path and the export flag, and Load reads them. Load runs two stored
' procedures with that id, binds the main result to the report and the related-documents result to
' a subreport, shows it in the viewer, and exports it when the flag is set. FormClosed then
' detaches the report from the viewer and releases it.
Imports System.Data.SqlClient
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports ClassDatos.datos
Imports ClassDatos.SqlHelper

Public Class frmImprimirFacturaConst33

    Private ld_idFactura As Integer
    ''' <summary>
    ''' Target path for the PDF export; an empty string skips the export.
    ''' </summary>
    Private ld_ArchivoPDF As String
    ''' <summary>
    ''' When true, Load exports the shown report to PDF.
    ''' </summary>
    Private esCFD As Boolean

    Public Sub New(ByVal idFactura As Integer, ByVal ArchivoPDF As String, ByVal CFD As Boolean)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        ld_idFactura = idFactura
        ld_ArchivoPDF = ArchivoPDF
        esCFD = CFD

    End Sub

    Private Sub frmImprimirFacturaConst_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cbFormato.SelectedIndex = 0

        If cbFormato.SelectedIndex = -1 Then
            Call ShowErrorMessage("Seleccione el formato a imprimir", DatosEmpresa.Nombre)
        Else

            Dim spName As String = "SPFacturaConstConDetalle"

            Using cn As New SqlConnection(StringConection)
                Dim ArrayTablas(0) As String
                Dim ArrayTablas2(0) As String

                ' One parameter array serves both procedure calls, so both receive the same
                ' @idFactura.
                Dim sqlParam(0) As SqlParameter
                Dim dsFactura As New DataSet
                Dim dsFactura2 As New DataSet

                sqlParam(0) = New SqlParameter("@idFactura", SqlDbType.Int)
                sqlParam(0).Value = ld_idFactura

                ArrayTablas(0) = "tbl"
                Call FillDataset(cn, CommandType.StoredProcedure, spName, dsFactura, ArrayTablas, sqlParam)

                ArrayTablas2(0) = "CFDiRelacionados"
                Call FillDataset(cn, CommandType.StoredProcedure, "SPFacturaCFDiRelacionado", dsFactura2, ArrayTablas2, sqlParam)

                Dim rptCrystal As ReportDocument
                rptCrystal = FormatoEstimaciones

                ' The report reads only the table named "tbl", which must match the name given to
                ' FillDataset above.
                rptCrystal.SetDataSource(dsFactura.Tables("tbl"))

                ' Any error while opening or binding the subreport is swallowed, so the main
                ' report is still shown.
                Try
                    rptCrystal.OpenSubreport("crFacturaCFDiRelacionados.rpt").SetDataSource(dsFactura2.Tables("CFDiRelacionados"))
                Catch ex As Exception

                End Try

                crFacturaConst.ReportSource = rptCrystal
                crFacturaConst.Show()

                If esCFD Then

                    ' Crea una variable DiskFileDestinationOptions.  
                    Dim CrDiskFileDestinationOptions As New CrystalDecisions.Shared.DiskFileDestinationOptions()

                    ' Crea una variable ExportOptions.  
                    Dim CrExportOptions As CrystalDecisions.Shared.ExportOptions = rptCrystal.ExportOptions

                    ' Establece el disco del nombre de archivo.  
                    CrDiskFileDestinationOptions.DiskFileName = ld_ArchivoPDF

                    ' The export reuses the report already bound and shown, so the PDF holds the
                    ' same data the user sees.
                    With CrExportOptions
                        ' Establece las opciones de destino de exportación.  
                        .DestinationOptions = CrDiskFileDestinationOptions
                        .ExportDestinationType = CrystalDecisions.Shared.ExportDestinationType.DiskFile
                        .ExportFormatType = CrystalDecisions.Shared.ExportFormatType.PortableDocFormat
                    End With

                    ' Exporta el informe al disco.  

                    If ld_ArchivoPDF <> "" Then
                        rptCrystal.Export()
                    End If
                End If


            End Using


        End If

    End Sub

    Private Sub frmImprimirFacturaConst33_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' TryCast gives Nothing when the viewer has no report document, and cleanup is then
        ' skipped.
        Dim rpt As ReportDocument = TryCast(crFacturaConst.ReportSource, ReportDocument)
        If rpt IsNot Nothing Then
            ' The viewer is detached before Close and Dispose so it no longer points at a released
            ' document.
            crFacturaConst.ReportSource = Nothing
            rpt.Close()
            rpt.Dispose()
        End If
    End Sub
End Class
