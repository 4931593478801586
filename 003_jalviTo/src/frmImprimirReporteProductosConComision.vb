' Shows a Crystal Reports report of products with commission for the current company and the
' product family passed to the constructor. On load it fills a DataSet through a stored procedure,
' binds the report to the viewer, and puts a custom PDF-only export button into the viewer's
' toolbar. On closing, the report document is detached from the viewer, closed and disposed. The
' constructor must be used so the family id is set before Load runs.
Imports CrystalDecisions.CrystalReports
Imports CrystalDecisions.Shared
Imports System.Data.SqlClient
Imports ClassDatos

Public Class frmImprimirReporteProductosConComision

    Dim ld_Familia As String
    Public Sub New(ByVal idFamilia As String)
        InitializeComponent()
        ld_Familia = idFamilia
    End Sub
    Private Sub frmImprimirFactura_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Using cn As New SqlConnection(StringConection)
            Dim parameters(2) As SqlParameter
            Dim rptTotalFactura As Engine.ReportDocument
            Dim tblNames(0) As String

            Dim oDs As New DataSet
            parameters(0) = New SqlParameter("@idEmpresa", SqlDbType.Int)
            parameters(0).Value = DatosEmpresa.idEmpresa
            parameters(1) = New SqlParameter("@idTipoProducto", SqlDbType.Int)
            parameters(1).Value = ld_Familia
            ' The name "tbl" must match the table name read back in SetDataSource below, or the
            ' report gets no data.
            tblNames(0) = "tbl"

            SqlHelper.FillDataset(cn, CommandType.StoredProcedure, "SPProductosConComision", oDs, tblNames, parameters)

            rptTotalFactura = New crProductosConComision
            rptTotalFactura.SetDataSource(oDs.Tables("tbl"))

            Me.crVentasPeriodo.ReportSource = rptTotalFactura
            ChangeExportButton()

            Me.crVentasPeriodo.Show()
        End Using
    End Sub
    Private Sub frmImprimirFactura_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' TryCast yields Nothing when no report was bound, so there is nothing to close.
        Dim reportDoc As Engine.ReportDocument = TryCast(Me.crVentasPeriodo.ReportSource, Engine.ReportDocument)
        ' The document is detached before it is closed, so the viewer never holds a closed
        ' document.
        Me.crVentasPeriodo.ReportSource = Nothing
        If reportDoc IsNot Nothing Then
            reportDoc.Close()
            reportDoc.Dispose()
        End If
    End Sub
    ''' <summary>
    ''' Copies the look and state of the first toolbar button with image index 8 into a new button
    ''' at the front of the toolbar and wires it to Export_Click. It then turns off the viewer's
    ''' built-in export button.
    ''' </summary>
    Private Sub ChangeExportButton()
        For Each ctrl As Control In Me.crVentasPeriodo.Controls
            If TypeOf ctrl Is ToolStrip Then
                Dim ts As ToolStrip = CType(ctrl, ToolStrip)
                For Each item As ToolStripItem In ts.Items
                    If TypeOf item Is ToolStripButton AndAlso item.ImageIndex = 8 Then

                        Dim oldButton As ToolStripButton = CType(item, ToolStripButton)
                        Dim newButton As ToolStripButton = New ToolStripButton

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
                        '//insert the new button 
                        ts.Items.Insert(0, newButton)
                        AddHandler newButton.Click, AddressOf Export_Click
                        ' Leaving the loop here also matters because Insert changed ts.Items, and
                        ' continuing a For Each over a modified collection throws
                        ' InvalidOperationException.
                        Exit For
                    End If
                Next
            End If
        Next
        Me.crVentasPeriodo.ShowExportButton = False
    End Sub

    ''' <summary>
    ''' Asks for a PDF file path and exports the displayed report there. Cancelling the dialog
    ''' exports nothing.
    ''' </summary>
    Private Sub Export_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim sfdDialog As New SaveFileDialog
        sfdDialog.Title = "Exportar Informe"
        sfdDialog.Filter = "Adobe Acrobat (*.pdf)|*.pdf"
        sfdDialog.FilterIndex = 1

        If sfdDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim options As ExportOptions
            Dim reportDoc As Engine.ReportDocument
            Dim dstOptions As New DiskFileDestinationOptions()

            reportDoc = Me.crVentasPeriodo.ReportSource
            ' The report's own ExportOptions object is changed in place and then passed back to
            ' Export.
            options = reportDoc.ExportOptions
            dstOptions.DiskFileName = sfdDialog.FileName
            options.ExportDestinationOptions = dstOptions
            options.ExportDestinationType = ExportDestinationType.DiskFile
            options.ExportFormatType = ExportFormatType.PortableDocFormat

            reportDoc.Export(options)
        End If
    End Sub
End Class
