' Shows a Crystal Reports document filled from the SPPagos stored procedure and lets the user save
' it as PDF. It follows the same path as frmImprimirReporteCobros with only three filter strings.
' The constructor stores the dates and document type; Load adds the company id, fills the DataSet
' table tbl, binds a new crPagos document and replaces the export button. Export_Click writes the
' viewer's current document to disk, and FormClosed detaches and disposes it.
Imports System.Data.SqlClient
Imports ClassDatos

Public Class frmImprimirReportePagos
    Dim ld_FechaIni, ld_FechaFin As String
    Dim ld_TipoDoc As String

    ''' <summary>
    ''' Stores the arguments only; the query runs in Load.
    ''' </summary>
    Public Sub New(ByVal FechaInicial As String, ByVal FechaFinal As String, ByVal TipoDoc As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        ld_FechaIni = FechaInicial
        ld_FechaFin = FechaFinal
        ld_TipoDoc = TipoDoc
    End Sub

    Private Sub frmImprimirFactura_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim rptDoc As CrystalDecisions.CrystalReports.Engine.ReportDocument
        ' Four slots, indices 0 to 3, each filled below before FillDataset receives the array.
        Dim prmPresentacionReporte(3) As SqlClient.SqlParameter
        Dim DatSetReportes As New DataSet

        ' The connection is disposed when the block ends; the bound report uses the filled
        ' DataSet, not the connection.
        Using NewConexion As New SqlConnection(StringConection)

            Dim nombresTabla(0) As String

            prmPresentacionReporte(0) = New SqlParameter("@FechaInicial", SqlDbType.VarChar, 20)
            prmPresentacionReporte(0).Value = ld_FechaIni

            prmPresentacionReporte(1) = New SqlParameter("@FechaFinal", SqlDbType.VarChar, 20)
            prmPresentacionReporte(1).Value = ld_FechaFin

            prmPresentacionReporte(2) = New SqlParameter("@idEmpresa", SqlDbType.Int)
            prmPresentacionReporte(2).Value = DatosEmpresa.idEmpresa

            ' ld_TipoDoc is a string in an Int parameter, so it must hold integer text for the
            ' conversion when the command runs; an empty string makes the fill fail.
            prmPresentacionReporte(3) = New SqlParameter("@idTipoDocumento", SqlDbType.Int)
            prmPresentacionReporte(3).Value = ld_TipoDoc

            ' Must match the name passed to Tables on the SetDataSource line.
            nombresTabla(0) = "tbl"

            SqlHelper.FillDataset(NewConexion, CommandType.StoredProcedure, "SPPagos", DatSetReportes, nombresTabla, prmPresentacionReporte)
            rptDoc = New crPagos()
            rptDoc.SetDataSource(DatSetReportes.Tables("tbl"))
            Me.crPagos.ReportSource = rptDoc
            ChangeExportButton()
            Me.crPagos.Show()

            ' Drops the local reference only; the viewer keeps the document until FormClosed.
            rptDoc = Nothing
        End Using
    End Sub

    Private Sub frmImprimirReportePagos_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' Nothing here means no document was bound, and the cleanup is skipped.
        Dim lo_Reporte As CrystalDecisions.CrystalReports.Engine.ReportDocument = TryCast(Me.crPagos.ReportSource, CrystalDecisions.CrystalReports.Engine.ReportDocument)
        If lo_Reporte IsNot Nothing Then
            ' Detaching before Close and Dispose leaves the viewer without a reference to a
            ' disposed document.
            Me.crPagos.ReportSource = Nothing
            lo_Reporte.Close()
            lo_Reporte.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Called from Load after the report is bound; it hides the built-in export button in every
    ''' case, whether or not a replacement was inserted.
    ''' </summary>
    Private Sub ChangeExportButton()

        ' Search every ToolStrip in the viewer.
        For Each ctrl As Control In Me.crPagos.Controls
            If TypeOf ctrl Is ToolStrip Then

                ' Search the ToolStrip items for the Export button.
                Dim ts As ToolStrip = DirectCast(ctrl, ToolStrip)
                For Each item As ToolStripItem In ts.Items
                    ' Matches on ImageIndex 8 alone; the first match per ToolStrip is replaced,
                    ' and the loop ends after the insert because the item collection has just
                    ' changed.
                    If TypeOf item Is ToolStripButton AndAlso _
                        item.ImageIndex = 8 Then

                        ' Replace the existing Export button.
                        Dim oldBut As ToolStripButton = _
                            DirectCast(item, ToolStripButton)
                        Dim newBut As New ToolStripButton
                        ' Copy the style and properties.
                        With newBut
                            .Size = oldBut.Size
                            .Padding = oldBut.Padding
                            .Margin = oldBut.Margin
                            .TextImageRelation = oldBut.TextImageRelation
                            .Text = oldBut.Text
                            .ToolTipText = oldBut.ToolTipText
                            .ImageScaling = oldBut.ImageScaling
                            .ImageAlign = oldBut.ImageAlign
                            .ImageIndex = oldBut.ImageIndex
                            .Visible = oldBut.Visible
                            .Enabled = oldBut.Enabled
                        End With
                        ' Add the new button to the strip and 
                        ' wire-up the Click event.
                        ts.Items.Insert(0, newBut)
                        ' Only this handler runs for the new button; the copied properties carry
                        ' no click behaviour from the old one.
                        AddHandler newBut.Click, AddressOf Export_Click
                        Exit For
                    End If
                Next

            End If
        Next

        ' Hide the old Export button.
        Me.crPagos.ShowExportButton = False

    End Sub

    ''' <summary>
    ''' Cancelling the dialog does nothing; otherwise the viewer's ReportSource is cast to a
    ''' ReportDocument and its ExportOptions are set in place for a PDF written to the chosen file.
    ''' </summary>
    Private Sub Export_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim saveFileDialog1 As New SaveFileDialog
        saveFileDialog1.Title = "Exportar Informe"
        saveFileDialog1.Filter = "Adobe Acrobat (*.pdf)|*.pdf"

        saveFileDialog1.FilterIndex = 1
        If saveFileDialog1.ShowDialog() = DialogResult.OK Then

            Dim CrDiskFileDestinationOptions As  _
                CrystalDecisions.Shared.DiskFileDestinationOptions
            CrDiskFileDestinationOptions = _
                New CrystalDecisions.Shared.DiskFileDestinationOptions()
            Dim CrExportOptions As  _
                   CrystalDecisions.Shared.ExportOptions
            Dim CrReport As CrystalDecisions.CrystalReports.Engine.ReportDocument
            CrReport = CType(Me.crPagos.ReportSource,  _
                CrystalDecisions.CrystalReports.Engine.ReportDocument)

            CrExportOptions = CrReport.ExportOptions
            CrDiskFileDestinationOptions.DiskFileName = saveFileDialog1.FileName
            With CrExportOptions
                .ExportDestinationOptions = CrDiskFileDestinationOptions
                .ExportDestinationType = _
                    CrystalDecisions.Shared.ExportDestinationType.DiskFile
                .ExportFormatType = CrystalDecisions.Shared.ExportFormatType.PortableDocFormat
            End With
            CrReport.Export(CrExportOptions)
            CrReport = Nothing
        End If
    End Sub
End Class
