' Shows issued and cancelled payment vouchers in a crComprobantesPagoEmitidosYCancelados report on
' the crComprobantesPago viewer, with a PDF export button. The constructor stores the date range
' and a status value. Load sends them, with the company id, to
' SPComprobantesPagoEmitidosYCancelados and binds the table that comes back. It then copies the
' toolbar's export entry into a button handled by Export_Click. That handler and FormClosed both
' use the report held in the viewer's ReportSource.
Imports ClassDatos
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports CrystalDecisions.Windows.Forms

Public Class frmImprimirReporteComprobantesPagoEmitidosYCancelados
    Private ld_FechaIni As String
    Private ld_FechaFin As String
    ''' <summary>
    ''' Sent as a one-character Char parameter, so only its first character reaches the procedure.
    ''' </summary>
    Private ld_Estatus As String

    Public Sub New(ByVal FechaInicial As String, ByVal FechaFinal As String, ByVal Estatus As String)
        ' Llamada necesaria para el Diseñador.
        InitializeComponent()
        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        ld_FechaIni = FechaInicial
        ld_FechaFin = FechaFinal
        ld_Estatus = Estatus
    End Sub

    Private Sub frmImprimirFactura_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Using conn As New SqlConnection(StringConection)
            ' Four parameters, indexes 0 to 3, for the two dates, the status and the company.
            Dim parameters(3) As SqlParameter
            Dim ls_report As ReportDocument
            Dim dsInfo As DataSet
            Dim ls_tbl(0) As String
            ls_tbl(0) = "tbl"

            dsInfo = New DataSet

            ' Unlike the other fields, the dates are sent as stored with no empty-string fallback.
            ' Size 20 limits each to 20 characters.
            parameters(0) = New SqlParameter("@FechaInicial", SqlDbType.VarChar, 20)
            parameters(0).Value = ld_FechaIni
            parameters(1) = New SqlParameter("@FechaFinal", SqlDbType.VarChar, 20)
            parameters(1).Value = ld_FechaFin
            ' Size 1 with Char means a value such as "AB" is sent as "A".
            parameters(2) = New SqlParameter("@Estatus", SqlDbType.Char, 1)
            parameters(2).Value = ld_Estatus
            parameters(3) = New SqlParameter("@idEmpresa", SqlDbType.Int)
            parameters(3).Value = DatosEmpresa.idEmpresa

            'Llenado de dataset que se usará en el reporte.
            SqlHelper.FillDataset(conn, CommandType.StoredProcedure, "SPComprobantesPagoEmitidosYCancelados", dsInfo, ls_tbl, parameters)

            'Se pasa el DataSet al Reporte
            ls_report = New crComprobantesPagoEmitidosYCancelados
            ' The report holds the rows taken from the table, so it still has its data after End
            ' Using closes the connection.
            ls_report.SetDataSource(dsInfo.Tables("tbl"))
            crComprobantesPago.ReportSource = ls_report
            ChangeExportButton()
            crComprobantesPago.Show()

        End Using

    End Sub

    Private Sub frmImprimirReporte_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles MyBase.FormClosed
        Dim rpt As ReportDocument = TryCast(crComprobantesPago.ReportSource, ReportDocument)
        ' Only when a report is present is the viewer detached and the report closed and disposed;
        ' otherwise ReportSource is left as it is.
        If rpt IsNot Nothing Then
            crComprobantesPago.ReportSource = Nothing
            rpt.Close()
            rpt.Dispose()
        End If
    End Sub
    Private Sub ChangeExportButton()
        ' For every ToolStrip in the viewer, the first ToolStripButton with ImageIndex 8 is cloned
        ' property by property into a new button at the front that raises Export_Click. The
        ' built-in one is hidden afterwards.
        For Each c As Control In crComprobantesPago.Controls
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
                        ' Stops walking ts.Items right after Insert changed it, and ends only this
                        ' inner loop.
                        Exit For
                    End If
                Next
            End If
        Next

        'Ocultar el botón de Export por defecto
        crComprobantesPago.ShowExportButton = False
    End Sub

    ''' <summary>
    ''' Exports only to PDF, and only after the dialog returns OK. The report object comes from the
    ''' viewer, not from a field, so it is the one Load assigned.
    ''' </summary>
    Private Sub Export_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim sfd As New System.Windows.Forms.SaveFileDialog()
        sfd.Title = "Exportar Informe"
        sfd.Filter = "Adobe Acrobat (*.pdf)|*.pdf"
        sfd.FilterIndex = 1

        If sfd.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            Dim rpt As ReportDocument = CType(crComprobantesPago.ReportSource, ReportDocument)

            Dim exportOpts As ExportOptions = rpt.ExportOptions

            Dim DiskOpts As New CrystalDecisions.Shared.DiskFileDestinationOptions


            DiskOpts.DiskFileName = sfd.FileName
            ' The path from the dialog goes into DiskFileDestinationOptions. With the DiskFile
            ' type and PDF format, it tells Export where and how to write.
            exportOpts.ExportDestinationOptions = DiskOpts
            exportOpts.ExportDestinationType = ExportDestinationType.DiskFile
            exportOpts.ExportFormatType = ExportFormatType.PortableDocFormat

            'Exportar informe
            rpt.Export(exportOpts)
        End If
    End Sub

End Class
