Imports System.Data.SqlClient
''' <summary>
''' Products with stock, filtered by product type and warehouse as given to the constructor.
''' </summary>
Public Class frmImprimirInventarioconExistencias


    Dim ld_idTipoProducto, ld_idAlmacen As String

    Public Sub New(ByVal idTipoProducto As String, ByVal idAlmacen As String)

        ' This call is required by the designer.
        InitializeComponent()

        ld_idTipoProducto = idTipoProducto
        ld_idAlmacen = idAlmacen
        ' Add any initialization after the InitializeComponent() call.

    End Sub


    Private Sub frmImprimirInventarioconExistencias_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Using cn As New SqlConnection(StringConection)
            ' Three slots, indexes 0 to 2, all filled before the call.
            Dim parameters(2) As SqlParameter 'parámetros para procedimientos almacenados
            Dim ds As New DataSet 'nuevo data set
            Dim FROM_TABLA() As String = New String(0) {} 'arreglo para nombres de tablas

            'agregamos parámetros al arreglo 
            parameters(0) = New SqlParameter("@idEmpresa", SqlDbType.Int)
            parameters(0).Value = DatosEmpresa.idEmpresa

            parameters(1) = New SqlParameter("@idTipoProducto", SqlDbType.Int)
            parameters(1).Value = ld_idTipoProducto

            parameters(2) = New SqlParameter("@idAlmacen", SqlDbType.Int)
            parameters(2).Value = ld_idAlmacen

            ' The same name is read back when the report is bound, so both must match.
            FROM_TABLA(0) = "tbl" 'agregamos nombre a la primer tabla 

            'llamamos a la función con el procedimiento almacenado 
            ClassDatos.SqlHelper.FillDataset(cn, CommandType.StoredProcedure, "SPReporteProductosConExistencia", ds, FROM_TABLA, parameters)

            Dim objListaPrecio As CrystalDecisions.CrystalReports.Engine.ReportDocument = New crInventarioconExistencias

            objListaPrecio.SetDataSource(ds.Tables("tbl"))
            crInventarioConExistencias.ReportSource = objListaPrecio

            crInventarioConExistencias.Show()

        End Using
    End Sub

    Private Sub frmImprimirInventarioconExistencias_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles MyBase.FormClosed
        Dim rpt As CrystalDecisions.CrystalReports.Engine.ReportDocument = TryCast(crInventarioConExistencias.ReportSource, CrystalDecisions.CrystalReports.Engine.ReportDocument)
        If rpt IsNot Nothing Then
            crInventarioConExistencias.ReportSource = Nothing
            rpt.Close()
            rpt.Dispose()
        End If
    End Sub
End Class
