' Shows a monthly sales report in a Crystal Reports viewer. The constructor stores the date range,
' product type and warehouse filters. The Load handler uses them to query active, non-returned
' invoice lines for the current company and binds the rows to a crVentasMensuales report.
' FormClosed releases that report, which is kept in a field between the two events.
Imports System.Data.SqlClient
Imports ClassDatos

Public Class frmImprimirReporteVentasMensuales

    ''' <summary>
    ''' Filter values stay as text from the constructor until Load sends them as query parameters:
    ''' the dates as varchar and the two ids as int.
    ''' </summary>
    Private ld_fInicial As String
    Private ld_fFinal As String
    Private ld_idfamilia As String
    Private ld_idalmacen As String
    ''' <summary>
    ''' The report bound in Load, held here only so FormClosed can close and dispose it.
    ''' </summary>
    Private rptReporte As CrystalDecisions.CrystalReports.Engine.ReportDocument
    Public Sub New(ByVal fInicial As String, ByVal fFinal As String, ByVal idfamilia As String, ByVal idalmacen As String)

        InitializeComponent()
        ld_fInicial = fInicial
        ld_fFinal = fFinal
        ld_idfamilia = idfamilia
        ld_idalmacen = idalmacen
    End Sub
    Private Sub frmImprimirReporteVentasMensuales_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Folio joins Serie and the number, so Serie 'A' with Folio 15 gives 'A15', and a null
        ' Serie gives '15'. A type or warehouse parameter of 0 drops that filter. Warehouse 3
        ' keeps only products stored in warehouse 3. Products with no warehouse count as 0, so
        ' they appear only when the filter is 0. The left join keeps those products in the result.
        Dim strSql As String = "Select isnull(F.Serie,'')+ cast(F.Folio as varchar(50)) as Folio," & _
                            "F.fecha,C.Nombre,P.Producto,A.Almacen,FD.Cantidad as Cantidad, UM.UnidadMedida," & _
                            "FD.SubTotalConDescuentoDetalle as SubTotal,FD.ImporteIVA as IVA, FD.IEPS as IEPS, isnull(P.PorcientoIEPS,0) as PorcientoIEPS," & _
                            " FD.TotalDetalle as Total " & _
                            "From FacturasDetalle FD  with (NOLOCK) inner join Facturas F  with (NOLOCK) on F.idFactura=FD.idFactura" & _
                            " inner join Cliente C  with (NOLOCK) on F.idCliente=C.idCliente" & _
                            " inner join Productos P  with (NOLOCK) on FD.idProducto=P.idProducto" & _
                            " inner join UnidadMedida UM  with (NOLOCK) on UM.idUnidadMedida=P.idUnidadMedida" & _
                            " left outer join Almacenes A  with (NOLOCK) on P.idAlmacen=A.idAlmacen" & _
                            " Where  F.Estatus='A' and isnull(FD.Devuelto,0) = 0 and (P.idTipoProducto=@idTipoProducto or @idTipoProducto=0) and ((@idAlmacen = 0) or (isnull(P.idAlmacen,0) = @idAlmacen))" & _
                            "  and F.Fecha between  @fInicial And @fFinal " & _
                            " and F.idEmpresa = @idEmpresa" & _
                            " ORDER BY F.Fecha"
        Using Sqlcon As New SqlClient.SqlConnection(StringConection)

            Dim Param(4) As SqlClient.SqlParameter
            Dim DsRepVentas As New DataSet

            Dim Tables(0) As String
            Param(0) = New SqlClient.SqlParameter("@fInicial", SqlDbType.VarChar, 20)
            Param(0).Value = ld_fInicial
            Param(1) = New SqlClient.SqlParameter("@fFinal", SqlDbType.VarChar, 20)
            Param(1).Value = ld_fFinal
            Param(2) = New SqlClient.SqlParameter("@idEmpresa", SqlDbType.Int)
            Param(2).Value = DatosEmpresa.idEmpresa
            Param(3) = New SqlClient.SqlParameter("@idTipoProducto", SqlDbType.Int)
            ' The family id filters on product type; its text is converted to int when the command
            ' runs, so it must hold a number.
            Param(3).Value = ld_idfamilia
            Param(4) = New SqlClient.SqlParameter("@idAlmacen", SqlDbType.Int)
            Param(4).Value = ld_idalmacen
            ' This table name must match the one read back for SetDataSource below.
            Tables(0) = "tbl"
            SqlHelper.FillDataset(Sqlcon, CommandType.Text, strSql, DsRepVentas, Tables, Param)
            Dim rptDoc As CrystalDecisions.CrystalReports.Engine.ReportDocument
            rptDoc = New crVentasMensuales
            rptReporte = rptDoc
            rptDoc.SetDataSource(DsRepVentas.Tables("tbl"))
            Me.crVentasMensuales.ReportSource = rptDoc
            Me.crVentasMensuales.Show()
        End Using
    End Sub

    Private Sub frmImprimirReporteVentasMensuales_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' Skipped when Load never got as far as creating the report.
        If rptReporte IsNot Nothing Then
            rptReporte.Close()
            rptReporte.Dispose()
            rptReporte = Nothing
        End If
    End Sub

End Class
