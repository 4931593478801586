' Shows the credit notes cancelled within a date range for one document type and the current
' company. Load fills a table named "tbl" from a stored procedure and binds it to a report in the
' viewer. It then replaces the viewer's export button with one that saves a PDF through
' Export_Click. On close, the report is detached from the viewer and disposed.
Imports System.Data.SqlClient
Imports ClassDatos
Public Class frmImprimirReporteNotasCreditoCanceladasPeriodo
    ''' <summary>
    ''' These values are kept from the constructor for use in Load. The dates are sent as
    ''' VarChar(20), so they reach the procedure in whatever format the caller passed.
    ''' </summary>
    Dim ld_FechaIni As String
    Dim ld_FechaFin As String
    Dim ld_TipoDoc As String
    Public Sub New(ByVal FechaInicial As String, ByVal FechaFinal As String, ByVal TipoDoc As String)
        InitializeComponent()
        Me.ld_FechaIni = FechaInicial
        Me.ld_FechaFin = FechaFinal
        Me.ld_TipoDoc = TipoDoc
    End Sub

    Private Sub frmImprimirFactura_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Using disposes the connection once the report is bound, even if FillDataset throws; the
        ' report works from the filled DataSet afterwards.
        Using cnn As New SqlConnection(StringConection)
            Dim prms() As SqlParameter
            Dim dts As DataSet
            Dim rpd As CrystalDecisions.CrystalReports.Engine.ReportDocument
            Dim tbl(0) As String


            ' ReDim prms(3) creates four slots, indexes 0 to 3, matching the four parameters
            ' below.
            ReDim prms(3)
            dts = New DataSet

            prms(0) = New SqlParameter("@FechaInicial", SqlDbType.VarChar, 20)
            prms(0).Value = ld_FechaIni
            prms(1) = New SqlParameter("@FechaFinal", SqlDbType.VarChar, 20)
            prms(1).Value = ld_FechaFin
            prms(2) = New SqlParameter("@idEmpresa", SqlDbType.Int)
            prms(2).Value = DatosEmpresa.idEmpresa
            prms(3) = New SqlParameter("@idTipoDocumento", SqlDbType.VarChar, 10)
            prms(3).Value = ld_TipoDoc
            ' "tbl" must match the name passed to dts.Tables in SetDataSource, or the report would
            ' get no table.
            tbl(0) = "tbl"
            SqlHelper.FillDataset(cnn, CommandType.StoredProcedure, "SPNotasCreditoCanceladasPorFecha", dts, tbl, prms)
            rpd = New crCancelacionesPeriodo
            rpd.SetDataSource(dts.Tables("tbl"))
            crCancelacionesPeriodo.ReportSource = rpd
            ' This runs after ReportSource is set and before Show, so the toolbar is changed
            ' before it is displayed.
            ChangeExportButton()
            crCancelacionesPeriodo.Show()
        End Using
    End Sub

    Private Sub frmImprimirReporteNotasCreditoCanceladasPeriodo_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' TryCast returns Nothing when no report was assigned, in which case closing does nothing.
        Dim lo_Reporte As CrystalDecisions.CrystalReports.Engine.ReportDocument = TryCast(Me.crCancelacionesPeriodo.ReportSource, CrystalDecisions.CrystalReports.Engine.ReportDocument)
        If lo_Reporte IsNot Nothing Then
            ' The viewer is detached first, so it no longer refers to the report being closed and
            ' disposed.
            Me.crCancelacionesPeriodo.ReportSource = Nothing
            lo_Reporte.Close()
            lo_Reporte.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Replaces the viewer's export button with a lookalike ToolStripButton that runs Export_Click.
    ''' ShowExportButton is set to False after the loop whether or not a matching button was found.
    ''' </summary>
    Private Sub ChangeExportButton()
        For Each ctrl As Control In crCancelacionesPeriodo.Controls
            If TypeOf ctrl Is ToolStrip Then
                ' Export button is a toolstripbutton so find the ToolStrip
                Dim ts As ToolStrip = CType(ctrl, ToolStrip)

                ' Look for the export button
                For Each tsi As ToolStripItem In ts.Items
                    ' Only a ToolStripButton with ImageIndex 8 qualifies; every other item in the
                    ' strip is skipped.
                    If TypeOf tsi Is ToolStripButton AndAlso tsi.ImageIndex = 8 Then
                        Dim btnExport As ToolStripButton = CType(tsi, ToolStripButton)

                        ' Create a new toolbar button based on the export button
                        Dim btnPDF As ToolStripButton = New ToolStripButton()

                        btnPDF.Size = btnExport.Size
                        btnPDF.Padding = btnExport.Padding
                        btnPDF.Margin = btnExport.Margin
                        btnPDF.TextImageRelation = btnExport.TextImageRelation
                        btnPDF.Text = btnExport.Text
                        btnPDF.ToolTipText = btnExport.ToolTipText
                        btnPDF.ImageScaling = btnExport.ImageScaling
                        btnPDF.ImageAlign = btnExport.ImageAlign

                        ' Set the same image as the export button
                        btnPDF.ImageIndex = btnExport.ImageIndex

                        btnPDF.Visible = btnExport.Visible
                        btnPDF.Enabled = btnExport.Enabled

                        ' Index 0 puts the copy at the start of the toolbar's items, ahead of the
                        ' button it was modelled on.
                        ts.Items.Insert(0, btnPDF)

                        ' Attach our custom code to the new PDF button
                        AddHandler btnPDF.Click, AddressOf Export_Click

                        ' Only the first match in each ToolStrip gets a copy.
                        Exit For
                    End If
                Next
            End If
        Next

        ' Hide the original export button
        Me.crCancelacionesPeriodo.ShowExportButton = False
    End Sub

    ''' <summary>
    ''' Asks for a destination restricted to .pdf and exports the report currently in the viewer.
    ''' </summary>
    Private Sub Export_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim SAVE As New SaveFileDialog()

        SAVE.Title = "Exportar Informe"
        SAVE.Filter = "Adobe Acrobat (*.pdf)|*.pdf"
        SAVE.FilterIndex = 1

        ' Cancelling the dialog skips the export completely.
        If SAVE.ShowDialog() = DialogResult.OK Then
            Dim diskOpts As New CrystalDecisions.Shared.DiskFileDestinationOptions()
            ' DirectCast expects ReportSource to still hold the ReportDocument that Load assigned.
            Dim report As CrystalDecisions.CrystalReports.Engine.ReportDocument = DirectCast(Me.crCancelacionesPeriodo.ReportSource, CrystalDecisions.CrystalReports.Engine.ReportDocument)
            Dim expOpts As CrystalDecisions.Shared.ExportOptions = report.ExportOptions

            diskOpts.DiskFileName = SAVE.FileName

            expOpts.ExportDestinationOptions = diskOpts
            expOpts.ExportDestinationType = CrystalDecisions.[Shared].ExportDestinationType.DiskFile
            expOpts.ExportFormatType = CrystalDecisions.[Shared].ExportFormatType.PortableDocFormat

            report.Export(expOpts)
        End If
    End Sub
End Class
