Imports System.Data.SqlClient
Imports ClassDatos

''' <summary>
''' Cierre del día: lo que entró a caja en la fecha por forma de pago, créditos y pagos de
''' créditos (SPOperacionesCaja), de un usuario o de todos, en el reporte de operaciones de caja.
''' </summary>
Public Class frmReporteCierreDia

    Private Sub frmReporteCierreDia_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        FillUsuarios(cbUsuario)
        dtpFecha.Value = Today
    End Sub

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        Dim vFecha As String = Format(dtpFecha.Value, "yyyyMMdd")
        Dim vCierre As DataTable = fnConsultaINV("EXEC SPOperacionesCaja @FechaInicial, @FechaFinal, @idUsuario, @idEmpresa",
            "@FechaInicial", vFecha, "@FechaFinal", vFecha, "@idUsuario", CInt(Val(cbUsuario.SelectedValue)), "@idEmpresa", DatosEmpresa.idEmpresa)
        LiberarReporte()
        Dim vReporte As New crOperacionesCaja
        vReporte.SetDataSource(vCierre)
        crCierreDia.ReportSource = vReporte
        crCierreDia.Show()
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub frmReporteCierreDia_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles MyBase.FormClosed
        LiberarReporte()
    End Sub

    Private Sub LiberarReporte()
        Dim lo_Reporte = TryCast(Me.crCierreDia.ReportSource, CrystalDecisions.CrystalReports.Engine.ReportDocument)
        Me.crCierreDia.ReportSource = Nothing
        If lo_Reporte IsNot Nothing Then
            lo_Reporte.Close()
            lo_Reporte.Dispose()
        End If
    End Sub
End Class
