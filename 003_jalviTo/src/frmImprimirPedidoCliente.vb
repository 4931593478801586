' Prints one customer order. Load fetches the order through a stored procedure, picks one of
' several layouts based on the company's RFC, shows it, and immediately exports it as a PDF to the
' path passed to the constructor. ChangeExportButton swaps the viewer's export button for one that
' saves only PDF through Export_Click. FormClosed detaches and disposes the report created in
' Load.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System.Data.SqlClient
Imports ClassDatos

Public Class frmImprimirPedidoCliente

    Private ld_idPedidoCliente As Integer
    Private ld_ArchivoPDF As String

    Public Sub New(ByVal idPedidoCliente As Integer, ByVal ArchivoPDF As String)

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ld_idPedidoCliente = idPedidoCliente
        ' Destination of the automatic PDF written on every load, regardless of whether the user
        ' exports manually.
        ld_ArchivoPDF = ArchivoPDF

    End Sub

    Private Sub frmImprimirFactura_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The connection is disposed in Finally, so it is released even when the fill or the
        ' export throws.
        Dim Cnn As New SqlClient.SqlConnection(StringConection)

        Try

            Dim iParam(0) As SqlClient.SqlParameter
            Dim str(0) As String
            Dim ldsDatos As New DataSet

            iParam(0) = New SqlClient.SqlParameter("@idPedidoCliente", SqlDbType.Int)
            iParam(0).Value = ld_idPedidoCliente

            str(0) = "tbl"

            ' The procedure's first result set is stored as the "tbl" table that SetDataSource
            ' reads below.
            SqlHelper.FillDataset(Cnn, CommandType.StoredProcedure, "SPPedidosCliente", ldsDatos, str, iParam)

            ' Abrir el Formulario en modo de vista de impresión usando el DSet como origen.
            Dim crrFactura As ReportDocument

            ' Each branch maps one exact RFC value to its own layout, checked in order, and the
            ' first match wins. Any RFC not listed here, including an empty one, falls through to
            ' crPedidoClienteStandar. All layouts are bound to the same "tbl" table, so each must
            ' accept that result set's columns.
            If DatosEmpresa.RFC = "GARBELIX" Then
                crrFactura = New crPedidoClienteNevada

            ElseIf DatosEmpresa.RFC = "EVRATOR" Then
                crrFactura = New crPedidoRALNEZO

            ElseIf DatosEmpresa.RFC = "ALNENEX" Then
                crrFactura = New crPedidoClienteALNENEX
            ElseIf DatosEmpresa.RFC = "ZALVIRIX" Then
                crrFactura = New crPedido_ZALVIRIX

            ElseIf DatosEmpresa.RFC = "RALVETOR" Then
                crrFactura = New crPedidoClienteSinImpuestos
            ElseIf DatosEmpresa.RFC = "DALVODEX" Then
                crrFactura = New crPedidoEnTicket
            Else
                crrFactura = New crPedidoClienteStandar
            End If

            ' The report is bound and attached to the viewer before the automatic export, so the
            ' user sees the same document that is saved.
            crrFactura.SetDataSource(ldsDatos.Tables("tbl"))
            crPedidoCliente.ReportSource = crrFactura
            ChangeExportButton()
            crPedidoCliente.Show()

            'Guardamos el archivo en PDF
            Dim CrExportOptions As ExportOptions
            Dim CrDiskFileDestinationOptions As New DiskFileDestinationOptions()

            ' The destination and format are written into the document's own ExportOptions, which
            ' the parameterless Export call uses.
            CrExportOptions = crrFactura.ExportOptions
            CrDiskFileDestinationOptions.DiskFileName = ld_ArchivoPDF
            With CrExportOptions
                .DestinationOptions = CrDiskFileDestinationOptions
                .ExportDestinationType = CrystalDecisions.Shared.ExportDestinationType.DiskFile
                .ExportFormatType = CrystalDecisions.Shared.ExportFormatType.PortableDocFormat
            End With

            crrFactura.Export()

        Finally
            If Not (Cnn Is Nothing) Then CType(Cnn, IDisposable).Dispose()
        End Try


    End Sub

    Private Sub frmImprimirPedidoCliente_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles MyBase.FormClosed
        Dim rptDoc As ReportDocument = TryCast(Me.crPedidoCliente.ReportSource, ReportDocument)
        If rptDoc IsNot Nothing Then
            Me.crPedidoCliente.ReportSource = Nothing
            rptDoc.Close()
            rptDoc.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' For each toolbar in the viewer, inserts at position 0 a copy of the first ToolStripButton
    ''' whose ImageIndex is 8, with the same look and state, and wires it to Export_Click. Exit For
    ''' stops the inner loop after the insert. The viewer's built-in export button is hidden
    ''' afterward whether or not a copy was made.
    ''' </summary>
    Private Sub ChangeExportButton()
        Dim ctrl As Control
        For Each ctrl In Me.crPedidoCliente.Controls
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

        Me.crPedidoCliente.ShowExportButton = False
    End Sub

    ''' <summary>
    ''' Saves the report currently in the viewer to a user-chosen PDF file. This relies on
    ''' ReportSource being the ReportDocument set in Load.
    ''' </summary>
    Private Sub Export_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim sfd As New SaveFileDialog
        sfd.Title = "Exportar Informe"
        sfd.Filter = "Adobe Acrobat (*.pdf)|*.pdf"
        sfd.FilterIndex = 1
        If (sfd.ShowDialog() = Windows.Forms.DialogResult.OK) Then
            Dim CrDiskFileDestinationOptions As New DiskFileDestinationOptions()
            Dim CrExportOptions As ExportOptions
            Dim rptDoc As ReportDocument = Me.crPedidoCliente.ReportSource
            CrExportOptions = rptDoc.ExportOptions
            CrDiskFileDestinationOptions.DiskFileName = sfd.FileName
            CrExportOptions.ExportDestinationOptions = CrDiskFileDestinationOptions
            CrExportOptions.ExportDestinationType = ExportDestinationType.DiskFile
            CrExportOptions.ExportFormatType = ExportFormatType.PortableDocFormat
            rptDoc.Export(CrExportOptions)
        End If
    End Sub

End Class
