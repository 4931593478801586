Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine

''' <summary>
''' Report of one supplier's invoices still to be paid in a period: the accounts payable report
''' (SPComprasPorPagar, crComprasPorPagar) limited to the supplier's RFC.
''' </summary>
Public Class frmImprimirReporteFacturasPorPagar
    Dim ld_FechaIni, ld_FechaFin As String
    Dim ld_idProveedor As Integer

    Public Sub New(ByVal FechaInicial As String, ByVal FechaFinal As String, ByVal idProveedor As Integer)
        InitializeComponent()
        ld_FechaIni = FechaInicial
        ld_FechaFin = FechaFinal
        ld_idProveedor = idProveedor
    End Sub

    Private Sub frmImprimirReporteFacturasPorPagar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Using cn As New SqlConnection(StringConection)
            Dim Parametros(4) As SqlParameter
            Dim ds As New DataSet
            Parametros(0) = New SqlParameter("@FechaInicial", SqlDbType.VarChar, 20) With {.Value = ld_FechaIni}
            Parametros(1) = New SqlParameter("@FechaFinal", SqlDbType.VarChar, 20) With {.Value = ld_FechaFin}
            Parametros(2) = New SqlParameter("@idEmpresa", SqlDbType.Int) With {.Value = DatosEmpresa.idEmpresa}
            Parametros(3) = New SqlParameter("@idTipoDocumento", SqlDbType.VarChar) With {.Value = "0"}
            Parametros(4) = New SqlParameter("@idUsuario", SqlDbType.VarChar) With {.Value = "0"}
            ClassDatos.SqlHelper.FillDataset(cn, CommandType.StoredProcedure, "SPComprasPorPagar", ds, New String() {"tbl"}, Parametros)
            Dim RFC As Object = fnEjecutaINV("SELECT RFC FROM Proveedor WHERE idProveedor = @id", "@id", ld_idProveedor)
            For Each r As DataRow In ds.Tables("tbl").Select()
                If Not String.Equals(CStr(If(IsDBNull(r("RFC")), "", r("RFC"))), CStr(If(RFC Is Nothing OrElse IsDBNull(RFC), "", RFC)), StringComparison.OrdinalIgnoreCase) Then r.Delete()
            Next
            ds.Tables("tbl").AcceptChanges()
            Dim Reporte As ReportDocument = New crComprasPorPagar
            Reporte.SetDataSource(ds.Tables("tbl"))
            crFacturasPorPagar.ReportSource = Reporte
            crFacturasPorPagar.Show()
        End Using
    End Sub

    Private Sub frmImprimirReporteFacturasPorPagar_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Dim lo_Reporte As ReportDocument = TryCast(Me.crFacturasPorPagar.ReportSource, ReportDocument)
        If lo_Reporte IsNot Nothing Then
            Me.crFacturasPorPagar.ReportSource = Nothing
            lo_Reporte.Close()
            lo_Reporte.Dispose()
        End If
    End Sub
End Class
