' Shows a report of cancellation requests for a period, filtered by a one-character status. Load
' sends the dates, company id and status to SPSolicitudCancelacionesEmitidas and binds the result
' to a new crSolicitudCancelacionesEmitidas report in the crCancelacionesPeriodo viewer. The
' viewer's export button is replaced by a copy whose click saves the report as PDF. When the form
' closes, the report is detached from the viewer and disposed.
Imports Telerik.WinControls.UI
Imports System.Windows
Imports System.Windows.Forms
Imports System.Data.SqlClient
Imports ClassDatos

Public Class frmImprimirReporteSolicitudCanceladasEmitidas
    Dim ld_FechaIni As String
    Dim ld_FechaFin As String
    ''' <summary>
    ''' Status is stored as given; Load sends it as a single-character parameter.
    ''' </summary>
    Dim ld_Estatus As String

    Public Sub New(ByVal FechaInicial As String, ByVal FechaFinal As String, ByVal Estatus As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.ld_FechaIni = FechaInicial
        Me.ld_FechaFin = FechaFinal
        Me.ld_Estatus = Estatus

    End Sub

    Private Sub frmImprimirFactura_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The connection is disposed after the fill; the report then reads only from the filled
        ' table.
        Using Cnn As New SqlConnection(StringConection)

            ' Upper bound 3 gives four parameter slots, all set below.
            Dim Parameter(3) As SqlParameter
            Dim ds As New DataSet
            Dim dt As DataTable
            Dim cry As CrystalDecisions.CrystalReports.Engine.ReportDocument
            Dim tables(0) As String

            ' Both dates are sent as text of up to 20 characters, in the caller's format.
            Parameter(0) = New SqlParameter("@FechaInicial", SqlDbType.VarChar, 20)
            Parameter(0).Value = Me.ld_FechaIni

            Parameter(1) = New SqlParameter("@FechaFinal", SqlDbType.VarChar, 20)
            Parameter(1).Value = Me.ld_FechaFin

            Parameter(2) = New SqlParameter("@idEmpresa", SqlDbType.Int)
            Parameter(2).Value = DatosEmpresa.idEmpresa

            ' Char with size 1 limits the status to one character when sent.
            Parameter(3) = New SqlParameter("@Estatus", SqlDbType.Char, 1)
            Parameter(3).Value = Me.ld_Estatus


            ' This name links the fill to the ds.Tables lookup below; a mismatch leaves dt as
            ' Nothing.
            tables(0) = "tbl"
            SqlHelper.FillDataset(Cnn, System.Data.CommandType.StoredProcedure, "SPSolicitudCancelacionesEmitidas", ds, tables, Parameter)

            dt = ds.Tables("tbl")
            cry = New crSolicitudCancelacionesEmitidas

            cry.SetDataSource(dt)

            ' Setting the source before ChangeExportButton and Show lets Export_Click later cast
            ' it back to a ReportDocument.
            Me.crCancelacionesPeriodo.ReportSource = cry
            ChangeExportButton()
            Me.crCancelacionesPeriodo.Show()

        End Using
    End Sub

    Private Sub frmImprimirReporteSolicitudCanceladasEmitidas_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' A failed Load can leave no report, and TryCast then gives Nothing, so closing skips
        ' cleanup.
        Dim lo_Reporte As CrystalDecisions.CrystalReports.Engine.ReportDocument = TryCast(Me.crCancelacionesPeriodo.ReportSource, CrystalDecisions.CrystalReports.Engine.ReportDocument)
        If lo_Reporte IsNot Nothing Then
            ' The viewer is detached before the report is closed and disposed.
            Me.crCancelacionesPeriodo.ReportSource = Nothing
            lo_Reporte.Close()
            lo_Reporte.Dispose()
        End If
    End Sub
    Private Sub ChangeExportButton()

        ' Toolbars among the viewer's child controls are searched for the first ToolStripButton
        ' with ImageIndex 8, which is copied and inserted first.
        For Each ctrl1 As Control In Me.crCancelacionesPeriodo.Controls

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
                        ' The loop must end after the insert, since Items was modified and
                        ' continuing would throw.
                        Exit For
                    End If
                Next
            End If
        Next
        ' Hide the original export button 
        Me.crCancelacionesPeriodo.ShowExportButton = False

    End Sub
    Private Sub Export_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim file As New SaveFileDialog()
        file.Title = "Exportar Informe"
        file.Filter = "Adobe Acrobat (*.pdf)|*.pdf"
        file.FilterIndex = 1
        ' Cancel exports nothing. On OK, the report is written as PDF to the chosen path through
        ' its own ExportOptions.
        If file.ShowDialog() = DialogResult.OK Then
            Dim dDisk As New _
              CrystalDecisions.Shared.DiskFileDestinationOptions()
            Dim reportD As CrystalDecisions.CrystalReports.Engine.ReportDocument = CType(crCancelacionesPeriodo.ReportSource, CrystalDecisions.CrystalReports.Engine.ReportDocument)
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
