' Prints one purchase order. Load fetches it by id through a stored procedure, picks a report
' layout based on the company's RFC, shows it in the viewer, and then writes the same report as a
' PDF to the path passed to the constructor. The toolbar gets the same PDF-only export button swap
' as the other print forms, and FormClosed releases the report document attached in Load.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System.Data.SqlClient
Imports ClassDatos

Public Class frmImprimirOrdenCompra

    Private ld_idPedido As Integer
    Private ld_ArchivoPDF As String

    Public Sub New(ByVal idPedido As Integer, ByVal ArchivoPDF As String)

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' The PDF path is stored unchanged and is used as the automatic export destination every
        ' time the form loads.
        ld_idPedido = idPedido
        ld_ArchivoPDF = ArchivoPDF

    End Sub

    Private Sub frmImprimirFactura_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The connection is created outside the Try so the Finally block can dispose it whether
        ' the fill, the binding or the export succeeds or fails; exceptions are still passed on to
        ' the caller.
        Dim Cnn As New SqlClient.SqlConnection(StringConection)

        Try

            Dim iParam(0) As SqlClient.SqlParameter
            Dim str(0) As String
            Dim ldsDatos As New DataSet

            iParam(0) = New SqlClient.SqlParameter("@idPedido", SqlDbType.Int)
            iParam(0).Value = ld_idPedido

            ' This name links the filled table to the Tables("tbl") lookup below.
            str(0) = "tbl"

            SqlHelper.FillDataset(Cnn, CommandType.StoredProcedure, "SPPedido", ldsDatos, str, iParam)

            ' Abrir el Formulario en modo de vista de impresión usando el DSet como origen.
            Dim crrFactura As ReportDocument

            ' One specific RFC selects an alternative purchase order layout, and every other
            ' company gets crOrdenCompra. Both layouts read the same "tbl" data.
            If DatosEmpresa.RFC = "RALVETOR" Then
                crrFactura = New crOrdenCompraRALVETOR
            Else
                crrFactura = New crOrdenCompra
            End If

            crrFactura.SetDataSource(ldsDatos.Tables("tbl"))
            crOrdenCompra.ReportSource = crrFactura
            ChangeExportButton()
            crOrdenCompra.Show()

            'Guardamos el archivo en PDF
            Dim CrExportOptions As ExportOptions
            Dim CrDiskFileDestinationOptions As New DiskFileDestinationOptions()

            ' These options are set on the document itself, so the parameterless Export call below
            ' picks them up.
            CrExportOptions = crrFactura.ExportOptions
            CrDiskFileDestinationOptions.DiskFileName = ld_ArchivoPDF
            With CrExportOptions
                .DestinationOptions = CrDiskFileDestinationOptions
                .ExportDestinationType = CrystalDecisions.Shared.ExportDestinationType.DiskFile
                .ExportFormatType = CrystalDecisions.Shared.ExportFormatType.PortableDocFormat
            End With

            ' The PDF is written after the viewer is shown, so if the export throws, the form
            ' already has its report bound.
            crrFactura.Export()

        Finally
            If Not (Cnn Is Nothing) Then CType(Cnn, IDisposable).Dispose()
        End Try


    End Sub

    ''' <summary>
    ''' Copies the first toolbar button with ImageIndex 8 to the front of each toolbar in the
    ''' viewer, wires the copy to Export_Click, and then hides the viewer's own export button.
    ''' </summary>
    Private Sub ChangeExportButton()
        Dim ctrl As Control
        For Each ctrl In Me.crOrdenCompra.Controls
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

                        ts.Items.Insert(0, newTsb)
                        AddHandler newTsb.Click, AddressOf Export_Click
                        Exit For
                    End If
                Next
            End If
        Next

        Me.crOrdenCompra.ShowExportButton = False
    End Sub

    ''' <summary>
    ''' Lets the user save an extra PDF copy of the report on screen, separate from the automatic
    ''' export in Load.
    ''' </summary>
    Private Sub Export_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim sfd As New SaveFileDialog
        sfd.Title = "Exportar Informe"
        sfd.Filter = "Adobe Acrobat (*.pdf)|*.pdf"
        sfd.FilterIndex = 1
        If (sfd.ShowDialog() = Windows.Forms.DialogResult.OK) Then
            Dim CrDiskFileDestinationOptions As New DiskFileDestinationOptions()
            Dim CrExportOptions As ExportOptions
            Dim rptDoc As ReportDocument = Me.crOrdenCompra.ReportSource
            CrExportOptions = rptDoc.ExportOptions
            CrDiskFileDestinationOptions.DiskFileName = sfd.FileName
            CrExportOptions.ExportDestinationOptions = CrDiskFileDestinationOptions
            CrExportOptions.ExportDestinationType = ExportDestinationType.DiskFile
            CrExportOptions.ExportFormatType = ExportFormatType.PortableDocFormat
            rptDoc.Export(CrExportOptions)
        End If
    End Sub

    ''' <summary>
    ''' Detaching before Close and Dispose keeps the viewer from holding a disposed document.
    ''' </summary>
    Private Sub frmImprimirOrdenCompra_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles MyBase.FormClosed
        Dim rpt As ReportDocument = TryCast(crOrdenCompra.ReportSource, ReportDocument)
        If rpt IsNot Nothing Then
            crOrdenCompra.ReportSource = Nothing
            rpt.Close()
            rpt.Dispose()
        End If
    End Sub
End Class
