' Shows a supplier movements report for a date range and a supplier. The constructor stores the
' three filter values, and the Load handler sends them with the company id to a stored procedure,
' fills a dataset table named "tbl" and binds a new report to it before handing it to the viewer.
' Before the viewer is shown, its own export button is swapped for a copy whose handler exports
' only to PDF. On close, the report is detached from the viewer, closed and disposed.
Imports System.Data
Imports CrystalDecisions.Shared
Imports System.Windows.Forms
Imports CrystalDecisions.CrystalReports.Engine
Imports ClassDatos.SqlHelper
Imports System.Data.SqlClient

Public Class frmImprimirReporteMovimientosProveedor
    ''' <summary>
    ''' The dates stay as strings and are passed unchanged as VarChar(20), so their format must be
    ''' one the stored procedure accepts; nothing here parses or checks them.
    ''' </summary>
    Dim ld_FechaIni As String
    Dim ld_FechaFin As String
    Dim ld_idProveedor As String

    ''' <summary>
    ''' The Load handler reads these fields, so they must be set here before the form loads.
    ''' </summary>
    Public Sub New(ByVal FechaInicial As String, ByVal FechaFinal As String, ByVal idProveedor As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        ld_FechaIni = FechaInicial
        ld_FechaFin = FechaFinal
        ld_idProveedor = idProveedor
    End Sub

    Private Sub frmImprimirFactura_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '---------------------------------------------------------------------
        Using lo_Conexion As New SqlConnection(StringConection)
            '-----------------------------------------------------------------
            Dim lo_Parametros(3) As SqlParameter
            ' FillDataset stores the procedure's first result set under this name, and
            ' SetDataSource later reads the table by the same name, so both must change together.
            Dim ls_Tablas(0) As String
            Dim lo_Data As New DataSet
            Dim lo_Reporte As ReportDocument
            '-----------------------------------------------------------------
            lo_Parametros(0) = New SqlParameter("@FechaInicial", SqlDbType.VarChar, 20)
            lo_Parametros(0).Value = ld_FechaIni

            lo_Parametros(1) = New SqlParameter("@FechaFinal", SqlDbType.VarChar, 20)
            lo_Parametros(1).Value = ld_FechaFin

            ' The company id comes from the shared DatosEmpresa values, not from the constructor.
            lo_Parametros(2) = New SqlParameter("@idEmpresa", SqlDbType.Int)
            lo_Parametros(2).Value = DatosEmpresa.idEmpresa

            ' With a declared size of 10, a longer supplier id is cut to 10 characters when sent.
            lo_Parametros(3) = New SqlParameter("@idProveedor", SqlDbType.VarChar, 10)
            lo_Parametros(3).Value = ld_idProveedor

            ls_Tablas(0) = "tbl"
            'Manda llamar el procedimiento almacenado
            ClassDatos.SqlHelper.FillDataset(lo_Conexion, CommandType.StoredProcedure, "SPMovimientosProveedor", lo_Data, ls_Tablas, lo_Parametros)

            'Crea instancia de reporte
            lo_Reporte = New crMovimientosProveedor

            'Carga reporte
            lo_Reporte.SetDataSource(lo_Data.Tables("tbl"))

            'Pasa reporte al control CrystalReportViewer
            crMovimientosProveedor.ReportSource = lo_Reporte
            ' Replaces the export button after the report is attached and before the viewer is
            ' shown.
            ChangeExportButton()
            crMovimientosProveedor.Show()
        End Using
        '---------------------------------------------------------------------
    End Sub

    Private Sub frmImprimirFactura_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' TryCast yields Nothing when no report was ever assigned, for example if Load failed
        ' before setting ReportSource, and the check then skips the cleanup.
        Dim lo_Reporte As ReportDocument = TryCast(crMovimientosProveedor.ReportSource, ReportDocument)
        If lo_Reporte IsNot Nothing Then
            ' The viewer is detached first so it no longer refers to a report that is about to be
            ' closed.
            crMovimientosProveedor.ReportSource = Nothing
            lo_Reporte.Close()
            lo_Reporte.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Scans the viewer's child controls for tool strips. In each one, the first ToolStripButton
    ''' with image index 8 is taken as the export button, and a copy wired to Export_Click is put at
    ''' the front. The built-in button is then hidden through ShowExportButton.
    ''' </summary>
    Private Sub ChangeExportButton()
        '---------------------------------------------------------------------------------------------
        For Each lo_Control As Control In crMovimientosProveedor.Controls
            '-----------------------------------------------------------------------------------------
            If TypeOf lo_Control Is ToolStrip Then
                '-------------------------------------------------------------------------------------
                Dim lo_ToolStrip As ToolStrip = lo_Control
                '-------------------------------------------------------------------------------------
                For Each lo_ToolStripItem As ToolStripItem In lo_ToolStrip.Items
                    '---------------------------------------------------------------------------------
                    If TypeOf lo_ToolStripItem Is ToolStripButton AndAlso lo_ToolStripItem.ImageIndex = 8 Then
                        '-----------------------------------------------------------------------------
                        'Es el botón de exportar
                        '-----------------------------------------------------------------------------
                        Dim lo_Export As ToolStripButton = lo_ToolStripItem
                        '-----------------------------------------------------------------------------
                        Dim lo_ToolStripButton As New ToolStripButton
                        ' These copied settings make the new button look and behave like the
                        ' built-in one it stands in for.
                        lo_ToolStripButton.Size = lo_Export.Size
                        lo_ToolStripButton.Padding = lo_Export.Padding
                        lo_ToolStripButton.Margin = lo_Export.Margin
                        lo_ToolStripButton.TextImageRelation = lo_Export.TextImageRelation
                        lo_ToolStripButton.Text = lo_Export.Text
                        lo_ToolStripButton.ToolTipText = lo_Export.ToolTipText
                        lo_ToolStripButton.ImageScaling = lo_Export.ImageScaling
                        lo_ToolStripButton.ImageAlign = lo_Export.ImageAlign
                        lo_ToolStripButton.ImageIndex = lo_Export.ImageIndex
                        lo_ToolStripButton.Visible = lo_Export.Visible
                        lo_ToolStripButton.Enabled = lo_Export.Enabled
                        ' The Items collection is being enumerated when the copy is inserted, so
                        ' the loop exits right after, and only one copy is added per tool strip.
                        lo_ToolStrip.Items.Insert(0, lo_ToolStripButton)
                        ' Only the copy gets this handler, so clicking it skips the viewer's own
                        ' export dialog.
                        AddHandler lo_ToolStripButton.Click, AddressOf Export_Click
                        Exit For
                    End If
                    '---------------------------------------------------------------------------------
                Next
                '-------------------------------------------------------------------------------------
            End If
            '-----------------------------------------------------------------------------------------
        Next
        '--------------------------------------------------------------------------------------------
        crMovimientosProveedor.ShowExportButton = False
    End Sub

    ''' <summary>
    ''' Asks for a file name and exports the report currently in the viewer to that path as PDF;
    ''' cancelling the dialog does nothing.
    ''' </summary>
    Private Sub Export_Click(ByVal sender As Object, ByVal e As EventArgs)
        '--------------------------------------------------------------------
        'Create a new SaveFileDialog instance.
        Dim lo_SaveFileDialog As New SaveFileDialog
        '--------------------------------------------------------------------
        'Set the dialog title.
        lo_SaveFileDialog.Title = "Exportar Informe"
        'Display only PDF files.
        lo_SaveFileDialog.Filter = "Adobe Acrobat (*.pdf)|*.pdf"
        'Specify the first filter as default. 
        lo_SaveFileDialog.FilterIndex = 1
        'Display the dialog.
        'If a file is chosen then export the report as a PDF file.
        If lo_SaveFileDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            '----------------------------------------------------------------
            'Create and set the DiskFileDestinationOptions to store the report
            Dim lo_FileOption As New DiskFileDestinationOptions
            'Create and set the ExportOptions for the report
            Dim lo_Report As ReportDocument = crMovimientosProveedor.ReportSource
            ' These are the report's own export options, so the settings below stay on the report
            ' object after this export.
            Dim lo_ExportOpt As ExportOptions = lo_Report.ExportOptions
            ' The chosen path is used as given; the dialog's filter suggests .pdf but does not
            ' force it.
            lo_FileOption.DiskFileName = lo_SaveFileDialog.FileName
            lo_ExportOpt.ExportDestinationOptions = lo_FileOption
            ' A disk file destination with the PDF format writes the whole report to the file
            ' named above.
            lo_ExportOpt.ExportDestinationType = ExportDestinationType.DiskFile
            lo_ExportOpt.ExportFormatType = ExportFormatType.PortableDocFormat
            'Export the report
            lo_Report.Export(lo_ExportOpt)
            '----------------------------------------------------------------
        End If
        '--------------------------------------------------------------------
    End Sub
End Class
