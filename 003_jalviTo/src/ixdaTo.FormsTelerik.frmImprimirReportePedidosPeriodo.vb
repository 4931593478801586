' Shows an orders report for a period. Dates, user, invoiced flag and seller id come in through
' the constructor, and Load passes them with the company id to SPPedidosPorFecha. The resulting
' table feeds a new crPedidosPorFecha report, which is shown in the crPedidosPeriodo viewer.
' Export goes through a copied toolbar button that saves the current report as PDF, and closing
' the form detaches and disposes the report.
Imports Telerik.WinControls.UI
Imports System.Windows
Imports System.Windows.Forms
Imports System.Data.SqlClient
Imports ClassDatos

Public Class frmImprimirReportePedidosPeriodo
    Dim ld_FechaIni As String
    Dim ld_FechaFin As String
    ''' <summary>
    ''' All five filters are held as strings until Load; nothing is validated at construction.
    ''' </summary>
    Dim ld_Usuario As String
    Dim ld_Facturado As String
    Dim ld_Vendedor As String

    Public Sub New(ByVal FechaInicial As String, ByVal FechaFinal As String, ByVal Usuario As String, ByVal Facturado As String, ByVal idVendedor As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.ld_FechaIni = FechaInicial
        Me.ld_FechaFin = FechaFinal
        Me.ld_Usuario = Usuario
        Me.ld_Facturado = Facturado
        Me.ld_Vendedor = idVendedor
    End Sub

    Private Sub frmImprimirFactura_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The connection lives only while the dataset is filled; the report keeps working from dt
        ' after End Using.
        Using Cnn As New SqlConnection(StringConection)

            ' Upper bound 5 means six parameters, matching the six assignments below.
            Dim Parameter(5) As SqlParameter
            Dim ds As New DataSet
            Dim dt As DataTable
            Dim cry As CrystalDecisions.CrystalReports.Engine.ReportDocument
            Dim tables(0) As String

            ' Dates are sent as text up to 20 characters, in whatever format the caller built.
            Parameter(0) = New SqlParameter("@FechaInicial", SqlDbType.VarChar, 20)
            Parameter(0).Value = Me.ld_FechaIni

            Parameter(1) = New SqlParameter("@FechaFinal", SqlDbType.VarChar, 20)
            Parameter(1).Value = Me.ld_FechaFin

            Parameter(2) = New SqlParameter("@idEmpresa", SqlDbType.Int)
            Parameter(2).Value = DatosEmpresa.idEmpresa

            Parameter(3) = New SqlParameter("@idUsuario", SqlDbType.VarChar, 10)
            Parameter(3).Value = Me.ld_Usuario

            Parameter(4) = New SqlParameter("@Facturado", SqlDbType.VarChar, 10)
            Parameter(4).Value = Me.ld_Facturado

            ' The seller id arrives as a string but is sent as Int, so it must convert to an
            ' integer when the procedure runs.
            Parameter(5) = New SqlParameter("@idComisionista", SqlDbType.Int)
            Parameter(5).Value = Me.ld_Vendedor

            ' The table name passed to the fill must match the name read back on the next use of
            ' ds.Tables, or dt is Nothing.
            tables(0) = "tbl"
            SqlHelper.FillDataset(Cnn, System.Data.CommandType.StoredProcedure, "SPPedidosPorFecha", ds, tables, Parameter)

            dt = ds.Tables("tbl")


            cry = New crPedidosPorFecha

            cry.SetDataSource(dt)

            ' The report is assigned to the viewer before the export button is swapped and before
            ' Show, so Export_Click can cast ReportSource back to it.
            Me.crPedidosPeriodo.ReportSource = cry
            ChangeExportButton()
            Me.crPedidosPeriodo.Show()

        End Using
    End Sub

    Private Sub frmImprimirReportePedidosPeriodo_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' TryCast returns Nothing if Load never set a report, and nothing is released in that
        ' case.
        Dim lo_Reporte As CrystalDecisions.CrystalReports.Engine.ReportDocument = TryCast(Me.crPedidosPeriodo.ReportSource, CrystalDecisions.CrystalReports.Engine.ReportDocument)
        If lo_Reporte IsNot Nothing Then
            ' The source is cleared before Close and Dispose so the viewer does not hold a
            ' disposed report.
            Me.crPedidosPeriodo.ReportSource = Nothing
            lo_Reporte.Close()
            lo_Reporte.Dispose()
        End If
    End Sub
    Private Sub ChangeExportButton()
        ' Within each toolbar of the viewer, only the first ToolStripButton with ImageIndex 8 is
        ' copied; its look is reused, and its click goes to Export_Click.
        For Each ctrl1 As Control In Me.crPedidosPeriodo.Controls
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
                        ' Exit For stops enumerating Items right after the insert, because
                        ' iterating a modified collection throws.
                        Exit For
                    End If
                Next
            End If
        Next
        ' Hide the original export button 
        Me.crPedidosPeriodo.ShowExportButton = False

    End Sub
    Private Sub Export_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim file As New SaveFileDialog()
        file.Title = "Exportar Informe"
        file.Filter = "Adobe Acrobat (*.pdf)|*.pdf"
        file.FilterIndex = 1
        ' Nothing happens if the user cancels. On OK, the report's ExportOptions get a disk
        ' destination at the chosen path and the PDF format, and Export writes the file.
        If file.ShowDialog() = DialogResult.OK Then
            Dim dDisk As New _
              CrystalDecisions.Shared.DiskFileDestinationOptions()
            Dim reportD As CrystalDecisions.CrystalReports.Engine.ReportDocument = CType(crPedidosPeriodo.ReportSource, CrystalDecisions.CrystalReports.Engine.ReportDocument)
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
