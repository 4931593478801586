' Lets the user pick a date range and shows a Crystal report of the clients returned by the
' SPClientesSinVentas stored procedure for the current company. The range defaults to the last
' month when the form loads. Each click of the print button reruns the query and replaces the
' report in the viewer, then releases the report it replaced.
Imports System.Data.SqlClient
Imports ClassDatos
Public Class frmImprimirReporteClientesSinVentas
    Dim ld_FechaIni As String
    Dim ld_FechaFin As String
    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    Private Sub frmImprimirFactura_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The default range runs from one month before the current moment up to now. For example,
        ' opening the form on 15 March starts the range on 15 February.
        dtpFechaInicial.Value = Now.AddMonths(-1)
        dtpFechaFinal.Value = Now
    End Sub

    Private Sub btnImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprimir.Click
        ' Both dates are sent as text of up to 20 characters, built by FechaISO from the short
        ' date form of each picker.
        ld_FechaIni = FechaISO(dtpFechaInicial.Value.ToShortDateString)
        ld_FechaFin = FechaISO(dtpFechaFinal.Value.ToShortDateString)
        Using cnx As New SqlConnection(StringConection)
            Dim params(3) As SqlParameter
            Dim dsDatos As New DataSet
            Dim myReporte As CrystalDecisions.CrystalReports.Engine.ReportDocument
            Dim nomTablas(0) As String
            params(0) = New SqlParameter("@FechaInicial", SqlDbType.VarChar, 20)
            params(0).Value = ld_FechaIni
            params(1) = New SqlParameter("@FechaFinal", SqlDbType.VarChar, 20)
            params(1).Value = ld_FechaFin
            params(2) = New SqlParameter("@idEmpresa", SqlDbType.Int)
            params(2).Value = DatosEmpresa.idEmpresa
            nomTablas(0) = "tbl"
            SqlHelper.FillDataset(cnx, CommandType.StoredProcedure, "SPClientesSinVentas", dsDatos, nomTablas, params)
            ' The old document is captured before the viewer switches to the new one and is
            ' released only afterwards, so the viewer never points at a closed document.
            Dim prevReporte As CrystalDecisions.CrystalReports.Engine.ReportDocument = TryCast(Me.crClientesSinVentas.ReportSource, CrystalDecisions.CrystalReports.Engine.ReportDocument)
            myReporte = New crClientesSinVentas
            myReporte.SetDataSource(dsDatos.Tables("tbl"))
            Me.crClientesSinVentas.ReportSource = myReporte
            If prevReporte IsNot Nothing Then
                prevReporte.Close()
                prevReporte.Dispose()
            End If
            Me.crClientesSinVentas.Show()
        End Using
    End Sub

    Private Sub RadButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButton1.Click
        Me.Close()
    End Sub
End Class
