' Produces a client movements report for a date range, client, voucher type and document type,
' always including the current company id. Load runs a stored procedure into a table named "tbl".
' When the company RFC equals one specific literal, a ticket version is printed straight to the
' printer and the form closes. Otherwise the full report is bound to the viewer.
' ChangeExportButton then replaces the viewer's export button with a copy wired to Export_Click,
' which saves the displayed report as a PDF.
Imports System.Data.SqlClient
Imports ClassDatos
Public Class frmImprimirReporteMovimientosCliente
    Dim ld_FechaIni As String
    Dim ld_FechaFin As String
    Dim ld_idCliente As String
    Dim ld_TipoComprobante As String
    Dim ld_TipoDocumento As String

    Public Sub New(ByVal FechaInicial As String, ByVal FechaFinal As String, ByVal idCliente As String, ByVal TipoComprobante As String, ByVal idTipoDoc As String)
        InitializeComponent()
        Me.ld_FechaIni = FechaInicial
        Me.ld_FechaFin = FechaFinal
        Me.ld_idCliente = idCliente
        Me.ld_TipoComprobante = TipoComprobante
        Me.ld_TipoDocumento = idTipoDoc
    End Sub

    Private Sub frmImprimirFactura_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection is created outside the Try and disposed in Finally, which also covers the
        ' early Exit Sub in the ticket branch.
        Dim cnn As New SqlConnection(StringConection)
        Dim prms() As SqlParameter
        Dim dts As DataSet
        Dim rpd As CrystalDecisions.CrystalReports.Engine.ReportDocument
        Dim tbl(0) As String

        Try
            ' ReDim prms(5) gives six slots, indexes 0 to 5, one for each procedure parameter set
            ' below.
            ReDim prms(5)
            dts = New DataSet

            prms(0) = New SqlParameter("@FechaInicial", SqlDbType.VarChar, 20)
            prms(0).Value = ld_FechaIni
            prms(1) = New SqlParameter("@FechaFinal", SqlDbType.VarChar, 20)
            prms(1).Value = ld_FechaFin
            prms(2) = New SqlParameter("@idEmpresa", SqlDbType.Int)
            prms(2).Value = DatosEmpresa.idEmpresa
            prms(3) = New SqlParameter("@idCliente", SqlDbType.VarChar, 10)
            prms(3).Value = ld_idCliente
            prms(4) = New SqlParameter("@TipoComprobante", SqlDbType.VarChar, 10)
            prms(4).Value = ld_TipoComprobante
            prms(5) = New SqlParameter("@idTipoDocumento", SqlDbType.VarChar, 10)
            prms(5).Value = ld_TipoDocumento

            tbl(0) = "tbl"
            SqlHelper.FillDataset(cnn, CommandType.StoredProcedure, "SPMovimientosCliente", dts, tbl, prms)
            ' The branch compares the company RFC with a single literal: any other RFC gets the
            ' on-screen report, while a match prints the ticket layout and never shows the viewer.
            If DatosEmpresa.RFC <> "ABCD800101XY1" Then
                rpd = New crMovimientosCliente
            Else
                rpd = New crTicketMovimientosCliente
                rpd.SetDataSource(dts.Tables("tbl"))
                Try
                    ' Each loop pass sends one single-copy print job. With CantidadCopiasTicket
                    ' set to 3 there are three jobs, and with 0 or less there are none. The page
                    ' range 0, 0 prints every page.
                    For l As Integer = 1 To CInt(ContaConfiguracion.CantidadCopiasTicket)
                        rpd.PrintToPrinter(1, False, 0, 0)
                    Next l
                Finally
                    ' Finally closes and disposes the ticket report even if a print call fails,
                    ' because this report is never handed to the viewer to release.
                    rpd.Close()
                    rpd.Dispose()
                End Try
                ' Closing inside Load ends the form right after printing. Exit Sub skips the
                ' viewer binding, and the outer Finally still disposes the connection.
                Me.Close()
                Exit Sub
            End If
            rpd.SetDataSource(dts.Tables("tbl"))
            crVentasPeriodo.ReportSource = rpd
            ' This call comes after ReportSource is set and before Show, so the toolbar is already
            ' changed when the user first sees it.
            ChangeExportButton()
            crVentasPeriodo.Show()
        Finally
            If Not cnn Is Nothing Then
                cnn.Dispose()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Searches the viewer's child controls for a ToolStrip and, within it, the first
    ''' ToolStripButton whose ImageIndex is 8, which the code treats as the export button. A copy
    ''' with the same size, text, tooltip and image is put first in the toolbar and calls
    ''' Export_Click instead.
    ''' </summary>
    Private Sub ChangeExportButton()
        For Each ctrl As Control In crVentasPeriodo.Controls
            If TypeOf ctrl Is ToolStrip Then
                ' Export button is a toolstripbutton so find the ToolStrip
                Dim ts As ToolStrip = CType(ctrl, ToolStrip)

                ' Look for the export button
                For Each tsi As ToolStripItem In ts.Items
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

                        ' Visibility and enabled state are copied as they are at this moment, so
                        ' the new button starts in the same state as the original.
                        btnPDF.Visible = btnExport.Visible
                        btnPDF.Enabled = btnExport.Enabled

                        ts.Items.Insert(0, btnPDF)

                        ' Attach our custom code to the new PDF button
                        AddHandler btnPDF.Click, AddressOf Export_Click

                        ' This stops the search after the first match in this ToolStrip; the outer
                        ' loop still visits the viewer's other controls.
                        Exit For
                    End If
                Next
            End If
        Next

        ' Hide the original export button
        Me.crVentasPeriodo.ShowExportButton = False
    End Sub

    ''' <summary>
    ''' Handles clicks on the inserted button only. The dialog filter allows only .pdf files, and
    ''' cancelling exports nothing.
    ''' </summary>
    Private Sub Export_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim SAVE As New SaveFileDialog()

        SAVE.Title = "Exportar Informe"
        SAVE.Filter = "Adobe Acrobat (*.pdf)|*.pdf"
        SAVE.FilterIndex = 1

        If SAVE.ShowDialog() = DialogResult.OK Then
            Dim diskOpts As New CrystalDecisions.Shared.DiskFileDestinationOptions()
            ' DirectCast relies on ReportSource still being the ReportDocument assigned in Load.
            Dim report As CrystalDecisions.CrystalReports.Engine.ReportDocument = DirectCast(Me.crVentasPeriodo.ReportSource, CrystalDecisions.CrystalReports.Engine.ReportDocument)
            Dim expOpts As CrystalDecisions.Shared.ExportOptions = report.ExportOptions

            diskOpts.DiskFileName = SAVE.FileName

            ' Setting the destination and format here makes Export write a PDF file at the path
            ' chosen in the dialog.
            expOpts.ExportDestinationOptions = diskOpts
            expOpts.ExportDestinationType = CrystalDecisions.[Shared].ExportDestinationType.DiskFile
            expOpts.ExportFormatType = CrystalDecisions.[Shared].ExportFormatType.PortableDocFormat

            report.Export(expOpts)
        End If
    End Sub
End Class
