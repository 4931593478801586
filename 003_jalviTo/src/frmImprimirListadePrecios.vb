' Shows the price list in a Crystal Reports viewer. The two strings given to the constructor go,
' with the company id, to the stored procedure SPListaPrecios. The returned table feeds a
' crListadePrecios document, which is shown in crListaPrecios. The viewer's toolbar button is
' swapped for a copy that calls Export_Click, which saves that same document as PDF, and
' FormClosed releases the document when the form goes away.
Imports System.Data.SqlClient  'libreria de sql
Public Class frmImprimirListadePrecios

    ''' <summary>
    ''' These are held from the constructor until Load sends them as stored procedure parameters.
    ''' </summary>
    Dim ld_Parametros, ld_Filtro As String

    Public Sub New(ByVal Parametros As String, ByVal Filtro As String)

        ' This call is required by the designer.
        InitializeComponent()

        ld_Parametros = Parametros
        ld_Filtro = Filtro
        ' Add any initialization after the InitializeComponent() call.
    End Sub

    Private Sub frmImprimirReporteInventariosMinimo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'instanaciamos la conexion
        Using cn As New SqlConnection(StringConection)
            ' Dim parameters(2) gives three slots, indexes 0 to 2.
            Dim parameters(2) As SqlParameter 'parámetros para procedimientos almacenados
            Dim ds As New DataSet 'nuevo data set
            Dim FROM_TABLA() As String = New String(0) {} 'arreglo para nombres de tablas

            'agregamos parámetros al arreglo 
            parameters(0) = New SqlParameter("@idEmpresa", SqlDbType.Int)
            parameters(0).Value = DatosEmpresa.idEmpresa

            ' The text goes to the procedure as one value of up to 2000 characters rather than as
            ' separate parameters.
            parameters(1) = New SqlParameter("@Parametros", SqlDbType.VarChar, 2000)
            parameters(1).Value = ld_Parametros

            ' The filter is sent as text of up to 300 characters.
            parameters(2) = New SqlParameter("@Filtro", SqlDbType.VarChar, 300)
            parameters(2).Value = ld_Filtro

            ' This has to equal the name used by ds.Tables("tbl") below, or that lookup finds no
            ' table.
            FROM_TABLA(0) = "tbl" 'agregamos nombre a la primer tabla 

            'llamamos a la función con el procedimiento almacenado 
            ClassDatos.SqlHelper.FillDataset(cn, CommandType.StoredProcedure, "SPListaPrecios", ds, FROM_TABLA, parameters)

            ' The document gets its data while the connection is still open inside the Using
            ' block. Once End Using closes it, the viewer works from the DataSet alone.
            Dim objListaPrecio As CrystalDecisions.CrystalReports.Engine.ReportDocument =
                New crListadePrecios

            'Asignar datos al reporte
            objListaPrecio.SetDataSource(ds.Tables("tbl"))

            'Asigar documento al visor del reporte
            crListaPrecios.ReportSource = objListaPrecio
            ' Swaps the viewer's export button for one that calls Export_Click.
            ChangeExportButton()

            'Mostrar reporte
            crListaPrecios.Show()

        End Using
    End Sub


    ''' <summary>
    ''' For every ToolStrip among the viewer's controls, copies the first ToolStripButton whose
    ''' ImageIndex is 8, keeping its look and its Visible and Enabled state. The copy is inserted at
    ''' position 0 with Export_Click as its Click handler. Because ImageIndex keeps the same value,
    ''' the copy shows the same picture from that ToolStrip's image list.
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

                        t.Items.Insert(0, nb)

                        AddHandler nb.Click, AddressOf Export_Click

                        ' Stops as soon as t.Items has been changed, so the loop does not continue
                        ' over the modified list.
                        Exit For
                    End If
                Next i
            End If
        Next c
        ' This runs even when no button was copied, and in that case the toolbar is left with no
        ' export button.
        crListaPrecios.ShowExportButton = False
    End Sub

    ''' <summary>
    ''' Exports only to PDF. The disk file destination takes the path chosen in the dialog, and
    ''' Export writes the report held by the viewer; Cancel leaves everything unchanged.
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
    ''' ReportSource is cleared first, then the document is closed and disposed. If nothing was
    ''' loaded, TryCast returns Nothing and the step is skipped.
    ''' </summary>
    Private Sub frmImprimirListadePrecios_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles MyBase.FormClosed
        Dim rpt As CrystalDecisions.CrystalReports.Engine.ReportDocument = TryCast(crListaPrecios.ReportSource, CrystalDecisions.CrystalReports.Engine.ReportDocument)
        If rpt IsNot Nothing Then
            crListaPrecios.ReportSource = Nothing
            rpt.Close()
            rpt.Dispose()
        End If
    End Sub
End Class
