' Lets the user pick a date range, runs the SPVentasProductosAgrupadasPorCliente stored procedure
' for that range and the current company, and shows the result in the embedded report viewer. Each
' print click builds a new report document, and LiberarReporte must run before the viewer gets the
' new document so the previous one is closed and disposed. LiberarReporte runs again when the form
' closes. The connection lives only for one click and is disposed in Finally.
Imports System.Data.SqlClient
Imports ClassDatos


Public Class frmImprimirReporteVentasProductosAgrupadasPorCliente

    ''' <summary>
    ''' Filled on every print click from the pickers and sent as varchar text, not as dates.
    ''' </summary>
    Dim ld_FechaIni As String
    Dim ld_FechaFin As String

    Private Sub frmImprimirFactura_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Defaults to one month back through now; opened on 15 March, the start is 15 February.
        Me.dtpFechaInicial.Value = Now.AddMonths(-1)
        Me.dtpFechaFinal.Value = Now
        
    End Sub

    Private Sub btnImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprimir.Click
        ' ToShortDateString drops the time part, and the text goes through FechaISO before it
        ' becomes a 20-character varchar parameter.
        ld_FechaIni = FechaISO(dtpFechaInicial.Value.ToShortDateString)
        ld_FechaFin = FechaISO(dtpFechaFinal.Value.ToShortDateString)
        Dim lo_Conexion As New SqlConnection(StringConection)

        Try

            Dim ls_Parametros(0) As String
            Dim lr_SqlParameter(3) As SqlParameter
            Dim ds_Imprimir As New DataSet

            lr_SqlParameter(0) = New SqlParameter("@FechaInicial", SqlDbType.VarChar, 20)
            lr_SqlParameter(0).Value = ld_FechaIni
            lr_SqlParameter(1) = New SqlParameter("@FechaFinal", SqlDbType.VarChar, 20)
            lr_SqlParameter(1).Value = ld_FechaFin
            lr_SqlParameter(2) = New SqlParameter("@idEmpresa", SqlDbType.Int)
            lr_SqlParameter(2).Value = DatosEmpresa.idEmpresa


            ls_Parametros(0) = "tbl"
            'Generamos los datos a enviar al reporte.
            SqlHelper.FillDataset(lo_Conexion, CommandType.StoredProcedure, "SPVentasProductosAgrupadasPorCliente", ds_Imprimir, ls_Parametros, lr_SqlParameter)

            'Imprimir
            LiberarReporte()
            ' A fresh document is created per click, after the old one was released just above.
            Dim myReportDocument = New crVentasProductosAgrupadasPorCliente
            myReportDocument.SetDataSource(ds_Imprimir.Tables("tbl"))
            'Mostramos el reporte
            Me.crVentasProductosAgrupadasPorCliente.ReportSource = myReportDocument
            Me.crVentasProductosAgrupadasPorCliente.Show()


        Finally
            ' Runs whether or not the fill or the binding throws; having no Catch, any exception
            ' still reaches the caller.
            If lo_Conexion IsNot Nothing Then lo_Conexion.Dispose()
        End Try
    End Sub

    Private Sub RadButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButton1.Click
        Me.Close()
    End Sub

    Private Sub frmImprimirReporteVentasProductosAgrupadasPorCliente_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        LiberarReporte()
    End Sub

    ''' <summary>
    ''' Detaches the source before closing it so the viewer never holds a closed document; on the
    ''' first click ReportSource is empty, TryCast gives Nothing and nothing is closed.
    ''' </summary>
    Private Sub LiberarReporte()
        Dim lo_Reporte = TryCast(Me.crVentasProductosAgrupadasPorCliente.ReportSource, CrystalDecisions.CrystalReports.Engine.ReportDocument)
        Me.crVentasProductosAgrupadasPorCliente.ReportSource = Nothing
        If lo_Reporte IsNot Nothing Then
            lo_Reporte.Close()
            lo_Reporte.Dispose()
        End If
    End Sub
End Class
