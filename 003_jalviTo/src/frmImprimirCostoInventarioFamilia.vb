' Shows the inventory cost report in a Crystal Reports viewer. The constructor stores the filter
' values, and the Load handler sends them with the company id to the stored procedure
' SPCostoInventarioFamilia. It binds the returned table to a crCostoInventarioFamilia document and
' hands that document to the viewer crListaPrecios. ChangeExportButton then replaces the viewer's
' toolbar button with a copy wired to Export_Click, which saves the loaded document as PDF, so
' Export_Click can only be reached after Load. FormClosed detaches, closes and disposes the
' document.
Imports System.Data.SqlClient  'libreria de sql
Public Class frmImprimirCostoInventarioFamilia

    ''' <summary>
    ''' These filter values are kept as strings from the constructor until Load turns them into
    ''' stored procedure parameters.
    ''' </summary>
    Dim ld_idTipoProducto, ld_idAlmacen, ld_Filtro, ld_idUnidadMedida As String

    Public Sub New(ByVal idTipoProducto As String, ByVal FiltroExistencias As String, ByVal idAlmacen As String, ByVal idUnidadMedida As String)
        InitializeComponent()

        ld_idTipoProducto = idTipoProducto
        ld_Filtro = FiltroExistencias
        ld_idAlmacen = idAlmacen
        ld_idUnidadMedida = idUnidadMedida
    End Sub

    Private Sub frmImprimirReporteInventariosMinimo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'instanaciamos la conexion
        Using cn As New SqlConnection(StringConection)
            ' Dim parameters(4) gives five slots, indexes 0 to 4, one for each parameter sent to
            ' the procedure.
            Dim parameters(4) As SqlParameter 'parámetros para procedimientos almacenados
            Dim ds As New DataSet 'nuevo data set
            Dim FROM_TABLA() As String = New String(0) {} 'arreglo para nombres de tablas

            'agregamos parámetros al arreglo 
            parameters(0) = New SqlParameter("@idEmpresa", SqlDbType.Int)
            parameters(0).Value = DatosEmpresa.idEmpresa

            parameters(1) = New SqlParameter("@idTipoProducto", SqlDbType.Int)
            ' The string is converted to an integer when the command runs, so the caller has to
            ' pass numeric text.
            parameters(1).Value = ld_idTipoProducto

            ' The filter is sent as a single character.
            parameters(2) = New SqlParameter("@Filtro", SqlDbType.Char, 1)
            parameters(2).Value = ld_Filtro

            parameters(3) = New SqlParameter("@idAlmacen", SqlDbType.Int)
            parameters(3).Value = ld_idAlmacen

            parameters(4) = New SqlParameter("@idUnidadMedida ", SqlDbType.Int)
            parameters(4).Value = ld_idUnidadMedida

            ' This name has to match the ds.Tables("tbl") lookup below; if the names differ, that
            ' lookup returns Nothing.
            FROM_TABLA(0) = "tbl" 'agregamos nombre a la primer tabla 

            'llamamos a la función con el procedimiento almacenado 
            ClassDatos.SqlHelper.FillDataset(cn, CommandType.StoredProcedure, "SPCostoInventarioFamilia", ds, FROM_TABLA, parameters)

            ' The report gets its data inside the Using block. After End Using closes the
            ' connection, the viewer works from the DataSet alone.
            Dim objListaPrecio As CrystalDecisions.CrystalReports.Engine.ReportDocument =
                New crCostoInventarioFamilia

            'Asignar datos al reporte
            objListaPrecio.SetDataSource(ds.Tables("tbl"))

            'Asigar documento al visor del reporte
            crListaPrecios.ReportSource = objListaPrecio
            ' Replaces the viewer's toolbar button, so exports go through Export_Click, which
            ' offers only PDF.
            ChangeExportButton()

            'Mostrar reporte
            crListaPrecios.Show()

        End Using
    End Sub

    ''' <summary>
    ''' For each ToolStrip among the viewer's child controls, the first ToolStripButton with
    ''' ImageIndex 8 is copied: its size, spacing, text, tooltip, image settings and state. The copy
    ''' is put at the front and wired to Export_Click. It keeps the same ImageIndex, so it draws the
    ''' same picture from that ToolStrip's image list. If no such button exists, nothing is added,
    ''' but the built-in export button is still hidden at the end.
    ''' </summary>
    Private Sub ChangeExportButton()

        Dim t As ToolStrip, b As ToolStripButton, nb As ToolStripButton

        For Each c As Windows.Forms.Control In Me.crListaPrecios.Controls
            If TypeOf c Is ToolStrip Then

                t = DirectCast(c, ToolStrip)
                For Each i As ToolStripItem In t.Items
                    If TypeOf i Is ToolStripButton AndAlso i.ImageIndex = 8 Then
                        b = DirectCast(i, ToolStripButton)

                        nb = New ToolStripButton

                        nb.Size = b.Size
                        nb.Padding = b.Padding
                        nb.Margin = b.Margin
                        nb.TextImageRelation = b.TextImageRelation


                        nb.Text = b.Text
                        nb.ToolTipText = b.ToolTipText
                        nb.ImageScaling = b.ImageScaling
                        nb.ImageAlign = b.ImageAlign
                        nb.ImageIndex = b.ImageIndex
                        nb.Visible = b.Visible
                        nb.Enabled = b.Enabled

                        ' Index 0 puts the copy first on the toolbar.
                        t.Items.Insert(0, nb)

                        AddHandler nb.Click, AddressOf Export_Click

                        ' The loop is left right after t.Items changes, so enumeration does not go
                        ' on over the altered collection. This also limits each ToolStrip to one
                        ' copy.
                        Exit For
                    End If
                Next i
            End If
        Next c
        ' Hides the viewer's own export button, leaving the copy as the way to export.
        crListaPrecios.ShowExportButton = False
    End Sub

    ''' <summary>
    ''' Asks for a file name and writes the viewer's current report there as PDF; on Cancel nothing
    ''' is exported. The DirectCast relies on ReportSource still holding the ReportDocument that
    ''' Load set.
    ''' </summary>
    Private Sub Export_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim sfdExportarInforme As New Windows.Forms.SaveFileDialog()
        sfdExportarInforme.Title = "Exportar Informe"
        sfdExportarInforme.Filter = "Adobe Acrobat (*.pdf)|*.pdf"
        sfdExportarInforme.FilterIndex = 1

        If sfdExportarInforme.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim ddfoDiskFIleDestination As New CrystalDecisions.Shared.DiskFileDestinationOptions

            Dim orRptDocument As CrystalDecisions.CrystalReports.Engine.ReportDocument = DirectCast(crListaPrecios.ReportSource, CrystalDecisions.CrystalReports.Engine.ReportDocument)
            Dim eoExportOptions As CrystalDecisions.Shared.ExportOptions = orRptDocument.ExportOptions

            ddfoDiskFIleDestination.DiskFileName = sfdExportarInforme.FileName
            eoExportOptions.ExportDestinationOptions = ddfoDiskFIleDestination
            eoExportOptions.ExportDestinationType = CrystalDecisions.Shared.ExportDestinationType.DiskFile
            eoExportOptions.ExportFormatType = CrystalDecisions.Shared.ExportFormatType.PortableDocFormat

            orRptDocument.Export(eoExportOptions)

        End If
    End Sub

    ''' <summary>
    ''' The document is detached from the viewer before it is closed and disposed, so the viewer is
    ''' not left pointing at a disposed report. TryCast gives Nothing when no document was loaded,
    ''' and then nothing is done.
    ''' </summary>
    Private Sub frmImprimirCostoInventarioFamilia_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles MyBase.FormClosed
        Dim rpt As CrystalDecisions.CrystalReports.Engine.ReportDocument = TryCast(crListaPrecios.ReportSource, CrystalDecisions.CrystalReports.Engine.ReportDocument)
        If rpt IsNot Nothing Then
            crListaPrecios.ReportSource = Nothing
            rpt.Close()
            rpt.Dispose()
        End If
    End Sub
End Class
