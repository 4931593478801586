' Loads the lines of a stored customer order or quotation into the invoice detail grid dgDetalle,
' one grid row per stored line. Both routines follow the same path: a parameterized join of
' detail, product and unit tables, then a read loop that copies stored amounts, checks stock
' against what the grid already holds, and opens modal dialogs for a missing product-service key
' and for series, sizes or lots. They share the form's arrDatosProducto array, which
' fnDatosProducto refills for each line, and they call ActualizaTotal after every line so the
' totals follow the grid. A stock shortfall raises btnLimpiar's click and stops the load, and any
' exception shows its message and stops it too.
Imports System.Data.SqlClient
Imports Telerik.WinControls.UI
Imports ClassDatos

Partial Public Class frmFactura33
    Inherits Telerik.WinControls.UI.ShapedForm

    'Variables globales


#Region "Buscar Detalles Pedido de Cliente"


    'Buscar el detalle del pedido del cliente por el idPedido
    Public Sub BuscarDetallesPedidoCliente(ByVal idPedido As Integer)
        ' Amounts come from the order line as stored and are not recomputed here; only the
        ' discount rate is rescaled further down.
        Using cnn As New SqlClient.SqlConnection(StringConection)
            Try
                Using cmd As New SqlCommand
                    With cmd
                        .CommandType = CommandType.Text
                        ' The comma-style join works as an inner join, so an order line whose
                        ' product or unit of measure has no match is not returned. ISNULL fills
                        ' gaps with 0 or empty text. The unit is built as key, a pipe, then the
                        ' name, with C62 used when the key is null.
                        .CommandText = "SELECT PCD.idPedidoClienteDetalle,PCD.idPedidoCliente,PCD.idProducto,PCD.Cantidad,PCD.Precio,PCD.PorcentajeDescuento, PCD.IvaDetalle, isnull(PCD.IEPSDetalle,0) as IEPSDetalle, P.Producto, P.Identificador, isnull(P.Modelo,'') as Modelo, isnull(UM.CLaveUnidadMedida,'C62') + '|' + UM.UnidadMedida as UnidadMedida, P.AplicaIVA, isnull(PCD.ObservacionesDetalle,'') as Observaciones,isnull(P.ClaveProdServ,'') as ClaveProdServ, isnull(PCD.PorcientoIVA,0) as PorcientoIVA, isnull(PCD.PorcientoIEPS,0) as PorcientoIEPS, isnull(PCD.Exento,0) as Exento, isnull(PCD.PrecioFinal,0) as PrecioFinal, isnull(PCD.SubTotalSinDescuentoDetalle,0) as SubTotalSinDescuentoDetalle, isnull(PCD.SubTotalConDescuentoDetalle,0) as SubTotalConDescuentoDetalle,isnull(PCD.DescuentoDetalle,0) as DescuentoDetalle, isnull(PCD.TotalDetalle,0) as TotalDetalle,  isnull(P.Existencia,0) as Existencia, isnull(PCD.esPaquete,0) as esPaquete, isnull(PCD.idProductoSeries,'') as idProductoSeries  FROM PedidosClienteDetalle PCD, Productos P, UnidadMedida UM Where PCD.idPedidoCliente = @idPedido and PCD.idProducto = P.idProducto and P.idUnidadMedida=UM.idUnidadMedida "
                        .Parameters.AddWithValue("@idPedido", idPedido)
                        .Connection = cnn
                        .Connection.Open()
                        ' The reader stays open for the whole loop, including while the modal
                        ' dialogs below are shown, so the connection stays busy until every line
                        ' is processed or the load stops.
                        Using dr As SqlDataReader = .ExecuteReader

                            ' These locals are reused on every pass, and each one is overwritten
                            ' from the current reader row before it is used.
                            Dim dPorcentajeImpuesto As Double
                            Dim dPorcentajeIEPS As Double
                            Dim dCantidad As Double
                            Dim dExistencia As Double
                            Dim dIVA As Double
                            Dim dPrecio As Double
                            Dim dPrecioFinal As Double
                            Dim dImporte As Double
                            Dim dPorc_Desc_Detalle As Double
                            Dim dDescuento As Double
                            Dim dSubTotal As Double
                            Dim dIEPS As Double
                            Dim dTotal As Double
                            Dim sUnidadMedida As String
                            Dim sObservaciones As String
                            Dim sIdentificador As String
                            Dim sClaveProdServ As String
                            Dim sEsPaquete As String
                            Dim sidProductoSeries As String
                            Dim dExento As Double

                            'Recorremos y copiamos los datos 
                            While dr.Read
                                dPorcentajeImpuesto = dr("PorcientoIVA")
                                dPorcentajeIEPS = dr("PorcientoIEPS")
                                dCantidad = dr("Cantidad")
                                dExistencia = dr("Existencia")
                                dIVA = dr("IvaDetalle")
                                dPrecio = dr("Precio")
                                dPrecioFinal = dr("PrecioFinal")
                                dImporte = dr("SubTotalSinDescuentoDetalle")
                                dPorc_Desc_Detalle = 0
                                ' A rate above 1 is taken as a percentage and scaled to a
                                ' fraction, so 15 becomes 0.15. A stored 0.15, or exactly 1, is
                                ' kept as it is.
                                If CDbl(dr("PorcentajeDescuento")) > 1 Then
                                    dPorc_Desc_Detalle = CDbl(dr("PorcentajeDescuento")) / 100
                                Else
                                    dPorc_Desc_Detalle = dr("PorcentajeDescuento")
                                End If
                                dDescuento = dr("DescuentoDetalle")
                                dSubTotal = dr("SubTotalConDescuentoDetalle")
                                dIEPS = dr("IEPSDetalle")
                                dTotal = dr("TotalDetalle")
                                sUnidadMedida = dr("UnidadMedida")
                                sObservaciones = dr("Observaciones")
                                sIdentificador = dr("Identificador")
                                sClaveProdServ = dr("ClaveProdServ")
                                sEsPaquete = dr("esPaquete")
                                sidProductoSeries = dr("idProductoSeries")
                                dExento = dr("Exento")

                                ' This refills the shared arrDatosProducto for this product.
                                ' Elements 0, 16, 21, 23, 28 and 49 are the ones read below.
                                arrDatosProducto = fnDatosProducto(dr("idProducto"))

                                ' When element 0 is empty, the line is skipped without adding a
                                ' row, but layout and totals are still refreshed at the end of the
                                ' pass.
                                If arrDatosProducto(0) <> "" Then
                                    Dim ExistenciaAgregada As Double = 0
                                    'Recorremos el DataGrdiView para verificar que ya se agrego el producto a la venta
                                    For i As Integer = 0 To dgDetalle.Rows.Count - 1
                                        ' Quantities already in the grid for the same product are
                                        ' summed, including rows added earlier in this same loop,
                                        ' so two order lines for one product are checked against
                                        ' stock together.
                                        If dgDetalle.Rows(i).Cells("clidProducto").Value = arrDatosProducto(0) Then
                                            ExistenciaAgregada += CDbl(dgDetalle.Rows(i).Cells("clCantidad").Value)
                                        End If
                                    Next

                                    ' The load is blocked only when element 16 is "1", the
                                    ' configuration forbids negative sales, and stock would drop
                                    ' below zero. For example, stock 10 with 4 already in the grid
                                    ' and 7 requested gives 10 - 4 - 7 = -1, so it stops. VB And
                                    ' evaluates all three conditions.
                                    If (arrDatosProducto(16) = "1") And (dExistencia - ExistenciaAgregada - dCantidad < 0) And (ContaConfiguracion.PermiteVentaNegativos = 0) Then
                                        'Existencia del producto es menor al que se pide
                                        datos.ShowErrorMessage("No hay suficiente existencia para esta venta. Producto: " & dr("Producto"), DatosEmpresa.Nombre)
                                        ' The clear button's click runs before leaving. Exit Sub
                                        ' inside the Using blocks still disposes the reader and
                                        ' command and passes through Finally.
                                        btnLimpiar.PerformClick()
                                        Exit Sub
                                    Else
                                        'Agregamos el producto al grid
                                        If sClaveProdServ = "" Then
                                            datos.ShowErrorMessage("Capture clave de productos y servicios.", DatosEmpresa.Nombre)
                                            ' The capture dialog is modal. Once it closes, its
                                            ' text box is read, and whatever it holds, empty text
                                            ' included, becomes this row's product-service key.
                                            Dim frm As New frmCapturaClaveProdServ(dr("idProducto"), dr("Producto"))
                                            frm.StartPosition = FormStartPosition.CenterScreen
                                            frm.ShowDialog()
                                            sClaveProdServ = frm.txtClaveProdServ.Text
                                            frm = Nothing
                                        End If
                                        ' The values are positional and must follow the grid's
                                        ' column order. The fixed "0" and "" fill columns the
                                        ' order does not supply, sidProductoSeries lands in
                                        ' clidProductoSeries, and element 28 of the product data
                                        ' goes last.
                                        dgDetalle.Rows.Add(dr("idProducto"), dr("Identificador"), dr("Modelo"), dr("Producto"), dCantidad, dPrecio, dPrecioFinal, dPorc_Desc_Detalle, dDescuento, dIEPS, dImporte, dSubTotal, dIVA, dTotal, sUnidadMedida, "0", "0", "0", "0", sObservaciones, "", "", "", "", "", "", "", "", "0", "0", sidProductoSeries, "", dPorcentajeIEPS, "", sClaveProdServ, dPorcentajeImpuesto, "0", "0", dExento, sEsPaquete, "", "", "1", "", "", "0", "", arrDatosProducto(28))

                                        ' The row just added is taken to be the last one, and its
                                        ' index is passed to each detail dialog so it knows which
                                        ' row the dialog concerns.
                                        Dim iRowPosition As Integer = dgDetalle.RowCount - 1
                                        ' The series id just written to this row is read back and
                                        ' handed to the series dialog.
                                        Dim sIdSeriesFila As String = dgDetalle.Rows(iRowPosition).Cells("clidProductoSeries").Value

                                        'Validamos si requiere serie
                                        If CInt(arrDatosProducto(21)) > 0 Then
                                            ' Each detail dialog also shows its button column in
                                            ' the grid, and this code never hides that column
                                            ' again, so the user can reopen series, sizes or lots
                                            ' from the row later.
                                            Me.dgDetalle.Columns("clBtnSeries").Visible = True
                                            Dim frm As New frmFacturaDetalleSerie(arrDatosProducto(0), dCantidad, iRowPosition, sIdSeriesFila)
                                            frm.StartPosition = FormStartPosition.CenterScreen
                                            frm.ShowDialog()
                                        End If

                                        'Validamos si requiere Tallas
                                        If CInt(arrDatosProducto(49)) > 0 Then
                                            Me.dgDetalle.Columns("clBtnTallas").Visible = True
                                            Dim frm As New frmFacturaDetalleTalla(arrDatosProducto(0), dCantidad, iRowPosition, "")
                                            frm.StartPosition = FormStartPosition.CenterScreen
                                            frm.ShowDialog()
                                        End If

                                        'validamos si requiere lote
                                        If CInt(arrDatosProducto(23)) > 0 Then
                                            Me.dgDetalle.Columns("clBtnLotes").Visible = True
                                            Dim frm As New frmFacturaDetalleLote(arrDatosProducto(0), dCantidad, iRowPosition, "")
                                            frm.StartPosition = FormStartPosition.CenterScreen
                                            frm.ShowDialog()
                                        End If
                                    End If
                                End If
                                ' This runs for every line read, whether it was added or skipped,
                                ' so ActualizaTotal recomputes the totals after each line rather
                                ' than once at the end.
                                dgDetalle.PerformLayout()
                                ActualizaTotal()
                            End While
                            ' The reader is closed explicitly before its Using block disposes it.
                            dr.Close()
                        End Using
                    End With
                End Using
            Catch ex As Exception
                ' Errors end the load with a message, and rows added before the error stay in
                ' the grid.
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
                Exit Sub

            Finally
                ' This runs on normal completion, on a stock stop and on errors alike. The Using
                ' block also disposes the connection afterwards.
                If cnn.State = ConnectionState.Open Then cnn.Close()
            End Try
        End Using
    End Sub
#End Region

#Region "Buscar Detalles Cotizacion"
    'Cargar detalles de cotizacion por el idCotizacion
    Public Sub BuscarDetallesCotizacion(ByVal idCotiz As Integer)
        ' Same flow as the order loader, with three differences: the discount amount is derived
        ' rather than read, the product-service key is requested before the product data and stock
        ' check, and the quotation supplies no series id or package flag.
        Using cnn As New SqlClient.SqlConnection(StringConection)
            Try
                Using cmd As New SqlCommand
                    With cmd
                        .CommandType = CommandType.Text
                        ' Unlike the order query, this one selects no AplicaIVA, package flag or
                        ' series id. The joins, ISNULL defaults and the unit text built with C62
                        ' are the same.
                        .CommandText = "SELECT CD.idCotizacionDetalle,CD.idCotizacion,CD.idProducto,CD.Cantidad,CD.Precio, CD.PorcentajeDescuento, CD.IvaDetalle, isnull(CD.IEPSDetalle,0) as IEPSDetalle, P.Producto, P.Identificador, isnull(P.Modelo,'') as Modelo, isnull(UM.CLaveUnidadMedida,'C62') + '|' + UM.UnidadMedida as UnidadMedida, isnull(CD.ObservacionesDetalle,'') as Observaciones, isnull(P.ClaveProdServ,'') as ClaveProdServ,isnull(CD.PorcientoIVA,0) as PorcientoIVA, isnull(CD.PorcientoIEPS,0) as PorcientoIEPS, isnull(CD.Exento,0) as Exento,  isnull(CD.PrecioFinal,0) as PrecioFinal, isnull(CD.SubTotalSinDescuentoDetalle,0) as SubTotalSinDescuentoDetalle, isnull(CD.SubTotalConDescuentoDetalle,0) as SubTotalConDescuentoDetalle,isnull(CD.DescuentoDetalle,0) as DescuentoDetalle, isnull(CD.TotalDetalle,0) as TotalDetalle,  isnull(P.Existencia,0) as Existencia  FROM CotizacionesDetalle CD, Productos P, UnidadMedida UM Where CD.idCotizacion = @idCot and CD.idProducto = P.idProducto and P.idUnidadMedida=UM.idUnidadMedida "
                        .Parameters.AddWithValue("@idCot", idCotiz)
                        .Connection = cnn
                        .Connection.Open()
                        Using dr As SqlDataReader = .ExecuteReader
                            Dim idProducto As Integer
                            Dim Cantidad As Double
                            Dim dExistencia As Double
                            Dim Precio, PrecioFinal As Double
                            Dim dImporte As Double
                            Dim dPorc_Desc_Detalle As Double
                            Dim dSubTotal As Double
                            Dim dIva As Double
                            Dim dIEPS As Double
                            Dim dTotal As Double
                            Dim dDescuento As Double
                            Dim sUnidadMedida As String
                            Dim sObservaciones As String
                            Dim sIdentificador As String
                            Dim sClaveProdServ As String
                            Dim dPorcentajeImpuesto As Double
                            Dim dPorcentajeIEPS As Double
                            Dim dExento As Double
                            'Recorremos y copiamos los datos
                            While dr.Read
                                idProducto = dr("idProducto")
                                Cantidad = dr("Cantidad")
                                dExistencia = dr("Existencia")
                                Precio = dr("Precio")
                                dImporte = dr("SubTotalSinDescuentoDetalle")
                                dPorc_Desc_Detalle = 0
                                ' Same scaling as for orders: a stored 20 becomes 0.2.
                                If CDbl(dr("PorcentajeDescuento")) > 1 Then
                                    dPorc_Desc_Detalle = CDbl(dr("PorcentajeDescuento")) / 100
                                Else
                                    dPorc_Desc_Detalle = dr("PorcentajeDescuento")
                                End If

                                dSubTotal = dr("SubTotalConDescuentoDetalle")
                                dIva = dr("IvaDetalle")
                                dIEPS = dr("IEPSDetalle")
                                dTotal = dr("TotalDetalle")
                                PrecioFinal = dr("PrecioFinal")
                                sUnidadMedida = dr("UnidadMedida")
                                sObservaciones = dr("Observaciones")
                                sIdentificador = dr("Identificador")
                                sClaveProdServ = dr("ClaveProdServ")
                                dPorcentajeImpuesto = dr("PorcientoIVA")
                                dPorcentajeIEPS = dr("PorcientoIEPS")
                                dExento = dr("Exento")
                                'Calculamos el descuento
                                dDescuento = dImporte - dSubTotal

                                ' dDescuento was just set to the subtotal before discount minus
                                ' the subtotal after it, for example 100 - 90 = 10. The key prompt
                                ' then runs before stock is checked, so a line later rejected for
                                ' stock may already have asked the user for its key.
                                If sClaveProdServ = "" Then
                                    datos.ShowErrorMessage("Capture clave de productos y servicios.", DatosEmpresa.Nombre)
                                    Dim frm As New frmCapturaClaveProdServ(dr("idProducto"), dr("Producto"))
                                    frm.StartPosition = FormStartPosition.CenterScreen
                                    frm.ShowDialog()
                                    sClaveProdServ = frm.txtClaveProdServ.Text
                                    frm = Nothing
                                End If
                                ' Product data is fetched only after the prompt. Element 0 is not
                                ' tested for empty here, so every quotation line reaches the stock
                                ' test.
                                arrDatosProducto = fnDatosProducto(idProducto)

                                Dim ExistenciaAgregada As Double = 0
                                'Recorremos el DataGrdiView para verificar que ya se agrego el producto a la venta
                                For i As Integer = 0 To dgDetalle.Rows.Count - 1
                                    ' Quantities of this product already in the grid are summed,
                                    ' including rows from earlier quotation lines.
                                    If dgDetalle.Rows(i).Cells("clidProducto").Value = arrDatosProducto(0) Then
                                        ExistenciaAgregada += CDbl(dgDetalle.Rows(i).Cells("clCantidad").Value)
                                    End If
                                Next

                                ' The same three-part stock test as for orders. For example, stock
                                ' 5 with nothing in the grid and 5 requested gives 0, which is not
                                ' below zero, so the row is added.
                                If (arrDatosProducto(16) = "1") And (dExistencia - ExistenciaAgregada - Cantidad < 0) And (ContaConfiguracion.PermiteVentaNegativos = 0) Then
                                    'Existencia del producto es menor al que se pide
                                    datos.ShowErrorMessage("No hay suficiente existencia para esta venta. Producto: " & dr("Producto"), DatosEmpresa.Nombre)
                                    ' Clears through the button's click and leaves. Finally still
                                    ' closes the connection.
                                    btnLimpiar.PerformClick()
                                    Exit Sub
                                Else
                                    'Agregamos el producto al grid                                
                                    dgDetalle.Rows.Add(dr("idProducto"), dr("Identificador"), dr("Modelo"), dr("Producto"), Cantidad, Precio, PrecioFinal, dPorc_Desc_Detalle, dDescuento, dIEPS, dImporte, dSubTotal, dIva, dTotal, sUnidadMedida, "0", "0", "0", "0", sObservaciones, "", "", "", "", "", "", "", "", "0", "0", "", "", dPorcentajeIEPS, "", sClaveProdServ, dPorcentajeImpuesto, "0", "0", dExento, "0", "", "", "1", "", "", "0", "", arrDatosProducto(28))

                                    ' The new row is assumed to be last, and its index goes to
                                    ' each detail dialog.
                                    Dim iRowPosition As Integer = dgDetalle.RowCount - 1
                                    ' This reads back the "" written to clidProductoSeries just
                                    ' above, for the series dialog.
                                    Dim sidproductoseries As String = dgDetalle.Rows(iRowPosition).Cells("clidProductoSeries").Value

                                    'Validamos si requiere Tallas
                                    If CInt(arrDatosProducto(49)) > 0 Then
                                        ' Sizes are requested before series here, the reverse of
                                        ' the order loader, which asks for series first. Lots come
                                        ' last in both.
                                        Me.dgDetalle.Columns("clBtnTallas").Visible = True
                                        Dim frm As New frmFacturaDetalleTalla(arrDatosProducto(0), Cantidad, iRowPosition, "")
                                        frm.StartPosition = FormStartPosition.CenterScreen
                                        frm.ShowDialog()
                                    End If

                                    If CInt(arrDatosProducto(21)) > 0 Then
                                        Me.dgDetalle.Columns("clBtnSeries").Visible = True
                                        ' The series dialog gets the product id, the quantity, the
                                        ' row index and the series id read from the row.
                                        Dim frm As New frmFacturaDetalleSerie(arrDatosProducto(0), Cantidad, iRowPosition, sidproductoseries)
                                        frm.StartPosition = FormStartPosition.CenterScreen
                                        frm.ShowDialog()
                                    End If

                                    If CInt(arrDatosProducto(23)) > 0 Then
                                        ' As with the other dialogs, the lots button column
                                        ' becomes visible so lots can be edited from the row
                                        ' later.
                                        Me.dgDetalle.Columns("clBtnLotes").Visible = True
                                        Dim frm As New frmFacturaDetalleLote(arrDatosProducto(0), Cantidad, iRowPosition, "")
                                        frm.StartPosition = FormStartPosition.CenterScreen
                                        frm.ShowDialog()
                                    End If
                                End If

                                ' Layout and totals are refreshed after every quotation line, so
                                ' the totals shown track the rows added so far.
                                dgDetalle.PerformLayout()
                                ActualizaTotal()
                            End While
                            dr.Close()
                        End Using
                    End With
                End Using
            Catch ex As Exception
                ' The exception message is shown and the load ends. Rows added before the failure
                ' stay in the grid.
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
                Exit Sub
            Finally
                ' Closes the connection on every exit path, including the stock stop and the error
                ' path.
                If cnn.State = ConnectionState.Open Then cnn.Close()
            End Try
        End Using
    End Sub
#End Region

End Class
