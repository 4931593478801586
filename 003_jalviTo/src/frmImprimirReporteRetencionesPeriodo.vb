' Shows a report of retentions between two dates, with a PDF-only export button. Date strings come
' in through the constructor. On load, SPRetencionesPorFecha is run with them and
' DatosEmpresa.idEmpresa, and the result feeds a crRetencionesPeriodo report placed in the viewer.
' The viewer's ReportSource carries the report to the export handler and to the close handler,
' which releases it.
Imports CrystalDecisions
Imports CrystalDecisions.CrystalReports
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports System.Data
Imports System.Data.SqlClient
Imports ClassDatos
Imports CrystalDecisions.Shared

Public Class frmImprimirReporteRetencionesPeriodo
    ''' <summary>
    ''' Both values reach the stored procedure as VarChar(20) text unchanged, so no date validation
    ''' happens here.
    ''' </summary>
    Dim ld_FechaIni, ld_FechaFin As String

    Public Sub New(ByVal FechaInicial As String, ByVal FechaFinal As String)

        ' Llamada necesaria para el Diseñador de Windows Forms.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        ld_FechaIni = FechaInicial
        ld_FechaFin = FechaFinal
    End Sub

    Private Sub frmImprimirFactura_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Using connection As New SqlClient.SqlConnection(StringConection)

            ' Upper bound 2 gives three slots, one per procedure parameter.
            Dim params(2) As SqlClient.SqlParameter
            Dim ds As New DataSet
            Dim rptDocument As CrystalDecisions.CrystalReports.Engine.ReportDocument

            ' This table name has to equal the one read back from ds.Tables, or SetDataSource
            ' receives Nothing.
            Dim varTables(0) As String

            params(0) = New SqlClient.SqlParameter("@FechaInicial", SqlDbType.VarChar, 20)
            params(0).Value = ld_FechaIni
            params(1) = New SqlClient.SqlParameter("@FechaFinal", SqlDbType.VarChar, 20)
            params(1).Value = ld_FechaFin
            params(2) = New SqlClient.SqlParameter("@idEmpresa", SqlDbType.Int)
            params(2).Value = DatosEmpresa.idEmpresa
            varTables(0) = "tbl"
            SqlHelper.FillDataset(connection, CommandType.StoredProcedure, "SPRetencionesPorFecha", ds, varTables, params)
            rptDocument = New crRetencionesPeriodo
            rptDocument.SetDataSource(ds.Tables("tbl"))
            ' From here on the report is reachable only through ReportSource, which Export_Click
            ' and FormClosed rely on.
            Me.crVentasPeriodo.ReportSource = rptDocument
            ChangeExportButton()
            Me.crVentasPeriodo.Show()
        End Using
    End Sub

    Private Sub frmImprimirReporteRetencionesPeriodo_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' Nothing is released when the source is missing or not a ReportDocument.
        Dim rptDoc As ReportDocument = TryCast(Me.crVentasPeriodo.ReportSource, ReportDocument)
        If rptDoc IsNot Nothing Then
            ' Clearing the viewer's source before Close and Dispose avoids the viewer keeping a
            ' disposed report.
            Me.crVentasPeriodo.ReportSource = Nothing
            rptDoc.Close()
            rptDoc.Dispose()
        End If
    End Sub
    'Carga Boton Exportar
    Private Sub ChangeExportButton()
        ' Searches each toolbar for the first button with ImageIndex 8. It places a lookalike copy
        ' at the front and routes the copy's click to Export_Click.
        For Each ctrl As Control In crVentasPeriodo.Controls
            If TypeOf ctrl Is ToolStrip Then
                Dim toolstrip As ToolStrip = CType(ctrl, ToolStrip)
                For Each item2 As ToolStripItem In toolstrip.Items
                    If TypeOf item2 Is ToolStripButton AndAlso item2.ImageIndex = 8 Then
                        Dim prnButton As ToolStripButton = CType(item2, ToolStripButton)
                        Dim copyPrnButton As New ToolStripButton()
                        copyPrnButton.Size = prnButton.Size
                        copyPrnButton.Padding = prnButton.Padding
                        copyPrnButton.Margin = prnButton.Margin
                        copyPrnButton.TextImageRelation = prnButton.TextImageRelation
                        copyPrnButton.Text = prnButton.Text
                        copyPrnButton.ToolTipText = prnButton.ToolTipText
                        copyPrnButton.ImageScaling = prnButton.ImageScaling
                        copyPrnButton.ImageAlign = prnButton.ImageAlign
                        copyPrnButton.ImageIndex = prnButton.ImageIndex
                        copyPrnButton.Visible = prnButton.Visible
                        copyPrnButton.Enabled = prnButton.Enabled
                        toolstrip.Items.Insert(0, copyPrnButton)
                        AddHandler copyPrnButton.Click, New EventHandler(AddressOf Export_Click)
                        ' Needed because Insert modified the Items collection being iterated, and
                        ' the next step of the enumeration would fail.
                        Exit For
                    End If
                Next
            End If
        Next
        ' Removes the viewer's own export button so exporting goes only through Export_Click.
        Me.crVentasPeriodo.ShowExportButton = False
    End Sub

    'Boton Exportar
    Private Sub Export_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim saveFile As New SaveFileDialog()
        saveFile.Title = "Exportar Informe"
        saveFile.Filter = "Adobe Acrobat (*.pdf)|*.pdf"
        saveFile.FilterIndex = 1
        ' Cancelling the dialog skips the export entirely.
        If saveFile.ShowDialog() = DialogResult.OK Then
            Dim diskOpts As New DiskFileDestinationOptions()
            Dim exportOpts As ExportOptions
            Dim rptDoc As CrystalDecisions.CrystalReports.Engine.ReportDocument
            rptDoc = CType(Me.crVentasPeriodo.ReportSource, CrystalDecisions.CrystalReports.Engine.ReportDocument)
            ' Settings are written onto the report's own ExportOptions, so they persist on this
            ' document.
            exportOpts = rptDoc.ExportOptions
            diskOpts.DiskFileName = saveFile.FileName
            exportOpts.ExportDestinationOptions = diskOpts
            exportOpts.ExportDestinationType = ExportDestinationType.DiskFile
            ' The format is fixed to PDF regardless of the chosen file name.
            exportOpts.ExportFormatType = ExportFormatType.PortableDocFormat
            rptDoc.Export(exportOpts)
        End If
    End Sub

End Class
