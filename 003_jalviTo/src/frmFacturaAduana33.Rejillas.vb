' Handles the invoice form's grids: choosing a client and a product from lookup grids, loading
' currency data, editing or annotating lines in dgDetalle, and filling dgDetalle from a customer
' order. With the keyboard, Enter in txtCodigoCliente focuses dgClientes, whose Enter handler
' selects the first row. Enter inside a grid is swallowed on KeyDown and moves focus on KeyUp. The
' grid's Leave handler then copies the selected row into arrDatosCliente or arrDatosProducto and
' hides the grid. Line edits go through the modal frmEditarArticulo33 and the shared fields below,
' then rebuild the line's tax breakdown and call ActualizaTotal.
Imports System.Data
Imports System.Data.Sql
Imports System.Data.SqlClient
Imports System.Math
Imports ClassCFDiv33
Imports ClassDatos
Partial Public Class frmFacturaAduana33
    Inherits Telerik.WinControls.UI.ShapedForm

    ''' <summary>
    ''' Product data returned by fnDatosProducto for the chosen product. editaArticulo reloads it
    ''' for the edited line and copies entries 0, 2, 3, 7, 12, 20, 24 and 26 into the rebuilt row.
    ''' </summary>
    Public arrDatosProducto() As String

    ''' <summary>
    ''' Currency row from fnDatosMoneda: id, description and abbreviation in slots 0 to 2. It is
    ''' refreshed whenever cbMoneda loses focus.
    ''' </summary>
    Public arrMoneda() As String

    ''' <summary>
    ''' nuevaCantidad and nuevoPrecio are set to zero by editaArticulo before the edit dialog opens
    ''' and are read only after it closes, when EditarArticulo is True.
    ''' </summary>
    Public nuevaCantidad As Double
    Public nuevoPrecio As Double
    ''' <summary>
    ''' Set to False by the double-click handler before editaArticulo runs. The line is recalculated
    ''' only if this is True once the edit dialog returns.
    ''' </summary>
    Public EditarArticulo As Boolean

    Friend WithEvents txtDatosEnvio As System.Windows.Forms.TextBox
    Friend WithEvents txtCantidad As System.Windows.Forms.TextBox
    Friend WithEvents lblNombreCliente As Telerik.WinControls.UI.RadLabel
    Public WithEvents cbMoneda As System.Windows.Forms.ComboBox
    Friend WithEvents txtDescripcionImpuestoLocal As System.Windows.Forms.TextBox
    Friend WithEvents clPrecioInicial As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clPrecioFinal As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clPorcentajeDescuento As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clObservaciones As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clPorcientoIEPS As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clPorcientoIVA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clPorcientoRetIVA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clPorcientoISR As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' Copies the clicked product's identifier and data into the form. Focus then moves to
    ''' txtCantidad, which hides the product grid.
    ''' </summary>
    Private Sub dgProductos_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgProductos.CellContentClick

        Try
            Dim vRenglon As Integer
            Dim idArticulo As Integer


            vRenglon = e.RowIndex


            ' The id is read before the row check, so a header click (RowIndex -1) makes Rows(-1)
            ' throw and ends in the Catch message.
            idArticulo = CInt(sender.Rows(vRenglon).Cells("idProducto").Value)

            If vRenglon >= 0 Then

                txtIdentificador.Text = CStr(sender.Rows(vRenglon).Cells("Identificador").Value)

                arrDatosProducto = fnDatosProducto(idArticulo)

            End If

        Catch ex As Exception

            ' Any failure reading the row ends here, and focus still moves to the quantity box
            ' afterwards.
            datos.ShowErrorMessage("Seleccione producto", DatosEmpresa.Nombre)

        End Try

        'coloco el focus en cantidad

        txtCantidad.Focus()

    End Sub


    ''' <summary>
    ''' Hiding the grid here also closes the lookup after a click or Enter on a product.
    ''' </summary>
    Private Sub txtCantidad_Enter(sender As Object, e As EventArgs) Handles txtCantidad.Enter

        dgProductos.Visible = False


    End Sub


    ''' <summary>
    ''' Selecting the whole first row puts several cells in SelectedCells, which dgClientes_Leave
    ''' needs because it reads SelectedCells(1). Cells(1) assumes the grid has at least two columns.
    ''' </summary>
    Private Sub dgClientes_Enter(sender As Object, e As EventArgs) Handles dgClientes.Enter
        If dgClientes.RowCount > 0 Then
            dgClientes.Rows(0).Selected = True
            dgClientes.CurrentCell = dgClientes.Rows(0).Cells(1)
        End If
    End Sub

    ''' <summary>
    ''' Same as the client grid, so dgProductos_Leave can also read SelectedCells(1).
    ''' </summary>
    Private Sub dgProductos_Enter(sender As Object, e As EventArgs) Handles dgProductos.Enter
        If dgProductos.RowCount > 0 Then

            dgProductos.Rows(0).Selected = True
            dgProductos.CurrentCell = dgProductos.Rows(0).Cells(1)
        End If


    End Sub

    ''' <summary>
    ''' Passes every keystroke to NumConFracTextBox, which decides whether the exchange-rate box
    ''' accepts it.
    ''' </summary>
    Private Sub txtTipoCambio_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtTipoCambio.KeyPress
        NumConFracTextBox(CType(sender, TextBox), e)
    End Sub

    ''' <summary>
    ''' Returns the id, description and abbreviation of one currency as strings. Unused or not-found
    ''' slots keep their initial values, and any database error is swallowed, so callers always get
    ''' an array back.
    ''' </summary>
    Function fnDatosMoneda(ByVal idMon As Integer) As String()

        ' regreso(3) holds four elements (0 to 3). The loop below clears only 0 to 2, so slot 3
        ' stays Nothing.
        Dim regreso(3) As String
        'inicio la cadena
        For vCount = 0 To 2
            regreso(vCount) = ""
        Next
        Using sqlConn As New SqlConnection(StringConection)
            Try
                Using SelectCommandCTL As New SqlCommand
                    With SelectCommandCTL
                        .CommandType = CommandType.Text
                        .CommandText = "Select idMoneda,Descripcion,Abreviatura From Monedas Where idMoneda=@idMon "
                        .Parameters.AddWithValue("@idMon", idMon)
                        .Connection = sqlConn
                        .Connection.Open()

                        Using readerCTL As SqlDataReader = .ExecuteReader
                            ' The result of Read is not checked. HasRows tells whether the query
                            ' matched, and only then are the three columns copied.
                            readerCTL.Read()
                            If readerCTL.HasRows Then
                                regreso(0) = CStr(readerCTL("idMoneda"))
                                regreso(1) = CStr(readerCTL("Descripcion"))
                                regreso(2) = CStr(readerCTL("Abreviatura"))
                            End If
                        End Using
                    End With

                End Using
            Catch ex As Exception
            Finally
                ' Closes the connection even after an exception. The Using block also disposes it
                ' at the end.
                If sqlConn.State = ConnectionState.Open Then
                    sqlConn.Close()
                End If
            End Try
        End Using

        Return regreso

    End Function

    ''' <summary>
    ''' If nothing is selected, CInt(Nothing) gives 0, so fnDatosMoneda gets id 0. ActualizaTotal
    ''' runs after arrMoneda has been replaced.
    ''' </summary>
    Private Sub cbMoneda_Leave(sender As Object, e As EventArgs) Handles cbMoneda.Leave

        arrMoneda = fnDatosMoneda(CInt(cbMoneda.SelectedValue))
        ActualizaTotal()
    End Sub

    ''' <summary>
    ''' Loads the selected client into the form when the grid loses focus. If the grid is empty, it
    ''' clears the client data and sends the user back to the code box. The CFDI use list is always
    ''' rebuilt and the grid hidden.
    ''' </summary>
    Private Sub dgClientes_Leave(sender As Object, e As EventArgs) Handles dgClientes.Leave

        Try

            If dgClientes.RowCount > 0 Then

                If dgClientes.SelectedCells.Count > 0 Then

                    Dim vRenglon As Integer
                    Dim idc As Integer

                    ' SelectedCells(1) requires at least two selected cells. With a single
                    ' selected cell this throws, and the Catch shows "Seleccione Cliente".
                    vRenglon = dgClientes.SelectedCells(1).RowIndex
                    idc = dgClientes.Rows(vRenglon).Cells("idCliente").Value

                    If vRenglon >= 0 Then

                        ' The commission agent and RFC come from the grid row, and the full client
                        ' record comes from fnDatosCliente.
                        cbComisionista.SelectedValue = dgClientes.Rows(vRenglon).Cells("idComisionista").Value

                        txtCodigoCliente.Text = CStr(dgClientes.Rows(vRenglon).Cells("RFC").Value)

                        arrDatosCliente = fnDatosCliente(idc)
                    End If
                End If
            Else

                ' Clears entries 0 to 31 of arrDatosCliente, so the array must have at least 32
                ' elements.
                For vCount = 0 To 31
                    arrDatosCliente(vCount) = ""
                Next
                lblNombreCliente.Text = ""
                cbComisionista.SelectedValue = 0
                MessageBox.Show("Cliente no existe", DatosEmpresa.Nombre)
                txtCodigoCliente.Focus()
            End If

        Catch ex As Exception

            datos.ShowErrorMessage("Seleccione Cliente", DatosEmpresa.Nombre)
        End Try

        ' Passes the length of the text now in txtCodigoCliente (the RFC after a successful pick)
        ' to FillusoCFDi when it rebuilds cbUsoCfdi.
        FillusoCFDi(cbUsoCfdi, txtCodigoCliente.Text.Length)

        ' The CFDI 3.3 voucher types T (traslado) and P (pago) get use code P01. Every other type
        ' gets the configured default.
        If (TipoComprobante33 = "T") Or (TipoComprobante33 = "P") Then
            cbUsoCfdi.SelectedValue = "P01"
        Else
            cbUsoCfdi.SelectedValue = ContaConfiguracion.idUsoCFDiDefault
        End If
        dgClientes.Visible = False
    End Sub


    ''' <summary>
    ''' Marking Enter as handled on KeyDown keeps the grid from moving to the next row, so the
    ''' selection stays on the chosen client.
    ''' </summary>
    Private Sub dgClientes_KeyDown(sender As Object, e As KeyEventArgs) Handles dgClientes.KeyDown
        If e.KeyCode = Keys.Enter Then

            e.Handled = True

        End If
    End Sub

    ''' <summary>
    ''' Moving focus away fires dgClientes_Leave, which reads the selection and hides the grid.
    ''' </summary>
    Private Sub dgClientes_KeyUp(sender As Object, e As KeyEventArgs) Handles dgClientes.KeyUp
        If e.KeyCode = Keys.Enter Then

            txtDatosEnvio.Focus()

        End If
    End Sub

    ''' <summary>
    ''' Same Enter handling as the client grid, keeping the selected product row.
    ''' </summary>
    Private Sub dgProductos_KeyDown(sender As Object, e As KeyEventArgs) Handles dgProductos.KeyDown
        If e.KeyCode = Keys.Enter Then

            e.Handled = True

        End If
    End Sub

    ''' <summary>
    ''' Focusing txtCantidad fires dgProductos_Leave and then txtCantidad_Enter.
    ''' </summary>
    Private Sub dgProductos_KeyUp(sender As Object, e As KeyEventArgs) Handles dgProductos.KeyUp
        If e.KeyCode = Keys.Enter Then

            txtCantidad.Focus()

        End If
    End Sub

    ''' <summary>
    ''' Unlike the client grid, this handler has no Try. An empty selection leaves arrDatosProducto
    ''' unchanged, and the grid is hidden in every case.
    ''' </summary>
    Private Sub dgProductos_Leave(sender As Object, e As EventArgs) Handles dgProductos.Leave

        If dgProductos.RowCount > 0 Then
            If dgProductos.SelectedCells.Count > 0 Then

                Dim vRenglon As Integer
                Dim idArticulo As Integer

                ' Reads SelectedCells(1), which relies on dgProductos_Enter having selected a
                ' whole row.
                vRenglon = dgProductos.SelectedCells(1).RowIndex
                idArticulo = dgProductos.Rows(vRenglon).Cells("idProducto").Value

                If vRenglon >= 0 Then

                    txtIdentificador.Text = CStr(dgProductos.Rows(vRenglon).Cells("Identificador").Value)


                    arrDatosProducto = fnDatosProducto(idArticulo)

                End If
            End If
        End If
        dgProductos.Visible = False
    End Sub

    ''' <summary>
    ''' Re-edits one detail line through frmEditarArticulo33. If the edit is accepted, it recomputes
    ''' the line's taxes from the new tax-inclusive price and replaces the row.
    ''' </summary>
    Private Sub editaArticulo(numFila As Integer)
        nuevaCantidad = 0
        nuevoPrecio = 0
        Dim Cantidad, Precio, precioFinal As Double
        Cantidad = dgDetalle.Rows(numFila).Cells("clCantidad").Value


        Precio = dgDetalle.Rows(numFila).Cells("clPrecioInicial").Value
        precioFinal = dgDetalle.Rows(numFila).Cells("clPrecioFinal").Value


        Dim idProd As Integer = CInt(dgDetalle.Rows(numFila).Cells("clidProducto").Value)

        'aquí ya tengo los datos y lo que sigue hacer la venta de artículo
        arrDatosProducto = fnDatosProducto(idProd)

        ' The dialog receives the current quantity and the tax-inclusive final price, not the
        ' pre-tax initial price.
        Dim vEditaArticulo As New frmEditarArticulo33(Cantidad, precioFinal)


        vEditaArticulo.StartPosition = FormStartPosition.CenterScreen
        vEditaArticulo.ShowDialog()

        If EditarArticulo Then

            If nuevaCantidad <> Cantidad Then
                Cantidad = nuevaCantidad
            End If

            If nuevoPrecio <> Precio Then
                Precio = nuevoPrecio
            End If

            ' The discount is a fraction: 0.10 takes 10% off the price.
            Dim vPorcDesc As Decimal = CDec(dgDetalle.Rows(numFila).Cells("clPorcentajeDescuento").Value)

            Dim ivCantidad As Decimal = nuevaCantidad
            Dim ivPrecio As Decimal = Math.Round(nuevoPrecio, 2)
            ' Example: price 116.00 with discount 0.10 gives 116.00 - 11.60 = 104.40.
            Dim ivPrecioDesc As Decimal = Decimal.Round(ivPrecio - (ivPrecio * vPorcDesc), 2)
            Dim ivPorcIEPS As Decimal = Decimal.Round(CDec(dgDetalle.Rows(numFila).Cells("clPorcientoIEPS").Value), 6)
            Dim ivPorcIVA As Decimal = Decimal.Round(CDec(dgDetalle.Rows(numFila).Cells("clPorcientoIVA").Value), 6)
            Dim ivPorcRIVA As Decimal = Decimal.Round(CDec(dgDetalle.Rows(numFila).Cells("clPorcientoRetIVA").Value), 6)
            Dim ivPorcRISR As Decimal = Decimal.Round(CDec(dgDetalle.Rows(numFila).Cells("clPorcientoISR").Value), 6)
            Dim ivPorcISH As Decimal = 0


            ' The tax rates are fractions. With IVA 0.16, IEPS 0 and no withholdings, the divisor
            ' below is 1 + 0.16 - 0 + 0 = 1.16.
            Dim ivFrPorcIVADet As Decimal = Decimal.Round(ivPorcIEPS + ivPorcIVA, 6)
            Dim ivFrPorcRetencionesDet As Decimal = Decimal.Round(ivPorcRIVA + ivPorcRISR + ivPorcISH, 6)


            ' The divisor equals (1 + IEPS)(1 + IVA) minus withholdings, because IVA is also
            ' charged on IEPS. It strips taxes from the price: 116.00 / 1.16 = 100.000000 per
            ' unit.
            Dim ivImporte As Decimal = Decimal.Round(ivPrecio / ((1.0D + ivFrPorcIVADet - ivFrPorcRetencionesDet) + (ivPorcIVA * ivPorcIEPS)), 6)


            ' Gross line totals with and without discount. Example: quantity 2 gives 2 × 116.00 =
            ' 232.00 and 2 × 104.40 = 208.80.
            Dim ivSubTotal As Decimal = Math.Round(Cantidad * ivPrecio, 6)
            Dim ivSubtotalDesc As Decimal = Math.Round(Cantidad * ivPrecioDesc, 6)

            ' Pre-tax subtotals: 232.00 / 1.16 = 200.00 and 208.80 / 1.16 = 180.00. The discounted
            ' one stays unrounded so the taxes below are computed from it.
            Dim ivSubTotalSinDesc As Decimal = Decimal.Round(ivSubTotal / ((1.0D + ivFrPorcIVADet - ivFrPorcRetencionesDet) + (ivPorcIVA * ivPorcIEPS)), 2)
            Dim ivSubTotalConDesc As Decimal = ivSubtotalDesc / ((1.0D + ivFrPorcIVADet - ivFrPorcRetencionesDet) + (ivPorcIVA * ivPorcIEPS))
            Dim ivIeps_TotalDet As Decimal = ivSubTotalConDesc * ivPorcIEPS
            ' IVA is charged on the subtotal plus the IEPS amount: 180.00 × 0.16 + 0 = 28.80.
            Dim ivIva_TotalDet As Decimal = (ivSubTotalConDesc * ivPorcIVA) + (ivIeps_TotalDet * ivPorcIVA)
            Dim ivRetIva_TotalDet As Decimal = ivSubTotalConDesc * ivPorcRIVA
            Dim ivRetIsr_TotalDet As Decimal = ivSubTotalConDesc * ivPorcRISR
            Dim ivIsh_TotalDet As Decimal = ivSubTotalConDesc * ivPorcISH

            ' Discount amount before tax: 200.00 - 180.00 = 20.00.
            Dim ivDescuentoImporte As Decimal = ivSubTotalSinDesc - ivSubTotalConDesc
            ' Residual between the gross discounted total and the sum of its rounded parts.
            ' Example: 208.80 - 180.00 - 28.80 - 0 + 0 = 0.
            Dim Total As Decimal = (ivSubtotalDesc - Decimal.Round(ivSubTotalConDesc, 2) - Decimal.Round(ivIva_TotalDet, 2) - Decimal.Round(ivIeps_TotalDet, 2) + Decimal.Round(ivRetIva_TotalDet, 2) + Decimal.Round(ivRetIsr_TotalDet, 2) + Decimal.Round(ivIsh_TotalDet, 2))


            ' A nonzero residual is absorbed into IVA, so the rounded subtotal, taxes and
            ' withholdings written below add up to the line total.
            If Decimal.Round(Total, 2) <> 0 Then
                ivIva_TotalDet = ivIva_TotalDet + Total

            End If

            ' Removes the old row and appends a new one, so the edited line moves to the end of
            ' dgDetalle. Values are positional and must follow the grid's column order.
            dgDetalle.Rows.RemoveAt(numFila)
            dgDetalle.Rows.Add(arrDatosProducto(0),
                                arrDatosProducto(2),
                                arrDatosProducto(12),
                                arrDatosProducto(3),
                                Cantidad,
                                ivImporte,
                                ivPrecio,
                                vPorcDesc,
                                Decimal.Round(ivDescuentoImporte, 2),
                                Decimal.Round(ivIeps_TotalDet, 2),
                                Decimal.Round(ivSubTotalSinDesc, 2),
                                Decimal.Round(ivSubTotalConDesc, 2),
                                Decimal.Round(ivIva_TotalDet, 2),
                                Decimal.Round(ivSubtotalDesc, 2),
                                arrDatosProducto(7),
                                Decimal.Round(ivRetIva_TotalDet, 2),
                                Decimal.Round(ivRetIsr_TotalDet, 2),
                                Decimal.Round(ivIsh_TotalDet, 2),
                                "0",
                                "",
                                "",
                                "",
                                "",
                                "",
                                "",
                                "",
                                "",
                                "",
                                "",
                                0,
                                "",
                                "",
                                ivPorcIEPS,
                                txtDescripcionImpuestoLocal.Text,
                                arrDatosProducto(24),
                                ivPorcIVA,
                                ivPorcRIVA,
                                ivPorcRISR,
                                arrDatosProducto(26),
                                arrDatosProducto(20))

            ' Refreshes the invoice totals after the rebuilt row is added.
            ActualizaTotal()

        End If

    End Sub

    ''' <summary>
    ''' A double-click on Cantidad or PrecioInicial edits the line. A double-click on any other cell
    ''' of a data row edits its observations.
    ''' </summary>
    Private Sub dgDetalle_CellContentDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgDetalle.CellContentDoubleClick

        ' A disabled Save button means the invoice is already saved, so no change is allowed.
        If (Not btnGuardar.Enabled) Then
            datos.ShowErrorMessage("Esta factura ya está guardada, no se puede modificar.", DatosEmpresa.Nombre)
        ElseIf dgDetalle.Columns(e.ColumnIndex).Name = "clCantidad" Or dgDetalle.Columns(e.ColumnIndex).Name = "clPrecioInicial" Then

            ' A nonzero vidNotaVenta marks an invoice made from a sales note or ticket, whose
            ' lines are locked.
            If vidNotaVenta <> "0" Then
                datos.ShowErrorMessage("Esta factura corresponde a una nota de venta/ticket, no se puede modificar.", DatosEmpresa.Nombre)
            Else
                EditarArticulo = False
                editaArticulo(e.RowIndex)

                ' Runs even when the edit was cancelled; editaArticulo calls ActualizaTotal itself
                ' only on an accepted edit.
                ActualizaTotal()
            End If

        ElseIf (e.RowIndex >= 0 And e.ColumnIndex >= 0) Then

            Dim numRow As Integer
            Dim comentario As String
            numRow = e.RowIndex
            ' InputBox returns an empty string on Cancel, so cancelling clears the existing
            ' observation.
            comentario = InputBox("Observaciones al producto seleccionado", "Observaciones", CStr(sender.Rows(numRow).Cells("clObservaciones").Value))

            ' Keeps at most 959 characters. For example, a 1,200-character entry is cut to its
            ' first 959.
            If comentario.Length > 959 Then
                comentario = comentario.Substring(0, 959)
            End If

            sender.Rows(numRow).Cells("clObservaciones").Value = comentario
        End If

    End Sub

    Private Sub txtCodigoCliente_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtCodigoCliente.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Return) Then

            dgClientes.Focus()
        End If
    End Sub


    ''' <summary>
    ''' Appends every detail line of customer order idPedido to dgDetalle without clearing existing
    ''' rows. It asks for a missing SAT product/service key along the way. Any exception ends the
    ''' load silently, leaving the rows already added.
    ''' </summary>
    Public Sub BuscarDetallesPedidoCliente(idPedido As Integer)
        Using sqlConn As New SqlConnection(StringConection)
            Try
                Using SelectCommandCTL As New SqlCommand
                    With SelectCommandCTL
                        .CommandType = CommandType.Text
                        ' The isnull defaults keep the CDbl and CStr calls below from receiving
                        ' DBNull. The unit is returned as "key|name", with key C62 when none is
                        ' stored.
                        .CommandText = "SELECT PCD.idPedidoClienteDetalle,PCD.idPedidoCliente,PCD.idProducto,PCD.Cantidad,PCD.Precio,PCD.PorcentajeDescuento, PCD.IvaDetalle, " &
                            "isnull(PCD.IEPSDetalle,0) as IEPSDetalle, P.Producto, P.Identificador, isnull(P.Modelo,'') as Modelo, " &
                            "isnull(UM.CLaveUnidadMedida,'C62') + '|' + UM.UnidadMedida as UnidadMedida, P.AplicaIVA, isnull(PCD.ObservacionesDetalle,'') as Observaciones," &
                            "isnull(P.ClaveProdServ,'') as ClaveProdServ, isnull(PCD.PorcientoIVA,0) as PorcientoIVA, " &
                            "isnull(PCD.PorcientoIEPS,0) as PorcientoIEPS, isnull(PCD.Exento,0) as Exento, " &
                            "isnull(PCD.PrecioFinal,0) as PrecioFinal, isnull(PCD.SubTotalSinDescuentoDetalle,0) as SubTotalSinDescuentoDetalle, " &
                            "isnull(PCD.SubTotalConDescuentoDetalle,0) as SubTotalConDescuentoDetalle,isnull(PCD.DescuentoDetalle,0) as DescuentoDetalle, " &
                            "isnull(PCD.TotalDetalle,0) as TotalDetalle  " &
                       "FROM PedidosClienteDetalle PCD, Productos P, UnidadMedida UM Where PCD.idPedidoCliente = @idPedido and PCD.idProducto = P.idProducto and P.idUnidadMedida=UM.idUnidadMedida "

                        .Parameters.AddWithValue("@idPedido", idPedido)
                        .Connection = sqlConn
                        .Connection.Open()
                        Dim precio, cantidad, PrecioFinal, porcDescto, Descuento, IvaDetalle, SubTotalSinDesc, subTotalConDesc, civa, IEPSDetalle, cIEPS, totalDetalle, vTasaExenta As Double
                        Dim unidadMedida, clavebiene, ObservacionesDetalle, identificador As String
                        Dim frmClave As frmCapturaClaveProdServ

                        Using readerCTL As SqlDataReader = .ExecuteReader
                            While readerCTL.Read


                                civa = CDbl(readerCTL("PorcientoIVA"))
                                cIEPS = CDbl(readerCTL("PorcientoIEPS"))
                                cantidad = CDbl(readerCTL("Cantidad"))
                                precio = CDbl(readerCTL("Precio"))
                                PrecioFinal = CDbl(readerCTL("PrecioFinal"))
                                SubTotalSinDesc = CDbl(readerCTL("SubTotalSinDescuentoDetalle"))
                                porcDescto = CDbl(readerCTL("PorcentajeDescuento"))
                                Descuento = CDbl(readerCTL("DescuentoDetalle"))
                                subTotalConDesc = CDbl(readerCTL("SubTotalConDescuentoDetalle"))
                                IvaDetalle = CDbl(readerCTL("IvaDetalle"))
                                IEPSDetalle = CDbl(readerCTL("IEPSDetalle"))
                                totalDetalle = CDbl(readerCTL("TotalDetalle"))

                                unidadMedida = CStr(readerCTL("UnidadMedida"))
                                ObservacionesDetalle = CStr(readerCTL("Observaciones"))

                                identificador = CStr(readerCTL("Identificador"))
                                clavebiene = CStr(readerCTL("ClaveProdServ"))

                                vTasaExenta = CDbl(readerCTL("Exento"))

                                ' A line without a product/service key opens a modal capture form
                                ' while the reader stays open. The key typed there is used for
                                ' this row.
                                If clavebiene = "" Then
                                    datos.ShowErrorMessage("Capture clave de productos y servicios.", DatosEmpresa.Nombre)
                                    frmClave = New frmCapturaClaveProdServ(CStr(readerCTL("idProducto")), CStr(readerCTL("Producto")))
                                    frmClave.StartPosition = FormStartPosition.CenterScreen
                                    frmClave.ShowDialog()
                                    clavebiene = frmClave.txtClaveProdServ.Text
                                    frmClave = Nothing
                                End If
                                ' The stored order amounts are copied as they are, not
                                ' recalculated. The IEPS and IVA rates go into the slots that
                                ' editaArticulo reads back later.
                                dgDetalle.Rows.Add(readerCTL("idProducto"),
                                                    readerCTL("Identificador"),
                                                    readerCTL("Modelo"),
                                                    readerCTL("Producto"),
                                                    cantidad,
                                                    precio,
                                                    PrecioFinal,
                                                    porcDescto,
                                                    Descuento,
                                                    IEPSDetalle,
                                                    SubTotalSinDesc,
                                                    subTotalConDesc,
                                                    IvaDetalle,
                                                    totalDetalle,
                                                    unidadMedida,
                                                    "0",
                                                    "0",
                                                    "0",
                                                    "0",
                                                    ObservacionesDetalle,
                                                    "",
                                                    "",
                                                    "",
                                                    "",
                                                    "",
                                                    "",
                                                    "",
                                                    "",
                                                    "0",
                                                    "0",
                                                    "",
                                                    "",
                                                    cIEPS,
                                                    "",
                                                    clavebiene,
                                                    civa,
                                                    "0",
                                                    "0",
                                                    vTasaExenta,
                                                    "0")

                                ' Totals are recomputed after each added line, not once at the
                                ' end.
                                dgDetalle.PerformLayout()
                                Me.ActualizaTotal()
                            End While
                            readerCTL.Close()
                        End Using
                    End With
                End Using
            Catch ex As Exception
            Finally
                If sqlConn.State = ConnectionState.Open Then
                    sqlConn.Close()
                End If
            End Try
        End Using
    End Sub

End Class
