' Shows a credit-note report for a chosen period. The constructor keeps seven filter values as
' strings, and the Load handler sends them with the company id to the stored procedure
' SPNotasCreditoPorFecha. It then binds the returned table to a new crVentasPeriodo report and
' places that report in the viewer. Before the viewer is shown, its export button is replaced by a
' copy wired to Export_Click, which writes the loaded report to a PDF file the user picks. On
' close, the report is detached from the viewer and disposed.
Imports Telerik.WinControls.UI
Imports System.Windows
Imports System.Windows.Forms
Imports System.Data.SqlClient
Imports ClassDatos

Public Class frmImprimirReporteNotasCreditoPeriodo
    ''' <summary>
    ''' Filter values are kept exactly as the caller gave them until Load turns them into
    ''' stored-procedure parameters; none are checked here.
    ''' </summary>
    Dim ld_FechaIni As String
    Dim ld_FechaFin As String
    Dim ld_Tipo As String
    Dim ld_Comisionista As String
    Dim ld_FolioInicial As String
    Dim ld_FolioFinal As String
    Dim ld_CondicionesPago As String

    Public Sub New(ByVal FechaInicial As String, ByVal FechaFinal As String, ByVal Tipo As String, ByVal Comisionista As String, ByVal FolioInicial As String, ByVal FolioFinal As String, ByVal CondicionesPago As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.ld_FechaIni = FechaInicial
        Me.ld_FechaFin = FechaFinal
        Me.ld_Tipo = Tipo
        Me.ld_Comisionista = Comisionista
        Me.ld_FolioInicial = FolioInicial
        Me.ld_FolioFinal = FolioFinal

        Me.ld_CondicionesPago = CondicionesPago

    End Sub

    Private Sub frmImprimirFactura_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The connection is disposed at End Using, once the dataset is filled; from then on the
        ' report works from the in-memory table, not the connection.
        Using Cnn As New SqlConnection(StringConection)

            ' An upper bound of 7 gives eight slots, one for each parameter set below.
            Dim Parameter(7) As SqlParameter
            Dim ds As New DataSet
            Dim dt As DataTable
            Dim cry As CrystalDecisions.CrystalReports.Engine.ReportDocument
            Dim tables(0) As String

            ' Dates travel as text of up to 20 characters, so their format is whatever the caller
            ' passed in.
            Parameter(0) = New SqlParameter("@FechaInicial", SqlDbType.VarChar, 20)
            Parameter(0).Value = Me.ld_FechaIni

            Parameter(1) = New SqlParameter("@FechaFinal", SqlDbType.VarChar, 20)
            Parameter(1).Value = Me.ld_FechaFin

            Parameter(2) = New SqlParameter("@idEmpresa", SqlDbType.Int)
            Parameter(2).Value = DatosEmpresa.idEmpresa

            Parameter(3) = New SqlParameter("@idTipoDocumento", SqlDbType.VarChar, 10)
            Parameter(3).Value = Me.ld_Tipo

            Parameter(4) = New SqlParameter("@idComisionista", SqlDbType.VarChar, 10)
            Parameter(4).Value = Me.ld_Comisionista

            ' Folio and payment-condition values are strings assigned to Int parameters; each must
            ' convert to an integer when the command runs, or the fill throws.
            Parameter(5) = New SqlParameter("@FolioInicial", SqlDbType.Int)
            Parameter(5).Value = Me.ld_FolioInicial

            Parameter(6) = New SqlParameter("@FolioFinal", SqlDbType.Int)
            Parameter(6).Value = Me.ld_FolioFinal

            Parameter(7) = New SqlParameter("@idCondicionesPago", SqlDbType.Int)
            Parameter(7).Value = Me.ld_CondicionesPago

            ' The name given here is the name used to look up the filled table below; if the two
            ' differ, dt is Nothing.
            tables(0) = "tbl"
            SqlHelper.FillDataset(Cnn, System.Data.CommandType.StoredProcedure, "SPNotasCreditoPorFecha", ds, tables, Parameter)

            dt = ds.Tables("tbl")
            cry = New crVentasPeriodo

            cry.SetDataSource(dt)

            ' ReportSource is set before ChangeExportButton runs, so the new export button's
            ' handler later finds this document there.
            Me.crVentasPeriodo.ReportSource = cry
            ChangeExportButton()
            Me.crVentasPeriodo.Show()

        End Using
    End Sub

    Private Sub frmImprimirReporteNotasCreditoPeriodo_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' TryCast yields Nothing when no report was loaded, for example if Load threw before
        ' setting ReportSource; closing then does nothing.
        Dim lo_Reporte As CrystalDecisions.CrystalReports.Engine.ReportDocument = TryCast(Me.crVentasPeriodo.ReportSource, CrystalDecisions.CrystalReports.Engine.ReportDocument)
        If lo_Reporte IsNot Nothing Then
            ' The viewer is detached first so that it no longer refers to a document that is about
            ' to be closed and disposed.
            Me.crVentasPeriodo.ReportSource = Nothing
            lo_Reporte.Close()
            lo_Reporte.Dispose()
        End If
    End Sub
    ''' <summary>
    ''' If no button matches, no copy is added, but the built-in export button is still hidden at
    ''' the end.
    ''' </summary>
    Private Sub ChangeExportButton()

        ' Only the viewer's direct child controls are scanned; in each toolbar, the first
        ' ToolStripButton with ImageIndex 8 is the one copied.
        For Each ctrl1 As Control In Me.crVentasPeriodo.Controls

            If TypeOf ctrl1 Is ToolStrip Then
                Dim tools As ToolStrip = CType(ctrl1, ToolStrip)
                For Each tool As ToolStripItem In tools.Items
                    If TypeOf tool Is ToolStripButton _
                    AndAlso tool.ImageIndex = 8 Then
                        Dim exButt As ToolStripButton = CType(tool, ToolStripButton)
                        Dim newExButt As New ToolStripButton
                        ' Format the new export button 
                        newExButt.Size = exButt.Size
                        newExButt.Padding = exButt.Padding
                        newExButt.Margin = exButt.Margin
                        newExButt.TextImageRelation = exButt.TextImageRelation
                        newExButt.Text = exButt.Text
                        newExButt.ToolTipText = exButt.ToolTipText
                        newExButt.ImageScaling = exButt.ImageScaling
                        newExButt.ImageAlign = exButt.ImageAlign
                        newExButt.ImageIndex = exButt.ImageIndex
                        newExButt.Visible = exButt.Visible
                        newExButt.Enabled = exButt.Enabled
                        ' Add the new export button 
                        tools.Items.Insert(0, newExButt)
                        ' create a new event handler thay will show the Save Dialog 
                        AddHandler newExButt.Click, AddressOf Export_Click
                        ' Leaving the loop right after the insert is needed: Items has just
                        ' changed, and continuing the For Each over it would throw.
                        Exit For
                    End If
                Next
            End If
        Next
        ' Hide the original export button 
        Me.crVentasPeriodo.ShowExportButton = False

    End Sub
    Private Sub Export_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim file As New SaveFileDialog()
        file.Title = "Exportar Informe"
        file.Filter = "Adobe Acrobat (*.pdf)|*.pdf"
        file.FilterIndex = 1
        ' Cancelling the dialog exports nothing, and the filter offers only *.pdf.
        If file.ShowDialog() = DialogResult.OK Then
            Dim dDisk As New _
              CrystalDecisions.Shared.DiskFileDestinationOptions()
            ' The cast relies on ReportSource still holding the ReportDocument set in Load; the
            ' report's own ExportOptions are reused and pointed at the chosen file.
            Dim reportD As CrystalDecisions.CrystalReports.Engine.ReportDocument = CType(crVentasPeriodo.ReportSource, CrystalDecisions.CrystalReports.Engine.ReportDocument)
            Dim eo As CrystalDecisions.Shared.ExportOptions = _
                    reportD.ExportOptions
            dDisk.DiskFileName = file.FileName
            eo.ExportDestinationOptions = dDisk
            eo.ExportDestinationType = _
                CrystalDecisions.Shared.ExportDestinationType.DiskFile
            eo.ExportFormatType = _
                CrystalDecisions.Shared.ExportFormatType.PortableDocFormat
            reportD.Export(eo)
        End If
    End Sub
End Class
