Imports ClassDatos

''' <summary>
''' Corte Z: los tickets del periodo, filtrados por documento, forma y condiciones de pago y
''' usuario, con sus totales; Imprimir abre el corte en ticket (SPCorteZTicket33).
''' </summary>
Public Class frmCorteZPuntoVenta

    Private Sub frmCorteZPuntoVenta_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        FillTipoDocumentoTicket(cbTipoDocumento)
        FillFormaPago33(cbFormaPago)
        FillCondicionesPago(cbCondicionesPago)
        FillUsuarios(cbUsuario)
        cbUsuario.SelectedValue = idUsuario
        dtpFechaInicial.Value = Today
        dtpFechaFinal.Value = Today
    End Sub

    Private Function fnValor(ByVal vCombo As ComboBox) As String
        Return If(vCombo.SelectedValue Is Nothing, "0", vCombo.SelectedValue.ToString)
    End Function

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        Dim vCorte As DataTable = fnConsultaINV("EXEC SPCorteZTicket33 @FechaInicial, @FechaFinal, @idEmpresa, @idFormaPago, @idCondicionesPago, @idTipoDocumento, @idUsuario",
            "@FechaInicial", Format(dtpFechaInicial.Value, "yyyyMMdd"), "@FechaFinal", Format(dtpFechaFinal.Value, "yyyyMMdd"), "@idEmpresa", DatosEmpresa.idEmpresa,
            "@idFormaPago", fnValor(cbFormaPago), "@idCondicionesPago", fnValor(cbCondicionesPago), "@idTipoDocumento", fnValor(cbTipoDocumento), "@idUsuario", fnValor(cbUsuario))
        dgCorte.DataSource = vCorte
        For Each vColumna As String In New String() {"idFactura", "EmisorNombre", "Logotipo", "FechaInicial", "FechaFinal", "idUsuario"}
            If dgCorte.Columns.Contains(vColumna) Then dgCorte.Columns(vColumna).Visible = False
        Next
        Dim vTotal, vCobrado As Double
        For Each vRow As DataRow In vCorte.Rows
            vTotal += Val(vRow("Total").ToString)
            vCobrado += Val(vRow("Cobrado").ToString)
        Next
        lblTotales.Text = vCorte.Rows.Count & " tickets   Total: " & Format(vTotal, "c") & "   Cobrado: " & Format(vCobrado, "c") & "   Saldo: " & Format(vTotal - vCobrado, "c")
    End Sub

    Private Sub btnImprimir_Click(sender As Object, e As EventArgs) Handles btnImprimir.Click
        Dim frm As New frmImprimirCorteZTicket(Format(dtpFechaInicial.Value, "yyyyMMdd"), Format(dtpFechaFinal.Value, "yyyyMMdd"), fnValor(cbTipoDocumento), "0",
                                               fnValor(cbUsuario), fnValor(cbCondicionesPago), fnValor(cbFormaPago))
        frm.StartPosition = FormStartPosition.CenterScreen
        frm.ShowDialog()
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub
End Class
