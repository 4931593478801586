' Loads one product's stock movements for a date range and operation, shows them in a Crystal
' Reports viewer, and replaces the viewer's export action with a PDF-only save. The constructor
' only stores the filter values, and the Load handler turns them into stored procedure parameters,
' fills a DataSet, and binds its table to the report. ChangeExportButton puts a look-alike toolbar
' button wired to Export_Click in place of the built-in export button. FormClosed releases the
' report document that Load attached to the viewer.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System.Data.SqlClient
Imports ClassDatos

Public Class frmImprimirMovimientosProducto

    ''' <summary>
    ''' Filter values kept as text from construction until Load builds the stored procedure
    ''' parameters.
    ''' </summary>
    Private ld_FechaIni As String
    Private ld_FechaFin As String
    Private ld_idProducto As String
    Private ld_Operacion As String

    ''' <summary>
    ''' Nothing is queried here, so the filters are fixed once the form is created and take effect
    ''' only when it loads.
    ''' </summary>
    Public Sub New(ByVal FechaInicial As String, ByVal FechaFinal As String, ByVal idProducto As String, ByVal Operacion As Integer)

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ld_FechaIni = FechaInicial
        ld_FechaFin = FechaFinal
        ld_idProducto = idProducto
        ld_Operacion = Operacion

    End Sub

    Private Sub frmImprimirFactura_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The Using block disposes the connection when it ends, so the fill and the report binding
        ' both happen inside it.
        Using Cnn As New SqlClient.SqlConnection(StringConection)
            Dim iParam(4) As SqlClient.SqlParameter
            Dim str(0) As String
            Dim ldsDatos As New DataSet

            ' Both dates go to the procedure as text of up to 20 characters, and the procedure
            ' decides how to read them.
            iParam(0) = New SqlClient.SqlParameter("@FechaInicial", SqlDbType.VarChar, 20)
            iParam(0).Value = ld_FechaIni
            iParam(1) = New SqlClient.SqlParameter("@FechaFinal", SqlDbType.VarChar, 20)
            iParam(1).Value = ld_FechaFin
            iParam(2) = New SqlClient.SqlParameter("@idProducto", SqlDbType.Int)
            ' The product id is held as a string but sent as an Int parameter, so it has to be
            ' convertible to an integer when the command runs.
            iParam(2).Value = ld_idProducto
            iParam(3) = New SqlClient.SqlParameter("@Operacion", SqlDbType.Int)
            iParam(3).Value = ld_Operacion

            ' FillDataset gives the first result set this name, and SetDataSource below looks the
            ' table up by the same name, so the two must match.
            str(0) = "tbl"

            SqlHelper.FillDataset(Cnn, CommandType.StoredProcedure, "SPMovimientosProducto", ldsDatos, str, iParam)

            ' Abrir el Formulario en modo de vista de impresión usando el DSet como origen.
            Dim crrFactura As ReportDocument
            crrFactura = New crMovimientosProducto

            crrFactura.SetDataSource(ldsDatos.Tables("tbl"))
            crMovimientosProducto.ReportSource = crrFactura
            ChangeExportButton()
            crMovimientosProducto.Show()
        End Using

    End Sub

    ''' <summary>
    ''' Scans the viewer's child controls for toolbars. In each one it copies the first
    ''' ToolStripButton whose ImageIndex is 8, taking its size, spacing, text, tooltip, image
    ''' settings and state. If no button matches, no copy is added, but the built-in export button
    ''' is still hidden.
    ''' </summary>
    Private Sub ChangeExportButton()
        Dim ctrl As Control
        For Each ctrl In Me.crMovimientosProducto.Controls
            If TypeOf ctrl Is ToolStrip Then
                Dim ts As ToolStrip = CType(ctrl, ToolStrip)
                Dim tsi As ToolStripItem
                For Each tsi In ts.Items
                    If TypeOf tsi Is ToolStripButton AndAlso tsi.ImageIndex = 8 Then
                        Dim tsb As ToolStripButton = CType(tsi, ToolStripButton)
                        Dim newTsb As New ToolStripButton
                        newTsb.Size = tsb.Size
                        newTsb.Padding = tsb.Padding
                        newTsb.Margin = tsb.Margin
                        newTsb.TextImageRelation = tsb.TextImageRelation
                        newTsb.Text = tsb.Text
                        newTsb.ToolTipText = tsb.ToolTipText

                        newTsb.ImageScaling = tsb.ImageScaling
                        newTsb.ImageAlign = tsb.ImageAlign
                        newTsb.ImageIndex = tsb.ImageIndex
                        newTsb.Visible = tsb.Visible
                        newTsb.Enabled = tsb.Enabled

                        ' The copy goes at the start of the toolbar, and Exit For leaves the inner
                        ' loop right away so it does not keep walking a collection it has just
                        ' changed.
                        ts.Items.Insert(0, newTsb)
                        AddHandler newTsb.Click, AddressOf Export_Click
                        Exit For
                    End If
                Next
            End If
        Next

        Me.crMovimientosProducto.ShowExportButton = False
    End Sub

    ''' <summary>
    ''' Exports whatever report the viewer is showing. PDF is the only format offered, and
    ''' cancelling the dialog does nothing.
    ''' </summary>
    Private Sub Export_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim sfd As New SaveFileDialog
        sfd.Title = "Exportar Informe"
        sfd.Filter = "Adobe Acrobat (*.pdf)|*.pdf"
        sfd.FilterIndex = 1
        If (sfd.ShowDialog() = Windows.Forms.DialogResult.OK) Then
            Dim CrDiskFileDestinationOptions As New DiskFileDestinationOptions()
            Dim CrExportOptions As ExportOptions
            ' This assumes ReportSource still holds the ReportDocument set in Load.
            Dim rptDoc As ReportDocument = Me.crMovimientosProducto.ReportSource
            CrExportOptions = rptDoc.ExportOptions
            CrDiskFileDestinationOptions.DiskFileName = sfd.FileName
            CrExportOptions.ExportDestinationOptions = CrDiskFileDestinationOptions
            CrExportOptions.ExportDestinationType = ExportDestinationType.DiskFile
            CrExportOptions.ExportFormatType = ExportFormatType.PortableDocFormat
            rptDoc.Export(CrExportOptions)
        End If
    End Sub

    ''' <summary>
    ''' The report is detached from the viewer before it is closed and disposed. If no
    ''' ReportDocument was attached, TryCast yields Nothing and nothing is released.
    ''' </summary>
    Private Sub frmImprimirMovimientosProducto_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles MyBase.FormClosed
        Dim rpt As ReportDocument = TryCast(crMovimientosProducto.ReportSource, ReportDocument)
        If rpt IsNot Nothing Then
            crMovimientosProducto.ReportSource = Nothing
            rpt.Close()
            rpt.Dispose()
        End If
    End Sub
End Class
