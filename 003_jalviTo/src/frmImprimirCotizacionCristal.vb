' Shows one quotation in a Crystal Reports viewer and can also save it as a PDF. The constructor
' keeps the quotation id and the target file path. Load sets the format to its first entry, and
' each Print click calls Imprimir. Imprimir rebuilds the report from stored procedure
' SPCotizacion, swaps it into the viewer and exports it. The viewer's ReportSource holds the
' current report, which is released on the next print or when the form closes.
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports ClassDatos


Public Class frmImprimirCotizacionCristal

    Dim ld_idCotizacion As Integer
    Dim ld_ArchivoPDF As String

    Public Sub New(ByVal idCotizacion As Integer, ByVal ArchivoPDF As String)

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ld_idCotizacion = idCotizacion
        ld_ArchivoPDF = ArchivoPDF
    End Sub


    Private Sub Imprimir()

        Using ConnLoc As New SqlConnection(StringConection)
            Dim paramLoc(0) As SqlParameter
            Dim Tablas(0) As String
            Dim dsLoc As New DataSet
            Dim repLoc As ReportDocument
            paramLoc(0) = New SqlParameter("@idCotizacion", SqlDbType.Int)
            paramLoc(0).Value = ld_idCotizacion
            Tablas(0) = "tbl"
            ' The table name array names the filled table "tbl", and SetDataSource reads it back
            ' by that name.
            SqlHelper.FillDataset(ConnLoc, CommandType.StoredProcedure, "SPCotizacion", dsLoc, Tablas, paramLoc)

            ' Index 0 uses the company layout. Any other index uses the client layout, including
            ' -1 when nothing is selected.
            If cbFormato.SelectedIndex = 0 Then
                repLoc = New crCotizacionCristalEmpresa
            Else
                repLoc = New crCotizacionCristalCliente
            End If
            repLoc.SetDataSource(dsLoc.Tables("tbl"))

            ' The previous report is captured before the viewer is repointed. It is then closed
            ' and disposed, so repeated prints do not leave report documents open.
            Dim repAnterior As ReportDocument = TryCast(crCotizacion.ReportSource, ReportDocument)
            crCotizacion.ReportSource = repLoc
            If repAnterior IsNot Nothing Then
                repAnterior.Close()
                repAnterior.Dispose()
            End If
            crCotizacion.Show()

            Dim diskOpts As New CrystalDecisions.Shared.DiskFileDestinationOptions
            ' Export settings are taken from the new report's own ExportOptions, so they are set
            ' again on every print.
            Dim expOpts As CrystalDecisions.Shared.ExportOptions = repLoc.ExportOptions
            diskOpts.DiskFileName = ld_ArchivoPDF
            With expOpts
                .DestinationOptions = diskOpts
                .ExportDestinationType = CrystalDecisions.Shared.ExportDestinationType.DiskFile
                .ExportFormatType = CrystalDecisions.Shared.ExportFormatType.PortableDocFormat
            End With
            ' With an empty path the report is only shown. Otherwise each click writes the PDF to
            ' the same path again.
            If ld_ArchivoPDF <> "" Then repLoc.Export()

        End Using
    End Sub



    Private Sub btnImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprimir.Click
        Imprimir()
    End Sub

    Private Sub frmImprimirCotizacionCristal_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Starting at index 0 makes the company layout the default; with no selection the client
        ' layout would be used.
        cbFormato.SelectedIndex = 0
    End Sub

    Private Sub frmImprimirCotizacionCristal_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Dim repLoc As ReportDocument = TryCast(crCotizacion.ReportSource, ReportDocument)
        If repLoc IsNot Nothing Then
            ' The viewer is detached from the report before the report is closed and disposed.
            crCotizacion.ReportSource = Nothing
            repLoc.Close()
            repLoc.Dispose()
        End If
    End Sub
End Class
