Imports ClassDatos.SqlHelper
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Drawing.Printing


Public Class frmImprimirReporteMejoresClientes
    ''' <summary>
    ''' Both dates are kept as strings from the constructor and are read only in Load.
    ''' </summary>
    Dim ld_FechaIni, ld_FechaFin As String


    Public Sub New(ByVal FechaInicial As String, ByVal FechaFinal As String)
        InitializeComponent()
        ld_FechaIni = FechaInicial
        ld_FechaFin = FechaFinal
    End Sub

    ''' <summary>
    ''' Runs SPreporteMejoresClientes for the stored date range and current company, then shows the
    ''' rows in crPedidosPeriodo.
    ''' </summary>
    Private Sub frmImprimirFactura_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Using cnn As New SqlConnection(StringConection)

            Dim dst As DataSet
            Dim arTable(0) As String
            ' arParam(2) declares three slots, indexes 0 through 2, one for each parameter the
            ' procedure receives.
            Dim arParam(2) As SqlParameter

            ' Must match the Tables("tbl") lookup passed to SetDataSource.
            arTable(0) = "tbl"
            dst = New DataSet

            ' Dates are sent as VarChar(20), so a longer string is cut to 20 characters.
            arParam(0) = New SqlParameter("@FechaInicial", SqlDbType.VarChar, 20)
            arParam(0).Value = Me.ld_FechaIni

            arParam(1) = New SqlParameter("@FechaFinal", SqlDbType.VarChar, 20)
            arParam(1).Value = Me.ld_FechaFin

            arParam(2) = New SqlParameter("@idEmpresa", SqlDbType.Int)
            arParam(2).Value = DatosEmpresa.idEmpresa

            ' The name in arTable becomes the table name of the first result set, which
            ' SetDataSource then looks up as "tbl".
            FillDataset(cnn, CommandType.StoredProcedure, "SPreporteMejoresClientes", dst, arTable, arParam)

            Dim obj As ReportDocument = New crReporteMejoresClientes


            obj.SetDataSource(dst.Tables("tbl"))
            ' The report class crReporteMejoresClientes is shown in the viewer named
            ' crPedidosPeriodo. Its toolbar is left unchanged, so the viewer's own export button
            ' stays.
            crPedidosPeriodo.ReportSource = obj
            crPedidosPeriodo.Show()

        End Using

    End Sub

    ''' <summary>
    ''' Closes and disposes the report when the form closes. TryCast skips this if Load never set a
    ''' ReportDocument.
    ''' </summary>
    Private Sub frmImprimirReporteMejoresClientes_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Dim lo_Reporte As ReportDocument = TryCast(Me.crPedidosPeriodo.ReportSource, ReportDocument)
        If lo_Reporte IsNot Nothing Then
            Me.crPedidosPeriodo.ReportSource = Nothing
            lo_Reporte.Close()
            lo_Reporte.Dispose()
        End If
    End Sub
End Class
