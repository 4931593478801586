' Form that shows the crRecibosFechaPago report for a range of payment dates. The constructor
' keeps both dates as text. On Load they go, with DatosEmpresa.idEmpresa, to
' SPNominaRecibosxFechaPago, and the returned table is bound to a new report shown in the viewer.
' The viewer's export button is then replaced with a PDF-only one, and FormClosed detaches and
' disposes the report.
Imports System.Data.SqlClient
Imports ClassDatos.SqlHelper

Public Class frmImprimirReporteNominaFechaPago
    ''' <summary>
    ''' These fields hold the range bounds as text. They are passed as is to the stored procedure as
    ''' VarChar parameters of size 10.
    ''' </summary>
    Private ld_FechaIni As String
    Private ld_FechaFin As String
    Public Sub New(ByVal FechaInicial As String, ByVal FechaFinal As String)

        ' Llamada necesaria para el diseñador.
        InitializeComponent()
        ld_FechaIni = FechaInicial
        ld_FechaFin = FechaFinal
        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().

    End Sub
    Private Sub frmImprimirFactura_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The DataSet holds its rows in memory, so the report keeps its data once End Using
        ' disposes the connection.
        Using lo_Conexion As New SqlConnection(StringConection)
            Dim ls_Tables(0) As String
            Dim lo_Parametros(3) As SqlClient.SqlParameter
            Dim lo_Datos As DataSet = New DataSet
            Dim lo_Reporte As CrystalDecisions.CrystalReports.Engine.ReportDocument
            lo_Parametros(0) = New SqlClient.SqlParameter("@FechaInicial", SqlDbType.VarChar, 10)
            lo_Parametros(0).Value = ld_FechaIni
            lo_Parametros(1) = New SqlClient.SqlParameter("@FechaFinal", SqlDbType.VarChar, 10)
            lo_Parametros(1).Value = ld_FechaFin
            lo_Parametros(2) = New SqlClient.SqlParameter("@idEmpresa", SqlDbType.Int)
            lo_Parametros(2).Value = DatosEmpresa.idEmpresa


            ' The same name, tbl, names the table FillDataset fills and the one handed to
            ' SetDataSource, so both strings must match.
            ls_Tables(0) = "tbl"
            FillDataset(lo_Conexion, CommandType.StoredProcedure, "SPNominaRecibosxFechaPago", lo_Datos, ls_Tables, lo_Parametros)
            lo_Reporte = New crRecibosFechaPago
            lo_Reporte.SetDataSource(lo_Datos.Tables("tbl"))
            Me.crRecibosFechaPago.ReportSource = lo_Reporte
            ChangeExportButton()
            Me.crRecibosFechaPago.Show()
        End Using
    End Sub

    ''' <summary>
    ''' The viewer's ReportSource is set to Nothing before the document is closed and disposed, so
    ''' the viewer never points at a disposed report. When no report was set, TryCast gives Nothing
    ''' and cleanup is skipped.
    ''' </summary>
    Private Sub frmImprimirReporteNominaFechaPago_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Dim lo_Reporte As CrystalDecisions.CrystalReports.Engine.ReportDocument = TryCast(Me.crRecibosFechaPago.ReportSource, CrystalDecisions.CrystalReports.Engine.ReportDocument)
        If lo_Reporte IsNot Nothing Then
            Me.crRecibosFechaPago.ReportSource = Nothing
            lo_Reporte.Close()
            lo_Reporte.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Replaces the viewer's export button with a copy bound to Export_Click. For each ToolStrip
    ''' among the viewer's controls, the first ToolStripButton with ImageIndex 8 is copied property
    ''' by property and placed at position 0.
    ''' </summary>
    Private Sub ChangeExportButton()
        For Each ctl As Control In Me.crRecibosFechaPago.Controls
            If TypeOf (ctl) Is ToolStrip Then
                Dim tlstrip As ToolStrip = CType(ctl, ToolStrip)
                For Each itm As ToolStripItem In tlstrip.Items
                    If TypeOf (itm) Is ToolStripButton AndAlso itm.ImageIndex = 8 Then
                        Dim tlbtn As ToolStripButton = CType(itm, ToolStripButton)
                        Dim newbtn As ToolStripButton = New ToolStripButton
                        newbtn.Size = tlbtn.Size
                        newbtn.Padding = tlbtn.Padding
                        newbtn.Margin = tlbtn.Margin
                        newbtn.TextImageRelation = tlbtn.TextImageRelation
                        newbtn.Text = tlbtn.Text
                        newbtn.ToolTipText = tlbtn.ToolTipText
                        newbtn.ImageScaling = tlbtn.ImageScaling
                        newbtn.ImageAlign = tlbtn.ImageAlign
                        newbtn.ImageIndex = tlbtn.ImageIndex
                        newbtn.Visible = tlbtn.Visible
                        newbtn.Enabled = tlbtn.Enabled
                        tlstrip.Items.Insert(0, newbtn)
                        AddHandler newbtn.Click, AddressOf Export_Click
                        ' Exiting right after Insert is required, because the For Each over Items
                        ' would fail once that collection has changed.
                        Exit For
                    End If
                Next
            End If
        Next
        ' The built-in button is hidden even if nothing matched, in which case no export button
        ' remains.
        Me.crRecibosFechaPago.ShowExportButton = False
    End Sub

    ''' <summary>
    ''' Prompts for a PDF path and, on OK, exports the viewer's current report to it as PDF. Cancel
    ''' does nothing.
    ''' </summary>
    Private Sub Export_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim sd = New SaveFileDialog
        sd.Title = "Exportar Informe"
        sd.Filter = "Adobe Acrobat (*.pdf)|*.pdf"
        sd.FilterIndex = 1

        If (sd.ShowDialog() = System.Windows.Forms.DialogResult.OK) Then
            Dim diskfileset As CrystalDecisions.Shared.DiskFileDestinationOptions
            Dim rep As CrystalDecisions.CrystalReports.Engine.ReportDocument
            Dim exportOpts As CrystalDecisions.Shared.ExportOptions

            rep = Me.crRecibosFechaPago.ReportSource
            exportOpts = rep.ExportOptions

            diskfileset = New CrystalDecisions.Shared.DiskFileDestinationOptions
            diskfileset.DiskFileName = sd.FileName

            exportOpts.ExportDestinationOptions = diskfileset
            exportOpts.ExportDestinationType = CrystalDecisions.Shared.ExportDestinationType.DiskFile
            exportOpts.ExportFormatType = CrystalDecisions.Shared.ExportFormatType.PortableDocFormat
            rep.Export(exportOpts)
        End If
    End Sub
End Class
