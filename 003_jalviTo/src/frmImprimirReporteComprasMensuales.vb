' Shows a Crystal report of monthly purchases for a date range, product family and warehouse, all
' passed in by the caller. Loading the form runs SPComprasMensuales for the current company and
' binds its single result table to the viewer. Closing the form detaches that report from the
' viewer and disposes it.
Imports System.Data.SqlClient
Imports ClassDatos
Public Class frmImprimirReporteComprasMensuales
    Dim ld_fInicial As String
    Dim ld_fFinal As String
    Dim ld_idfamilia As String
    Dim ld_idalmacen As String

    ''' <summary>
    ''' All four values are kept as strings until the form loads, and none of them is checked here.
    ''' </summary>
    Public Sub New(ByVal fInicial As String, ByVal fFinal As String, ByVal idfamilia As String, _
                   ByVal idalmacen As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        ld_fInicial = fInicial
        ld_fFinal = fFinal
        ld_idfamilia = idfamilia
        ld_idalmacen = idalmacen

    End Sub

    Private Sub frmImprimirReporteVentasMensuales_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Using cnx As New SqlConnection(StringConection)
            Dim params(4) As SqlParameter
            Dim dsDatos As New DataSet
            Dim myReporte As CrystalDecisions.CrystalReports.Engine.ReportDocument
            Dim nomTablas(0) As String
            params(0) = New SqlParameter("@FechaInicial", SqlDbType.VarChar, 20)
            ' The dates go to the procedure exactly as the caller formatted them.
            params(0).Value = ld_fInicial
            params(1) = New SqlParameter("@FechaFinal", SqlDbType.VarChar, 20)
            params(1).Value = ld_fFinal
            params(2) = New SqlParameter("@idEmpresa", SqlDbType.Int)
            params(2).Value = DatosEmpresa.idEmpresa
            params(3) = New SqlParameter("@idTipoProducto", SqlDbType.Int)
            ' The family id is sent as @idTipoProducto. This id and the warehouse id are Int
            ' parameters given strings, so each must hold a whole number or the procedure call
            ' fails.
            params(3).Value = ld_idfamilia
            params(4) = New SqlParameter("@idAlmacen", SqlDbType.Int)
            params(4).Value = ld_idalmacen
            ' The result table is named tbl so that the binding below can look it up by that name.
            nomTablas(0) = "tbl"
            SqlHelper.FillDataset(cnx, CommandType.StoredProcedure, "SPComprasMensuales", dsDatos, nomTablas, params)
            myReporte = New crComprasMensuales
            myReporte.SetDataSource(dsDatos.Tables("tbl"))
            Me.crComprasMensuales.ReportSource = myReporte
            Me.crComprasMensuales.Show()
        End Using
    End Sub

    Private Sub frmImprimirReporteComprasMensuales_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Dim doc As CrystalDecisions.CrystalReports.Engine.ReportDocument = TryCast(Me.crComprasMensuales.ReportSource, CrystalDecisions.CrystalReports.Engine.ReportDocument)
        ' The viewer is cleared before the document is closed, so it no longer refers to a
        ' disposed report.
        Me.crComprasMensuales.ReportSource = Nothing
        If doc IsNot Nothing Then
            doc.Close()
            doc.Dispose()
        End If
    End Sub
End Class
