Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Data.SqlClient

''' <summary>
''' Prints one withholding certificate: SPImprimeRetencion gives the certificate with its taxes
''' and SPImprimeRetencionDividendos its dividend complement. With a PDF path the report is
''' also exported there.
''' </summary>
Partial Public Class frmImprimirRetenciones
    Inherits System.Windows.Forms.Form
    Dim ld_idCFDiRetencion As Integer
    Dim ld_ArchivoPDF As String

    Public Sub New(ByVal idCFDiRetencion As Integer, ByVal ArchivoPDF As String)
        MyBase.New()
        InitializeComponent()
        ld_idCFDiRetencion = idCFDiRetencion
        ld_ArchivoPDF = ArchivoPDF
    End Sub

    Private Sub frmImprimirRetenciones_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim dts As New dsRetenciones With {.EnforceConstraints = False}
        Using cn As New SqlConnection(StringConection)
            Using cmd As New SqlCommand("SPImprimeRetencion", cn)
                cmd.CommandType = CommandType.StoredProcedure
                cmd.Parameters.AddWithValue("@idCFDIRetencion", ld_idCFDiRetencion)
                Using adp As New SqlDataAdapter(cmd)
                    adp.Fill(dts, "SPImprimeRetencion")
                    cmd.CommandText = "SPImprimeRetencionDividendos"
                    adp.Fill(dts, "SPImprimeRetencionDividendos")
                End Using
            End Using
        End Using

        Dim crReporte As New crRetenciones
        crReporte.SetDataSource(dts)
        crReporte.Database.Tables(0).SetDataSource(dts.Tables("SPImprimeRetencion"))
        crReporte.OpenSubreport("crRetencionDividendos.rpt").SetDataSource(dts.Tables("SPImprimeRetencionDividendos"))
        crRetencion.ReportSource = crReporte

        If ld_ArchivoPDF <> "" Then
            Dim diskOpts As New DiskFileDestinationOptions
            Dim export As ExportOptions = crReporte.ExportOptions
            diskOpts.DiskFileName = ld_ArchivoPDF
            export.DestinationOptions = diskOpts
            export.ExportDestinationType = ExportDestinationType.DiskFile
            export.ExportFormatType = ExportFormatType.PortableDocFormat
            crReporte.Export()
        End If
    End Sub

    Private Sub frmImprimirRetenciones_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Dim lo_Reporte As ReportDocument = TryCast(Me.crRetencion.ReportSource, ReportDocument)
        If lo_Reporte IsNot Nothing Then
            Me.crRetencion.ReportSource = Nothing
            lo_Reporte.Close()
            lo_Reporte.Dispose()
        End If
    End Sub

End Class
