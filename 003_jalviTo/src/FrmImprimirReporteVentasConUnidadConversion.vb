' Shows a Crystal report of product sales for a date range fixed when the form is built, and lets
' the user export it to PDF. On load it runs the stored procedure
' SPVentasProductosUnidadConversion with the two dates and the current company id, fills a DataSet
' table named "tbl" and binds it to a new report document shown in the viewer. Before the viewer
' is shown, the viewer's own export button is hidden and replaced by a copy that exports only to
' PDF through Export_Click. On close the report document is detached from the viewer, then closed
' and disposed.
Imports ClassDatos.SqlHelper
Imports System.Data
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Public Class frmImprimirReporteVentasConUnidadConversion

    ''' <summary>
    ''' The dates are kept as text and passed on as VarChar(20) parameters; nothing here checks
    ''' their format, so the caller must supply what the stored procedure expects.
    ''' </summary>
    Dim ld_FechaIni As String, ld_FechaFin As String

    ''' <summary>
    ''' Load reads both fields, so they are set here, before the form can be shown.
    ''' </summary>
    Public Sub New(ByVal FechaInicial As String, ByVal FechaFinal As String)
        InitializeComponent()
        ld_FechaIni = FechaInicial
        ld_FechaFin = FechaFinal
        ' Agregue cualquier inicializacion después de la llamada a InitializeComponent().
    End Sub

    Private Sub frmImprimirFactura_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim cryGastosPorSucursal As ReportDocument

        ' The connection is disposed when the Using block ends, after the report has been bound
        ' and shown.
        Using Cnn As New SqlConnection(StringConection)

            Dim arrTablas() As String
            ReDim arrTablas(0)
            ' In VB the bound 2 gives indices 0 to 2, so exactly three slots for the three
            ' parameters filled below.
            Dim myParams(2) As SqlParameter
            Dim dtsConsultaGastos As New DataSet

            myParams(0) = New SqlParameter("@FechaInicial", SqlDbType.VarChar, 20)
            myParams(0).Value = Me.ld_FechaIni

            myParams(1) = New SqlParameter("@FechaFinal", SqlDbType.VarChar, 20)
            myParams(1).Value = Me.ld_FechaFin

            myParams(2) = New SqlParameter("@idEmpresa", SqlDbType.Int)
            myParams(2).Value = DatosEmpresa.idEmpresa

            ' This name must match the one read back when the data source is set; if they differ,
            ' Tables("tbl") returns Nothing.
            arrTablas(0) = "tbl"
            FillDataset(Cnn, CommandType.StoredProcedure, "SPVentasProductosUnidadConversion", dtsConsultaGastos, arrTablas, myParams)

            'add the datasource to the preconfigured report
            cryGastosPorSucursal = New crVentasProductosUnidadConversion
            cryGastosPorSucursal.SetDataSource(dtsConsultaGastos.Tables("tbl"))

            'fill report viewer
            Me.crVentasProductosUnidadConversion.ReportSource = cryGastosPorSucursal
            ' Runs before Show, so the toolbar already holds the PDF-only button when the viewer
            ' appears.
            ChangeExportButton()
            Me.crVentasProductosUnidadConversion.Show()

        End Using
    End Sub

    ''' <summary>
    ''' TryCast gives Nothing when the viewer holds no ReportDocument, and then nothing is released;
    ''' otherwise the viewer is detached first so it no longer points at a closed, disposed
    ''' document.
    ''' </summary>
    Private Sub frmImprimirReporteVentasConUnidadConversion_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Dim lo_Reporte As ReportDocument = TryCast(Me.crVentasProductosUnidadConversion.ReportSource, ReportDocument)
        If lo_Reporte IsNot Nothing Then
            Me.crVentasProductosUnidadConversion.ReportSource = Nothing
            lo_Reporte.Close()
            lo_Reporte.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' In each ToolStrip of the viewer, finds the first ToolStripButton whose ImageIndex is 8,
    ''' copies its size, layout, text, image and state into a new button wired to Export_Click, then
    ''' hides the viewer's own export button.
    ''' </summary>
    Private Sub ChangeExportButton()

        Dim ctl As Control
        For Each ctl In Me.crVentasProductosUnidadConversion.Controls
            If TypeOf ctl Is ToolStrip Then

                Dim ts As ToolStrip = CType(ctl, ToolStrip)
                Dim item As ToolStripItem
                For Each item In ts.Items
                    If TypeOf item Is ToolStripButton AndAlso item.ImageIndex = 8 Then
                        Dim oldButton As ToolStripButton = CType(item, ToolStripButton)
                        Dim newButton As New ToolStripButton

                        newButton.Size = oldButton.Size
                        newButton.Padding = oldButton.Padding
                        newButton.Margin = oldButton.Margin
                        newButton.TextImageRelation = oldButton.TextImageRelation

                        newButton.Text = oldButton.Text
                        newButton.ToolTipText = oldButton.ToolTipText
                        newButton.ImageScaling = oldButton.ImageScaling
                        newButton.ImageAlign = oldButton.ImageAlign
                        newButton.ImageIndex = oldButton.ImageIndex

                        newButton.Visible = oldButton.Visible
                        newButton.Enabled = oldButton.Enabled

                        ' Index 0 puts the copy at the start of the toolbar.
                        ts.Items.Insert(0, newButton)

                        AddHandler newButton.Click, AddressOf Me.Export_Click

                        ' Leaves the loop right after changing ts.Items, so each toolbar gets at
                        ' most one copy and the changed collection is not walked further.
                        Exit For
                    End If
                Next

            End If
        Next

        Me.crVentasProductosUnidadConversion.ShowExportButton = False

    End Sub

    ''' <summary>
    ''' Cancelling the dialog does nothing; on OK the report currently in the viewer is written as
    ''' PDF to the chosen path, since the filter offers only *.pdf.
    ''' </summary>
    Private Sub Export_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim oSaveFileDialog As New SaveFileDialog

        oSaveFileDialog.Title = "Exportar Informe"
        oSaveFileDialog.Filter = "Adobe Acrobat (*.pdf)|*.pdf"
        oSaveFileDialog.FilterIndex = 1

        If oSaveFileDialog.ShowDialog = DialogResult.OK Then
            Dim crDiskFileDestinationOptions As New CrystalDecisions.Shared.DiskFileDestinationOptions()
            Dim crExportOptions As ExportOptions
            Dim crReportDocument As ReportDocument

            crReportDocument = CType(Me.crVentasProductosUnidadConversion.ReportSource, ReportDocument)

            ' The report's own ExportOptions object is filled with a disk destination and PDF
            ' format and then passed back to Export.
            crExportOptions = crReportDocument.ExportOptions
            crDiskFileDestinationOptions.DiskFileName = oSaveFileDialog.FileName
            crExportOptions.ExportDestinationOptions = crDiskFileDestinationOptions
            crExportOptions.ExportDestinationType = ExportDestinationType.DiskFile
            crExportOptions.ExportFormatType = ExportFormatType.PortableDocFormat
            crReportDocument.Export(crExportOptions)
        End If
    End Sub
End Class
