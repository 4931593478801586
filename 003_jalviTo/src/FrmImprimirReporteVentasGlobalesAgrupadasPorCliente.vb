' Lets the user choose a date range and shows a Crystal report of global sales grouped by client
' for that range and the current company. Each print click runs
' SPVentasGlobalesAgrupadasPorCliente, binds its "tbl" table to a new report, shows it and only
' then closes and disposes the report it replaced. Closing the form releases the last report the
' same way.
Imports ClassDatos.SqlHelper
Imports System.Data
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Public Class frmImprimirReporteVentasGlobalesAgrupadasPorCliente
    Dim ld_FechaIni As String, ld_FechaFin As String

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub frmImprimirFactura_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The range defaults to one month back: opened on 15 March it starts on 15 February, and
        ' on 31 March AddMonths clamps it to the last day of February.
        dtpFechaInicial.Value = Now.AddMonths(-1)
        dtpFechaFinal.Value = Now
    End Sub

    Private Sub btnImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprimir.Click
        ' ToShortDateString drops the time of day and formats by the current culture; whatever
        ' FechaISO returns is what goes into the VarChar parameters.
        ld_FechaIni = FechaISO(dtpFechaInicial.Value.ToShortDateString)
        ld_FechaFin = FechaISO(dtpFechaFinal.Value.ToShortDateString)
        ' The connection is not in a Using block, so the Finally below disposes it whether the
        ' query succeeds or throws.
        Dim Cnn As New SqlConnection(StringConection)

        Try
            Dim arrTablas(0) As String
            Dim myParams(3) As SqlParameter

            Dim dtsConsultaGastos As New DataSet
            Dim cryGastosPorSucursal As ReportDocument

            myParams(0) = New SqlParameter("@FechaInicial", SqlDbType.VarChar, 20)
            myParams(0).Value = Me.ld_FechaIni

            myParams(1) = New SqlParameter("@FechaFinal", SqlDbType.VarChar, 20)
            myParams(1).Value = Me.ld_FechaFin

            myParams(2) = New SqlParameter("@idEmpresa", SqlDbType.Int)
            myParams(2).Value = DatosEmpresa.idEmpresa

            arrTablas(0) = "tbl"
            FillDataset(Cnn, CommandType.StoredProcedure, "SPVentasGlobalesAgrupadasPorCliente", dtsConsultaGastos, arrTablas, myParams)

            'add the datasource to the preconfigured report
            Dim reporteAnterior As ReportDocument = TryCast(Me.crVentasGlobalesAgrupadasPorCliente.ReportSource, ReportDocument)
            cryGastosPorSucursal = New crVentasGlobalesAgrupadasPorCliente
            cryGastosPorSucursal.SetDataSource(dtsConsultaGastos.Tables("tbl"))

            'fill report viewer
            Me.crVentasGlobalesAgrupadasPorCliente.ReportSource = cryGastosPorSucursal
            Me.crVentasGlobalesAgrupadasPorCliente.Show()
            If reporteAnterior IsNot Nothing Then
                reporteAnterior.Close()
                reporteAnterior.Dispose()
            End If

        Finally
            If Not Cnn Is Nothing Then Cnn.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Detaches the viewer before closing and disposing, as on each print.
    ''' </summary>
    Private Sub frmImprimirReporteVentasGlobalesAgrupadasPorCliente_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Dim reporte As ReportDocument = TryCast(Me.crVentasGlobalesAgrupadasPorCliente.ReportSource, ReportDocument)
        If reporte IsNot Nothing Then
            Me.crVentasGlobalesAgrupadasPorCliente.ReportSource = Nothing
            reporte.Close()
            reporte.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Closing here raises FormClosed, which releases the report.
    ''' </summary>
    Private Sub RadButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButton1.Click
        Me.Close()
    End Sub
End Class
