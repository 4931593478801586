Imports System.Data.SqlClient
Imports ClassDatos

''' <summary>
''' Movimientos de caja del usuario: entradas y salidas de efectivo (fondo, retiros) que se
''' guardan en OperacionCaja con su signo, los movimientos del día y lo que hay en caja.
''' </summary>
Public Class frmOperacionesCaja

    Private Sub frmOperacionesCaja_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        FillTipoOperacionCaja(cbOperacion)
        FillMultiplicador(cbMultiplicador)
        FillFormaPago33(cbFormaPago)
        cbFormaPago.SelectedValue = "01"
        cbMultiplicador.SelectedValue = -1
        dtpFecha.Value = Now
        BuscarOperaciones()
    End Sub

    Private Sub BuscarOperaciones()
        Using cn As New SqlConnection(StringConection)
            Dim vSql As String = "SELECT OC.idOperacionCaja, OC.Fecha, OC.Operacion, OC.NotaVenta as Concepto, OC.idFormaPago as FormaPago, " &
                "(isnull(OC.Recibido, OC.Importe) - isnull(OC.Cambio,0)) * isnull(OC.Multiplicador,1) as Importe " &
                "FROM OperacionCaja OC WHERE OC.idEmpresa = @idEmpresa and OC.idUsuario = @idUsuario and OC.Fecha between @Fecha and @Fecha + ' 23:59:59' ORDER BY OC.Fecha"
            dgOperaciones.DataSource = fnConsultaINV(vSql, "@idEmpresa", DatosEmpresa.idEmpresa, "@idUsuario", idUsuario, "@Fecha", Format(dtpFecha.Value, "yyyyMMdd"))
            dgOperaciones.Columns("idOperacionCaja").Visible = False
            Using cmd As New SqlCommand("select isNull(dbo.fnSaldoenCaja(@idUsuario),0)", cn)
                cmd.Parameters.AddWithValue("@idUsuario", idUsuario)
                cn.Open()
                lblSaldo.Text = "Efectivo en caja hoy: " & Format(CDbl(cmd.ExecuteScalar()), "c")
            End Using
        End Using
    End Sub

    Private Sub txtImporte_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtImporte.KeyPress
        NumConFracPositivos(txtImporte, e)
    End Sub

    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        If cbOperacion.SelectedIndex <= 0 Then
            datos.ShowErrorMessage("Seleccione la operación.", DatosEmpresa.Nombre)
            cbOperacion.Focus()
            Exit Sub
        End If
        If Val(txtImporte.Text) <= 0 Then
            datos.ShowErrorMessage("Teclee el importe.", DatosEmpresa.Nombre)
            txtImporte.Focus()
            Exit Sub
        End If
        If cbFormaPago.SelectedIndex <= 0 Then
            datos.ShowErrorMessage("Seleccione la forma de pago.", DatosEmpresa.Nombre)
            cbFormaPago.Focus()
            Exit Sub
        End If
        Using cn As New SqlConnection(StringConection)
            Using cm As New SqlCommand("INSERT INTO OperacionCaja (idEmpresa, NotaVenta, Operacion, Fecha, Importe, Multiplicador, idUsuario, idFactura, Recibido, Cambio, idFormaPago, idMetodoPago, idCondicionesPago, Moneda, RecibidoUSD, TipoCambio) " &
                    "VALUES (@idEmpresa, @NotaVenta, @Operacion, GETDATE(), @Importe, @Multiplicador, @idUsuario, 0, @Importe, 0, @idFormaPago, 'PUE', 0, 'MXN', 0, 1)", cn)
                cm.Parameters.AddWithValue("@idEmpresa", DatosEmpresa.idEmpresa)
                cm.Parameters.AddWithValue("@NotaVenta", txtConcepto.Text)
                cm.Parameters.AddWithValue("@Operacion", cbOperacion.Text)
                cm.Parameters.AddWithValue("@Importe", CDec(Val(txtImporte.Text)))
                cm.Parameters.AddWithValue("@Multiplicador", CInt(cbMultiplicador.SelectedValue))
                cm.Parameters.AddWithValue("@idUsuario", idUsuario)
                cm.Parameters.AddWithValue("@idFormaPago", cbFormaPago.SelectedValue)
                cn.Open()
                cm.ExecuteNonQuery()
            End Using
        End Using
        txtImporte.Text = ""
        txtConcepto.Text = ""
        dtpFecha.Value = Now
        BuscarOperaciones()
    End Sub

    Private Sub dtpFecha_ValueChanged(sender As Object, e As EventArgs) Handles dtpFecha.ValueChanged
        BuscarOperaciones()
    End Sub

    Private Sub btnImprimir_Click(sender As Object, e As EventArgs) Handles btnImprimir.Click
        Dim vFecha As String = Format(dtpFecha.Value, "yyyyMMdd")
        Dim frm As New frmImprimirOperacionesCaja(vFecha, vFecha, CInt(Val(idUsuario)), "", "")
        frm.StartPosition = FormStartPosition.CenterScreen
        frm.ShowDialog()
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub
End Class
