Imports System.Data.SqlClient
Imports ClassDatos

Partial Public Class frmPedidosCliente
    Inherits Telerik.WinControls.UI.ShapedForm

    ''' <summary>The quotes converted into this order, as "(id,id,)"; empty when it comes from none.</summary>
    Public vidCotizacionesFacturar As String = ""
    ''' <summary>Almacén del usuario; 0 busca en todos los almacenes.</summary>
    Private idAlmacenUsuario As Integer = 0

    Private Sub frmPedidosCliente_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txtPorcentajeDescuento.Enabled = DatosUsuario.PtoVentaDescuento
        txtDescuento.Enabled = DatosUsuario.PtoVentaDescuento
        If DatosEmpresaImpuestos.IVA = "" Then fnCargarDatosEmpresaImpuestos(DatosEmpresa.idEmpresa)
        FillComisionista(cbComisionista)
        LimpiaTodo()
        cbComisionista.SelectedValue = Val(DatosUsuario.idVendedor)
        btnBuscarCliente.Focus()
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    ''' <summary>The next order number: the user's own folio when orders are numbered per user, else the company's highest plus one.</summary>
    Private Function fnTraerNumeroPedidoCliente(ByVal idEmp As String) As Integer
        Using cnn As New SqlConnection(StringConection)
            cnn.Open()
            If ContaConfiguracion.FolioPedidoPorUsuario = "1" Then
                Using cmd As New SqlCommand("SELECT ISNULL(MAX(Folio),0) + 1 FROM SerieFolioPedido WHERE idUsuario = @idUsuario", cnn)
                    cmd.Parameters.AddWithValue("@idUsuario", idUsuario)
                    Return CInt(cmd.ExecuteScalar())
                End Using
            End If
            Using cmd As New SqlCommand("SELECT ISNULL(MAX(NumeroPedidoCliente),0) + 1 FROM PedidosCliente WHERE idEmpresa = @idEmpresa", cnn)
                cmd.Parameters.AddWithValue("@idEmpresa", Val(idEmp))
                Return CInt(cmd.ExecuteScalar())
            End Using
        End Using
    End Function

    Private Sub txtCodigoCliente_MouseEnter(sender As Object, e As EventArgs) Handles txtCodigoCliente.MouseEnter
        If String.IsNullOrEmpty(txtCodigoCliente.Text) Then
            ToolTip1.SetToolTip(txtCodigoCliente, "Teclee RFC del cliente.")
        Else
            ToolTip1.SetToolTip(txtCodigoCliente, "Nombre    : " & arrDatosCliente(3) & vbCr & "RFC       : " & arrDatosCliente(4) & vbCr & "Calle     : " & arrDatosCliente(5) & vbCr &
                                "Colonia   : " & arrDatosCliente(8) & vbCr & "Municipio : " & arrDatosCliente(11) & vbCr & "Estado    : " & arrDatosCliente(12))
        End If
    End Sub

    Private Sub btnBuscarCliente_Click(sender As Object, e As EventArgs) Handles btnBuscarCliente.Click
        Dim frm As New frmClientes
        frm.StartPosition = FormStartPosition.CenterScreen
        frm.txtRFC.Text = txtCodigoCliente.Text
        frm.ShowDialog()
        txtCodigoCliente.Text = frm.txtRFC.Text
        arrDatosCliente = fnDatosCliente(frm.txtidCliente.Text)
        dgClientes.Visible = False
        txtObservaciones.Focus()
    End Sub

    Private Sub btnBuscarProducto_Click(sender As Object, e As EventArgs) Handles btnBuscarProducto.Click
        If Not ValidaCamposEncabezado() Then
            datos.ShowErrorMessage("Información incompleta en los datos del pedido.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        Dim vf As New frmProductos
        vf.StartPosition = FormStartPosition.CenterScreen
        vf.ShowDialog()
        txtIdentificador.Text = vf.txtIdentificador.Text
        txtIdentificador.Focus()
    End Sub

    ''' <summary>
    ''' The customer's data (the layout of the quote form's: 0 id, 3 name, 4 RFC, 5-14 address, 17
    ''' mail, 20 price list, 23 discount, 31 sales agent, 32 channel); a found customer shows its
    ''' name, discount and sales agent.
    ''' </summary>
    Public Function fnDatosCliente(ByVal idCli As String) As String()
        Dim arrCte(32) As String
        For j As Integer = 0 To 32
            arrCte(j) = ""
        Next
        If Val(idCli) = 0 Then Return arrCte
        Dim campos() As String = {"idCliente", "idEmpresa", "CodigoCliente", "Nombre", "RFC", "Calle", "NumeroExterior", "NumeroInterior", "Colonia", "Localidad", "Referencia", "Municipio", "Estado",
                                  "Pais", "CodigoPostal", "Contacto", "Telefonos", "email", "PaginaWeb", "NumCtaPago", "isMayorista", "Saldo", "LimiteCredito", "PorcentajeDescuento", "ClaveEstado", "ClavePais",
                                  "", "idFormaPago", "idMetodoPago", "idCondicionesPago", "usoCFDi", "idComisionista", "idCanal"}
        Using conn As New SqlConnection(StringConection)
            Using cmd As New SqlCommand("SPBuscarClienteXID", conn)
                cmd.CommandType = CommandType.StoredProcedure
                cmd.Parameters.AddWithValue("@idCli", Val(idCli))
                conn.Open()
                Using dr As SqlDataReader = cmd.ExecuteReader
                    If dr.Read Then
                        For j As Integer = 0 To 32
                            If campos(j) <> "" AndAlso Not IsDBNull(dr(campos(j))) Then arrCte(j) = CStr(dr(campos(j)))
                        Next
                        txtNombreCliente.Text = arrCte(3)
                        txtDescuento.Text = If(arrCte(23) = "", "0", arrCte(23))
                        If Val(arrCte(31)) <> 0 Then cbComisionista.SelectedValue = CInt(Val(arrCte(31)))
                    End If
                End Using
            End Using
        End Using
        Return arrCte
    End Function

    ''' <summary>
    ''' The product's data (the layout of the quote form's: 0 id, 2 identifier, 3 name, 4 price for
    ''' the customer, 7 unit, 8 and 13-15, 29-43 price lists, 10 IEPS, 11 applies IVA, 20 bundle, 21
    ''' series, 22 IEPS percentage, 25 discount, 26 exempt, 45 promotion); a found product fills the
    ''' entry fields with its name, the price of the customer's list, IVA and IEPS.
    ''' </summary>
    Private Function fnDatosProducto(ByVal idProd As Integer) As String()
        Dim arrProd(60) As String
        For j As Integer = 0 To 60
            arrProd(j) = ""
        Next
        Dim campos As New Dictionary(Of Integer, String) From {{0, "idProducto"}, {1, "idEmpresa"}, {2, "Identificador"}, {3, "Producto"}, {4, "Precio"}, {5, "idTipoProducto"}, {6, "idUnidadMedida"},
            {7, "UnidadMedida"}, {8, "PrecioMayorista"}, {9, "Existencia"}, {10, "IEPS"}, {11, "AplicaIVA"}, {12, "Modelo"}, {13, "Precio3"}, {14, "Precio4"}, {15, "Precio5"}, {16, "PrecioCompra"},
            {20, "TienePaquete"}, {21, "TieneSerie"}, {22, "PorcientoIEPS"}, {25, "PorcentajeDescuento"}, {26, "Exento"}, {28, "PrecioCompra"}, {45, "TienePromocion"}}
        For k As Integer = 6 To 20
            campos.Add(23 + k, "Precio" & k)
        Next
        Using conn As New SqlConnection(StringConection)
            Dim sql As String = "SELECT P.idProducto, P.idEmpresa, P.Identificador, P.Producto, ISNULL(P.Precio,0) AS Precio, P.idTipoProducto, P.idUnidadMedida, ISNULL(UM.UnidadMedida,'') AS UnidadMedida, " &
                "ISNULL(P.PrecioMayorista,0) AS PrecioMayorista, ISNULL(P.Existencia,0) AS Existencia, ISNULL(P.IEPS,0) AS IEPS, CASE WHEN P.AplicaIVA < 0 THEN 0 ELSE ISNULL(P.AplicaIVA,0) END AS AplicaIVA, " &
                "ISNULL(P.Modelo,'') AS Modelo, ISNULL(P.PrecioCompra,0) AS PrecioCompra, dbo.fnProductoTienePaquete(P.idProducto) AS TienePaquete, dbo.fnProductoTieneSerie(P.idProducto) AS TieneSerie, " &
                "ISNULL(P.PorcientoIEPS,0) AS PorcientoIEPS, ISNULL(P.PorcentajeDescuento,0) AS PorcentajeDescuento, CASE WHEN P.AplicaIVA < 0 THEN 1 ELSE 0 END AS Exento, " &
                "dbo.fnProductoTienePromocion(P.idProducto) AS TienePromocion"
            For k As Integer = 3 To 20
                sql &= ", ISNULL(P.Precio" & k & ",0) AS Precio" & k
            Next
            sql &= " FROM Productos P LEFT JOIN UnidadMedida UM ON UM.idUnidadMedida = P.idUnidadMedida WHERE P.idProducto = @idProd AND ISNULL(P.Estatus,'A') = 'A' " &
                   "AND (ISNULL(P.idAlmacen,0) = @idAlmacen OR @idAlmacen = 0)"
            Using cmd As New SqlCommand(sql, conn)
                cmd.Parameters.AddWithValue("@idProd", idProd)
                cmd.Parameters.AddWithValue("@idAlmacen", idAlmacenUsuario)
                conn.Open()
                Using dr As SqlDataReader = cmd.ExecuteReader
                    If Not dr.Read Then Return arrProd
                    For Each c As KeyValuePair(Of Integer, String) In campos
                        arrProd(c.Key) = If(IsDBNull(dr(c.Value)), "", CStr(dr(c.Value)))
                    Next
                End Using
            End Using
        End Using
        txtNombreProducto.Text = arrProd(3)
        ' A product discount of 0 or above 100 takes the customer's.
        txtPorcentajeDescuento.Text = If(CDbl(arrProd(25)) <> 0 AndAlso CDbl(arrProd(25)) <= 100, arrProd(25), txtDescuento.Text)
        ' The customer's price list: 0 Precio, 1 PrecioMayorista, 2-4 Precio3-5, 5-19 Precio6-20.
        Dim Lista As Integer = CInt(Val(arrDatosCliente(20)))
        Dim precioP As Double = CDbl(arrProd(Choose(Math.Min(Lista, 5) + 1, 4, 8, 13, 14, 15, 0)))
        If Lista >= 5 AndAlso Lista <= 19 Then precioP = CDbl(arrProd(24 + Lista))
        Dim TasaIVA As Double = (CDbl(DatosEmpresaImpuestos.IVA) * CInt(arrProd(11))) / 100
        If ContaConfiguracion.MostrarPreciosConImpuestos = "1" Then
            precioP = Math.Round(precioP + precioP * TasaIVA + CDbl(arrProd(10)) * (1 + TasaIVA), 2)
        End If
        txtPrecio.Text = precioP
        arrProd(4) = precioP
        txtIVA.Text = CDbl(DatosEmpresaImpuestos.IVA) * CInt(arrProd(11))
        txtIEPS.Text = arrProd(10)
        txtPorcientoIEPS.Text = arrProd(22)
        Return arrProd
    End Function

    Private Function ValidaCamposEncabezado() As Boolean
        Return Not (arrDatosCliente(0) = "" Or String.IsNullOrEmpty(txtCodigoCliente.Text) Or String.IsNullOrEmpty(txtDescuento.Text))
    End Function

    Private Function ValidaCamposDetalle() As Boolean
        Return Not (arrDatosProducto(0) = "" Or Val(txtCantidad.Text) = 0 Or Val(txtPrecio.Text) = 0 Or String.IsNullOrEmpty(txtPorcentajeDescuento.Text))
    End Function

    Private Sub LimpiaCamposDetalle()
        txtIdentificador.Text = ""
        txtNombreProducto.Text = ""
        txtCantidad.Text = "0"
        txtPrecio.Text = "0"
        txtIEPS.Text = "0"
        txtPorcentajeDescuento.Text = "0"
        txtPorcientoIEPS.Text = "0"
        For i As Integer = 0 To 24
            arrDatosProducto(i) = ""
        Next
    End Sub

    ''' <summary>Enter in a line field adds the line.</summary>
    Private Sub Detalles_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtCantidad.KeyPress, txtPrecio.KeyPress, txtPorcentajeDescuento.KeyPress, txtIVA.KeyPress
        NumConFracTextBox(sender, e)
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then btnAgregar.PerformClick()
    End Sub

    ''' <summary>
    ''' Adds one order line from the entry fields, with the taxes worked out as in the quote form:
    ''' the typed price includes IVA and IEPS when the configuration shows prices with taxes, else
    ''' it is net. A bundle also adds its components, with no amounts.
    ''' </summary>
    Private Sub btnAgregar_Click(sender As Object, e As EventArgs) Handles btnAgregar.Click
        If Val(txtCantidad.Text) = 0 Then
            datos.ShowErrorMessage("El valor de cantidad no puede ser ceros", DatosEmpresa.Nombre)
            Exit Sub
        End If
        If Not ValidaCamposDetalle() Then
            datos.ShowErrorMessage("Información incompleta en los datos del producto.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        Dim porcent As Double = CDbl(txtPorcentajeDescuento.Text) / 100
        Dim cantidad As Double = CDbl(txtCantidad.Text)
        Dim pIeps As Double = Math.Round(CDbl(txtPorcientoIEPS.Text) / 100, 6)
        Dim pIva As Double = Math.Round(CDbl(txtIVA.Text) / 100, 6)
        Dim factor As Double = 1 + pIeps + pIva + pIva * pIeps
        Dim pPrecio As Double = Math.Round(CDbl(txtPrecio.Text), 6)
        Dim precioConImpuestos As Double = If(ContaConfiguracion.MostrarPreciosConImpuestos = "1", pPrecio, Math.Round(pPrecio * factor, 6))
        Dim precioNeto As Double = If(ContaConfiguracion.MostrarPreciosConImpuestos = "1", Math.Round(pPrecio / factor, 6), pPrecio)
        Dim stsd As Double = Math.Round(cantidad * precioConImpuestos / factor, 2)
        Dim st As Double = cantidad * Math.Round(precioConImpuestos - precioConImpuestos * porcent, 6) / factor
        Dim ieps As Double = st * pIeps
        Dim iva As Double = st * pIva + ieps * pIva
        AgregarRenglon(arrDatosProducto(0), arrDatosProducto(2), arrDatosProducto(3), cantidad, precioNeto, porcent, Math.Round(stsd - st, 2), Math.Round(iva, 2), Math.Round(st, 2),
                       Math.Round(st, 2) + Math.Round(iva, 2) + Math.Round(ieps, 2), arrDatosProducto(7), "", pIva, pIeps, Math.Round(ieps, 2), arrDatosProducto(26), precioConImpuestos, stsd, 0)
        If Val(arrDatosProducto(20)) > 0 Then AgregaDetallePaquete(arrDatosProducto(0), cantidad)
        ActualizaTotal()
        LimpiaCamposDetalle()
        txtIdentificador.Focus()
    End Sub

    Private Sub AgregarRenglon(ByVal idProducto As Object, ByVal Identificador As Object, ByVal Producto As Object, ByVal Cantidad As Object, ByVal PrecioInicial As Object,
                               ByVal PorcentajeDescuento As Object, ByVal Descuento As Object, ByVal IVA As Object, ByVal SubTotalConDesc As Object, ByVal Total As Object,
                               ByVal UnidadMedida As Object, ByVal Observaciones As Object, ByVal PorcientoIVA As Object, ByVal PorcientoIEPS As Object, ByVal IEPS As Object,
                               ByVal Exento As Object, ByVal PrecioFinal As Object, ByVal SubTotalSinDesc As Object, ByVal esPaquete As Object)
        Dim r As DataGridViewRow = dgDetalle.Rows(dgDetalle.Rows.Add())
        Dim valores() As Object = {idProducto, Identificador, Producto, Cantidad, PrecioInicial, PorcentajeDescuento, Descuento, IVA, SubTotalConDesc, Total, UnidadMedida, Observaciones,
                                   PorcientoIVA, PorcientoIEPS, IEPS, If(Exento Is Nothing OrElse CStr(Exento) = "", 0, Exento), PrecioFinal, SubTotalSinDesc, esPaquete, ""}
        Dim columnas() As String = {"clidProducto", "clIdentificador", "clProducto", "clCantidad", "clPrecioInicial", "clPorcentajeDescuento", "clDescuento", "clIVA", "clSubTotalConDesc", "clTotal",
                                    "clUnidadMedida", "clObservaciones", "clPorcientoIVA", "clPorcientoIEPS", "clIEPS", "clExento", "clPrecioFinal", "clSubTotalSinDesc", "clesPaquete", "clidProductoSeries"}
        For i As Integer = 0 To columnas.Length - 1
            r.Cells(columnas(i)).Value = valores(i)
        Next
    End Sub

    Private Sub AgregaDetallePaquete(ByVal vidProducto As String, ByVal vcantidad As Double)
        Dim hijos As New List(Of KeyValuePair(Of Integer, Double))
        Using cn As New SqlConnection(StringConection)
            Using cmd As New SqlCommand("SELECT idProductoHijo, Cantidad FROM ProductoPaquete WHERE idProducto = @idProducto", cn)
                cmd.Parameters.AddWithValue("@idProducto", Val(vidProducto))
                cn.Open()
                Using dr As SqlDataReader = cmd.ExecuteReader
                    While dr.Read
                        hijos.Add(New KeyValuePair(Of Integer, Double)(CInt(dr("idProductoHijo")), CDbl(dr("Cantidad"))))
                    End While
                End Using
            End Using
        End Using
        For Each h As KeyValuePair(Of Integer, Double) In hijos
            arrDatosProducto = fnDatosProducto(h.Key)
            AgregarRenglon(arrDatosProducto(0), arrDatosProducto(2), arrDatosProducto(3), h.Value * vcantidad, 0, 0, 0, 0, 0, 0, arrDatosProducto(7), "", 0, 0, 0, arrDatosProducto(26), 0, 0, 1)
        Next
    End Sub

    ''' <summary>Sums the lines into the order's totals and writes the total in words.</summary>
    Public Sub ActualizaTotal()
        Dim STotal, Descuento, SubTotalConDesc, IVA, Total, TotalIEPS As Double
        For Each r As DataGridViewRow In dgDetalle.Rows
            TotalIEPS += Val(CStr(r.Cells("clIEPS").Value))
            STotal += Val(CStr(r.Cells("clSubTotalSinDesc").Value))
            Descuento += Val(CStr(r.Cells("clDescuento").Value))
            SubTotalConDesc += Val(CStr(r.Cells("clSubTotalConDesc").Value))
            IVA += Val(CStr(r.Cells("clIVA").Value))
            Total += Val(CStr(r.Cells("clTotal").Value))
        Next
        txtSubTotalSinDesc.Text = Format(Math.Round(STotal, 6), "c")
        txtTotalDescuento.Text = Format(Math.Round(Descuento, 6), "c")
        txtSubTotalConDesc.Text = Format(Math.Round(SubTotalConDesc, 6), "c")
        txtTotalIVA.Text = Format(Math.Round(IVA, 6), "c")
        txtTotalIEPS.Text = Format(Math.Round(TotalIEPS, 6), "c")
        txtTotal.Text = Format(Math.Round(Total, 2), "c")
        Dim convertidor As New Numalet
        convertidor.MascaraSalidaDecimal = "00/100 M.N."
        convertidor.SeparadorDecimalSalida = "PESOS "
        lblCantidadLetras.Text = convertidor.ToCustomCardinal(Math.Round(Total, 2)).ToUpper
    End Sub

    ''' <summary>Eliminar removes the line; the series button picks the serial numbers of a product with series.</summary>
    Private Sub dgDetalle_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgDetalle.CellContentClick
        If e.RowIndex < 0 Then Exit Sub
        If dgDetalle.Columns(e.ColumnIndex).Name = "Eliminar" Then
            dgDetalle.Rows.RemoveAt(e.RowIndex)
            ActualizaTotal()
        ElseIf dgDetalle.Columns(e.ColumnIndex).Name = "clBtnSeries" Then
            Dim r As DataGridViewRow = dgDetalle.Rows(e.RowIndex)
            Dim frm As New frmPedidosClienteDetalleSerie(CInt(r.Cells("clidProducto").Value), CStr(r.Cells("clCantidad").Value), e.RowIndex, CStr(r.Cells("clidProductoSeries").Value))
            frm.StartPosition = FormStartPosition.CenterScreen
            frm.ShowDialog()
        End If
    End Sub

    Private Sub Grid_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles dgDetalle.MouseDown
        rowIndexFromMouseDown = dgDetalle.HitTest(e.X, e.Y).RowIndex
        If rowIndexFromMouseDown <> -1 Then
            Dim dragSize As Size = SystemInformation.DragSize
            dragBoxFromMouseDown = New Rectangle(New Point(e.X - (dragSize.Width \ 2), e.Y - (dragSize.Height \ 2)), dragSize)
        Else
            dragBoxFromMouseDown = Rectangle.Empty
        End If
    End Sub

    ''' <summary>Loads the stored lines of an order with their saved amounts.</summary>
    Public Sub BuscarDetallesPedidoCliente(ByVal idPedido As Integer)
        dgDetalle.Rows.Clear()
        Using cn As New SqlConnection(StringConection)
            Using cmd As New SqlCommand("SELECT D.*, ISNULL(P.Identificador,'') AS Identificador, ISNULL(P.Producto,'') AS Producto, ISNULL(UM.UnidadMedida,'') AS UnidadMedida FROM PedidosClienteDetalle D " &
                    "LEFT JOIN Productos P ON P.idProducto = D.idProducto LEFT JOIN UnidadMedida UM ON UM.idUnidadMedida = P.idUnidadMedida WHERE D.idPedidoCliente = @id ORDER BY D.idPedidoClienteDetalle", cn)
                cmd.Parameters.AddWithValue("@id", idPedido)
                cn.Open()
                Using dr As SqlDataReader = cmd.ExecuteReader
                    While dr.Read
                        Dim v = Function(c As String) If(IsDBNull(dr(c)), CObj(0), dr(c))
                        AgregarRenglon(dr("idProducto"), dr("Identificador"), If(IsDBNull(dr("Descripcion")) OrElse CStr(dr("Descripcion")) = "", dr("Producto"), dr("Descripcion")), v("Cantidad"), v("Precio"),
                                       v("PorcentajeDescuento"), v("DescuentoDetalle"), v("IvaDetalle"), v("SubTotalConDescuentoDetalle"), v("TotalDetalle"), dr("UnidadMedida"),
                                       If(IsDBNull(dr("ObservacionesDetalle")), "", dr("ObservacionesDetalle")), v("PorcientoIVA"), v("PorcientoIEPS"), v("IEPSDetalle"), v("Exento"), v("PrecioFinal"),
                                       v("SubTotalSinDescuentoDetalle"), v("esPaquete"))
                    End While
                End Using
            End Using
        End Using
        ActualizaTotal()
    End Sub

    ''' <summary>Loads the lines of a quote, with its amounts, in place of the order's lines (frmConvertirVariasCotizacionesPedidoCliente).</summary>
    Public Sub BuscarDetallesCotizacion(ByVal idCotizacion As Integer)
        dgDetalle.Rows.Clear()
        Using cn As New SqlConnection(StringConection)
            Using cmd As New SqlCommand("SELECT D.*, ISNULL(P.Identificador,'') AS Identificador, ISNULL(P.Producto,'') AS Producto, ISNULL(UM.UnidadMedida,'') AS UnidadMedida FROM CotizacionesDetalle D " &
                    "LEFT JOIN Productos P ON P.idProducto = D.idProducto LEFT JOIN UnidadMedida UM ON UM.idUnidadMedida = P.idUnidadMedida WHERE D.idCotizacion = @id ORDER BY D.idCotizacionDetalle", cn)
                cmd.Parameters.AddWithValue("@id", idCotizacion)
                cn.Open()
                Using dr As SqlDataReader = cmd.ExecuteReader
                    While dr.Read
                        Dim v = Function(c As String) If(IsDBNull(dr(c)), CObj(0), dr(c))
                        AgregarRenglon(dr("idProducto"), dr("Identificador"), dr("Producto"), v("Cantidad"), v("Precio"), v("PorcentajeDescuento"), v("DescuentoDetalle"), v("IvaDetalle"),
                                       v("SubTotalConDescuentoDetalle"), v("TotalDetalle"), dr("UnidadMedida"), If(IsDBNull(dr("ObservacionesDetalle")), "", dr("ObservacionesDetalle")),
                                       v("PorcientoIVA"), v("PorcientoIEPS"), v("IEPSDetalle"), v("Exento"), v("PrecioFinal"), v("SubTotalSinDescuentoDetalle"), 0)
                    End While
                End Using
            End Using
        End Using
        ActualizaTotal()
    End Sub

End Class
