' Shows a grouped sales-per-family report for a date range, family and warehouse, and swaps the
' viewer's built-in export button for one that exports only to PDF. Load calls
' SPVentasPorFamiliaAgrupado with five parameters, binds the "tbl" table to a
' crVentasPorFamiliaAgrupado report and runs ChangeExportButton before showing the viewer. No
' field holds the report. FormClosed and Export_Click both read it back from the viewer's
' ReportSource, so that property is the only shared state.
Imports System.Data.SqlClient
Imports ClassDatos

Public Class frmImprimirVentasPorFamiliaSubFamilia
    Private ld_FechaIni As String
    Private ld_FechaFin As String
    Private ld_Familia As String
    Private ld_Almacen As String
    Public Sub New(ByVal FechaInicial As String, ByVal FechaFinal As String, ByVal Familia As String, ByVal Almacen As String)

        ' Llamada necesaria para Diseñador de Windows Forms.
        InitializeComponent()
        ld_FechaIni = FechaInicial
        ld_FechaFin = FechaFinal
        ld_Familia = Familia
        ld_Almacen = Almacen
        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
    End Sub

    Private Sub frmImprimirFactura_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Using miConexion As New SqlClient.SqlConnection(StringConection)

            'Declaramos las variables necesarias para el reporte
            Dim TablasDelReporte(0) As String
            ' Index 4 gives five slots, 0 to 4. Unlike the movements report, this procedure takes
            ' no type or document type.
            Dim parameters(4) As SqlClient.SqlParameter
            Dim ds As DataSet
            Dim cryrpt As CrystalDecisions.CrystalReports.Engine.ReportDocument

            parameters(0) = New SqlClient.SqlParameter("@FechaInicial", SqlDbType.VarChar, 20)
            parameters(0).Value = Me.ld_FechaIni
            parameters(1) = New SqlClient.SqlParameter("@FechaFinal", SqlDbType.VarChar, 20)
            parameters(1).Value = Me.ld_FechaFin
            parameters(2) = New SqlClient.SqlParameter("@idEmpresa", SqlDbType.Int)
            parameters(2).Value = DatosEmpresa.idEmpresa
            parameters(3) = New SqlClient.SqlParameter("@idTipoProducto", SqlDbType.Int)
            parameters(3).Value = Me.ld_Familia
            parameters(4) = New SqlClient.SqlParameter("@idAlmacen", SqlDbType.Int)
            parameters(4).Value = Me.ld_Almacen

            ds = New DataSet
            ' This must match the table name read back in SetDataSource below.
            TablasDelReporte(0) = "tbl"

            SqlHelper.FillDataset(miConexion, CommandType.StoredProcedure, "SPVentasPorFamiliaAgrupado", ds, TablasDelReporte, parameters)

            cryrpt = New crVentasPorFamiliaAgrupado
            'Nos cercioramos de que el dataset este lleno antes de llamarlo
            'con el reporte
            cryrpt.SetDataSource(ds.Tables("tbl"))
            Me.crVentasPeriodo.ReportSource = cryrpt
            ' Export_Click, wired up here, later casts ReportSource to a ReportDocument, and
            ' ReportSource was set on the line above.
            ChangeExportButton()
            Me.crVentasPeriodo.Show()

        End Using
    End Sub

    Private Sub frmImprimirVentasPorFamiliaSubFamilia_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' TryCast returns Nothing when ReportSource is empty or not a ReportDocument, so the close
        ' and dispose steps are then skipped.
        Dim rpt As CrystalDecisions.CrystalReports.Engine.ReportDocument = TryCast(Me.crVentasPeriodo.ReportSource, CrystalDecisions.CrystalReports.Engine.ReportDocument)
        If rpt IsNot Nothing Then
            ' The report is detached from the viewer before it is disposed, so the viewer never
            ' keeps a disposed document.
            Me.crVentasPeriodo.ReportSource = Nothing
            rpt.Close()
            rpt.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Checks each ToolStrip among the viewer's child controls for a ToolStripButton with
    ''' ImageIndex 8. It copies that button's look into a new button at the front of the toolbar,
    ''' wired to Export_Click. The built-in export button is hidden whether or not a match was
    ''' found, so with no match the toolbar has no export button at all.
    ''' </summary>
    Private Sub ChangeExportButton()
        For Each ctrl As Control In Me.crVentasPeriodo.Controls
            If TypeOf ctrl Is ToolStrip Then
                Dim mainToolStrip As ToolStrip = CType(ctrl, ToolStrip)
                For Each item As ToolStripItem In mainToolStrip.Items
                    ' Only the first matching button in each ToolStrip is copied.
                    If TypeOf item Is ToolStripButton AndAlso item.ImageIndex = 8 Then
                        Dim btn As ToolStripButton = CType(item, ToolStripButton)
                        Dim MyButton As New ToolStripButton
                        MyButton.Size = btn.Size
                        MyButton.Padding = btn.Padding
                        MyButton.Margin = btn.Margin
                        MyButton.TextImageRelation = btn.TextImageRelation
                        MyButton.Text = btn.Text
                        MyButton.ToolTipText = btn.ToolTipText
                        MyButton.ImageScaling = btn.ImageScaling
                        MyButton.ImageAlign = btn.ImageAlign
                        MyButton.ImageIndex = btn.ImageIndex
                        MyButton.Visible = btn.Visible
                        MyButton.Enabled = btn.Enabled
                        ' Inserting at 0 puts the new button first in the toolbar. This changes
                        ' the Items collection that is being enumerated.
                        mainToolStrip.Items.Insert(0, MyButton)
                        ' añade el evento
                        AddHandler MyButton.Click, AddressOf Export_Click
                        ' The loop stops right after the Insert because continuing to enumerate
                        ' the changed Items collection would fail.
                        Exit For
                    End If
                Next
            End If
        Next
        Me.crVentasPeriodo.ShowExportButton = False
    End Sub

    ''' <summary>
    ''' Asks for a target path with a PDF-only filter and does nothing if the dialog is cancelled.
    ''' Otherwise it sets the report's export options to a disk file in PDF format and exports the
    ''' report shown in the viewer to that path.
    ''' </summary>
    Private Sub Export_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim dest As New SaveFileDialog
        dest.Title = "Exportar Informe"
        dest.Filter = "Adobe Acrobat (*.pdf)|*.pdf"
        dest.FilterIndex = 1
        If dest.ShowDialog() = DialogResult.OK Then
            Dim crDFDO As New CrystalDecisions.Shared.DiskFileDestinationOptions
            Dim crExportOptions As CrystalDecisions.Shared.ExportOptions
            ' CType raises an error here if ReportSource holds some other type. If ReportSource is
            ' empty, reading ExportOptions fails.
            With CType(Me.crVentasPeriodo.ReportSource, CrystalDecisions.CrystalReports.Engine.ReportDocument)
                crExportOptions = .ExportOptions
                With crExportOptions
                    crDFDO.DiskFileName = dest.FileName
                    .ExportDestinationOptions = crDFDO
                    'Set the destination as being disk format.
                    .ExportDestinationType = CrystalDecisions.Shared.ExportDestinationType.DiskFile
                    'Set the PDF format as the output format.
                    .ExportFormatType = CrystalDecisions.Shared.ExportFormatType.PortableDocFormat
                End With
                ' The export uses the same options object that was just set, so the chosen path
                ' and the PDF format apply to this call.
                .Export(crExportOptions)
            End With
        End If
    End Sub

End Class
