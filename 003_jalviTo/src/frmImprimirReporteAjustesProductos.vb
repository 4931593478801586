' Shows a Crystal report of product adjustments for a date range and operation, filled by the
' SPAjustesProductos stored procedure, and lets the user save it as PDF. The constructor only
' stores the filters. Load runs the procedure, binds the result to a crAjustesProductos report in
' the crVentasPeriodo viewer, and calls ChangeExportButton to put a button wired to Export_Click
' on the toolbar. Export_Click and FormClosed both read the report back from ReportSource, so they
' depend on Load having set it.
Imports CrystalDecisions
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports
Imports CrystalDecisions.CrystalReports.Engine
Imports ClassDatos
Imports ClassDatos.SqlHelper
Imports System.Data.SqlClient

Public Class frmImprimirReporteAjustesProductos
    ''' <summary>
    ''' Filter values kept as strings from the constructor until Load passes them to the stored
    ''' procedure.
    ''' </summary>
    Dim ld_FechaIni, ld_FechaFin, ld_operacion As String

    Public Sub New(ByVal FechaInicial As String, ByVal FechaFinal As String, ByVal Operacion As String)
        InitializeComponent()
        ld_FechaIni = FechaInicial
        ld_FechaFin = FechaFinal
        ld_operacion = Operacion
    End Sub

    Private Sub frmImprimirFactura_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Using cn As New SqlConnection(StringConection)
            ' Names the single result table; ds.Tables("tbl") below reads this name back, so the
            ' two strings must match.
            Dim _Tabla() As String = New String(0) {}
            Dim sqlParam(3) As SqlParameter
            Dim ds As New DataSet
            Dim Compras As CrystalDecisions.CrystalReports.Engine.ReportDocument

            sqlParam(0) = New SqlParameter("@FechaInicial", SqlDbType.VarChar, 20)
            sqlParam(0).Value = ld_FechaIni

            sqlParam(1) = New SqlParameter("@FechaFinal", SqlDbType.VarChar, 20)
            sqlParam(1).Value = ld_FechaFin

            ' The operation arrives as a string but is sent as Int, so it is converted when the
            ' command runs: "2" becomes 2, and text that is not a number makes the call throw.
            sqlParam(2) = New SqlParameter("@Operacion", SqlDbType.Int)
            sqlParam(2).Value = ld_operacion

            sqlParam(3) = New SqlParameter("@idEmpresa", SqlDbType.Int)
            sqlParam(3).Value = DatosEmpresa.idEmpresa

            _Tabla(0) = "tbl"
            SqlHelper.FillDataset(cn, CommandType.StoredProcedure, "SPAjustesProductos", ds, _Tabla, sqlParam)

            Compras = New crAjustesProductos
            Compras.SetDataSource(ds.Tables("tbl"))
            crVentasPeriodo.ReportSource = Compras
            ChangeExportButton()
            crVentasPeriodo.Show()

        End Using

    End Sub

    ''' <summary>
    ''' In each ToolStrip of the viewer, copies the first ToolStripButton whose ImageIndex is 8
    ''' (size, spacing, text, tooltip, image settings, visibility and enabled state) into a new
    ''' button at position 0 wired to Export_Click, then hides the viewer's own export button
    ''' through ShowExportButton.
    ''' </summary>
    Private Sub ChangeExportButton()
        For Each ctrl As Control In crVentasPeriodo.Controls
            If TypeOf ctrl Is ToolStrip Then
                Dim ts As ToolStrip = TryCast(ctrl, ToolStrip)
                For Each tsb As ToolStripItem In ts.Items
                    If TypeOf tsb Is ToolStripButton AndAlso tsb.ImageIndex = 8 Then
                        Dim ResourceToolStripButton As ToolStripButton = TryCast(tsb, ToolStripButton)

                        Dim ExportToDiskToolStripButton As New ToolStripButton
                        ExportToDiskToolStripButton.Size = ResourceToolStripButton.Size
                        ExportToDiskToolStripButton.Padding = ResourceToolStripButton.Padding
                        ExportToDiskToolStripButton.Margin = ResourceToolStripButton.Margin
                        ExportToDiskToolStripButton.TextImageRelation = ResourceToolStripButton.TextImageRelation
                        ExportToDiskToolStripButton.Text = ResourceToolStripButton.Text
                        ExportToDiskToolStripButton.ToolTipText = ResourceToolStripButton.ToolTipText
                        ExportToDiskToolStripButton.ImageScaling = ResourceToolStripButton.ImageScaling
                        ExportToDiskToolStripButton.ImageAlign = ResourceToolStripButton.ImageAlign
                        ExportToDiskToolStripButton.ImageIndex = ResourceToolStripButton.ImageIndex
                        ExportToDiskToolStripButton.Visible = ResourceToolStripButton.Visible
                        ExportToDiskToolStripButton.Enabled = ResourceToolStripButton.Enabled

                        ts.Items.Insert(0, ExportToDiskToolStripButton)

                        AddHandler ExportToDiskToolStripButton.Click, AddressOf Export_Click

                        ' Leaves only the inner loop, right after the insert, so the changed Items
                        ' collection is not enumerated further and each ToolStrip gets at most one
                        ' copy; other ToolStrips are still searched.
                        Exit For
                    End If
                Next
            End If
        Next

        crVentasPeriodo.ShowExportButton = False
    End Sub

    ''' <summary>
    ''' Asks for a PDF path and exports the report shown in the viewer to it; on Cancel nothing is
    ''' written.
    ''' </summary>
    Private Sub Export_Click(ByVal sender As Object, ByVal e As EventArgs)

        Dim dialogo As New SaveFileDialog
        dialogo.Title = "Exportar Informe"
        dialogo.Filter = "Adobe Acrobat (*.pdf)|*.pdf"
        dialogo.FilterIndex = 1

        If dialogo.ShowDialog() = DialogResult.OK Then
            Dim DestinationOptions As New DiskFileDestinationOptions()
            Dim ExportOptions As ExportOptions
            Dim Report As ReportDocument

            ' ReportSource is typed Object and is converted to ReportDocument here; it holds the
            ' report attached in Load.
            Report = crVentasPeriodo.ReportSource
            ExportOptions = Report.ExportOptions
            DestinationOptions.DiskFileName = dialogo.FileName

            With ExportOptions
                .ExportDestinationOptions = DestinationOptions
                .ExportDestinationType = ExportDestinationType.DiskFile
                .ExportFormatType = ExportFormatType.PortableDocFormat
            End With

            Report.Export(ExportOptions)
        End If
    End Sub

    ''' <summary>
    ''' Detaches the report before closing and disposing it, so the viewer is not left holding a
    ''' disposed document; when no ReportDocument is attached the cast yields Nothing and nothing is
    ''' released.
    ''' </summary>
    Private Sub frmImprimirReporteAjustesProductos_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles MyBase.FormClosed
        Dim rpt As ReportDocument = TryCast(crVentasPeriodo.ReportSource, ReportDocument)
        If rpt IsNot Nothing Then
            crVentasPeriodo.ReportSource = Nothing
            rpt.Close()
            rpt.Dispose()
        End If
    End Sub
End Class
