' Shows a kardex Crystal report for the current company and offers a PDF export. There is no
' constructor, and the company is the only filter. Load runs EXEC SPKardex as command text, binds
' the "tbl" table to a crKardex report in the crKardex viewer, then rewires the toolbar export.
' FormClosed releases that report, and Export_Click reads it back from the viewer.
Imports CrystalDecisions
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports
Imports CrystalDecisions.CrystalReports.Engine
Imports ClassDatos
Imports ClassDatos.SqlHelper
Imports System.Data.SqlClient

Imports System.Text

Public Class frmImprimirReporteInventariosInventarioKardex

    Private Sub frmImprimirReporteInventariosInventarioKardex_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Using cn As New SqlConnection(StringConection)
            Dim _Tabla() As String = New String(0) {}
            Dim ds As New DataSet
            Dim Kardex As CrystalDecisions.CrystalReports.Engine.ReportDocument
            Dim sSql As New StringBuilder

            ' Only @idEmpresa is passed, appended as text: with company 1 the command reads EXEC
            ' SPKardex @idEmpresa = 1, so FillDataset is called without a parameter array.
            sSql.Append("EXEC SPKardex ")
            sSql.Append("@idEmpresa = ")
            sSql.Append(DatosEmpresa.idEmpresa)


            ' The name must match the one used by ds.Tables("tbl") below, or that lookup returns
            ' Nothing.
            _Tabla(0) = "tbl"
            SqlHelper.FillDataset(cn, CommandType.Text, sSql.ToString, ds, _Tabla)

            Kardex = New crKardex
            Kardex.SetDataSource(ds.Tables("tbl"))
            crKardex.ReportSource = Kardex
            ChangeExportButton()
            crKardex.Show()

            sSql = Nothing

        End Using
    End Sub

    ''' <summary>
    ''' Detaches the report from the viewer before Close and Dispose so the viewer never refers to a
    ''' disposed document; does nothing if no ReportDocument is attached.
    ''' </summary>
    Private Sub frmImprimirReporteInventariosInventarioKardex_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Dim lo_Reporte As ReportDocument = TryCast(Me.crKardex.ReportSource, ReportDocument)
        If lo_Reporte IsNot Nothing Then
            Me.crKardex.ReportSource = Nothing
            lo_Reporte.Close()
            lo_Reporte.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Clones the first ToolStripButton with ImageIndex 8 in each viewer ToolStrip, keeping its
    ''' look and state, inserts the clone first, routes its clicks to Export_Click, and finally
    ''' turns off the viewer's export button.
    ''' </summary>
    Private Sub ChangeExportButton()
        For Each ctrl As Control In crKardex.Controls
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

                        ' Ends the inner loop immediately after inserting, so the Items collection
                        ' just changed is not enumerated further; the outer loop still checks the
                        ' remaining controls.
                        Exit For
                    End If
                Next
            End If
        Next

        crKardex.ShowExportButton = False
    End Sub

    ''' <summary>
    ''' Saves the displayed report as a PDF at the path picked in the dialog; nothing happens unless
    ''' the dialog returns OK.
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

            ' Converts the Object-typed ReportSource to ReportDocument; this depends on Load
            ' having attached the kardex report.
            Report = crKardex.ReportSource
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
End Class
