' Shows a Crystal report of sales by customer for the date range and amount given to the
' constructor. On load it runs the SPReporteVentasCliente stored procedure with those values and
' the current company id, and fills a DataSet table named tbl. It binds that table to a
' crVentasCliente report and hands the report to the viewer. The viewer's built-in export button
' is then replaced by a copy wired to a PDF-only export handler, which reads the report back from
' the viewer's ReportSource. On close the form detaches, closes and disposes that report.
Imports System.Data
Imports System.Data.SqlClient
Imports CrystalDecisions
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.CrystalReports
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports ClassDatos.SqlHelper

Public Class frmImprimirReporteVentasCliente
    ''' <summary>
    ''' Filter values kept by the constructor and read only in the Load handler; the dates stay as
    ''' text and reach the procedure as VarChar(20), so their format must be one the procedure can
    ''' read.
    ''' </summary>
    Dim ld_FechaIni As String
    Dim ld_FechaFin As String
    Dim ld_Importe As Integer

    Public Sub New(ByVal FechaInicial As String, ByVal FechaFinal As String, ByVal Importe As Integer)

        ' Llamada necesaria para el Diseñador de Windows Forms.
        InitializeComponent()

        ld_FechaIni = FechaInicial
        ld_FechaFin = FechaFinal
        ld_Importe = Importe
    End Sub

    Private Sub frmImprimirReporteCotizacionesPeriodo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Using cn As SqlConnection = New SqlConnection(StringConection)
            ' Four slots, indexes 0 to 3, one per procedure parameter; each name must match the
            ' procedure's parameter name.
            Dim params(3) As SqlParameter
            Dim ds As New DataSet
            Dim tables(0) As String
            Dim reporte As CrystalDecisions.CrystalReports.Engine.ReportDocument


            params(0) = New SqlParameter("@FechaInicial", SqlDbType.VarChar, 20)
            params(0).Value = ld_FechaIni

            params(1) = New SqlParameter("@FechaFinal", SqlDbType.VarChar, 20)
            params(1).Value = ld_FechaFin

            params(2) = New SqlParameter("@idEmpresa", SqlDbType.Int)
            params(2).Value = DatosEmpresa.idEmpresa

            params(3) = New SqlParameter("@Importe", SqlDbType.Int)
            params(3).Value = ld_Importe

            ' FillDataset names the result table from this array, which is why the same name "tbl"
            ' is used to pick the table out of ds below.
            tables(0) = "tbl"
            FillDataset(cn, CommandType.StoredProcedure, "SPReporteVentasCliente", ds, tables, params)

            reporte = New crVentasCliente

            reporte.SetDataSource(ds.Tables("tbl"))
            crCotizacionesPeriodo.ReportSource = reporte
            ' Runs after ReportSource is set, since the replacement button's handler exports
            ' whatever report the viewer then holds.
            ChangeExportButton()
            crCotizacionesPeriodo.Show()

        End Using

    End Sub

    Private Sub frmImprimirReporteVentasCliente_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' TryCast leaves Rdoc as Nothing if no report was ever bound, for example when Load threw
        ' before setting ReportSource, so cleanup is skipped.
        Dim Rdoc As ReportDocument = TryCast(Me.crCotizacionesPeriodo.ReportSource, ReportDocument)
        If Rdoc IsNot Nothing Then
            Me.crCotizacionesPeriodo.ReportSource = Nothing
            Rdoc.Close()
            Rdoc.Dispose()
        End If
    End Sub

    Private Sub ChangeExportButton()
        For Each ctl As Control In crCotizacionesPeriodo.Controls
            If TypeOf ctl Is ToolStrip Then
                For Each item As ToolStripItem In DirectCast(ctl, ToolStrip).Items
                    ' Takes the first button with image index 8 in each strip and copies its look
                    ' and state onto a new button; Exit For leaves only this strip's loop, so
                    ' other strips in the viewer are still scanned.
                    If TypeOf item Is ToolStripButton AndAlso item.ImageIndex = 8 Then
                        Dim old As ToolStripButton = DirectCast(item, ToolStripButton)
                        Dim btn As New ToolStripButton()

                        btn.Size = old.Size
                        btn.Padding = old.Padding
                        btn.Margin = old.Margin
                        btn.TextImageRelation = old.TextImageRelation
                        btn.Text = old.Text
                        btn.ToolTipText = old.ToolTipText
                        btn.ImageScaling = old.ImageScaling
                        btn.ImageAlign = old.ImageAlign
                        btn.ImageIndex = old.ImageIndex
                        btn.Visible = old.Visible
                        btn.Enabled = old.Enabled

                        ' The copy goes to index 0, the front of the strip, not to where the
                        ' matched button stood.
                        DirectCast(ctl, ToolStrip).Items.Insert(0, btn)
                        AddHandler btn.Click, AddressOf Export_Click

                        Exit For
                    End If
                Next
            End If
        Next
        ' Hides the viewer's own export button, leaving the inserted copy as the way to export.
        Me.crCotizacionesPeriodo.ShowExportButton = False
    End Sub

    Private Sub Export_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim sfd As New SaveFileDialog
        sfd.Title = "Exportar Informe"
        sfd.Filter = "Adobe Acrobat (*.pdf)|*.pdf"
        sfd.FilterIndex = 1

        ' Nothing is exported if the dialog is cancelled; the filter offers only .pdf names.
        If sfd.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            Dim diskOpts As New DiskFileDestinationOptions()
            Dim exportOpts As ExportOptions
            Dim Rdoc As ReportDocument = DirectCast(Me.crCotizacionesPeriodo.ReportSource, ReportDocument)

            ' The path and PDF format are written onto the report's own ExportOptions object,
            ' which is then passed back to Export.
            exportOpts = Rdoc.ExportOptions

            diskOpts.DiskFileName = sfd.FileName
            exportOpts.ExportDestinationOptions = diskOpts
            exportOpts.ExportDestinationType = ExportDestinationType.DiskFile
            exportOpts.ExportFormatType = ExportFormatType.PortableDocFormat

            Rdoc.Export(exportOpts)
        End If
    End Sub
End Class
