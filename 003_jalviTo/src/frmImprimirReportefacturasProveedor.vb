Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine

''' <summary>
''' Report of the invoices received from one supplier in a period: the purchases report
''' (SPComprasPorFecha, crComprasPeriodo) limited to the supplier.
''' </summary>
Public Class frmImprimirReportefacturasProveedor
    Dim ld_FechaIni, ld_FechaFin, ld_idProveedor As String

    Public Sub New(ByVal FechaInicial As String, ByVal FechaFinal As String, ByVal idProveedor As String)
        InitializeComponent()
        ld_FechaIni = FechaInicial
        ld_FechaFin = FechaFinal
        ld_idProveedor = idProveedor
    End Sub

    Private Sub frmImprimirReportefacturasProveedor_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Using cn As New SqlConnection(StringConection)
            Dim Parametros(4) As SqlParameter
            Dim ds As New DataSet
            Parametros(0) = New SqlParameter("@FechaInicial", SqlDbType.VarChar, 20) With {.Value = ld_FechaIni}
            Parametros(1) = New SqlParameter("@FechaFinal", SqlDbType.VarChar, 20) With {.Value = ld_FechaFin}
            Parametros(2) = New SqlParameter("@idProv", SqlDbType.Int) With {.Value = CInt(Val(ld_idProveedor))}
            Parametros(3) = New SqlParameter("@idEmpresa", SqlDbType.Int) With {.Value = DatosEmpresa.idEmpresa}
            Parametros(4) = New SqlParameter("@idTipoDocumento", SqlDbType.VarChar) With {.Value = "0"}
            ClassDatos.SqlHelper.FillDataset(cn, CommandType.StoredProcedure, "SPComprasPorFecha", ds, New String() {"tbl"}, Parametros)
            Dim Reporte As ReportDocument = New crComprasPeriodo
            Reporte.SetDataSource(ds.Tables("tbl"))
            crFacturasProveedor.ReportSource = Reporte
            crFacturasProveedor.Show()
        End Using
    End Sub

    Private Sub frmImprimirReportefacturasProveedor_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Dim lo_Reporte As ReportDocument = TryCast(Me.crFacturasProveedor.ReportSource, ReportDocument)
        If lo_Reporte IsNot Nothing Then
            Me.crFacturasProveedor.ReportSource = Nothing
            lo_Reporte.Close()
            lo_Reporte.Dispose()
        End If
    End Sub
End Class
