Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine

''' <summary>
''' Barcode labels of the sizes and colours found with the search's filters (SPBuscarTallaColor),
''' on the letter-size 50 mm sheet with the size.
''' </summary>
Public Class frmImprimirCodigoBarrasTallasColores
    Dim ld_Producto As String
    Dim ld_idTipoProducto, ld_idTipoProductoDetalle, ld_idTalla, ld_idColor, ld_idAlmacen As Object

    Public Sub New(ByVal Producto As String, ByVal idTipoProducto As Object, ByVal idTipoProductoDetalle As Object, ByVal idTalla As Object, ByVal idColor As Object, ByVal idAlmacen As Object)
        InitializeComponent()
        ld_Producto = Producto
        ld_idTipoProducto = idTipoProducto
        ld_idTipoProductoDetalle = idTipoProductoDetalle
        ld_idTalla = idTalla
        ld_idColor = idColor
        ld_idAlmacen = idAlmacen
    End Sub

    Private Sub frmImprimirCodigoBarrasTallasColores_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Using cn As New SqlConnection(StringConection)
            Dim Parametros(6) As SqlParameter
            Dim ds As New DataSet
            Parametros(0) = New SqlParameter("@Producto", SqlDbType.VarChar, 500) With {.Value = If(ld_Producto, "")}
            Parametros(1) = New SqlParameter("@idTipoProducto", SqlDbType.Int) With {.Value = CInt(Val(CStr(If(ld_idTipoProducto, ""))))}
            Parametros(2) = New SqlParameter("@idTipoProductoDetalle", SqlDbType.Int) With {.Value = CInt(Val(CStr(If(ld_idTipoProductoDetalle, ""))))}
            Parametros(3) = New SqlParameter("@idTalla", SqlDbType.VarChar, 10) With {.Value = CStr(If(ld_idTalla, "0"))}
            Parametros(4) = New SqlParameter("@idColor", SqlDbType.VarChar, 10) With {.Value = CStr(If(ld_idColor, "0"))}
            Parametros(5) = New SqlParameter("@idAlmacen", SqlDbType.Int) With {.Value = CInt(Val(CStr(If(ld_idAlmacen, ""))))}
            Parametros(6) = New SqlParameter("@idEmpresa", SqlDbType.Int) With {.Value = DatosEmpresa.idEmpresa}
            ClassDatos.SqlHelper.FillDataset(cn, CommandType.StoredProcedure, "SPBuscarTallaColor", ds, New String() {"tbl"}, Parametros)
            Dim Reporte As ReportDocument = New crCodigoBarras_Carta_50mmTalla
            Reporte.SetDataSource(ds.Tables("tbl"))
            crCodigoBarras.ReportSource = Reporte
            crCodigoBarras.Show()
        End Using
    End Sub

    Private Sub frmImprimirCodigoBarrasTallasColores_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        Dim rpt As ReportDocument = TryCast(crCodigoBarras.ReportSource, ReportDocument)
        If rpt IsNot Nothing Then
            crCodigoBarras.ReportSource = Nothing
            rpt.Close()
            rpt.Dispose()
        End If
    End Sub
End Class
