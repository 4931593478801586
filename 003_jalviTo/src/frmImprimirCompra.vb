' Shows one purchase in a Crystal Reports viewer and, when a file path is given, prepares the
' report to be exported as a PDF. The constructor keeps the purchase id and the path. Load fills a
' DataSet from the SPCompra procedure into a table named "tbl" and binds it to the FormatoCompra
' report. It then hands the report to the viewer and, for a non-empty path, sets the report's disk
' and PDF export options. FormClosed detaches the report from the viewer and closes and disposes
' it.
Imports ClassDatos

Public Class frmImprimirCompra
    Inherits System.Windows.Forms.Form

    Private ld_idCompra As Integer
    Private ld_ArchivoPDF As String

    Public Sub New(ByVal idCompra As Integer, ByVal ArchivoPDF As String)
        ' Llamada necesaria para el diseñador.
        MyBase.New()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        InitializeComponent()
        ld_idCompra = idCompra
        ld_ArchivoPDF = ArchivoPDF
    End Sub

    Private Sub frmImprimirFactura_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Using cnn As New SqlClient.SqlConnection(StringConection)
            Dim arrParam(0) As SqlClient.SqlParameter
            Dim ds As New DataSet
            Dim arrTablas(0) As String

            'Obtener los datos de la factura que se va a imprimir
            arrParam(0) = New SqlClient.SqlParameter("@idCompra", SqlDbType.Int)
            arrParam(0).Value = ld_idCompra
            ' This name must match the table read back by ds.Tables("tbl") below.
            arrTablas(0) = "tbl"

            SqlHelper.FillDataset(cnn, CommandType.StoredProcedure, "SPCompra", ds, arrTablas, arrParam)
            Dim rpt As CrystalDecisions.CrystalReports.Engine.ReportDocument = FormatoCompra
            rpt.SetDataSource(ds.Tables("tbl"))

            Me.crCompra.ReportSource = rpt
            Me.crCompra.Show()

            ' In Visual Basic, Nothing compares equal to "", so both a null and an empty path skip
            ' the export setup.
            If ld_ArchivoPDF <> "" Then
                Dim oOpcDestino As New CrystalDecisions.Shared.DiskFileDestinationOptions
                'SETEO OPCIONES DE DESTINO

                With rpt.ExportOptions
                    oOpcDestino.DiskFileName = ld_ArchivoPDF
                    .DestinationOptions = oOpcDestino
                    .ExportDestinationType = CrystalDecisions.Shared.ExportDestinationType.DiskFile 'Exportar a archivo
                    .ExportFormatType = CrystalDecisions.Shared.ExportFormatType.PortableDocFormat 'Formato PDF
                End With
            End If

        End Using
    End Sub

    Private Sub frmImprimirCompra_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' TryCast yields Nothing when the viewer holds no ReportDocument, and the cleanup is then
        ' skipped. The viewer's source is cleared before the report is closed and disposed.
        Dim rpt As CrystalDecisions.CrystalReports.Engine.ReportDocument = TryCast(Me.crCompra.ReportSource, CrystalDecisions.CrystalReports.Engine.ReportDocument)
        If rpt IsNot Nothing Then
            Me.crCompra.ReportSource = Nothing
            rpt.Close()
            rpt.Dispose()
        End If
    End Sub
End Class
