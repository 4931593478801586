' Shows a sales-by-route report in a Crystal Reports viewer, filtered by the date range,
' commission agent, document type and paid flag given to the constructor. On load it fills a
' DataSet from the stored procedure SPVentasParaRutas, binds its "tbl" table to a
' crVentasParaRutas report and shows it in the viewer. It then puts a copy of one toolbar button
' first on the toolbar, wires the copy to a PDF-only export and hides the viewer's own export
' button. On close the report is detached from the viewer, closed and disposed.
Imports System.Data.SqlClient

Public Class frmImprimirReporteVentasParaRutas

    ''' <summary>
    ''' Filters kept from the constructor so the Load handler can turn them into procedure
    ''' parameters.
    ''' </summary>
    Dim ld_FechaIni As String
    Dim ld_FechaFin As String
    Dim ld_Comisionista As String
    Dim ld_TipoDoc As String
    Dim ld_pagado As Int32

    Public Sub New(ByVal FechaInicial As String, ByVal FechaFinal As String, ByVal Comisionista As String, ByVal TipoDoc As String, ByVal pagado As Int32)

        ' Llamada necesaria para el Diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        Me.ld_FechaIni = FechaInicial
        Me.ld_FechaFin = FechaFinal
        Me.ld_Comisionista = Comisionista
        Me.ld_TipoDoc = TipoDoc
        Me.ld_pagado = pagado
    End Sub

    Private Sub frmImprimirFactura_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load


        Using sqlConexion As New SqlClient.SqlConnection(StringConection)

            ' Args(5) declares six elements, indices 0 to 5, one for each procedure parameter.
            Dim Args(5) As SqlClient.SqlParameter
            Dim ds As New DataSet

            Args(0) = New SqlClient.SqlParameter("@FechaInicial", SqlDbType.VarChar, 20)
            Args(0).Value = Me.ld_FechaIni

            Args(1) = New SqlClient.SqlParameter("@FechaFinal", SqlDbType.VarChar, 20)
            Args(1).Value = Me.ld_FechaFin

            Args(2) = New SqlClient.SqlParameter("@idEmpresa", SqlDbType.Int)
            Args(2).Value = DatosEmpresa.idEmpresa

            Args(3) = New SqlClient.SqlParameter("@idTipoDocumento", SqlDbType.Int)
            ' The type and agent values are strings given to Int parameters, so they are converted
            ' when the command runs, and a non-numeric value makes the call fail.
            Args(3).Value = ld_TipoDoc

            Args(4) = New SqlClient.SqlParameter("@idComisionista", SqlDbType.Int)
            Args(4).Value = ld_Comisionista

            Args(5) = New SqlClient.SqlParameter("@Pagado", SqlDbType.Int)
            Args(5).Value = ld_pagado

            ' The same name is used to read the table back when binding the report, so the two
            ' must stay equal.
            Dim Tables(0) As String
            Tables(0) = "tbl"

            ClassDatos.SqlHelper.FillDataset(sqlConexion, CommandType.StoredProcedure, "SPVentasParaRutas", ds, Tables, Args)

            Dim Reporte As New crVentasParaRutas
            Reporte.SetDataSource(ds.Tables("tbl"))

            Me.crVentasPeriodo.ReportSource = Reporte
            ChangeExportButton()

            Me.crVentasPeriodo.Show()

        End Using

    End Sub

    ''' <summary>
    ''' The viewer's source is cleared before the document is closed and disposed, so the viewer
    ''' keeps no reference to a disposed report.
    ''' </summary>
    Private Sub frmImprimirFactura_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed

        Dim crReportDocument = TryCast(Me.crVentasPeriodo.ReportSource, CrystalDecisions.CrystalReports.Engine.ReportDocument)

        If crReportDocument IsNot Nothing Then
            Me.crVentasPeriodo.ReportSource = Nothing
            crReportDocument.Close()
            crReportDocument.Dispose()
        End If

    End Sub

    Private Sub ChangeExportButton()

        ' Only ToolStrip children of the viewer are searched for the button to copy.
        For Each ctrl As Control In Me.crVentasPeriodo.Controls

            If TypeOf ctrl Is ToolStrip Then

                Dim ts As ToolStrip = CType(ctrl, ToolStrip)

                For Each item As ToolStripItem In ts.Items

                    ' Only the first button with ImageIndex 8 on each toolbar is copied, and its
                    ' look and state carry over to the new button.
                    If TypeOf item Is ToolStripButton AndAlso item.ImageIndex = 8 Then

                        Dim button As ToolStripButton = CType(item, ToolStripButton)
                        Dim newButton As New ToolStripButton

                        newButton.Size = button.Size
                        newButton.Padding = button.Padding
                        newButton.Margin = button.Margin
                        newButton.TextImageRelation = button.TextImageRelation
                        newButton.Text = button.Text
                        newButton.ToolTipText = button.ToolTipText
                        newButton.ImageScaling = button.ImageScaling
                        newButton.ImageAlign = button.ImageAlign
                        newButton.ImageIndex = button.ImageIndex
                        newButton.Visible = button.Visible
                        newButton.Enabled = button.Enabled

                        ' Inserting at index 0 makes the copy the first item on that toolbar.
                        ts.Items.Insert(0, newButton)

                        AddHandler newButton.Click, AddressOf Export_Click

                        ' Leaving the loop right after the insert also avoids continuing to
                        ' enumerate ts.Items after the collection has changed.
                        Exit For

                    End If

                Next

            End If

        Next

        ' Hiding the viewer's export button leaves the inserted copy as the way to export.
        Me.crVentasPeriodo.ShowExportButton = False

    End Sub

    ''' <summary>
    ''' Asks for a PDF file path and, only when the user confirms, exports the report currently
    ''' shown to that file as PDF. Cancelling does nothing.
    ''' </summary>
    Private Sub Export_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim sfd As New SaveFileDialog()

        With sfd

            .Title = "Exportar Informe"
            .Filter = "Adobe Acrobat (*.pdf)|*.pdf"
            .FilterIndex = 1

        End With

        If sfd.ShowDialog() = DialogResult.OK Then

            Dim options As New CrystalDecisions.Shared.DiskFileDestinationOptions
            ' The source is the report document set during Load.
            Dim crReportDocument = CType(Me.crVentasPeriodo.ReportSource, CrystalDecisions.CrystalReports.Engine.ReportDocument)

            Dim exportOptions = crReportDocument.ExportOptions

            options.DiskFileName = sfd.FileName

            exportOptions.ExportDestinationOptions = options
            exportOptions.ExportDestinationType = CrystalDecisions.Shared.ExportDestinationType.DiskFile
            exportOptions.ExportFormatType = CrystalDecisions.Shared.ExportFormatType.PortableDocFormat

            crReportDocument.Export(exportOptions)

        End If

    End Sub

End Class
