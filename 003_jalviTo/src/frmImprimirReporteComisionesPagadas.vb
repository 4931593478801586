' Shows the report built by SPComisionesPagadas for a date range plus idComisionista and user
' filters. The constructor keeps the four filters, and the Load handler sends them with the
' company id to the stored procedure. It then binds the returned table to a crComisionesPagadas
' report and displays it in crVentasPeriodo. Before display, ChangeExportButton replaces the
' viewer's export with a toolbar copy wired to Export_Click, which saves only PDF. Export_Click
' and FormClosed read the report back from ReportSource, so they depend on Load having assigned
' it.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports CrystalDecisions.Windows.Forms.CrystalReportViewer
Imports System.Data.SqlClient
Imports ClassDatos

Public Class frmImprimirReporteComisionesPagadas
    Dim ld_FechaIni As String
    Dim ld_FechaFin As String
    Dim ld_Comisionista As String
    Dim ld_Usuario As String
    ''' <summary>
    ''' Only stores the filters; nothing is queried until the Load event.
    ''' </summary>
    Public Sub New(ByVal FechaInicial As String, ByVal FechaFinal As String, ByVal idComisionista As String, ByVal USU As String)
        InitializeComponent()
        ld_FechaIni = FechaInicial
        ld_FechaFin = FechaFinal
        ld_Comisionista = idComisionista
        ld_Usuario = USU
    End Sub

    Private Sub frmImprimirFactura_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Using conect As New SqlConnection(StringConection)
            ' ParamArr(4) declares five elements, 0 through 4, matching the five parameters filled
            ' below.
            Dim ParamArr(4) As SqlParameter
            Dim NombresTablas(0) As String
            Dim ds_regreso As New DataSet
            Dim cryRpt As ReportDocument
            'Parametros para Termino SP
            ParamArr(0) = New SqlParameter("@FechaInicial", SqlDbType.VarChar, 20)
            ParamArr(0).Value = ld_FechaIni
            ParamArr(1) = New SqlParameter("@FechaFinal", SqlDbType.VarChar, 20)
            ParamArr(1).Value = ld_FechaFin
            ParamArr(2) = New SqlParameter("@idEmpresa", SqlDbType.Int)
            ParamArr(2).Value = DatosEmpresa.idEmpresa
            ParamArr(3) = New SqlParameter("@idComisionista", SqlDbType.Int)
            ParamArr(3).Value = ld_Comisionista
            ParamArr(4) = New SqlParameter("@idUsuario", SqlDbType.Int)
            ParamArr(4).Value = ld_Usuario
            NombresTablas(0) = "tbl"
            ' The result table is called "tbl" via NombresTablas, the same key used by
            ' Tables("tbl") below. The data sits in the DataSet, so the report keeps it after the
            ' connection is disposed.
            SqlHelper.FillDataset(conect, CommandType.StoredProcedure, "SPComisionesPagadas", ds_regreso, NombresTablas, ParamArr)
            cryRpt = New crComisionesPagadas
            cryRpt.SetDataSource(ds_regreso.Tables("tbl"))
            crVentasPeriodo.ReportSource = cryRpt
            ' Runs once per load, after ReportSource is set and before Show.
            ChangeExportButton()
            crVentasPeriodo.Show()
        End Using
    End Sub

    Private Sub ChangeExportButton()
        Dim ctl As System.Windows.Forms.Control
        For Each ctl In Me.crVentasPeriodo.Controls
            If TypeOf ctl Is System.Windows.Forms.ToolStrip Then
                Dim ts As System.Windows.Forms.ToolStrip = ctl
                For Each tsi As System.Windows.Forms.ToolStripItem In ts.Items
                    ' Items that are not ToolStripButtons, or whose ImageIndex is not 8, fall into
                    ' the empty Then branch and are left untouched.
                    If Not TypeOf tsi Is System.Windows.Forms.ToolStripButton OrElse Not tsi.ImageIndex = 8 Then
                    Else
                        Dim ToolStripOldButton As System.Windows.Forms.ToolStripButton
                        ToolStripOldButton = CType(tsi, System.Windows.Forms.ToolStripButton)
                        Dim ToolStripNewButton As System.Windows.Forms.ToolStripButton = New System.Windows.Forms.ToolStripButton
                        ToolStripNewButton.Size = ToolStripOldButton.Size
                        ToolStripNewButton.Padding = ToolStripOldButton.Padding
                        ToolStripNewButton.Margin = ToolStripOldButton.Margin
                        ToolStripNewButton.TextImageRelation = ToolStripOldButton.TextImageRelation
                        ToolStripNewButton.Text = ToolStripOldButton.Text
                        ToolStripNewButton.ToolTipText = ToolStripOldButton.ToolTipText
                        ToolStripNewButton.ImageScaling = ToolStripOldButton.ImageScaling
                        ToolStripNewButton.ImageAlign = ToolStripOldButton.ImageAlign
                        ToolStripNewButton.ImageIndex = ToolStripOldButton.ImageIndex
                        ToolStripNewButton.Visible = ToolStripOldButton.Visible
                        ToolStripNewButton.Enabled = ToolStripOldButton.Enabled
                        ' The copy takes text, tooltip, layout and enabled state from the matched
                        ' button and is placed first in that ToolStrip.
                        ts.Items.Insert(0, ToolStripNewButton)
                        AddHandler ToolStripNewButton.Click, AddressOf Export_Click
                        ' Stops enumerating ts.Items immediately after the Insert changed it, so
                        ' at most one copy is added per ToolStrip.
                        Exit For
                    End If
                Next
            End If
        Next
        ' The copy's Visible was copied earlier, so turning off the viewer's own export button
        ' leaves the copy shown.
        Me.crVentasPeriodo.ShowExportButton = False
    End Sub

    Private Sub Export_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim SaveFileDialog1 As System.Windows.Forms.SaveFileDialog = New System.Windows.Forms.SaveFileDialog
        SaveFileDialog1.Title = "Exportar Informe"
        SaveFileDialog1.Filter = "Adobe Acrobat (*.pdf)|*.pdf"
        SaveFileDialog1.FilterIndex = 1
        ' A cancelled dialog skips export; the filter offers only *.pdf.
        If SaveFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            Dim DiskOpts As New DiskFileDestinationOptions
            Dim CrExportOptions As ExportOptions
            Dim cryrpt As ReportDocument = Me.crVentasPeriodo.ReportSource

            ' The ExportOptions belonging to the report are edited directly and passed to Export,
            ' which writes the PDF to DiskFileName.
            CrExportOptions = cryrpt.ExportOptions
            DiskOpts.DiskFileName = SaveFileDialog1.FileName
            CrExportOptions.ExportDestinationOptions = DiskOpts
            CrExportOptions.ExportDestinationType = ExportDestinationType.DiskFile
            CrExportOptions.ExportFormatType = ExportFormatType.PortableDocFormat

            cryrpt.Export(CrExportOptions)
        End If
    End Sub

    Private Sub frmImprimirReporteComisionesPagadas_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' With no report assigned, TryCast returns Nothing and nothing is released. Clearing
        ' ReportSource first keeps the viewer from referencing the report after Close and Dispose.
        Dim rpt As ReportDocument = TryCast(crVentasPeriodo.ReportSource, ReportDocument)
        If rpt IsNot Nothing Then
            crVentasPeriodo.ReportSource = Nothing
            rpt.Close()
            rpt.Dispose()
        End If
    End Sub
End Class
