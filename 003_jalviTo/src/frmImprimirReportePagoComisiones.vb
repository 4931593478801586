''' <summary>
''' Shows a commission-payments Crystal report for a date range, with PDF as the only export. The
''' constructor keeps the two dates. Load runs SPPagosComisiones with them and the current company,
''' binds the table named "tbl" to a crPagoComisiones report, and puts it in the viewer
''' crVentasPeriodo. ChangeExportButton then replaces the export button with one wired to
''' Export_Click, which reads the report back from the viewer. On close, the report is detached and
''' disposed.
''' </summary>
Public Class frmImprimirReportePagoComisiones
    ''' <summary>
    ''' Both dates go to the procedure as VarChar(20), so their format is whatever the caller
    ''' supplies.
    ''' </summary>
    Dim ld_FechaIni As String
    Dim ld_FechaFin As String

    Public Sub New(ByVal FechaInicial As String, ByVal FechaFinal As String)
        InitializeComponent()

        ld_FechaIni = FechaInicial
        ld_FechaFin = FechaFinal
    End Sub

    ''' <summary>
    ''' Every step runs on the UI thread while the form loads, so a slow procedure delays the first
    ''' display.
    ''' </summary>
    Private Sub frmImprimirFactura_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Using cnConfig As New SqlClient.SqlConnection(StringConection)
            Dim oParam(3) As SqlClient.SqlParameter
            Dim dsInfo As New DataSet
            Dim TableName(0) As String
            Dim oFilial As crPagoComisiones
            TableName(0) = "tbl"

            oParam(0) = New SqlClient.SqlParameter("@FechaInicial", SqlDbType.VarChar, 20)
            oParam(0).Value = ld_FechaIni
            oParam(1) = New SqlClient.SqlParameter("@FechaFinal", SqlDbType.VarChar, 20)
            oParam(1).Value = ld_FechaFin
            oParam(2) = New SqlClient.SqlParameter("@idEmpresa", SqlDbType.Int)
            ' The company filter is read from DatosEmpresa at load time rather than passed in.
            oParam(2).Value = DatosEmpresa.idEmpresa

            ' FillDataset names the table after TableName(0), and SetDataSource reads it by that
            ' name.
            ClassDatos.SqlHelper.FillDataset(cnConfig, CommandType.StoredProcedure, "SPPagosComisiones", dsInfo, TableName, oParam)

            oFilial = New crPagoComisiones
            oFilial.SetDataSource(dsInfo.Tables("tbl"))
            Me.crVentasPeriodo.ReportSource = oFilial
            ChangeExportButton()
            Me.crVentasPeriodo.Show()
        End Using
    End Sub

    Private Sub frmImprimirReportePagoComisiones_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' TryCast returns Nothing when the viewer holds no ReportDocument.
        Dim lo_Reporte As CrystalDecisions.CrystalReports.Engine.ReportDocument = TryCast(Me.crVentasPeriodo.ReportSource, CrystalDecisions.CrystalReports.Engine.ReportDocument)
        ' Here the viewer is cleared only when a report exists, and it is cleared before Close and
        ' Dispose so it never points at a disposed document.
        If lo_Reporte IsNot Nothing Then
            Me.crVentasPeriodo.ReportSource = Nothing
            lo_Reporte.Close()
            lo_Reporte.Dispose()
        End If
    End Sub


    ''' <summary>
    ''' Finds the matching button in each ToolStrip of the viewer, inserts a look-alike at the front
    ''' with a PDF export handler, and hides the viewer's built-in export.
    ''' </summary>
    Private Sub ChangeExportButton()

        '** buscamos el botón de exportar **'
        For Each ctrl As Control In crVentasPeriodo.Controls
            If TypeOf ctrl Is ToolStrip Then
                Dim tStrip As ToolStrip = ctrl

                For Each tItem As ToolStripItem In tStrip.Items
                    ' The match depends only on the button's image index.
                    If TypeOf tItem Is ToolStripButton AndAlso tItem.ImageIndex = 8 Then
                        '** buscamos el botón de exportar **'
                        Dim oldExportButton As ToolStripButton = tItem

                        '** creamos una copia de él **'
                        Dim newExportButton As New ToolStripButton
                        newExportButton.Size = oldExportButton.Size
                        newExportButton.Padding = oldExportButton.Padding
                        newExportButton.Margin = oldExportButton.Margin
                        newExportButton.TextImageRelation = oldExportButton.TextImageRelation
                        newExportButton.Text = oldExportButton.Text
                        newExportButton.ToolTipText = oldExportButton.ToolTipText
                        newExportButton.ImageScaling = oldExportButton.ImageScaling
                        newExportButton.ImageAlign = oldExportButton.ImageAlign
                        newExportButton.ImageIndex = oldExportButton.ImageIndex
                        newExportButton.Visible = oldExportButton.Visible
                        ' Visible and Enabled are copied too, so a hidden or disabled original
                        ' gives a hidden or disabled copy.
                        newExportButton.Enabled = oldExportButton.Enabled

                        '** sustituimos el botón de exportar por el nuevo **'
                        tStrip.Items.Insert(0, newExportButton)

                        '** añadimos el evento **'
                        AddHandler newExportButton.Click, AddressOf Export_Click

                        ' This ends the item loop after the first match in a strip, but other
                        ' strips are still visited.
                        Exit For
                    End If
                Next
            End If
        Next

        '** ocultamos el botón de exportar **'
        Me.crVentasPeriodo.ShowExportButton = False

    End Sub

    ''' <summary>
    ''' Choosing Cancel leaves the report untouched.
    ''' </summary>
    Private Sub Export_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim SaveFileDialog1 As New SaveFileDialog

        SaveFileDialog1.Title = "Exportar Informe"
        SaveFileDialog1.Filter = "Adobe Acrobat (*.pdf)|*.pdf"
        SaveFileDialog1.FilterIndex = 1

        If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Dim report As CrystalDecisions.CrystalReports.Engine.ReportDocument
            Dim options As CrystalDecisions.Shared.ExportOptions
            Dim DiskOpts As New CrystalDecisions.Shared.DiskFileDestinationOptions
            ' The viewer source is assigned without a cast check, so it has to be the
            ' ReportDocument set in Load.
            report = crVentasPeriodo.ReportSource
            options = report.ExportOptions
            DiskOpts.DiskFileName = SaveFileDialog1.FileName
            options.ExportDestinationOptions = DiskOpts
            options.ExportDestinationType = CrystalDecisions.Shared.ExportDestinationType.DiskFile
            options.ExportFormatType = CrystalDecisions.Shared.ExportFormatType.PortableDocFormat

            ' The report is written as PDF to the chosen path, and any error propagates from the
            ' click handler.
            report.Export(options)
        End If
    End Sub

End Class
