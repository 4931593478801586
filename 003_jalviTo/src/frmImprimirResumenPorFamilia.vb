' Shows a Crystal Reports document of movements per product family, filtered by date range,
' warehouse, type and document type. The constructor only stores the filter values as strings. The
' Load handler turns them into seven stored-procedure parameters, fills a DataSet table, binds it
' to a crMoviemientosPorFamilia report and shows it in the viewer. The report is kept in a field
' so FormClosed can close and dispose it.
Imports System.Data.SqlClient
Imports ClassDatos
Public Class frmImprimirResumenPorFamilia
    Private ld_FechaIni As String
    Private ld_FechaFin As String
    Private ld_Familia As String
    Private ld_Almacen As String
    Private ld_Tipo As String
    Private ld_TipoDoc As String
    ''' <summary>
    ''' Set in Load and released in FormClosed; it stays Nothing if Load fails before it is
    ''' assigned, which is why FormClosed checks for Nothing.
    ''' </summary>
    Private mo_Reporte As CrystalDecisions.CrystalReports.Engine.ReportDocument

    Public Sub New(ByVal FechaInicial As String, ByVal FechaFinal As String, ByVal Familia As String, ByVal Almacen As String, ByVal Tipo As String, ByVal tipoDoc As String)

        ' Llamada necesaria para Diseñador de Windows Forms.
        InitializeComponent()
        ld_FechaIni = FechaInicial
        ld_FechaFin = FechaFinal
        ld_Familia = Familia
        ld_Almacen = Almacen
        ld_Tipo = Tipo
        ld_TipoDoc = tipoDoc
        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
    End Sub

    Private Sub frmImprimirFactura_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Using miConexion As New SqlClient.SqlConnection(StringConection)

            'Declaramos las variables necesarias para el reporte
            Dim TablasDelReporte(0) As String
            ' Index 6 gives seven slots, 0 to 6, one for each stored-procedure argument filled
            ' below; every slot must be assigned because the whole array is passed.
            Dim parameters(6) As SqlClient.SqlParameter
            Dim ds As DataSet
            Dim cryrpt As CrystalDecisions.CrystalReports.Engine.ReportDocument

            parameters(0) = New SqlClient.SqlParameter("@FechaInicial", SqlDbType.VarChar, 20)
            parameters(0).Value = Me.ld_FechaIni
            parameters(1) = New SqlClient.SqlParameter("@FechaFinal", SqlDbType.VarChar, 20)
            parameters(1).Value = Me.ld_FechaFin
            parameters(2) = New SqlClient.SqlParameter("@idEmpresa", SqlDbType.Int)
            parameters(2).Value = DatosEmpresa.idEmpresa
            ' The Int parameters get string values, so each string is converted when the command
            ' runs and must hold a whole number or the call fails.
            parameters(3) = New SqlClient.SqlParameter("@idTipoProducto", SqlDbType.Int)
            parameters(3).Value = Me.ld_Familia
            parameters(4) = New SqlClient.SqlParameter("@idAlmacen", SqlDbType.Int)
            parameters(4).Value = Me.ld_Almacen
            parameters(5) = New SqlClient.SqlParameter("@idTipo", SqlDbType.Char, 1)
            parameters(5).Value = Me.ld_Tipo
            parameters(6) = New SqlClient.SqlParameter("@idTipoDocumento", SqlDbType.Int)
            parameters(6).Value = Me.ld_TipoDoc

            ds = New DataSet
            ' The name "tbl" links the table FillDataset fills with the lookup in SetDataSource
            ' below, so the two must change together.
            TablasDelReporte(0) = "tbl"

            SqlHelper.FillDataset(miConexion, CommandType.StoredProcedure, "SPMovimientosPorFamilia", ds, TablasDelReporte, parameters)

            cryrpt = New crMoviemientosPorFamilia
            mo_Reporte = cryrpt
            ' Only the exact value "1" gives landscape; any other value, including an empty one,
            ' prints portrait.
            If ContaConfiguracion.ControlObras = "1" Then
                cryrpt.PrintOptions.PaperOrientation = CrystalDecisions.Shared.PaperOrientation.Landscape
            Else
                cryrpt.PrintOptions.PaperOrientation = CrystalDecisions.Shared.PaperOrientation.Portrait
            End If

            'Nos cercioramos de que el dataset este lleno antes de llamarlo
            'con el reporte
            cryrpt.SetDataSource(ds.Tables("tbl"))
            ' The viewer gets the same object held in mo_Reporte, so FormClosed releases what the
            ' viewer was showing.
            Me.crVentasPeriodo.ReportSource = cryrpt
            Me.crVentasPeriodo.Show()

        End Using
    End Sub

    Private Sub frmImprimirResumenPorFamilia_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        If mo_Reporte IsNot Nothing Then
            mo_Reporte.Close()
            mo_Reporte.Dispose()
            mo_Reporte = Nothing
        End If
    End Sub
End Class
