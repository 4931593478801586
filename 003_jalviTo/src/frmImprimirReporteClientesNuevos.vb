' Lets the user pick a date range, then fills a DataSet from the new-clients stored procedure and
' shows it as a Crystal report in the viewer. Load only presets the pickers to one month back
' through today. Each print click binds a new report and releases the previous one, and FormClosed
' releases the last one.
Imports System.Data
Imports System.Data.SqlClient
Imports CrystalDecisions.Windows.Forms
Imports CrystalDecisions.CrystalReports.Engine
Imports ClassDatos

Public Class frmImprimirReporteClientesNuevos
    Private ld_FechaIni, ld_FechaFin As String


    Private Sub frmImprimirFactura_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.dtpFechaInicial.Value = Now.AddMonths(-1)
        Me.dtpFechaFinal.Value = Now
    End Sub

    Private Sub btnImprimir_Click(sender As Object, e As EventArgs) Handles btnImprimir.Click
        ' The dates come from the pickers' short date text passed through FechaISO before being
        ' sent as VarChar parameters.
        ld_FechaIni = FechaISO(Me.dtpFechaInicial.Value.ToShortDateString)
        ld_FechaFin = FechaISO(Me.dtpFechaFinal.Value.ToShortDateString)

        Dim cn As New SqlClient.SqlConnection(StringConection)
        Dim Tablas(0) As String
        Dim prmParameter(3) As SqlClient.SqlParameter
        Dim ds As New DataSet
        Dim myReporte As CrystalDecisions.CrystalReports.Engine.ReportDocument

        Try
            prmParameter(0) = New SqlClient.SqlParameter("@FechaInicial", SqlDbType.VarChar, 20)
            prmParameter(0).Value = ld_FechaIni
            prmParameter(1) = New SqlClient.SqlParameter("@FechaFinal", SqlDbType.VarChar, 20)
            prmParameter(1).Value = ld_FechaFin
            prmParameter(2) = New SqlClient.SqlParameter("@idEmpresa", SqlDbType.Int)
            prmParameter(2).Value = DatosEmpresa.idEmpresa
            Tablas(0) = "tbl"
            ' If the fill throws, Finally still disposes the connection and the viewer keeps its
            ' previous report.
            SqlHelper.FillDataset(cn, CommandType.StoredProcedure, "SPClientesNuevos", ds, Tablas, prmParameter)

            ' The old report is read before the swap and closed only after the new one is bound,
            ' so the viewer never points at a disposed document.
            Dim anterior As ReportDocument = TryCast(Me.crVentasGlobalesAgrupadasPorCliente.ReportSource, ReportDocument)
            myReporte = New crClientesNuevos
            myReporte.SetDataSource(ds.Tables("tbl"))
            Me.crVentasGlobalesAgrupadasPorCliente.ReportSource = myReporte
            If anterior IsNot Nothing Then
                anterior.Close()
                anterior.Dispose()
            End If
            Me.crVentasGlobalesAgrupadasPorCliente.Show()
        Finally
            cn.Dispose()
        End Try


    End Sub

    Private Sub frmImprimirReporteClientesNuevos_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Dim actual As ReportDocument = TryCast(Me.crVentasGlobalesAgrupadasPorCliente.ReportSource, ReportDocument)
        If actual IsNot Nothing Then
            Me.crVentasGlobalesAgrupadasPorCliente.ReportSource = Nothing
            actual.Close()
            actual.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Closing the form raises FormClosed, which releases the bound report.
    ''' </summary>
    Private Sub RadButton1_Click(sender As Object, e As EventArgs) Handles RadButton1.Click
        Me.Close()
    End Sub
End Class
