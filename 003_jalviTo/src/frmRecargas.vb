Imports System.IO
Imports System.Net
Imports System.Text
Imports ClassDatos

''' <summary>
''' Pago de servicios y tiempo aire de la empresa: su cuenta en el servicio de recargas (registro),
''' el abono de saldo a una bolsa (ReportarCompra) y el reporte de movimientos.
''' </summary>
Public Class frmRecargas

    Private Sub frmRecargas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        MostrarCuenta()
    End Sub

    Private Sub MostrarCuenta()
        fnDatosRecargas()
        lblCuenta.Text = If(DatosRecargas.Registrado, "Cuenta de recargas registrada.", "La empresa no tiene cuenta de recargas. Regístrela.")
        btnRegistrar.Enabled = Not DatosRecargas.Registrado
        btnAbonar.Enabled = DatosRecargas.Registrado
        btnReporte.Enabled = DatosRecargas.Registrado
    End Sub

    Private Sub btnRegistrar_Click(sender As Object, e As EventArgs) Handles btnRegistrar.Click
        Dim frm As New frmRecargasRegistro
        frm.StartPosition = FormStartPosition.CenterScreen
        frm.ShowDialog()
        MostrarCuenta()
    End Sub

    ''' <summary>Reporta al servicio el depósito hecho para la bolsa elegida (1 tiempo aire, 2 servicios).</summary>
    Private Sub btnAbonar_Click(sender As Object, e As EventArgs) Handles btnAbonar.Click
        If Val(txtImporte.Text) <= 0 Then
            datos.ShowErrorMessage("Teclee el importe depositado.", DatosEmpresa.Nombre)
            txtImporte.Focus()
            Exit Sub
        End If
        Dim data As New StringBuilder
        data.Append("key=" & Uri.EscapeDataString(If(DatosRecargas.ReportarCompraKEY <> "", DatosRecargas.ReportarCompraKEY, DatosRecargas.KeyUsuario)))
        data.Append("&monto=" & Val(txtImporte.Text).ToString(Globalization.CultureInfo.InvariantCulture))
        data.Append("&bolsa=" & If(cbBolsa.SelectedIndex = 1, "2", "1"))
        data.Append("&referencia=" & Uri.EscapeDataString(txtReferencia.Text))
        Try
            Dim vPeticion As WebRequest = WebRequest.Create(My.Settings.RecargasURL & "ReportarCompra")
            vPeticion.ContentType = "application/x-www-form-urlencoded"
            vPeticion.Method = "POST"
            Dim byteData() As Byte = Encoding.ASCII.GetBytes(data.ToString())
            vPeticion.ContentLength = byteData.Length
            Using vCuerpo As Stream = vPeticion.GetRequestStream()
                vCuerpo.Write(byteData, 0, byteData.Length)
            End Using
            Using vRespuesta As WebResponse = vPeticion.GetResponse(), vLector As New StreamReader(vRespuesta.GetResponseStream())
                Dim vAbono As Newtonsoft.Json.Linq.JObject = Newtonsoft.Json.Linq.JObject.Parse(vLector.ReadToEnd())
                If CBool(vAbono("success")) Then
                    lblCuenta.Text = vAbono("message").ToString & " Saldo: " & vAbono("data")("Saldo").ToString
                    txtImporte.Text = ""
                Else
                    datos.ShowErrorMessage(vAbono("message").ToString, DatosEmpresa.Nombre)
                End If
            End Using
        Catch ex As Exception
            datos.ShowErrorMessage("Problemas de conexión con el servicio de recargas: " & ex.Message, DatosEmpresa.Nombre)
        End Try
    End Sub

    Private Sub btnReporte_Click(sender As Object, e As EventArgs) Handles btnReporte.Click
        Dim frm As New frmRecargasReporte
        frm.StartPosition = FormStartPosition.CenterScreen
        frm.ShowDialog()
    End Sub

    ''' <summary>The products that the till sells (frmRecargasCaptura).</summary>
    Private Sub btnProductos_Click(sender As Object, e As EventArgs) Handles btnProductos.Click
        Dim frm As New frmRecargasProductos
        frm.StartPosition = FormStartPosition.CenterScreen
        frm.ShowDialog()
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub
End Class
