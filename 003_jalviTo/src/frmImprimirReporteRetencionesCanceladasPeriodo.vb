' Shows a report of cancelled retentions between two dates and lets the user export it as PDF. The
' constructor stores the two date strings. Load then runs the stored procedure
' SPRetencionesCanceladasPorFecha with those dates and DatosEmpresa.idEmpresa, binds the returned
' table to a crRetencionesCanceladasPeriodo report, and hands that report to the viewer.
' ChangeExportButton swaps the viewer's export button for a copy that calls Export_Click.
' Export_Click and the close handler both read the report back from the viewer's ReportSource, so
' that property is the single shared state.
Imports CrystalDecisions
Imports CrystalDecisions.CrystalReports
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports System.Data
Imports System.Data.SqlClient
Imports ClassDatos
Imports CrystalDecisions.Shared

Public Class frmImprimirReporteRetencionesCanceladasPeriodo
    ''' <summary>
    ''' Kept as plain strings and passed unparsed as VarChar(20), so their date format must be one
    ''' the stored procedure accepts.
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

            ' VB array bounds are upper indexes, so this holds three parameters, 0 to 2.
            Dim params(2) As SqlClient.SqlParameter
            Dim ds As New DataSet
            Dim rptDocument As CrystalDecisions.CrystalReports.Engine.ReportDocument

            ' The single name given here labels the filled table and must match the "tbl" lookup
            ' passed to SetDataSource.
            Dim varTables(0) As String

            params(0) = New SqlClient.SqlParameter("@FechaInicial", SqlDbType.VarChar, 20)
            params(0).Value = ld_FechaIni
            params(1) = New SqlClient.SqlParameter("@FechaFinal", SqlDbType.VarChar, 20)
            params(1).Value = ld_FechaFin
            params(2) = New SqlClient.SqlParameter("@idEmpresa", SqlDbType.Int)
            params(2).Value = DatosEmpresa.idEmpresa
            varTables(0) = "tbl"
            SqlHelper.FillDataset(connection, CommandType.StoredProcedure, "SPRetencionesCanceladasPorFecha", ds, varTables, params)
            rptDocument = New crRetencionesCanceladasPeriodo
            rptDocument.SetDataSource(ds.Tables("tbl"))
            ' The viewer holds the only reference to the report after Load returns; export and
            ' cleanup both retrieve it from here.
            Me.crVentasPeriodo.ReportSource = rptDocument
            ChangeExportButton()
            Me.crVentasPeriodo.Show()
        End Using
    End Sub

    Private Sub frmImprimirReporteRetencionesCanceladasPeriodo_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' TryCast yields Nothing when no report was assigned, for example if Load failed before
        ' this point, so cleanup is skipped.
        Dim lo_Reporte As ReportDocument = TryCast(Me.crVentasPeriodo.ReportSource, ReportDocument)
        If lo_Reporte IsNot Nothing Then
            ' Detaching first keeps the viewer from holding a report that is about to be closed
            ' and disposed.
            Me.crVentasPeriodo.ReportSource = Nothing
            lo_Reporte.Close()
            lo_Reporte.Dispose()
        End If
    End Sub
    'Carga Boton Exportar
    Private Sub ChangeExportButton()
        ' For each toolbar in the viewer, finds the first button with ImageIndex 8. It copies its
        ' size, spacing, text, tooltip and image settings into a new button at position 0 and
        ' wires that button to Export_Click.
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
                        ' Leaving the loop is required: the Insert above changed Items, and
                        ' continuing the enumeration over the altered collection would throw.
                        Exit For
                    End If
                Next
            End If
        Next
        ' Hides the built-in button so only the copy remains; if no button matched, the toolbar is
        ' left with no export button.
        Me.crVentasPeriodo.ShowExportButton = False
    End Sub

    'Boton Exportar
    Private Sub Export_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim saveFile As New SaveFileDialog()
        saveFile.Title = "Exportar Informe"
        saveFile.Filter = "Adobe Acrobat (*.pdf)|*.pdf"
        saveFile.FilterIndex = 1
        ' On Cancel nothing is exported.
        If saveFile.ShowDialog() = DialogResult.OK Then
            Dim diskOpts As New DiskFileDestinationOptions()
            Dim exportOpts As ExportOptions
            Dim rptDoc As CrystalDecisions.CrystalReports.Engine.ReportDocument
            rptDoc = CType(Me.crVentasPeriodo.ReportSource, CrystalDecisions.CrystalReports.Engine.ReportDocument)
            ' These are the report's own options object, so the settings below stay on the
            ' document between exports.
            exportOpts = rptDoc.ExportOptions
            diskOpts.DiskFileName = saveFile.FileName
            exportOpts.ExportDestinationOptions = diskOpts
            exportOpts.ExportDestinationType = ExportDestinationType.DiskFile
            ' The output is always PDF, whatever extension the user typed.
            exportOpts.ExportFormatType = ExportFormatType.PortableDocFormat
            rptDoc.Export(exportOpts)
        End If
    End Sub

End Class
