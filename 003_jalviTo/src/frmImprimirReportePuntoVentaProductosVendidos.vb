' Shows the products-sold report for a date range and user in the crCotizacionesPeriodo viewer.
' The constructor stores the filters. Load fills table "tbl" from
' SPReportePuntoVentaProductosVendidos with those filters and the current company, then binds a
' crPuntoVentaProductosVendidos document and shows it.
Imports ClassDatos.SqlHelper
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Data.SqlClient

Public Class frmImprimirReportePuntoVentaProductosVendidos
    Dim ld_FechaIni As String
    Dim ld_FechaFin As String
    Dim ld_idUsuario As String

    Public Sub New(ByVal FechaInicial As String, ByVal FechaFinal As String, ByVal idUsuario As String)

        InitializeComponent()

        ld_FechaIni = FechaInicial
        ld_FechaFin = FechaFinal
        ld_idUsuario = idUsuario
    End Sub

    Private Sub frmImprimirReporteCotizacionesPeriodo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Usamos SqlHelper para traer de la BDs segun nu
        ' ContraseñasConnection String
        Using ldbConnection As New SqlConnection(StringConection)
            '*************************************************************
            'Un DS para cada reporte
            '***** 
            Dim lstrTableNames(0 To 0) As String
            ' Four parameters at indexes 0 to 3.
            Dim lprmParam(3) As SqlClient.SqlParameter
            Dim ldtsDatos As New DataSet 'StatementType - dataTable
            Dim lrd As CrystalDecisions.CrystalReports.Engine.ReportDocument
            '*******************************************************
            '***ENVIO PARAMETROS DEL PROCEDIMIENTO ALMACENADO
            'Enviar Parametros
            lprmParam(0) = New SqlClient.SqlParameter("@FechaInicial", SqlDbType.VarChar, 20)
            lprmParam(0).Value = ld_FechaIni
            lprmParam(1) = New SqlClient.SqlParameter("@FechaFinal", SqlDbType.VarChar, 20)
            lprmParam(1).Value = ld_FechaFin
            lprmParam(2) = New SqlClient.SqlParameter("@idUsuario", SqlDbType.Int)
            ' ld_idUsuario is text sent as Int, so it must hold a number or the conversion fails
            ' when the command runs.
            lprmParam(2).Value = ld_idUsuario
            lprmParam(3) = New SqlClient.SqlParameter("@idEmpresa", SqlDbType.Int)
            lprmParam(3).Value = DatosEmpresa.idEmpresa
            '***FIN DE PARAMETROS
            '*************************************************************
            lstrTableNames(0) = "tbl"
            FillDataset(ldbConnection, CommandType.StoredProcedure, "SPReportePuntoVentaProductosVendidos", ldtsDatos, lstrTableNames, lprmParam)
            lrd = New crPuntoVentaProductosVendidos
            ' The lambda captures lrd, so the document outlives this method and the Using block
            ' and is disposed only when the form closes.
            AddHandler Me.FormClosed, Sub(s As Object, ev As FormClosedEventArgs) lrd.Dispose()
            lrd.SetDataSource(ldtsDatos.Tables("tbl"))

            Me.crCotizacionesPeriodo.ReportSource = lrd
            crCotizacionesPeriodo.Show()
        End Using
    End Sub
End Class
