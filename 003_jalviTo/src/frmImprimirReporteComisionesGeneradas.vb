' Shows the report built by SPComisionesGeneradasPorFecha for a date range plus idComisionista and
' user filters. The constructor only stores the four filters. The Load handler sends them with the
' company id to the stored procedure, binds the result to a crComisionesGeneradas report and shows
' it in crVentasPeriodo. ChangeExportButton puts a copy of one toolbar button at the front of the
' viewer's toolbar, wires it to Export_Click and hides the viewer's own export button, so
' exporting goes through a PDF-only dialog. Export_Click and FormClosed both take the report back
' from ReportSource, so both rely on Load having set it.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports CrystalDecisions.Windows.Forms.CrystalReportViewer
Imports System.Data.SqlClient
Imports ClassDatos

Public Class frmImprimirReporteComisionesGeneradas
    Dim ld_FechaIni As String
    Dim ld_FechaFin As String
    Dim ld_Comisionista As String
    Dim ld_Usuario As String
    Public Sub New(ByVal FechaInicial As String, ByVal FechaFinal As String, ByVal idComisionista As String, ByVal USU As String)
        InitializeComponent()
        ld_FechaIni = FechaInicial
        ld_FechaFin = FechaFinal
        ld_Comisionista = idComisionista
        ld_Usuario = USU
    End Sub

    Private Sub frmImprimirFactura_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Using conect As New SqlConnection(StringConection)
            ' Five slots, indexes 0 to 4, one for each stored procedure parameter set below.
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
            ' NombresTablas names the single result table "tbl", the name looked up two lines
            ' later. The report reads that in-memory table, so disposing the connection at End
            ' Using leaves the viewer's data intact.
            SqlHelper.FillDataset(conect, CommandType.StoredProcedure, "SPComisionesGeneradasPorFecha", ds_regreso, NombresTablas, ParamArr)
            cryRpt = New crComisionesGeneradas
            cryRpt.SetDataSource(ds_regreso.Tables("tbl"))
            crVentasPeriodo.ReportSource = cryRpt
            ChangeExportButton()
            crVentasPeriodo.Show()
        End Using
    End Sub

    Private Sub frmImprimirReporteComisionesGeneradas_FormClosed(sender As System.Object, e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Dim cryRpt As ReportDocument = TryCast(crVentasPeriodo.ReportSource, ReportDocument)
        ' TryCast gives Nothing when no report was set, which skips the cleanup. The viewer is
        ' detached before Close and Dispose so it never holds a disposed report.
        If cryRpt IsNot Nothing Then
            crVentasPeriodo.ReportSource = Nothing
            cryRpt.Close()
            cryRpt.Dispose()
        End If
    End Sub

    Private Sub ChangeExportButton()
        Dim ctl As System.Windows.Forms.Control
        For Each ctl In Me.crVentasPeriodo.Controls
            If TypeOf ctl Is System.Windows.Forms.ToolStrip Then
                Dim ts As System.Windows.Forms.ToolStrip = ctl
                For Each tsi As System.Windows.Forms.ToolStripItem In ts.Items
                    ' Only a ToolStripButton with ImageIndex 8 reaches the Else branch. Every
                    ' other item hits the empty Then branch and is skipped.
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
                        ' The copy goes to index 0 of the same ToolStrip and gets its own Click
                        ' handler in place of the viewer's.
                        ts.Items.Insert(0, ToolStripNewButton)
                        AddHandler ToolStripNewButton.Click, AddressOf Export_Click
                        ' Leaves the item loop right after Insert has changed ts.Items, so
                        ' enumeration never resumes over the changed collection. Each ToolStrip
                        ' gets at most one copy.
                        Exit For
                    End If
                Next
            End If
        Next
        ' The copy already took the old button's Visible value, so hiding the viewer's own export
        ' button here does not hide it.
        Me.crVentasPeriodo.ShowExportButton = False
    End Sub

    Private Sub Export_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim SaveFileDialog1 As System.Windows.Forms.SaveFileDialog = New System.Windows.Forms.SaveFileDialog
        SaveFileDialog1.Title = "Exportar Informe"
        SaveFileDialog1.Filter = "Adobe Acrobat (*.pdf)|*.pdf"
        SaveFileDialog1.FilterIndex = 1
        ' Cancelling exports nothing. Otherwise the report is written as PDF to the chosen path.
        If SaveFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            Dim DiskOpts As New DiskFileDestinationOptions
            Dim CrExportOptions As ExportOptions
            Dim cryrpt As ReportDocument = Me.crVentasPeriodo.ReportSource

            ' The report's own ExportOptions object is filled in place and handed back to Export.
            CrExportOptions = cryrpt.ExportOptions
            DiskOpts.DiskFileName = SaveFileDialog1.FileName
            CrExportOptions.ExportDestinationOptions = DiskOpts
            CrExportOptions.ExportDestinationType = ExportDestinationType.DiskFile
            CrExportOptions.ExportFormatType = ExportFormatType.PortableDocFormat

            cryrpt.Export(CrExportOptions)
        End If
    End Sub
End Class
