' Shows purchases still to be paid in a crComprasPorPagar report inside the form's viewer, with
' export to PDF. The constructor keeps the date range, document type and user. The Load handler
' passes them, with the company id, to SPComprasPorPagar, binds the returned table to the report,
' and swaps the toolbar's export entry for one handled here. Export_Click and the FormClosed
' handler get the report from crComprasPorPagar.ReportSource, which Load sets and closing clears.
Imports ClassDatos
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports CrystalDecisions.Windows.Forms

Public Class frmImprimirReporteComprasPorPagar

    Private ld_FechaIni As String
    Private ld_FechaFin As String
    Private ld_TipoDoc As String
    Private ld_USU As String

    Public Sub New(ByVal FechaInicial As String, ByVal FechaFinal As String, ByVal TipoDoc As String, ByVal Usuario As String)
        ' Llamada necesaria para el Diseñador.
        InitializeComponent()
        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        ld_FechaIni = FechaInicial
        ld_FechaFin = FechaFinal
        ld_TipoDoc = TipoDoc
        ld_USU = Usuario
    End Sub

    Private Sub frmImprimirFactura_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Using conn As New SqlConnection(StringConection)

            Dim ls_report As ReportDocument
            Dim dsInfo As DataSet
            Dim parameters(4) As SqlParameter
            Dim ls_tbl(0) As String

            ls_tbl(0) = "tbl"
            dsInfo = New DataSet

            parameters(0) = New SqlParameter("@FechaInicial", SqlDbType.VarChar)
            ' A Nothing argument becomes an empty string, so all four string parameters are always
            ' sent with a value.
            parameters(0).Value = If(ld_FechaIni, "")
            parameters(1) = New SqlParameter("@FechaFinal", SqlDbType.VarChar)
            parameters(1).Value = If(ld_FechaFin, "")
            parameters(2) = New SqlParameter("@idEmpresa", SqlDbType.Int)
            ' Only this value is typed Int; the company id comes from DatosEmpresa, not from the
            ' constructor.
            parameters(2).Value = DatosEmpresa.idEmpresa
            parameters(3) = New SqlParameter("@idTipoDocumento", SqlDbType.VarChar)
            parameters(3).Value = If(ld_TipoDoc, "")
            parameters(4) = New SqlParameter("@idUsuario", SqlDbType.VarChar)
            parameters(4).Value = If(ld_USU, "")

            'Llenado de dataset que se usará en el reporte.
            SqlHelper.FillDataset(conn, CommandType.StoredProcedure, "SPComprasPorPagar", dsInfo, ls_tbl, parameters)

            'Se pasa el DataSet al Reporte
            ls_report = New crComprasPorPagar
            ' The report is fed from the filled table, so it keeps its data after the connection
            ' is disposed at End Using.
            ls_report.SetDataSource(dsInfo.Tables("tbl"))
            crComprasPorPagar.ReportSource = ls_report
            ' Must run after the report is assigned, because the new button's handler exports
            ' whatever ReportSource holds.
            ChangeExportButton()
            crComprasPorPagar.Show()

        End Using

    End Sub

    Private Sub frmImprimirReporteComprasPorPagar_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles MyBase.FormClosed
        Dim rpt As ReportDocument = TryCast(crComprasPorPagar.ReportSource, ReportDocument)
        ' ReportSource is cleared before the null check, so the viewer lets go of its source even
        ' when it was not a ReportDocument; only a real report is then closed and disposed.
        crComprasPorPagar.ReportSource = Nothing
        If rpt IsNot Nothing Then
            rpt.Close()
            rpt.Dispose()
        End If
    End Sub

    Private Sub ChangeExportButton()
        ' Copies the first ToolStripButton with ImageIndex 8 in each ToolStrip into a new button
        ' at index 0 that calls Export_Click. If no button matches, nothing is inserted, but the
        ' built-in button is still hidden below.
        For Each c As Control In crComprasPorPagar.Controls
            If TypeOf c Is ToolStrip Then
                Dim ts As ToolStrip = c

                For Each tsi As ToolStripItem In ts.Items
                    If TypeOf tsi Is ToolStripButton AndAlso tsi.ImageIndex = 8 Then
                        Dim tsb As ToolStripButton = tsi
                        Dim exportbutton As New ToolStripButton
                        exportbutton.Size = tsb.Size
                        exportbutton.Padding = tsb.Padding
                        exportbutton.Margin = tsb.Margin
                        exportbutton.TextImageRelation = tsb.TextImageRelation
                        exportbutton.Text = tsb.Text
                        exportbutton.ToolTipText = tsb.ToolTipText
                        exportbutton.ImageScaling = tsb.ImageScaling
                        exportbutton.ImageAlign = tsb.ImageAlign
                        exportbutton.ImageIndex = tsb.ImageIndex
                        exportbutton.Visible = tsb.Visible
                        exportbutton.Enabled = tsb.Enabled

                        ts.Items.Insert(0, exportbutton)
                        AddHandler exportbutton.Click, AddressOf Export_Click
                        ' Exiting once the item list has been changed by Insert keeps the For Each
                        ' from going on over the altered collection; outer ToolStrips are still
                        ' visited.
                        Exit For
                    End If
                Next
            End If
        Next

        'Ocultar el botón de Export por defecto
        crComprasPorPagar.ShowExportButton = False
    End Sub

    ''' <summary>
    ''' Runs only from the inserted toolbar button. It asks for a PDF path and, on OK, writes the
    ''' report currently in the viewer to that file.
    ''' </summary>
    Private Sub Export_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim sfd As New System.Windows.Forms.SaveFileDialog()
        sfd.Title = "Exportar Informe"
        sfd.Filter = "Adobe Acrobat (*.pdf)|*.pdf"
        sfd.FilterIndex = 1

        If sfd.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            Dim rpt As ReportDocument = CType(crComprasPorPagar.ReportSource, ReportDocument)

            Dim exportOpts As ExportOptions = rpt.ExportOptions

            Dim DiskOpts As New CrystalDecisions.Shared.DiskFileDestinationOptions


            DiskOpts.DiskFileName = sfd.FileName
            ' The destination options, destination type and format are all set on the report's own
            ' ExportOptions before the call to Export.
            exportOpts.ExportDestinationOptions = DiskOpts
            exportOpts.ExportDestinationType = ExportDestinationType.DiskFile
            exportOpts.ExportFormatType = ExportFormatType.PortableDocFormat

            'Exportar informe
            rpt.Export(exportOpts)
        End If
    End Sub

End Class
