Imports System.Data.SqlClient
Imports System.IO
Imports ClassDatos.datos
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine

''' <summary>
''' La carga de la pantalla de venta, las búsquedas de cliente y producto, los totales, la
''' limpieza y la impresión del ticket.
''' </summary>
Partial Public Class frmPuntodeVenta

    Dim DesdeTouch As Boolean
    Dim ObservacionesReceta As String = ""
    Dim TipoComprobante33 As String = "I"
    Dim mensajeMinimo As Boolean
    Dim esGas As Boolean
    Dim vPorcientoTC As Double
    ' Los dejan los diálogos que abre la venta (autorización, receta, similares, conversión).
    Public vAutorizadoPuntoVenta As Boolean
    Public vidDoctor As String = ""
    Public vNumeroReceta As String = ""
    Public idProductoSimilar As Integer
    Public vidCotiz As String = "0"
    Public vidCotizacionesFacturar As String = ""
    Public vidPedido As String = "0"
    Public vidPedidosFacturar As String = ""

    Private Sub frmPuntodeVenta_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ReDim arrDatosProducto(60)
        ReDim arrDatosCliente(32)
        txtidEmpresa.Text = DatosEmpresa.idEmpresa
        FillTipoDocumentoTicket(cbTipoDocumento)
        FillFormaPago33(cbFormaPago)
        FillMetodoPago33(cbMetodoPago)
        FillCondicionesPago(cbCondicionesPago)
        FillMonedas(cbMoneda)
        FillComisionista(cbComisionista)
        vPorcientoTC = Val(ContaConfiguracion.PorcientoComisionTC)
        esGas = fnVerificarSiEsGAS(DatosEmpresa.idEmpresa)
        txtPrecio.Enabled = DatosUsuario.PtoVentaPrecio
        txtPorcentajeDescuento.Enabled = DatosUsuario.PtoVentaDescuento
        txtDescuento.Enabled = DatosUsuario.PtoVentaDescuento
        lblPlacas.Visible = ContaConfiguracion.ModuloVehicular = "1"
        txtPlacas.Visible = lblPlacas.Visible
        lblFolioHolograma.Visible = lblPlacas.Visible
        txtFolioHolograma.Visible = lblPlacas.Visible
        lblFechaProximoPago.Visible = ContaConfiguracion.GYM = "1"
        txtFechaProximoPago.Visible = lblFechaProximoPago.Visible
        LimpiaTodo()
    End Sub

    ''' <summary>Deja la venta en blanco: el primer documento, el cliente de mostrador y la fecha de hoy.</summary>
    Public Sub LimpiaTodo()
        dgDetalle.Rows.Clear()
        dgClientes.Visible = False
        dgProductos.Visible = False
        dgProductoPresentacion.Visible = False
        For j As Integer = 0 To arrDatosCliente.Length - 1
            arrDatosCliente(j) = ""
        Next
        For Each vCaja As Control In New Control() {txtidFactura, txtFolio, txtSerie, txtCodigoCliente, txtDatosEnvio, txtRutaXML, txtFacturado, txtidTicketPendiente, txtFechaSat}
            vCaja.Text = ""
        Next
        lblNombreCliente.Text = ""
        lblEstatus.Text = ""
        lblSaldo.Text = ""
        txtDescuento.Text = "0"
        txtTipoCambio.Text = "1"
        txtFecha.Text = Format(Now, "dd/MM/yyyy")
        If cbTipoDocumento.Items.Count > 1 Then cbTipoDocumento.SelectedIndex = 1
        cbTipoDocumento_SelectedIndexChanged(cbTipoDocumento, EventArgs.Empty)
        If cbFormaPago.Items.Count > 1 Then cbFormaPago.SelectedValue = "01"
        If cbMetodoPago.Items.Count > 1 Then cbMetodoPago.SelectedIndex = 1
        If cbCondicionesPago.Items.Count > 1 Then cbCondicionesPago.SelectedIndex = 1
        vidCotiz = "0" : vidCotizacionesFacturar = ""
        vidPedido = "0" : vidPedidosFacturar = ""
        vidDoctor = "" : vNumeroReceta = "" : ObservacionesReceta = ""
        chkFacturar.Checked = False
        btnGuardar.Enabled = True
        LimpiaCamposDetalle()
        ' El cliente de mostrador (Predeterminados.idCliente) queda puesto para vender de inmediato.
        Dim vidCliente As String = CStr(fnValorPredeterminado("idCliente"))
        If vidCliente <> "" AndAlso vidCliente <> "0" Then
            arrDatosCliente = fnDatosCliente(vidCliente)
            txtCodigoCliente.Text = arrDatosCliente(4)
            dgClientes.Visible = False
        End If
        ActualizaTotal()
    End Sub

    ''' <summary>La serie activa del tipo de documento y el folio que tomará el siguiente ticket (EmpresaFolios).</summary>
    Private Sub cbTipoDocumento_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbTipoDocumento.SelectedIndexChanged
        If txtidFactura.Text <> "" OrElse cbTipoDocumento.SelectedValue Is Nothing OrElse TypeOf cbTipoDocumento.SelectedValue Is DataRowView Then Exit Sub
        Dim vFolios As DataTable = fnConsultaINV("Select top 1 isnull(Serie,'') as Serie, isnull(UltimoFolioUsado, isnull(FolioInicial,1) - 1) + 1 as Folio from EmpresaFolios " &
            "where idEmpresa = @idEmpresa and idTipoDocumento = @idTipoDocumento and isnull(Estatus,'A') = 'A'", "@idEmpresa", DatosEmpresa.idEmpresa, "@idTipoDocumento", Val(cbTipoDocumento.SelectedValue))
        txtSerie.Text = If(vFolios.Rows.Count > 0, vFolios.Rows(0)("Serie").ToString, "")
        txtFolio.Text = If(vFolios.Rows.Count > 0, vFolios.Rows(0)("Folio").ToString, "")
    End Sub

    ''' <summary>Lista para capturar: el foco en el producto.</summary>
    Public Sub PrepararCaptura()
        dgClientes.Visible = False
        dgProductos.Visible = False
        txtIdentificador.Focus()
    End Sub

    Private Function fnValorPredeterminado(ByVal vCampo As String) As Object
        Try
            Using cn As New SqlConnection(StringConection)
                Using cmd As New SqlCommand("Select top 1 " & vCampo & " from Predeterminados", cn)
                    cn.Open()
                    Return If(cmd.ExecuteScalar(), "")
                End Using
            End Using
        Catch ex As Exception
            Return ""
        End Try
    End Function

    Private Sub LimpiaCamposDetalle()
        txtIdentificador.Text = ""
        txtCantidad.Text = "1"
        txtPrecio.Text = "0"
        txtPorcentajeDescuento.Text = If(txtDescuento.Text = "", "0", txtDescuento.Text)
        txtIVA.Text = "0"
        txtIEPS.Text = "0"
        txtPorcientoIEPS.Text = "0"
        txtTara.Text = "0"
        txtPlacas.Text = ""
        txtFolioHolograma.Text = ""
        lblNombreProducto.Text = ""
        vTienePresentacion = 0
        For j As Integer = 0 To arrDatosProducto.Length - 1
            arrDatosProducto(j) = ""
        Next
        dgProductos.Visible = False
        dgProductoPresentacion.Visible = False
    End Sub

    ''' <summary>Suma los renglones del detalle en los totales del pie y escribe el total con letra.</summary>
    Public Sub ActualizaTotal()
        Dim SubTotalSinDesc, Descuento, SubTotalConDesc, IVA, IEPS, Total As Double
        For r As Integer = 0 To dgDetalle.Rows.Count - 1
            With dgDetalle.Rows(r)
                SubTotalSinDesc += Val(.Cells("clSubTotalSinDesc").Value)
                Descuento += Val(.Cells("clDescuento").Value)
                SubTotalConDesc += Val(.Cells("clSubTotalConDesc").Value)
                IVA += Val(.Cells("clIVA").Value)
                IEPS += Val(.Cells("clIEPS").Value)
                Total += Val(.Cells("clTotal").Value)
            End With
        Next
        txtSubTotalSinDesc.Text = Format(Math.Round(SubTotalSinDesc, 2), "c")
        txtTotalDescuento.Text = Format(Math.Round(Descuento, 2), "c")
        txtSubTotalConDesc.Text = Format(Math.Round(SubTotalConDesc, 2), "c")
        txtTotalIVA.Text = Format(Math.Round(IVA, 2), "c")
        txtTotalIEPS.Text = Format(Math.Round(IEPS, 2), "c")
        txtTotal.Text = Format(Math.Round(Total, 2), "c")
        lblCantidadProductos.Text = dgDetalle.Rows.Count & " artículos"
        Dim NumeroTextoOBJ As New Numalet
        NumeroTextoOBJ.MascaraSalidaDecimal = "00/100 M.N."
        NumeroTextoOBJ.SeparadorDecimalSalida = "PESOS "
        lblCantidadLetras.Text = NumeroTextoOBJ.ToCustomCardinal(Math.Round(Total, 2)).ToUpper
    End Sub

    ''' <summary>
    ''' Datos del producto en 61 posiciones; deja su nombre, precio con impuestos (de la lista del cliente),
    ''' IVA e IEPS en la captura.
    ''' </summary>
    Public Function fnDatosProducto(ByVal idProd As String) As String()
        Dim arrProd(60) As String
        For j As Integer = 0 To 60
            arrProd(j) = ""
        Next
        Using conn As New SqlConnection(StringConection)
            Try
                Using cmd As New SqlCommand
                    cmd.CommandText = "Select idProducto,P.idEmpresa,Identificador,Producto,isnull(Precio,0) as Precio,isnull(PrecioMayorista,0) as PrecioMayorista,isnull(P.Precio3,0) as Precio3,isnull(P.Precio4,0) as Precio4,isnull(P.Precio5,0) as Precio5,idTipoProducto,P.idUnidadMedida ,isnull(UM.CLaveUnidadMedida,'') + '|' + isnull(UM.UnidadMedida,'') as UnidadMedida ,isnull(Existencia,0) as Existencia, " _
                        & "isnull(IEPS,0) as IEPS, CASE WHEN AplicaIVA < 0 THEN 0 ELSE AplicaIva END as AplicaIVA, isnull(Modelo,'') as Modelo, " _
                        & "dbo.fnControlInventario(P.idProducto) as ControlaInventario, isnull(P.Maximo,0) as Maximo, isnull(P.Minimo,0) as Minimo, " _
                        & "dbo.fnPorImporte(P.idProducto) as PorImporte, dbo.fnProductoTienePaquete(idProducto) as TienePaquete, dbo.fnProductoTieneSerie(idProducto) as TieneSerie, " _
                        & "isnull(P.PorcientoIEPS,0) as PorcientoIEPS, dbo.fnProductoTieneLote(idProducto) as TieneLote, isnull(P.ClaveProdServ,'') as ClaveProdServ, " _
                        & "isnull(P.PorcentajeDescuento,0) as PorcentajeDescuento, CASE WHEN AplicaIVA < 0 THEN 1 ELSE 0 END as Exento, " _
                        & "(SELECT COUNT(*) FROM ProductosTallaColor PT WHERE PT.idProducto = P.idProducto) as TieneTalla, " _
                        & "isnull(P.PrecioCompra,0) as PrecioCompra, isnull(P.Precio6,0) as Precio6,isnull(P.Precio7,0) as Precio7,isnull(P.Precio8,0) as Precio8,isnull(P.Precio9,0) as Precio9, isnull(P.Precio10,0) as Precio10," _
                        & "isnull(P.Precio11,0) as Precio11,isnull(P.Precio12,0) as Precio12,isnull(P.Precio13,0) as Precio13, isnull(P.Precio14,0) as Precio14,isnull(P.Precio15,0) as Precio15,isnull(P.Precio16,0) as Precio16," _
                        & "isnull(P.Precio17,0) as Precio17, isnull(P.Precio18,0) as Precio18,isnull(P.Precio19,0) as Precio19,isnull(P.Precio20,0) as Precio20, isnull(P.TienePredial,0) as TienePredial, dbo.fnProductoTienePromocion(idProducto) as TienePromocion, " _
                        & "dbo.fnProductoTienePresentacion(idProducto) as TienePresentacion, isNull(P.Pedimento,'') as Pedimento " _
                        & " FROM Productos P Left outer join UnidadMedida UM On P.idUnidadMedida = UM.idUnidadMedida WHERE isNull(P.Estatus,'A') = 'A' and P.idEmpresa = @idEmpresa and "
                    cmd.CommandText &= "P.idProducto = @idProd"
                    cmd.Parameters.AddWithValue("@idProd", CInt(Val(idProd)))
                    cmd.Parameters.AddWithValue("@idEmpresa", DatosEmpresa.idEmpresa)
                    cmd.Connection = conn
                    conn.Open()
                    Using dr As SqlDataReader = cmd.ExecuteReader
                        If dr.Read() Then
                            arrProd(0) = dr("idProducto") : arrProd(1) = dr("idEmpresa") : arrProd(2) = dr("Identificador")
                            arrProd(3) = dr("Producto") : arrProd(4) = dr("Precio") : arrProd(5) = dr("idTipoProducto").ToString
                            arrProd(6) = dr("idUnidadMedida").ToString : arrProd(7) = dr("UnidadMedida") : arrProd(8) = dr("PrecioMayorista")
                            arrProd(9) = dr("Existencia") : arrProd(10) = dr("IEPS") : arrProd(11) = dr("AplicaIVA")
                            arrProd(12) = dr("Modelo") : arrProd(13) = dr("Precio3") : arrProd(14) = dr("Precio4")
                            arrProd(15) = dr("Precio5") : arrProd(16) = dr("ControlaInventario") : arrProd(17) = dr("Maximo")
                            arrProd(18) = dr("Minimo") : arrProd(19) = dr("PorImporte") : arrProd(20) = dr("TienePaquete")
                            arrProd(21) = dr("TieneSerie") : arrProd(22) = dr("PorcientoIEPS") : arrProd(23) = dr("TieneLote")
                            arrProd(24) = dr("ClaveProdServ") : arrProd(25) = dr("PorcentajeDescuento") : arrProd(26) = dr("Exento")
                            arrProd(27) = dr("TieneTalla") : arrProd(28) = dr("PrecioCompra")
                            For k As Integer = 6 To 20
                                arrProd(23 + k) = dr("Precio" & k)
                            Next
                            arrProd(44) = dr("TienePredial") : arrProd(45) = dr("TienePromocion") : arrProd(46) = dr("TienePresentacion")
                            arrProd(47) = "1" : arrProd(48) = dr("Pedimento") : arrProd(49) = dr("ClaveProdServ")
                        End If
                    End Using
                End Using
            Catch ex As Exception
                ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            End Try
        End Using
        If arrProd(0) = "" Then Return arrProd

        lblNombreProducto.Text = arrProd(3)
        If CDbl(arrProd(25)) <> 0 And CDbl(arrProd(25)) <= 100 Then
            txtPorcentajeDescuento.Text = arrProd(25)
        Else
            txtPorcentajeDescuento.Text = If(txtDescuento.Text = "", "0", txtDescuento.Text)
        End If
        ' La lista de precios del cliente (isMayorista) elige la columna: 0 Precio, 1 Mayorista,
        ' 2-4 Precio3-5, 5-19 Precio6-20.
        Dim vLista As Integer = CInt(Val(arrDatosCliente(20)))
        If chkMayorista.Checked And vLista = 0 Then vLista = 1
        Dim precioP As Double = CDbl(arrProd(4))
        Select Case vLista
            Case 1 : precioP = CDbl(arrProd(8))
            Case 2 To 4 : precioP = CDbl(arrProd(11 + vLista))
            Case 5 To 19 : precioP = CDbl(arrProd(24 + vLista))
        End Select
        precioP = fnPrecioConIVA(precioP, CDbl(DatosEmpresaImpuestos.IVA) * CInt(arrProd(11)) / 100, CDbl(arrProd(22)) / 100, "")
        txtPrecio.Text = precioP
        arrProd(4) = precioP
        txtIVA.Text = CDbl(DatosEmpresaImpuestos.IVA) * CInt(arrProd(11))
        txtIEPS.Text = arrProd(10)
        txtPorcientoIEPS.Text = arrProd(22)
        Return arrProd
    End Function

    ''' <summary>Precio con IVA e IEPS (tasas en fracción), redondeado a 2 decimales.</summary>
    Private Function fnPrecioConIVA(ByVal vPrecio As Double, ByVal vPorcientoIVA As Double, ByVal vPorcientoIEPS As Double, ByVal vMoneda As String) As Double
        Return Math.Round(vPrecio * (1 + vPorcientoIEPS) * (1 + vPorcientoIVA), 2)
    End Function

    ''' <summary>Datos del cliente en 33 posiciones (SPBuscarClienteXID); muestra su nombre, saldo y descuento.</summary>
    Public Function fnDatosCliente(ByVal idCli As String) As String()
        Dim arrCte(32) As String
        For j As Integer = 0 To 32
            arrCte(j) = ""
        Next
        Using conn As New SqlConnection(StringConection)
            Try
                Using cmd As New SqlCommand("SPBuscarClienteXID", conn)
                    cmd.CommandType = CommandType.StoredProcedure
                    cmd.Parameters.AddWithValue("@idCli", idCli)
                    conn.Open()
                    Using dr As SqlDataReader = cmd.ExecuteReader
                        If dr.Read() Then
                            Dim vCampos() As String = {"idCliente", "idEmpresa", "CodigoCliente", "Nombre", "RFC", "Calle", "NumeroExterior", "NumeroInterior", "Colonia", "Localidad", "Referencia", "Municipio", "Estado", "Pais", "CodigoPostal", "Contacto", "Telefonos", "email", "PaginaWeb", "DiasCredito", "isMayorista", "Saldo", "LimiteCredito", "PorcentajeDescuento", "ClaveEstado", "ClavePais", "", "idFormaPago", "idMetodoPago", "idCondicionesPago", "usoCFDi", "idComisionista", "idCanal"}
                            For j As Integer = 0 To 32
                                If vCampos(j) <> "" Then arrCte(j) = CStr(If(IsDBNull(dr(vCampos(j))), "", dr(vCampos(j))))
                            Next
                        End If
                    End Using
                End Using
            Catch ex As Exception
            End Try
        End Using
        If arrCte(0) <> "" Then
            lblNombreCliente.Text = arrCte(3)
            txtDescuento.Text = If(arrCte(23) = "", "0", arrCte(23))
            lblSaldo.Text = "Saldo: " & Format(Val(arrCte(21)), "c")
        End If
        Return arrCte
    End Function

    Private Function fnGetTipoComprobante(ByVal TipoDoc As Object) As String
        Using cn As New SqlConnection(StringConection)
            Using cmd As New SqlCommand("Select TipoComprobante From TipoDocumento Where idTipoDocumento = @TipoDoc", cn)
                cmd.Parameters.AddWithValue("@TipoDoc", Val(TipoDoc))
                cn.Open()
                Return CStr(If(cmd.ExecuteScalar(), "ingreso"))
            End Using
        End Using
    End Function

    Private Function ValidaCamposEncabezado() As Boolean
        If Not IsDate(txtFecha.Text) Then txtFecha.Text = Format(Now, "dd/MM/yyyy")
        If arrDatosCliente(0) = "" Then Return False
        If cbTipoDocumento.SelectedValue Is Nothing OrElse Val(cbTipoDocumento.SelectedValue) = 0 Then Return False
        If txtTipoCambio.Text = "" Then txtTipoCambio.Text = "1"
        Return True
    End Function

    Private Function ValidaCamposDetalle() As Boolean
        If arrDatosProducto(0) = "" Then
            ShowErrorMessage("Seleccione un producto.", DatosEmpresa.Nombre)
            txtIdentificador.Focus()
            Return False
        End If
        If Not IsNumeric(txtCantidad.Text) OrElse CDbl(txtCantidad.Text) <= 0 Then
            ShowErrorMessage("Teclee la cantidad.", DatosEmpresa.Nombre)
            txtCantidad.Focus()
            Return False
        End If
        If Not IsNumeric(txtPrecio.Text) OrElse Not IsNumeric(txtPorcentajeDescuento.Text) Then
            ShowErrorMessage("Precio y descuento deben ser números.", DatosEmpresa.Nombre)
            Return False
        End If
        If CDbl(txtPorcentajeDescuento.Text) < 0 Or CDbl(txtPorcentajeDescuento.Text) > 100 Then
            ShowErrorMessage("El porcentaje de descuento debe estar entre 0 y 100.", DatosEmpresa.Nombre)
            Return False
        End If
        Return True
    End Function

    Private Function DameExistencia(ByVal idProd As Double) As Double
        Using cn As New SqlConnection(StringConection)
            Using cmd As New SqlCommand("Select isnull(Existencia,0) from Productos Where idProducto = @idProducto", cn)
                cmd.Parameters.AddWithValue("@idProducto", CInt(idProd))
                cn.Open()
                Return CDbl(If(cmd.ExecuteScalar(), 0))
            End Using
        End Using
    End Function

    Private Sub ActualizaFacturaDetalle(ByVal vSentencia As String)
        EjecutarQuerySinResultados(vSentencia)
    End Sub

    Private Function fnSaldoCliente(ByVal idCli As String) As Double
        Using cn As New SqlConnection(StringConection)
            Using cmd As New SqlCommand("select isnull(sum(F.Total - dbo.fnFacturaTotalCobrado(F.idFactura)),0) from Facturas F, TipoDocumento TD Where F.idTipoDocumento = TD.idTipoDocumento and TD.TipoComprobante = 'ingreso' and F.Estatus = 'A' and F.idCliente = @idCliente", cn)
                cmd.Parameters.AddWithValue("@idCliente", idCli)
                cn.Open()
                Return CDbl(If(cmd.ExecuteScalar(), 0))
            End Using
        End Using
    End Function

    Private Function fnVerificaExistenciaPaquete(ByVal vidProducto As String, ByVal vCantidad As Double) As Boolean
        Using cn As New SqlConnection(StringConection)
            Using cmd As New SqlCommand("SELECT P.Producto, PP.Cantidad, isnull(P.Existencia,0) as Existencia FROM ProductoPaquete PP, Productos P WHERE PP.idProductoHijo = P.idProducto and PP.idProducto = @idProducto and dbo.fnControlInventario(P.idProducto) = 1", cn)
                cmd.Parameters.AddWithValue("@idProducto", vidProducto)
                cn.Open()
                Using dr As SqlDataReader = cmd.ExecuteReader()
                    While dr.Read()
                        If CDbl(dr("Existencia")) < CDbl(dr("Cantidad")) * vCantidad And ContaConfiguracion.PermiteVentaNegativos = 0 Then
                            ShowErrorMessage("No hay existencia suficiente de " & dr("Producto") & " para el paquete.", DatosEmpresa.Nombre)
                            Return False
                        End If
                    End While
                End Using
            End Using
        End Using
        Return True
    End Function

    ''' <summary>Si el producto se vende con receta médica (Productos.RequiereReceta).</summary>
    Private Function fnRequiereReceta(ByVal vidProducto As String) As Boolean
        Using cn As New SqlConnection(StringConection)
            Using cmd As New SqlCommand("Select isnull(RequiereReceta,0) from Productos where idProducto = @idProducto", cn)
                cmd.Parameters.AddWithValue("@idProducto", vidProducto)
                cn.Open()
                Return Val(If(cmd.ExecuteScalar(), 0)) = 1
            End Using
        End Using
    End Function

    ''' <summary>Si la familia (TipoProducto) tiene subfamilias.</summary>
    Private Function fnTieneSubFamilia(ByVal vidTipoProducto As Object) As Boolean
        Using cn As New SqlConnection(StringConection)
            Using cmd As New SqlCommand("Select count(*) from SubFamilia where idTipoProducto = @idTipoProducto", cn)
                cmd.Parameters.AddWithValue("@idTipoProducto", vidTipoProducto)
                cn.Open()
                Return CInt(cmd.ExecuteScalar()) > 0
            End Using
        End Using
    End Function

    ''' <summary>El siguiente número de pedido de la empresa (el mayor más uno).</summary>
    Private Function fnTraerNumeroPedidoCliente(ByVal vidEmpresa As String) As String
        Using cn As New SqlConnection(StringConection)
            Using cmd As New SqlCommand("Select isnull(max(idPedidoCliente),0) + 1 from PedidosCliente where idEmpresa = @idEmpresa", cn)
                cmd.Parameters.AddWithValue("@idEmpresa", vidEmpresa)
                cn.Open()
                Return CStr(cmd.ExecuteScalar())
            End Using
        End Using
    End Function

    Private Sub BuscarProductoPresentacion()
        Using cnn As New SqlConnection(StringConection)
            Try
                Dim Sql As String = "SELECT PP.idProductoPresentacion, PP.idProducto, PP.idProductoHijo, P.Producto as Descripcion, P.Precio as PrecioSinImpuestos, " &
                    "isnull(P.PrecioConIva, P.Precio) as PrecioConImpuestos, PP.FactorExistencia, P.idUnidadMedida, isnull(UM.CLaveUnidadMedida,'') + ' | ' + isnull(UM.UnidadMedida,'') as UnidadMedida, " &
                    "P.CodigoDeBarras, PP.CantidadUnidadesIncluidas, P.Identificador FROM ProductoPresentacion PP Inner join Productos P On P.idProducto = PP.idProductoHijo " &
                    "Left Join UnidadMedida UM On P.idUnidadMedida = UM.idUnidadMedida Where PP.idProducto = @idProducto ORDER BY FactorExistencia desc"
                dgProductoPresentacion.DataSource = fnConsultaINV(Sql, "@idProducto", CInt(Val(arrDatosProducto(0))))
                dgProductoPresentacion.Columns("idProducto").Visible = False
                dgProductoPresentacion.Columns("idProductoHijo").Visible = False
                dgProductoPresentacion.Columns("idProductoPresentacion").Visible = False
                dgProductoPresentacion.Columns("idUnidadMedida").Visible = False
            Catch ex As Exception
                ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

    Private Sub BuscarProductos()
        Using SqlCon As New SqlConnection(StringConection)
            Try
                Dim lsSql As String = "SELECT P.idProducto, P.Identificador, P.Producto, isnull(Modelo,'') as Modelo, P.Precio, isnull(P.Existencia,0) as Existencia " &
                    "FROM Productos P Where isNull(P.Estatus,'A') = 'A' and P.idEmpresa = @idEmpresa and (P.Identificador like @Texto or " &
                    fnDameFiltroBusquedaNombreProducto(txtIdentificador.Text) & " or P.CodigoDeBarras like @Texto or Modelo like @Texto) ORDER BY Producto"
                dgProductos.DataSource = fnConsultaINV(lsSql, "@idEmpresa", DatosEmpresa.idEmpresa, "@Texto", "%" & txtIdentificador.Text.Trim & "%")
                dgProductos.Columns("idProducto").Visible = False
                dgProductos.Columns("Producto").Width = 400
            Catch ex As Exception
                ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

    Private Sub BuscarClientes()
        Using cnn As New SqlConnection(StringConection)
            Try
                Dim sCmm As String = "SELECT idCliente, RFC, C.Nombre, Calle, Colonia, Municipio, isnull(C.idComisionista,0) as idComisionista " &
                    "FROM Cliente C Where C.idEmpresa = @idEmpresa and (RFC like @Texto or " & fnDameFiltroBusquedaNombreCliente(txtCodigoCliente.Text) &
                    " or C.CodigoCliente like @Texto) ORDER BY C.Nombre"
                dgClientes.DataSource = fnConsultaINV(sCmm, "@idEmpresa", DatosEmpresa.idEmpresa, "@Texto", "%" & txtCodigoCliente.Text.Trim & "%")
                dgClientes.Columns("idComisionista").Visible = False
                dgClientes.Columns("idCliente").Visible = False
                dgClientes.Columns("Nombre").Width = 400
            Catch ex As Exception
                ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

#Region "Captura"
    Private Sub txtCodigoCliente_TextChanged(sender As Object, e As EventArgs) Handles txtCodigoCliente.TextChanged
        If txtCodigoCliente.Focused And txtCodigoCliente.Text.Length > 0 Then
            dgClientes.Visible = True
            BuscarClientes()
        Else
            dgClientes.Visible = False
        End If
    End Sub

    Private Sub txtCodigoCliente_Enter(sender As Object, e As EventArgs) Handles txtCodigoCliente.Enter
        dgProductos.Visible = False
        txtCodigoCliente.SelectAll()
    End Sub

    Private Sub txtCodigoCliente_MouseEnter(sender As Object, e As EventArgs) Handles txtCodigoCliente.MouseEnter
        If arrDatosCliente Is Nothing OrElse arrDatosCliente(0) = "" Then
            ToolTip1.SetToolTip(txtCodigoCliente, "Teclee RFC o nombre del cliente.")
        Else
            ToolTip1.SetToolTip(txtCodigoCliente, arrDatosCliente(3) & vbCr & arrDatosCliente(4) & vbCr & arrDatosCliente(5) & " " & arrDatosCliente(6) & vbCr & arrDatosCliente(8))
        End If
    End Sub

    Private Sub btnBuscarCliente_Click(sender As Object, e As EventArgs) Handles btnBuscarCliente.Click
        Dim frm As New frmClientes
        frm.StartPosition = FormStartPosition.CenterScreen
        frm.txtRFC.Text = txtCodigoCliente.Text
        frm.ShowDialog()
        If frm.txtidCliente.Text <> "" Then
            arrDatosCliente = fnDatosCliente(frm.txtidCliente.Text)
            txtCodigoCliente.Text = arrDatosCliente(4)
            dgClientes.Visible = False
        End If
        txtIdentificador.Focus()
    End Sub

    Private Sub txtIdentificador_TextChanged(sender As Object, e As EventArgs) Handles txtIdentificador.TextChanged
        If txtIdentificador.Focused And txtIdentificador.Text.Length > CInt(Val(ContaConfiguracion.CantidadCaracteresBusqueda)) Then
            dgProductos.Visible = True
            BuscarProductos()
        Else
            dgProductos.Visible = False
        End If
    End Sub

    Private Sub txtIdentificador_Enter(sender As Object, e As EventArgs) Handles txtIdentificador.Enter
        dgClientes.Visible = False
        txtIdentificador.SelectAll()
    End Sub

    ''' <summary>Enter busca el código (identificador o código de barras); si no hay uno exacto, pasa a la lista.</summary>
    Private Sub txtIdentificador_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtIdentificador.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            e.Handled = True
            If txtIdentificador.Text.Trim = "" Then Exit Sub
            DesdeIdentificador = True
            Dim vidProducto As Object = fnEjecutaINV("Select top 1 idProducto from Productos where idEmpresa = @idEmpresa and isnull(Estatus,'A') = 'A' and (Identificador = @Codigo or CodigoDeBarras = @Codigo)",
                                                     "@idEmpresa", DatosEmpresa.idEmpresa, "@Codigo", txtIdentificador.Text.Trim)
            arrDatosProducto = fnDatosProducto(If(vidProducto, 0).ToString)
            If arrDatosProducto(0) <> "" Then
                dgProductos.Visible = False
                If CInt(Val(arrDatosProducto(46))) > 0 Then
                    dgProductoPresentacion.Visible = True
                    BuscarProductoPresentacion()
                    dgProductoPresentacion.Focus()
                Else
                    DesdeIdentificador = False
                    txtCantidad.Focus()
                End If
            Else
                DesdeIdentificador = False
                If dgProductos.Visible And dgProductos.RowCount > 0 Then dgProductos.Focus()
            End If
        End If
    End Sub

    Private Sub btnBuscarProducto_Click(sender As Object, e As EventArgs) Handles btnBuscarProducto.Click
        dgProductos.Visible = True
        BuscarProductos()
        If dgProductos.RowCount > 0 Then dgProductos.Focus()
    End Sub

    Private Sub txtCantidad_Enter(sender As Object, e As EventArgs) Handles txtCantidad.Enter
        dgProductos.Visible = False
        txtCantidad.SelectAll()
    End Sub

    Private Sub txtCantidad_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtCantidad.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            e.Handled = True
            btnAgregar.PerformClick()
        Else
            NumConFracPositivos(sender, e)
        End If
    End Sub

    Private Sub txtIEPS_Enter(sender As Object, e As EventArgs) Handles txtIEPS.Enter
        txtIEPS.SelectAll()
    End Sub

    Private Sub txtIEPS_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtIEPS.KeyPress
        NumConFracPositivos(sender, e)
    End Sub

    Private Sub txtPorcentajeDescuento_Enter(sender As Object, e As EventArgs) Handles txtPorcentajeDescuento.Enter
        txtPorcentajeDescuento.SelectAll()
    End Sub

    Private Sub btnLimpiar_Click(sender As Object, e As EventArgs) Handles btnLimpiar.Click
        LimpiaTodo()
        txtIdentificador.Focus()
    End Sub

    ''' <summary>Cancela el ticket que está en pantalla (guardado), devolviendo su existencia.</summary>
    Private Sub btnEliminar_Click(sender As Object, e As EventArgs) Handles btnEliminar.Click
        If txtidFactura.Text = "" Then
            ShowErrorMessage("Busque el ticket que desea cancelar.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        CancelacionTicket()
    End Sub
#End Region

#Region "Impresión"
    ''' <summary>Los renglones del ticket (SPFactura) en el reporte de ticket.</summary>
    Private Function fnReporteTicket(ByVal vidFactura As Integer) As ReportDocument
        Dim dsTicket As New DataSet
        Dim vParam(0) As SqlParameter
        vParam(0) = New SqlParameter("@idFactura", SqlDbType.Int)
        vParam(0).Value = vidFactura
        Using cn As New SqlConnection(StringConection)
            ClassDatos.SqlHelper.FillDataset(cn, CommandType.StoredProcedure, "SPFactura", dsTicket, New String() {"tbl"}, vParam)
        End Using
        Dim vReporte As New crTicket_Factura_SyviLin2017
        vReporte.SetDataSource(dsTicket.Tables("tbl"))
        Return vReporte
    End Function

    ''' <summary>Deja el ticket en PDF junto a la ruta del documento e imprime las copias configuradas.</summary>
    Private Sub ImprimirTicket()
        If Val(txtidFactura.Text) = 0 Then Exit Sub
        Try
            Dim vReporte As ReportDocument = fnReporteTicket(CInt(Val(txtidFactura.Text)))
            If txtRutaXML.Text <> "" Then
                Directory.CreateDirectory(Path.GetDirectoryName(txtRutaXML.Text))
                Dim vDestino As New DiskFileDestinationOptions
                vDestino.DiskFileName = Path.ChangeExtension(txtRutaXML.Text, "pdf")
                With vReporte.ExportOptions
                    .DestinationOptions = vDestino
                    .ExportDestinationType = ExportDestinationType.DiskFile
                    .ExportFormatType = ExportFormatType.PortableDocFormat
                End With
                vReporte.Export()
            End If
            vReporte.PrintToPrinter(Math.Max(1, CInt(Val(ContaConfiguracion.CantidadCopiasTicket))), False, 0, 0)
        Catch ex As Exception
            ShowErrorMessage("No se pudo imprimir el ticket: " & ex.Message, DatosEmpresa.Nombre)
        End Try
    End Sub

    ''' <summary>La lista de surtido: los mismos renglones del ticket, una copia.</summary>
    Private Sub ImprimirSurtido()
        Try
            fnReporteTicket(CInt(Val(txtidFactura.Text))).PrintToPrinter(1, False, 0, 0)
        Catch ex As Exception
            ShowErrorMessage("No se pudo imprimir el surtido: " & ex.Message, DatosEmpresa.Nombre)
        End Try
    End Sub

    ''' <summary>La copia adicional del ticket para esa empresa.</summary>
    Private Sub ImprimirSagitario()
        ImprimirSurtido()
    End Sub

    Private Sub ImprimirPedido(ByVal vidPedido As Integer)
        Dim frm As New frmImprimirPedidoCliente(vidPedido, "")
        frm.StartPosition = FormStartPosition.CenterScreen
        frm.ShowDialog()
    End Sub
#End Region

End Class
