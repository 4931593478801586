' Shows a Crystal Reports preview of one dental work order and replaces the viewer's export button
' with one that saves only to PDF. The constructor stores the order id. Load fetches rows for that
' id and the current company through a stored procedure, binds them to the report and swaps the
' export button. Export_Click reads the report back from the viewer's ReportSource, so it depends
' on Load having assigned it. FormClosed detaches and disposes that report.
Imports System.Data.Sql
Imports System.Data.SqlClient
Imports ClassDatos
Public Class frmImprimirDentalOrdenTrabajo
    Dim ld_idOrdenTrabajo As Integer
    Public Sub New(ByVal idOrdenTrabajo As Integer)

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        ld_idOrdenTrabajo = idOrdenTrabajo
    End Sub
    Private Sub frmImprimirFactura_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        Using lConn As New SqlClient.SqlConnection(StringConection)
            Dim lstrNameTables(0) As String
            Dim lParameters(1) As SqlParameter
            Dim lDs As New DataSet

            lParameters(0) = New SqlParameter("@idDentalOrdenTrabajo", SqlDbType.Int)
            lParameters(0).Value = ld_idOrdenTrabajo
            lParameters(1) = New SqlParameter("@idEmpresa", SqlDbType.Int)
            lParameters(1).Value = DatosEmpresa.idEmpresa
            lstrNameTables(0) = "tbl"

            SqlHelper.FillDataset(lConn,
                                CommandType.StoredProcedure,
                                "SPDentalOrdenTrabajo",
                                lDs,
                                lstrNameTables,
                                lParameters)
            Dim lReporte As New crDentalOrdenTrabajo

            lReporte.SetDataSource(lDs.Tables("tbl"))
            crPedidoCliente.ReportSource = lReporte
            ChangeExportButton()
            crPedidoCliente.Show()
        End Using

    End Sub

    Private Sub frmImprimirDentalOrdenTrabajo_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' TryCast lets a missing or different source skip the cleanup instead of throwing.
        Dim lReporte As CrystalDecisions.CrystalReports.Engine.ReportDocument = TryCast(crPedidoCliente.ReportSource, CrystalDecisions.CrystalReports.Engine.ReportDocument)
        If lReporte IsNot Nothing Then
            ' The viewer is detached first so it no longer points at the document being closed and
            ' disposed.
            crPedidoCliente.ReportSource = Nothing
            lReporte.Close()
            lReporte.Dispose()
        End If
    End Sub

#Region "Exportación"

    ''' <summary>
    ''' Cambia el comportamiento del botón de exportación de Crystal Report.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ChangeExportButton()

        ' Only ToolStrip children of the viewer are searched for the export button.
        For Each Ctrl As Control In crPedidoCliente.Controls

            If TypeOf Ctrl Is ToolStrip Then

                Dim tool As ToolStrip = CType(Ctrl, ToolStrip)

                ' The first ToolStripButton with ImageIndex 8 in each toolbar is treated as the
                ' export button.
                For Each TItem As ToolStripItem In tool.Items

                    'Si Se econtro el botón de exportación, cambiar el comportamiento
                    If TypeOf TItem Is ToolStripButton AndAlso TItem.ImageIndex = 8 Then

                        Dim Button As ToolStripButton = CType(TItem, ToolStripButton)
                        ' The copy takes the original's size, spacing, text, image and state, so
                        ' it looks the same but runs Export_Click.
                        Dim MyButton As New ToolStripButton

                        MyButton.Size = Button.Size
                        MyButton.Padding = Button.Padding
                        MyButton.Margin = Button.Margin
                        MyButton.TextImageRelation = Button.TextImageRelation
                        MyButton.Text = Button.Text
                        MyButton.ToolTipText = Button.ToolTipText
                        MyButton.ImageScaling = Button.ImageScaling
                        MyButton.ImageAlign = Button.ImageAlign
                        MyButton.ImageIndex = Button.ImageIndex
                        MyButton.Visible = Button.Visible
                        MyButton.Enabled = Button.Enabled

                        tool.Items.Insert(0, MyButton)

                        AddHandler MyButton.Click, AddressOf Export_Click
                        ' Exit For leaves only the inner loop, so each toolbar gets at most one
                        ' copy.
                        Exit For

                    End If

                Next

            End If

        Next

        ' Hides the built-in export button so only the replacement is visible.
        crPedidoCliente.ShowExportButton = False

    End Sub

    ''' <summary>
    ''' Representa el comportamiento del botón de Exportación
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Export_Click(sender As Object, e As EventArgs)

        Dim FD As New SaveFileDialog
        FD.Title = "Exportar Informe"
        FD.Filter = "Adobe Acrobat (*.pdf)|*.pdf"
        FD.FilterIndex = 1

        ' Cancelling the dialog exports nothing.
        If FD.ShowDialog() = Windows.Forms.DialogResult.OK Then

            Dim DFO As New CrystalDecisions.Shared.DiskFileDestinationOptions
            ' CType expects the ReportDocument that Load assigned. A source of another type makes
            ' it throw.
            Dim CreatePDF As CrystalDecisions.CrystalReports.Engine.ReportDocument = CType(crPedidoCliente.ReportSource, CrystalDecisions.CrystalReports.Engine.ReportDocument)
            Dim ExportOptions As CrystalDecisions.[Shared].ExportOptions

            ' The export is set up as a PDF file written to the path chosen in the dialog.
            ExportOptions = CreatePDF.ExportOptions
            DFO.DiskFileName = FD.FileName
            ExportOptions.ExportDestinationOptions = DFO
            ExportOptions.ExportDestinationType = CrystalDecisions.[Shared].ExportDestinationType.DiskFile
            ExportOptions.ExportFormatType = CrystalDecisions.[Shared].ExportFormatType.PortableDocFormat

            CreatePDF.Export(ExportOptions)

        End If

    End Sub

#End Region

End Class
