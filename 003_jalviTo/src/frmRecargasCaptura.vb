Imports System.IO
Imports System.Net
Imports System.Text
Imports ClassDatos

''' <summary>
''' Venta de tiempo aire o pago de servicio desde la caja: el producto (SERVICIOS_Productos), el
''' teléfono o la referencia, el cobro, y la venta en el servicio de recargas (Venta); lo cobrado
''' entra a la caja (OperacionCaja).
''' </summary>
Public Class frmRecargasCaptura

    Private Sub frmRecargasCaptura_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        fnDatosRecargas()
        If Not DatosRecargas.Registrado Then lblMensaje.Text = "La empresa no tiene cuenta de recargas registrada."
        cbBolsa.DisplayMember = "Bolsa"
        cbBolsa.ValueMember = "BolsaID"
        cbBolsa.DataSource = fnConsultaINV("select Distinct BolsaID, Bolsa FROM SERVICIOS_Productos order by BolsaID")
    End Sub

    Private Sub cbBolsa_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbBolsa.SelectedIndexChanged
        If cbBolsa.SelectedValue Is Nothing OrElse TypeOf cbBolsa.SelectedValue Is DataRowView Then Exit Sub
        dgProductos.DataSource = fnConsultaINV("select idProducto, Carrier, Descripcion, Precio, Codigo FROM SERVICIOS_Productos where BolsaID = @BolsaID and isnull(Estatus,'A') = 'A' order by Carrier, Precio",
                                               "@BolsaID", cbBolsa.SelectedValue.ToString)
        dgProductos.Columns("idProducto").Visible = False
    End Sub

    Private Sub btnVender_Click(sender As Object, e As EventArgs) Handles btnVender.Click
        If dgProductos.CurrentRow Is Nothing Then
            datos.ShowErrorMessage("Seleccione el producto.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        Dim vBolsa As Integer = CInt(Val(cbBolsa.SelectedValue))
        Dim vCarrier As String = dgProductos.CurrentRow.Cells("Carrier").Value.ToString
        Dim frmRef As New frmRecargaReferencia(vBolsa, vCarrier & " " & dgProductos.CurrentRow.Cells("Descripcion").Value.ToString, CDbl(dgProductos.CurrentRow.Cells("Precio").Value))
        frmRef.StartPosition = FormStartPosition.CenterScreen
        frmRef.ShowDialog()
        If RecargaReferencia = "" Or RecargaImporte <= 0 Then Exit Sub

        PagoRecargaCorrecto = False
        Dim frmCobro As New frmCobroRecarga(RecargaImporte)
        frmCobro.StartPosition = FormStartPosition.CenterScreen
        frmCobro.ShowDialog()
        If Not PagoRecargaCorrecto Then Exit Sub

        Dim vRespuesta As String = fnEnviarVenta(vBolsa, vCarrier)
        If vRespuesta = "" Then Exit Sub
        Try
            Dim vVenta As Newtonsoft.Json.Linq.JObject = Newtonsoft.Json.Linq.JObject.Parse(vRespuesta)
            If Not CBool(vVenta("success")) Then
                datos.ShowErrorMessage(vVenta("message").ToString, DatosEmpresa.Nombre)
                Exit Sub
            End If
            Dim vFolio As String = vVenta("data")("Folio").ToString
            GuardarCobro(vCarrier & " " & RecargaReferencia & " Folio " & vFolio)
            lblMensaje.Text = vVenta("message").ToString & " Folio: " & vFolio & "  Referencia: " & RecargaReferencia
        Catch ex As Exception
            Dim roError As ErrorResponse = Newtonsoft.Json.JsonConvert.DeserializeObject(Of ErrorResponse)(vRespuesta)
            datos.ShowErrorMessage(roError.message, DatosEmpresa.Nombre)
        End Try
    End Sub

    ''' <summary>Envía la venta al servicio de recargas y devuelve su respuesta; "" si no hubo conexión.</summary>
    Private Function fnEnviarVenta(ByVal vBolsa As Integer, ByVal vCarrier As String) As String
        Dim data As New StringBuilder
        data.Append("key=" & Uri.EscapeDataString(DatosRecargas.KeyUsuario))
        data.Append("&nip=" & Uri.EscapeDataString(DatosRecargas.nipUsuario))
        data.Append(If(vBolsa = 1, "&telefono=", "&referencia=") & Uri.EscapeDataString(RecargaReferencia))
        data.Append("&monto=" & RecargaImporte.ToString(Globalization.CultureInfo.InvariantCulture))
        data.Append("&bolsa=" & vBolsa)
        data.Append("&carrier=" & Uri.EscapeDataString(vCarrier))
        Try
            Dim vPeticion As WebRequest = WebRequest.Create(My.Settings.RecargasURL & "Venta")
            vPeticion.ContentType = "application/x-www-form-urlencoded"
            vPeticion.Method = "POST"
            Dim byteData() As Byte = Encoding.ASCII.GetBytes(data.ToString())
            vPeticion.ContentLength = byteData.Length
            Using vCuerpo As Stream = vPeticion.GetRequestStream()
                vCuerpo.Write(byteData, 0, byteData.Length)
            End Using
            Using vRespuesta As WebResponse = vPeticion.GetResponse(), vLector As New StreamReader(vRespuesta.GetResponseStream())
                Return vLector.ReadToEnd()
            End Using
        Catch ex As Exception
            datos.ShowErrorMessage("Problemas de conexión con el servicio de recargas: " & ex.Message, DatosEmpresa.Nombre)
            Return ""
        End Try
    End Function

    ''' <summary>Lo cobrado entra a la caja del usuario.</summary>
    Private Sub GuardarCobro(ByVal vConcepto As String)
        fnEjecutaINV("INSERT INTO OperacionCaja (idEmpresa, NotaVenta, Operacion, Fecha, Importe, Multiplicador, idUsuario, idFactura, Recibido, Cambio, idFormaPago, idMetodoPago, idCondicionesPago, Moneda, RecibidoUSD, TipoCambio) " &
                     "VALUES (@idEmpresa, @NotaVenta, 'Recarga', GETDATE(), @Importe, 1, @idUsuario, 0, @Recibido, @Cambio, @idFormaPago, 'PUE', 0, 'MXN', 0, 1)",
                     "@idEmpresa", DatosEmpresa.idEmpresa, "@NotaVenta", vConcepto, "@Importe", CDec(RecargaImporte), "@idUsuario", idUsuario,
                     "@Recibido", CDec(Val(PagoRecarga(0).Recibido)), "@Cambio", CDec(Val(PagoRecarga(0).Cambio)), "@idFormaPago", PagoRecarga(0).idFormaPago)
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub
End Class
