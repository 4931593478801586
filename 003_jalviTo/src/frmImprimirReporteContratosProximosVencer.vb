' Loads contract rows for a date range and shows them in a Crystal report viewer. The constructor
' stores the two date strings. The Load handler sends them, with the company id from DatosEmpresa,
' to SPContratosProximosVencer and binds the returned table to a crContratosProximosVencer report.
' Load then replaces a viewer toolbar button with one wired to Export_Click, which saves the
' report as PDF. FormClosed releases the report that Load created.
Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports ClassDatos

Public Class frmImprimirReporteContratosProximosVencer
    ''' <summary>
    ''' Set once by the constructor and read only in Load, where both travel to the procedure as
    ''' text in whatever format the caller supplied.
    ''' </summary>
    Dim ld_FechaIni, ld_FechaFin As String

    Public Sub New(ByVal FechaInicial As String, ByVal FechaFinal As String)
        InitializeComponent()
        ld_FechaIni = FechaInicial
        ld_FechaFin = FechaFinal
    End Sub

    Private Sub frmImprimirReporteCotizacionesPeriodo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection is disposed at End Using, yet the report still renders, because
        ' FillDataset has already copied the rows into ds and the report binds that in-memory
        ' table.
        Using Conn As New SqlClient.SqlConnection(StringConection)
            Dim Pars(2) As SqlClient.SqlParameter
            Dim ds As New DataSet()
            Dim rpt As ReportDocument
            Dim Tablas(0) As String

            Pars(0) = New SqlParameter("@FechaInicial", SqlDbType.VarChar, 20)
            Pars(0).Value = ld_FechaIni
            Pars(1) = New SqlParameter("@FechaFinal", SqlDbType.VarChar, 20)
            Pars(1).Value = ld_FechaFin
            Pars(2) = New SqlParameter("@idEmpresa", SqlDbType.Int)
            Pars(2).Value = DatosEmpresa.idEmpresa

            ' This name must match the ds.Tables lookup below; otherwise the lookup yields Nothing
            ' and SetDataSource receives no table.
            Tablas(0) = "tbl"
            SqlHelper.FillDataset(Conn, CommandType.StoredProcedure, "SPContratosProximosVencer", ds, Tablas, Pars)
            rpt = New crContratosProximosVencer()
            rpt.SetDataSource(ds.Tables("tbl"))
            Me.crCotizacionesPeriodo.ReportSource = rpt
            ChangeExportButton()
            Me.crCotizacionesPeriodo.Show()
        End Using
    End Sub

    Private Sub ChangeExportButton()
        ' For each ToolStrip in the viewer, the first ToolStripButton with ImageIndex 8 is copied
        ' into a new button with the same size, spacing, text, image settings and state, placed at
        ' index 0 and routed to Export_Click.
        For Each control As Control In Me.crCotizacionesPeriodo.Controls
            If TypeOf (control) Is ToolStrip Then
                Dim toolStrip As ToolStrip = CType(control, ToolStrip)
                For Each item As ToolStripItem In toolStrip.Items
                    If TypeOf (item) Is ToolStripButton AndAlso item.ImageIndex = 8 Then
                        Dim exportButton As ToolStripButton = CType(item, ToolStripButton)
                        Dim newExportButton As ToolStripButton = New ToolStripButton()
                        newExportButton.Size = exportButton.Size
                        newExportButton.Padding = exportButton.Padding
                        newExportButton.Margin = exportButton.Margin
                        newExportButton.TextImageRelation = exportButton.TextImageRelation
                        newExportButton.Text = exportButton.Text
                        newExportButton.ToolTipText = exportButton.ToolTipText
                        newExportButton.ImageScaling = exportButton.ImageScaling
                        newExportButton.ImageAlign = exportButton.ImageAlign
                        newExportButton.ImageIndex = exportButton.ImageIndex
                        newExportButton.Visible = exportButton.Visible
                        newExportButton.Enabled = exportButton.Enabled
                        toolStrip.Items.Insert(0, newExportButton)
                        AddHandler newExportButton.Click, AddressOf Export_Click
                        ' Stops the inner loop right after the insert, so enumeration does not go
                        ' on over the changed collection and each ToolStrip gets at most one copy.
                        Exit For
                    End If
                Next
            End If
        Next

        Me.crCotizacionesPeriodo.ShowExportButton = False
    End Sub

    Private Sub Export_Click(sender As Object, e As EventArgs)
        Dim saveFileDialog1 As SaveFileDialog = New SaveFileDialog()
        saveFileDialog1.Title = "Exportar Informe"
        saveFileDialog1.Filter = "Adobe Acrobat (*.pdf)|*.pdf"
        saveFileDialog1.FilterIndex = 1

        If saveFileDialog1.ShowDialog() = DialogResult.OK Then
            Dim destOpt As New DiskFileDestinationOptions()
            ' CType fails unless ReportSource holds a ReportDocument, which Load sets; the
            ' document's own ExportOptions are changed in place, so these settings persist on that
            ' report.
            Dim reportDoc As ReportDocument = CType(crCotizacionesPeriodo.ReportSource, ReportDocument)
            Dim expOpts As ExportOptions = reportDoc.ExportOptions
            destOpt.DiskFileName = saveFileDialog1.FileName()
            expOpts.ExportDestinationOptions = destOpt
            expOpts.ExportDestinationType = ExportDestinationType.DiskFile
            expOpts.ExportFormatType = ExportFormatType.PortableDocFormat
            reportDoc.Export(expOpts)
        End If
    End Sub

    Private Sub frmImprimirReporteContratosProximosVencer_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles MyBase.FormClosed
        Dim rpt As ReportDocument = TryCast(Me.crCotizacionesPeriodo.ReportSource, ReportDocument)
        If rpt IsNot Nothing Then
            ' The source is cleared before Close and Dispose so the viewer drops its reference
            ' first; TryCast gives Nothing when no report was ever set, and then nothing happens.
            Me.crCotizacionesPeriodo.ReportSource = Nothing
            rpt.Close()
            rpt.Dispose()
        End If
    End Sub
End Class
