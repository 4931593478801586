' Loads cancelled-document rows for a date range and a document type into a Crystal report when
' the form opens. It uses the values given to the constructor plus the company id from
' DatosEmpresa. After binding, the viewer's built-in export button is hidden and replaced by a
' look-alike that exports only to PDF through a save dialog. The bound report document is closed
' and disposed when the form closes.
Imports System.Data.SqlClient
Imports ClassDatos.SqlHelper
Public Class frmImprimirReporteCFDiCanceladasPeriodo
    ''' <summary>
    ''' These fields are set once by the constructor and read only by the Load handler. The dates
    ''' are passed on as text in whatever format the caller supplies.
    ''' </summary>
    Private ld_FechaIni As String
    Private ld_FechaFin As String
    Private ld_TipoDoc As String

    Sub New(ByVal FechaInicial As String, ByVal FechaFinal As String, ByVal TipoDoc As String)
        InitializeComponent()
        ld_FechaIni = FechaInicial
        ld_FechaFin = FechaFinal
        ld_TipoDoc = TipoDoc
    End Sub

    Private Sub frmImprimirFactura_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Using con As New SqlConnection(StringConection)
            Dim ds As New DataSet
            Dim tbl(0) As String
            ' The four parameter names must match those of SPCanceladasPorFecha. The dates and
            ' document type go as VarChar and the company id goes as Int.
            Dim p(3) As SqlClient.SqlParameter
            p(0) = New SqlClient.SqlParameter("@FechaInicial", SqlDbType.VarChar, 20)
            p(0).Value = ld_FechaIni
            p(1) = New SqlClient.SqlParameter("@FechaFinal", SqlDbType.VarChar, 20)
            p(1).Value = ld_FechaFin
            p(2) = New SqlClient.SqlParameter("@idEmpresa", SqlDbType.Int)
            p(2).Value = DatosEmpresa.idEmpresa
            p(3) = New SqlClient.SqlParameter("@idTipoDocumento", SqlDbType.VarChar, 10)
            p(3).Value = ld_TipoDoc
            tbl(0) = "tbl"
            FillDataset(con, CommandType.StoredProcedure, "SPCanceladasPorFecha", ds, tbl, p)
            Dim rp As New crCancelacionesPeriodo
            rp.SetDataSource(ds.Tables("tbl"))
            Me.crCancelacionesPeriodo.ReportSource = rp
            ' This is called once, after ReportSource is set and before Show. A second call would
            ' insert another button, because the copy carries the same ImageIndex and sits first
            ' in the strip.
            ChangeExportButton()
            Me.crCancelacionesPeriodo.Show()

        End Using

    End Sub

    ''' <summary>
    ''' Scans each ToolStrip in the viewer for the first ToolStripButton whose ImageIndex is 8. It
    ''' copies that button's layout, text and state into a new button, inserts it at position 0 and
    ''' wires it to Export_Click. Exit For ends the item loop right after the insert, since the
    ''' Items collection has just changed.
    ''' </summary>
    Private Sub ChangeExportButton()
        For Each cControl As Control In Me.crCancelacionesPeriodo.Controls
            If TypeOf cControl Is ToolStrip Then
                Dim ToolStrip As ToolStrip = DirectCast(cControl, ToolStrip)
                For Each tItem As ToolStripItem In ToolStrip.Items
                    If TypeOf tItem Is ToolStripButton Then
                        If tItem.ImageIndex = 8 Then
                            Dim exportButton As ToolStripButton = DirectCast(tItem, ToolStripButton)
                            Dim exportCustomButton As New ToolStripButton
                            exportCustomButton.Size = exportButton.Size
                            exportCustomButton.Padding = exportButton.Padding
                            exportCustomButton.Margin = exportButton.Margin
                            exportCustomButton.TextImageRelation = exportButton.TextImageRelation
                            exportCustomButton.Text = exportButton.Text
                            exportCustomButton.ToolTipText = exportButton.ToolTipText
                            exportCustomButton.ImageScaling = exportButton.ImageScaling
                            exportCustomButton.ImageAlign = exportButton.ImageAlign
                            exportCustomButton.ImageIndex = exportButton.ImageIndex
                            exportCustomButton.Visible = exportButton.Visible
                            exportCustomButton.Enabled = exportButton.Enabled
                            ToolStrip.Items.Insert(0, exportCustomButton)
                            AddHandler exportCustomButton.Click, AddressOf Export_Click
                            Exit For
                        End If
                    End If
                Next
            End If

        Next

        ' Hiding the built-in button leaves the inserted copy as the only export route.
        Me.crCancelacionesPeriodo.ShowExportButton = False
    End Sub
    Private Sub Export_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim saveDialog As New SaveFileDialog
        saveDialog.Title = "Exportar Informe"
        saveDialog.Filter = "Adobe Acrobat (*.pdf)|*.pdf"
        saveDialog.FilterIndex = 1

        If saveDialog.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            Dim DiskOpts As New CrystalDecisions.Shared.DiskFileDestinationOptions()

            ' The cast relies on ReportSource still holding the document bound at load. Closing
            ' the dialog without OK skips the export entirely.
            Dim rptDoc As CrystalDecisions.CrystalReports.Engine.ReportDocument = CType(Me.crCancelacionesPeriodo.ReportSource, CrystalDecisions.CrystalReports.Engine.ReportDocument)
            Dim exportOpts As CrystalDecisions.Shared.ExportOptions = rptDoc.ExportOptions

            DiskOpts.DiskFileName = saveDialog.FileName
            exportOpts.ExportDestinationOptions = DiskOpts
            exportOpts.ExportDestinationType = CrystalDecisions.Shared.ExportDestinationType.DiskFile
            exportOpts.ExportFormatType = CrystalDecisions.Shared.ExportFormatType.PortableDocFormat

            rptDoc.Export(exportOpts)
        End If
    End Sub

    Private Sub frmImprimirReporteCFDiCanceladasPeriodo_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' TryCast handles the case where no report is bound. The source is cleared first so the
        ' viewer does not keep pointing at a disposed document.
        Dim rpt As CrystalDecisions.CrystalReports.Engine.ReportDocument = TryCast(Me.crCancelacionesPeriodo.ReportSource, CrystalDecisions.CrystalReports.Engine.ReportDocument)
        If rpt IsNot Nothing Then
            Me.crCancelacionesPeriodo.ReportSource = Nothing
            rpt.Close()
            rpt.Dispose()
        End If
    End Sub
End Class
