Imports System.Data.SqlClient
Imports System.IO
Imports System.Xml
Imports System.Xml.Serialization
Imports jalviTo.com.talbezo.timbradodcs

''' <summary>
''' Crea y timbra el CFDI de pagos (tipo P) que liquida una factura timbrada: guarda el documento
''' y su complemento de pagos, genera el XML con el complemento, lo sella con el CSD de la empresa
''' y lo timbra.
''' </summary>
Public Class frmCrearComplementoPagosCobros
    Private vFactura As TFactura
    Private vPagos As Pagos

    Public Sub New(ByVal DatosFactura As TFactura, ByVal DatosComplemento As Pagos)
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2
        InitializeComponent()
        vFactura = DatosFactura
        vPagos = DatosComplemento
    End Sub

    Private Sub frmCrearComplementoPagosCobros_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        FillFormaPago33(cbFormaPago)
        Dim vPago As PagosPago = vPagos.Pago(0)
        lblFactura.Text = "Factura " & vFactura.Serie & vFactura.Folio & "  UUID " & vFactura.UUID
        lblCliente.Text = vFactura.RFCCliente & " - " & vFactura.NombreCliente
        dtpFechaPago.Value = vPago.FechaPago
        cbFormaPago.SelectedValue = vPago.FormaDePagoP
        txtMonto.Text = Format(CDbl(vPago.Monto), "0.00")
        txtNumOperacion.Text = vPago.NumOperacion
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub btnCrear_Click(sender As Object, e As EventArgs) Handles btnCrear.Click
        If cbFormaPago.SelectedValue Is Nothing OrElse CStr(cbFormaPago.SelectedValue) = "0" Then
            ShowErrorMessage("Seleccione la forma de pago.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        Dim vPago As PagosPago = vPagos.Pago(0)
        vPago.FechaPago = dtpFechaPago.Value
        vPago.FormaDePagoP = CStr(cbFormaPago.SelectedValue)
        vPago.NumOperacion = txtNumOperacion.Text
        Cursor.Current = Cursors.WaitCursor
        Dim vidFactura As Integer = GuardarDocumento(vPago)
        If vidFactura = 0 Then
            Cursor.Current = Cursors.Default
            Exit Sub
        End If
        If TimbrarDocumento(vidFactura) Then
            ShowValidationMessage("Complemento de pagos timbrado.", DatosEmpresa.Nombre)
            Me.Close()
        End If
        Cursor.Current = Cursors.Default
    End Sub

    Private vRutaXML As String
    Private vFolio As Integer

    ''' <summary>Guarda el documento de pago y su complemento; regresa su id (0 si falla).</summary>
    Private Function GuardarDocumento(ByVal vPago As PagosPago) As Integer
        Using cn As New SqlConnection(StringConection)
            cn.Open()
            Dim vidTipoDocumento As Integer
            Using cmd As New SqlCommand("SELECT TOP 1 idTipoDocumento FROM TipoDocumento WHERE TipoComprobante = 'pago' ORDER BY idTipoDocumento", cn)
                vidTipoDocumento = CInt(If(cmd.ExecuteScalar(), 0))
            End Using
            If vidTipoDocumento = 0 Then
                ShowErrorMessage("No existe un tipo de documento de pagos.", DatosEmpresa.Nombre)
                Return 0
            End If
            Using cmd As New SqlCommand("SPFolioDocumento", cn)
                cmd.CommandType = CommandType.StoredProcedure
                cmd.Parameters.AddWithValue("@idEmpresa", DatosEmpresa.idEmpresa)
                cmd.Parameters.AddWithValue("@idTipoDoc", vidTipoDocumento)
                cmd.Parameters.AddWithValue("@Serie", "")
                Using dr As SqlDataReader = cmd.ExecuteReader()
                    vFolio = If(dr.Read(), Math.Max(CInt(dr("UltimoFolioUsado")) + 1, CInt(dr("FolioInicial"))), 1)
                End Using
            End Using
            Dim vMes As String = fnMesActual(Now)
            If Not Directory.Exists(RutaArchivos & vMes) Then Directory.CreateDirectory(RutaArchivos & vMes)
            vRutaXML = RutaArchivos & vMes & "PAGO_" & DatosEmpresa.RFC & "_" & vFolio & ".xml"
            Using tr As SqlTransaction = cn.BeginTransaction()
                Try
                    Dim vidFactura As Integer
                    Using cmd As New SqlCommand("SPInsertFactura", cn, tr)
                        cmd.CommandType = CommandType.StoredProcedure
                        With cmd.Parameters
                            .AddWithValue("@idEmpresa", DatosEmpresa.idEmpresa)
                            .AddWithValue("@idTipoDocumento", vidTipoDocumento)
                            .AddWithValue("@idCliente", vFactura.idCliente)
                            .AddWithValue("@idFormaPago", "")
                            .AddWithValue("@idMetodoPago", "")
                            .AddWithValue("@idCondicionesPago", 0)
                            .AddWithValue("@Serie", "")
                            .AddWithValue("@Folio", vFolio)
                            .AddWithValue("@Fecha", Format(Now, "yyyyMMdd"))
                            .AddWithValue("@FechaSAT", Format(Now, "yyyy-MM-ddTHH:mm:ss"))
                            .AddWithValue("@SerieCertificado", DatosEmpresaCertificado.Serie)
                            .AddWithValue("@Total", 0)
                            .AddWithValue("@Estatus", "A")
                            .AddWithValue("@RutaXML", vRutaXML)
                            .AddWithValue("@idMoneda", 1)
                            .AddWithValue("@TipoCambio", 1)
                            .AddWithValue("@idUsuario", idUsuario)
                            .AddWithValue("@idPAC", 3)
                            .AddWithValue("@idNotaVenta", 0)
                            .AddWithValue("@usoCFDi", "P01")
                            .AddWithValue("@TipoRelacion", "0")
                            .AddWithValue("@TipoComprobante", "P")
                            .Add("@idFactura", SqlDbType.Int).Direction = ParameterDirection.Output
                        End With
                        cmd.ExecuteNonQuery()
                        vidFactura = CInt(cmd.Parameters("@idFactura").Value)
                    End Using
                    Dim vidComplementoPago As Integer
                    Using cmd As New SqlCommand("INSERT INTO FacturasComplementoPagos (idFactura, FechaPago, idFormaPago, Moneda, Monto, NumOperacion, TipoCadenaPago, Estatus) VALUES (@idFactura, @FechaPago, @idFormaPago, @Moneda, @Monto, @NumOperacion, '0', 'A'); SELECT SCOPE_IDENTITY()", cn, tr)
                        cmd.Parameters.AddWithValue("@idFactura", vidFactura)
                        cmd.Parameters.AddWithValue("@FechaPago", vPago.FechaPago)
                        cmd.Parameters.AddWithValue("@idFormaPago", vPago.FormaDePagoP)
                        cmd.Parameters.AddWithValue("@Moneda", vPago.MonedaP)
                        cmd.Parameters.AddWithValue("@Monto", CDbl(vPago.Monto))
                        cmd.Parameters.AddWithValue("@NumOperacion", If(vPago.NumOperacion, ""))
                        vidComplementoPago = CInt(cmd.ExecuteScalar())
                    End Using
                    For Each vDocto As PagosPagoDoctoRelacionado In vPago.DoctoRelacionado
                        Using cmd As New SqlCommand("INSERT INTO FacturasComplementoPagosDetalle (idComplementoPago, idFacturaRelacionada, UUID, Serie, Folio, MonedaDR, TipoCambioDR, idMetodoDePagoDR, NumParcialidad, ImpSaldoAnt, ImpPagado, ImpSaldoInsoluto) VALUES (@idComplementoPago, @idFacturaRelacionada, @UUID, @Serie, @Folio, @MonedaDR, @TipoCambioDR, @MetodoDePagoDR, @NumParcialidad, @ImpSaldoAnt, @ImpPagado, @ImpSaldoInsoluto)", cn, tr)
                            cmd.Parameters.AddWithValue("@idComplementoPago", vidComplementoPago)
                            cmd.Parameters.AddWithValue("@idFacturaRelacionada", Val(vFactura.idFactura))
                            cmd.Parameters.AddWithValue("@UUID", vDocto.IdDocumento)
                            cmd.Parameters.AddWithValue("@Serie", If(vDocto.Serie, ""))
                            cmd.Parameters.AddWithValue("@Folio", If(vDocto.Folio, ""))
                            cmd.Parameters.AddWithValue("@MonedaDR", vDocto.MonedaDR)
                            cmd.Parameters.AddWithValue("@TipoCambioDR", If(vDocto.TipoCambioDRSpecified, CDbl(vDocto.TipoCambioDR), 1))
                            cmd.Parameters.AddWithValue("@MetodoDePagoDR", vDocto.MetodoDePagoDR)
                            cmd.Parameters.AddWithValue("@NumParcialidad", vDocto.NumParcialidad)
                            cmd.Parameters.AddWithValue("@ImpSaldoAnt", CDbl(vDocto.ImpSaldoAnt))
                            cmd.Parameters.AddWithValue("@ImpPagado", CDbl(vDocto.ImpPagado))
                            cmd.Parameters.AddWithValue("@ImpSaldoInsoluto", CDbl(vDocto.ImpSaldoInsoluto))
                            cmd.ExecuteNonQuery()
                        End Using
                    Next
                    Using cmd As New SqlCommand("Update EmpresaFolios Set UltimoFolioUsado = @Folio Where idEmpresa = @idEmpresa and idTipoDocumento = @idTipoDocumento and isnull(Serie,'') = ''", cn, tr)
                        cmd.Parameters.AddWithValue("@Folio", vFolio)
                        cmd.Parameters.AddWithValue("@idEmpresa", DatosEmpresa.idEmpresa)
                        cmd.Parameters.AddWithValue("@idTipoDocumento", vidTipoDocumento)
                        cmd.ExecuteNonQuery()
                    End Using
                    tr.Commit()
                    Return vidFactura
                Catch ex As Exception
                    tr.Rollback()
                    ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
                    Return 0
                End Try
            End Using
        End Using
    End Function

    ''' <summary>Genera el XML del pago con su complemento, lo sella y lo timbra.</summary>
    Private Function TimbrarDocumento(ByVal vidFactura As Integer) As Boolean
        Dim vComprobante As New Comprobante
        vComprobante.TipoDeComprobante = c_TipoDeComprobante.P
        vComprobante.Folio = vFolio
        vComprobante.Fecha = Now
        vComprobante.NoCertificado = DatosEmpresaCertificado.Serie
        vComprobante.Certificado = DatosEmpresaCertificado.Certificado
        vComprobante.LugarExpedicion = DatosEmpresa.CodigoPostal
        vComprobante.Moneda = "XXX"
        vComprobante.Sello = ""
        vComprobante.Emisor = New ComprobanteEmisor With {.Rfc = DatosEmpresa.RFC, .Nombre = DatosEmpresa.Nombre, .RegimenFiscal = DatosEmpresa.ClaveRegimenFiscal}
        vComprobante.Receptor = New ComprobanteReceptor With {.Rfc = vFactura.RFCCliente, .Nombre = vFactura.NombreCliente, .UsoCFDI = "P01"}
        vComprobante.Conceptos = {New ComprobanteConcepto With {.Cantidad = 1, .ClaveProdServ = "84111506", .ClaveUnidad = "ACT", .Descripcion = "Pago", .ValorUnitario = 0, .Importe = 0}}
        vComprobante.Complemento = {New ComprobanteComplemento}
        Dim vNamespaces As New XmlSerializerNamespaces()
        vNamespaces.Add("cfdi", "http://www.sat.gob.mx/cfd/3")
        vNamespaces.Add("xsi", "http://www.w3.org/2001/XMLSchema-instance")
        Using writer As New StreamWriter(vRutaXML)
            Dim vSerializador As New XmlSerializer(GetType(Comprobante))
            vSerializador.Serialize(writer, vComprobante, vNamespaces)
        End Using

        ' El complemento de pagos va dentro de cfdi:Complemento.
        Dim xPagos As New XmlDocument
        Dim vNsPagos As New XmlSerializerNamespaces()
        vNsPagos.Add("pago10", "http://www.sat.gob.mx/Pagos")
        Using xw As XmlWriter = xPagos.CreateNavigator().AppendChild()
            Dim vSerializador As New XmlSerializer(GetType(Pagos))
            vSerializador.Serialize(xw, vPagos, vNsPagos)
        End Using
        Dim xDoc As New XmlDocument
        xDoc.Load(vRutaXML)
        xDoc.GetElementsByTagName("cfdi:Complemento")(0).AppendChild(xDoc.ImportNode(xPagos.DocumentElement, True))
        xDoc.DocumentElement.SetAttribute("xmlns:pago10", "http://www.sat.gob.mx/Pagos")
        xDoc.Save(vRutaXML)

        File.WriteAllText(RutaAplicacion & "pkey.key.pem", DatosEmpresaCertificado.LlavePrivada)
        Dim vCadena As String = GeneraCadenaOriginal33(vRutaXML, RutaAplicacion & "cadenaoriginal_3_3.xslt")
        Dim vSello As String = CrearSello33().Replace(vbLf, "")
        AplicarSello33(vRutaXML, vSello)

        Dim vidEmpresaTimbre As Integer = fnTimbreDisponible()
        If vidEmpresaTimbre = 0 Then
            ShowErrorMessage("Se agotaron los timbres. " + DatosEmpresa.MensajeProveedor, DatosEmpresa.Nombre)
            Return False
        End If
        Dim documento As New XmlDocument
        documento.Load(vRutaXML)
        Dim resultado() As String = New FacturacionRALNEZO().TimbrarCFDI(documento.OuterXml, DatosEmpresa.RFC, "<SERVICE_PASSWORD>", "<SERVICE_USER>", 1, "1")
        If resultado Is Nothing OrElse resultado.Length < 6 OrElse resultado(1) = "" Then
            ShowErrorMessage(If(resultado IsNot Nothing AndAlso resultado.Length > 0, resultado(0), "Error al timbrar"), DatosEmpresa.Nombre)
            Return False
        End If
        documento.LoadXml(resultado(0))
        documento.Save(vRutaXML)
        DescuentaTimbre(DatosEmpresa.idSYBERIA)
        Using cn As New SqlConnection(StringConection)
            cn.Open()
            Using cmd As New SqlCommand("Update Facturas Set CadenaOriginal = @CadenaOriginal, SelloDigital = @SelloDigital, UUID = @UUID, SelloSat = @SelloSAT, noCertificadoSAT = @NoCertificadoSAT, FechaTimbrado = @FechaTimbrado, RFC_PAC = @RFCPAC Where idFactura = @idFactura", cn)
                cmd.Parameters.AddWithValue("@CadenaOriginal", vCadena)
                cmd.Parameters.AddWithValue("@SelloDigital", vSello)
                cmd.Parameters.AddWithValue("@UUID", resultado(1))
                cmd.Parameters.AddWithValue("@SelloSAT", resultado(3))
                cmd.Parameters.AddWithValue("@NoCertificadoSAT", resultado(4))
                cmd.Parameters.AddWithValue("@FechaTimbrado", resultado(2))
                cmd.Parameters.AddWithValue("@RFCPAC", resultado(5))
                cmd.Parameters.AddWithValue("@idFactura", vidFactura)
                cmd.ExecuteNonQuery()
                cmd.Parameters.Clear()
                cmd.CommandText = "INSERT INTO MovimientosTimbres (idEmpresaTimbre, idFactura, UUID, Estatus) VALUES (@idEmpresaTimbre, @idFactura, @UUID, 'A')"
                cmd.Parameters.AddWithValue("@idEmpresaTimbre", vidEmpresaTimbre)
                cmd.Parameters.AddWithValue("@idFactura", vidFactura)
                cmd.Parameters.AddWithValue("@UUID", resultado(1))
                cmd.ExecuteNonQuery()
            End Using
        End Using
        frmPrincipal.Text = MensajeTimbresPrincipal(DatosEmpresa.esDEMO)
        Return True
    End Function
End Class
