' Shows a Crystal report of product movements filtered by date range, product type, warehouse and
' document type for the current company. The constructor stores the filters as strings. The Load
' handler sends them to a stored procedure, fills a table named "tbl", and binds a report built on
' that table to the viewer. When the form closes, the report is detached from the viewer and
' disposed.
Imports System.Data.SqlClient
Imports ClassDatos
Public Class frmImprimirReporteMovimientoProductos
    ''' <summary>
    ''' Filter values are kept from the constructor until Load turns them into query parameters; all
    ''' are strings, including the ids later sent as Int parameters.
    ''' </summary>
    Dim ld_fInicial As String
    Dim ld_fFinal As String
    Dim ld_idfamilia As String
    Dim ld_idalmacen As String
    Dim ld_idTipoDocumento As String
    Public Sub New(ByVal fInicial As String, ByVal fFinal As String, ByVal idfamilia As String, ByVal idalmacen As String, ByVal idTipoDoc As String)
        InitializeComponent()
        Me.ld_fInicial = fInicial
        Me.ld_fFinal = fFinal
        Me.ld_idfamilia = idfamilia
        Me.ld_idalmacen = idalmacen
        Me.ld_idTipoDocumento = idTipoDoc
    End Sub

    Private Sub frmImprimirReporteMovimientoProductos_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The Using block disposes the connection as soon as the report is bound, whether
        ' FillDataset succeeds or throws; the report reads from the filled DataSet, not the
        ' connection.
        Using cnn As New SqlConnection(StringConection)
            Dim prms() As SqlParameter
            Dim dts As DataSet
            Dim rpd As CrystalDecisions.CrystalReports.Engine.ReportDocument
            Dim tbl(0) As String
            ReDim prms(5)
            dts = New DataSet

            prms(0) = New SqlParameter("@fechaInicial", SqlDbType.VarChar, 20)
            prms(0).Value = ld_fInicial
            prms(1) = New SqlParameter("@fechaFinal", SqlDbType.VarChar, 20)
            prms(1).Value = ld_fFinal
            prms(2) = New SqlParameter("@idEmpresa", SqlDbType.Int)
            prms(2).Value = DatosEmpresa.idEmpresa
            prms(3) = New SqlParameter("@idTipoProducto", SqlDbType.Int)
            ' This string is converted to an integer when the command runs, so it has to hold a
            ' numeric id.
            prms(3).Value = ld_idfamilia
            prms(4) = New SqlParameter("@idAlmacen", SqlDbType.Int)
            prms(4).Value = ld_idalmacen
            prms(5) = New SqlParameter("@idTipoDocumento", SqlDbType.Int)
            prms(5).Value = ld_idTipoDocumento

            ' The name "tbl" links the table FillDataset creates to the lookup by name in
            ' SetDataSource; both must use the same name.
            tbl(0) = "tbl"
            SqlHelper.FillDataset(cnn, CommandType.StoredProcedure, "SPProductosMasVendidosNuevo", dts, tbl, prms)
            rpd = New crProductosMasVendidos
            rpd.SetDataSource(dts.Tables("tbl"))
            crMovimientoProductos.ReportSource = rpd
            crMovimientoProductos.Show()
        End Using
    End Sub

    Private Sub frmImprimirReporteMovimientoProductos_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' TryCast gives Nothing if Load never assigned a report, for example after a failed query,
        ' and closing then does nothing.
        Dim lo_Reporte As CrystalDecisions.CrystalReports.Engine.ReportDocument = TryCast(Me.crMovimientoProductos.ReportSource, CrystalDecisions.CrystalReports.Engine.ReportDocument)
        If lo_Reporte IsNot Nothing Then
            ' The viewer is detached before the report is closed and disposed, so the viewer no
            ' longer points at a released document.
            Me.crMovimientoProductos.ReportSource = Nothing
            lo_Reporte.Close()
            lo_Reporte.Dispose()
        End If
    End Sub
End Class
