''' <summary>
''' Shows a commissions-payable Crystal report for a date range, a commissioner and a user. The
''' constructor only stores the filters. Load calls SPComisionesPorPagar with them and binds the
''' table it returns to a crComisionesPorPagar report in the viewer crVentasPeriodo.
''' ChangeExportButton then puts a PDF-only export button in place of the viewer's own. Export_Click
''' reads the report back from the viewer, so it depends on Load. FormClosed clears the viewer and
''' disposes the report.
''' </summary>
Public Class frmImprimirReporteComisionesPorPagar
    ''' <summary>
    ''' The values are kept as strings, and Load passes them into parameters. The commissioner and
    ''' user must be numeric text, because their parameters are Int.
    ''' </summary>
    Dim ld_FechaIni As String
    Dim ld_FechaFin As String
    Dim ld_Comisionista As String
    Dim ld_Usuario As String

    ''' <summary>
    ''' In this form the commissioner comes before the user, the reverse of the commission-by-family
    ''' form's constructor.
    ''' </summary>
    Public Sub New(ByVal FechaInicial As String, ByVal FechaFinal As String, ByVal idComisionista As String, ByVal USU As String)
        InitializeComponent()

        ld_FechaIni = FechaInicial
        ld_FechaFin = FechaFinal
        ld_Comisionista = idComisionista
        ld_Usuario = USU
    End Sub

    Private Sub frmImprimirFactura_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Using cnConfig As New SqlClient.SqlConnection(StringConection)
            ' The upper bound is 4, so five parameters fill indices 0 to 4.
            Dim oParam(4) As SqlClient.SqlParameter
            Dim dsInfo As New DataSet
            Dim TableName(0) As String
            Dim oFilial As crComisionesPorPagar
            TableName(0) = "tbl"

            oParam(0) = New SqlClient.SqlParameter("@FechaInicial", SqlDbType.VarChar, 20)
            oParam(0).Value = ld_FechaIni
            oParam(1) = New SqlClient.SqlParameter("@FechaFinal", SqlDbType.VarChar, 20)
            oParam(1).Value = ld_FechaFin
            oParam(2) = New SqlClient.SqlParameter("@idEmpresa", SqlDbType.Int)
            ' The company comes from DatosEmpresa, not from the constructor, so every run of the
            ' report is scoped to that company.
            oParam(2).Value = DatosEmpresa.idEmpresa
            oParam(3) = New SqlClient.SqlParameter("@idComisionista", SqlDbType.Int)
            oParam(3).Value = ld_Comisionista
            oParam(4) = New SqlClient.SqlParameter("@idUsuario", SqlDbType.Int)
            oParam(4).Value = ld_Usuario

            ' The result table is named "tbl" through TableName, and the next lines read it back
            ' under that name.
            ClassDatos.SqlHelper.FillDataset(cnConfig, CommandType.StoredProcedure, "SPComisionesPorPagar", dsInfo, TableName, oParam)

            oFilial = New crComisionesPorPagar
            oFilial.SetDataSource(dsInfo.Tables("tbl"))
            Me.crVentasPeriodo.ReportSource = oFilial
            ' Replacing the button after the source is set means Export_Click always finds a
            ' report to export.
            ChangeExportButton()
            Me.crVentasPeriodo.Show()
        End Using
    End Sub


    Private Sub frmImprimirReporteComisionesPorPagar_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed
        ' When the source is not a ReportDocument, TryCast yields Nothing, and only the viewer
        ' reference is cleared.
        Dim report As CrystalDecisions.CrystalReports.Engine.ReportDocument = TryCast(Me.crVentasPeriodo.ReportSource, CrystalDecisions.CrystalReports.Engine.ReportDocument)
        ' Clearing the viewer first keeps it from rendering a document that is about to be
        ' disposed.
        Me.crVentasPeriodo.ReportSource = Nothing
        If report IsNot Nothing Then
            report.Close()
            report.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Adds a copy of the matched toolbar button at index 0 of each ToolStrip found, with a handler
    ''' that exports to PDF, and then turns off the viewer's own export button. When nothing
    ''' matches, there is no export button at all.
    ''' </summary>
    Private Sub ChangeExportButton()

        '** buscamos el botón de exportar **'
        For Each ctrl As Control In crVentasPeriodo.Controls
            If TypeOf ctrl Is ToolStrip Then
                Dim tStrip As ToolStrip = ctrl

                For Each tItem As ToolStripItem In tStrip.Items
                    ' Only the image index identifies the button, so a toolbar whose icons are
                    ' ordered differently would match a different button or none.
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
                        newExportButton.Enabled = oldExportButton.Enabled

                        '** sustituimos el botón de exportar por el nuevo **'
                        tStrip.Items.Insert(0, newExportButton)

                        '** añadimos el evento **'
                        AddHandler newExportButton.Click, AddressOf Export_Click

                        ' Exit For breaks out of the item loop only, and the outer loop moves on
                        ' to any further ToolStrip.
                        Exit For
                    End If
                Next
            End If
        Next

        '** ocultamos el botón de exportar **'
        Me.crVentasPeriodo.ShowExportButton = False

    End Sub

    Private Sub Export_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim SaveFileDialog1 As New SaveFileDialog

        SaveFileDialog1.Title = "Exportar Informe"
        SaveFileDialog1.Filter = "Adobe Acrobat (*.pdf)|*.pdf"
        SaveFileDialog1.FilterIndex = 1

        ' If the dialog is cancelled, nothing happens.
        If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Dim report As CrystalDecisions.CrystalReports.Engine.ReportDocument
            Dim options As CrystalDecisions.Shared.ExportOptions
            Dim DiskOpts As New CrystalDecisions.Shared.DiskFileDestinationOptions
            ' This assumes the viewer still holds the ReportDocument assigned in Load.
            report = crVentasPeriodo.ReportSource
            options = report.ExportOptions
            DiskOpts.DiskFileName = SaveFileDialog1.FileName
            options.ExportDestinationOptions = DiskOpts
            options.ExportDestinationType = CrystalDecisions.Shared.ExportDestinationType.DiskFile
            options.ExportFormatType = CrystalDecisions.Shared.ExportFormatType.PortableDocFormat

            ' The file is always PDF regardless of the typed extension, and export failures
            ' propagate to the caller of the click event.
            report.Export(options)
        End If
    End Sub

End Class
