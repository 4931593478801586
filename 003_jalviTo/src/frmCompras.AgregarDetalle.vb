' Handles adding purchase detail lines to the dgDetalle grid and the grid's per-row buttons.
' btnAgregar_Click checks the invoice state, the supplier, the quantity and the stock limits
' against the selected product in arrDatosProducto. It then computes discount, IEPS, IVA and
' total, and either appends a row or folds the quantity into an existing row for the same product.
' The five numeric entry boxes send Enter to that same click. Grid button clicks either delete a
' row or open modal dialogs for series, lots, sizes and extra prices, passing the row index and
' ids read from that row.
Imports ClassDatos

Partial Public Class frmCompras
    Inherits Telerik.WinControls.UI.ShapedForm

    Private Sub btnAgregar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAgregar.Click

        Dim CantidadProducto As Double

        ' A disabled Guardar button is taken as a closed invoice, so no line can be added in that
        ' state.
        If btnGuardar.Enabled = False Then

            datos.ShowErrorMessage("Esta factura ya está cerrada.", DatosEmpresa.Nombre)

        Else

            ' The supplier must be chosen first because the authorization check below reads
            ' arrDatosProveedor(0).
            If txtCodigoProveedor.Text = "" Then

                datos.ShowErrorMessage("Debe capturar primero el proveedor.", DatosEmpresa.Nombre)

            Else

                ' When element 24 of the product data is nonzero, fnProveedorAutorizado must
                ' accept the supplier id and product id pair before any other check runs.
                If CInt(arrDatosProducto(24)) <> 0 Then

                    If fnProveedorAutorizado(arrDatosProveedor(0), arrDatosProducto(0)) = False Then

                        datos.ShowErrorMessage("Proveedor no válido para este producto.", DatosEmpresa.Nombre)

                        Exit Sub

                    End If

                End If

                ' An empty quantity or utility percentage becomes "0" so the CDbl conversions
                ' below get a number. An empty quantity then falls into the zero-quantity
                ' rejection.
                If String.IsNullOrEmpty(txtCantidad.Text) Then
                    txtCantidad.Text = "0"
                End If

                If txtPorcentajeUtilidadDetalle.Text = "" Then
                    txtPorcentajeUtilidadDetalle.Text = "0"
                End If

                If CDbl(txtCantidad.Text) = 0 Then

                    datos.ShowErrorMessage("El valor de cantidad no puede ser ceros", DatosEmpresa.Nombre)

                    Exit Sub

                End If

                Dim indice As Integer = -1
                Dim cantidadExistente As Double = 0

                ' ValidaCamposDetalle gates everything else. On failure only the incomplete-data
                ' message is shown and the grid is untouched.
                If ValidaCamposDetalle() = True Then

                    ' Sums the quantity of every grid row that already holds this product, so the
                    ' stock checks count units not yet saved. For example, two rows of the product
                    ' with 2 and 3 units give cantidadExistente 5.
                    For i As Integer = 0 To dgDetalle.Rows.Count - 1

                        If dgDetalle.Rows(i).Cells("clidProducto").Value = arrDatosProducto(0) Then
                            cantidadExistente = cantidadExistente + CDbl(dgDetalle.Rows(i).Cells("clCantidad").Value)
                        End If

                    Next

                    'Se valida que las existencias no superen el máximo definido.

                    If (cantidadExistente + CDbl(txtCantidad.Text) + CDbl(arrDatosProducto(9))) > CDbl(arrDatosProducto(17)) Then

                        ' mensajeMaximo is form-level state read by the warning below and is
                        ' assigned in both branches. With element 9 at 8, 5 units in the grid, 3
                        ' new units and element 17 at 15, the sum is 16 > 15, so it becomes True.
                        mensajeMaximo = True

                    Else

                        mensajeMaximo = False

                    End If

                    'Se valida que el inventario no quede negativo.

                    If TipoComprobante <> "ingreso" And arrDatosProducto(16) = "1" And CDbl(arrDatosProducto(9)) - cantidadExistente < CDbl(txtCantidad.Text) And ContaConfiguracion.PermiteVentaNegativos = 0 Then

                        ' Blocks only when TipoComprobante is not "ingreso", element 16 is "1",
                        ' PermiteVentaNegativos is 0, and element 9 minus the grid quantity is
                        ' below the new quantity. For example, 8 - 5 = 3 < 4 blocks. The fields
                        ' are cleared before leaving.
                        If MessageBox.Show("No hay existencia suficiente. No es posible hacer la Nota de crédito.", "Control de existencias.") <> Windows.Forms.DialogResult.None Then

                            LimpiaCamposDetalle()
                            txtIdentificador.Focus()

                            Exit Sub

                        End If

                    End If

                    'Se muestra advertencia en caso de que el general tenga máximo configurado y el producto comprado quede arriba del mismo. 

                    If arrDatosProducto(16) = "1" And arrDatosProducto(17) <> 0 And mensajeMaximo = True Then

                        ' The warning needs element 16 "1", a nonzero element 17 and mensajeMaximo
                        ' set. Answering No leaves without adding and keeps the typed fields.
                        If MessageBox.Show("Las existencias se pondrán por encima del máximo. ¿Desea continuar?", "Control de existencias.", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
                            Exit Sub
                        End If

                        If True Then
                            mensajeMaximo = False
                        End If

                    End If

                    ' Only quantity and utility percentage were defaulted above; price, discount,
                    ' IEPS and IVA are converted as typed.
                    Dim cantidad As Double = CDbl(txtCantidad.Text)
                    Dim precio As Double = CDbl(txtPrecio.Text)
                    Dim porcentajeDescuento As Double = CDbl(txtPorcentajeDescuento.Text)
                    Dim descuento As Double
                    Dim iva As Double
                    Dim subTotal As Double
                    Dim ieps As Double
                    Dim Total As Double

                    ' Subtotal and discount are rounded to cents at each step. IEPS is taken on
                    ' the undiscounted amount, using the box value as a direct factor. IVA applies
                    ' its percentage/100 to the discounted subtotal plus IEPS. For 3 at 10.00, 10%
                    ' off, IEPS 0.08 and IVA 16: subtotal 30.00, discount 3.00, subtotal 27.00,
                    ' IEPS 2.4, IVA 4.704, total 34.104.
                    subTotal = Math.Round(cantidad * precio, 2)
                    descuento = Math.Round(subTotal * (porcentajeDescuento / 100), 2)
                    subTotal = Math.Round(subTotal - descuento, 2)
                    ieps = Math.Round(cantidad * precio * CDbl(txtIEPS.Text), 6)        'txtIEPS trae el porcentaje
                    iva = Math.Round((subTotal + ieps) * (CDbl(txtIVA.Text) / 100), 6)
                    Total = subTotal + iva + ieps

                    ' An empty grid has no row to merge into, so the line is added directly.
                    ' Values go in by column position, and iva, ieps and Total keep up to six
                    ' decimals here, while a merged row below is rounded to cents.
                    If dgDetalle.RowCount = 0 Then

                        dgDetalle.Rows.Add(arrDatosProducto(0),
                                        arrDatosProducto(10),
                                        arrDatosProducto(3),
                                        arrDatosProducto(2),
                                        cantidad,
                                        precio,
                                        iva,
                                        descuento,
                                        Total,
                                        arrDatosProducto(7),
                                        ieps,
                                        "",
                                        "",
                                        "",
                                        "",
                                        txtPorcentajeUtilidadDetalle.Text,
                                        "")
                    Else

                        Dim precioExistente As Double = 0
                        Dim descuentoExistente As Double = 0
                        Dim descuentoEsperado As Double = 0

                        ' Stops at the first row with the same product id; Int truncates the cell
                        ' value before the comparison. descuentoEsperado applies the new
                        ' percentage and new price to that row's own quantity, for the merge test
                        ' below.
                        For i As Integer = 0 To dgDetalle.RowCount - 1

                            Dim idProductoComprobacion As Integer

                            idProductoComprobacion = Int(dgDetalle.Rows(i).Cells("clidProducto").Value)

                            If idProductoComprobacion = CInt(arrDatosProducto(0)) Then

                                'Si se agrega, se actualiza el registro existente, en vez de agregar uno nuevo.
                                indice = i

                                precioExistente = CDbl(dgDetalle.Rows(indice).Cells("clPrecioInicial").Value)
                                descuentoExistente = CDbl(dgDetalle.Rows(indice).Cells("clDescuento").Value)
                                descuentoEsperado = Math.Round(Math.Round(CDbl(dgDetalle.Rows(indice).Cells("clCantidad").Value) * precio, 2) * (porcentajeDescuento / 100), 2)

                                Exit For

                            End If

                        Next

                        ' Merging needs the same price, the same discount percentage (the
                        ' existing row's discount must match the new percentage applied to its
                        ' own quantity) and the SumarProductosIguales setting. An existing 2
                        ' units with 2.00 off merges with a new 3 units at 10%.
                        If indice > -1 And precioExistente = precio And descuentoExistente = descuentoEsperado And ContaConfiguracion.SumarProductosIguales = "1" Then

                            ' Adds the new quantity to the row's existing one and recomputes every
                            ' amount on the combined quantity with the same formulas as a new
                            ' line. For example, 2 + 3 = 5 units at 10.00 with 10% gives subtotal
                            ' 50.00, discount 5.00 and subtotal 45.00.
                            Dim cantidadFinal As Decimal
                            Dim idProducto As Integer
                            Dim porcentajeDescuentoAct As Double
                            Dim descuentoAct As Double
                            Dim precioAct As Double
                            Dim ivaAct As Double
                            Dim iepsAct As Double
                            Dim subTotalAct As Double
                            Dim TotalAct As Double

                            'Aquí se debe hacer el cálculo de existente más nuevo, y su actualización.

                            cantidadFinal = CDec(dgDetalle.Rows(indice).Cells("clCantidad").Value) + cantidad
                            idProducto = dgDetalle.Rows(indice).Cells("clidProducto").Value
                            precioAct = CDbl(txtPrecio.Text)
                            porcentajeDescuentoAct = CDbl(txtPorcentajeDescuento.Text)
                            subTotalAct = Math.Round(cantidadFinal * precioAct, 2)
                            descuentoAct = Math.Round(subTotalAct * (porcentajeDescuentoAct / 100), 2)
                            subTotalAct = Math.Round(subTotalAct - descuentoAct, 2)
                            iepsAct = Math.Round(cantidadFinal * precioAct * CDbl(txtIEPS.Text), 6)        'txtIEPS trae el porcentaje
                            ivaAct = Math.Round((subTotalAct + iepsAct) * (CDbl(txtIVA.Text) / 100), 6)
                            TotalAct = subTotalAct + ivaAct + iepsAct

                            'Se debe actualizar el grid actualizando precio, cantidad, descuento, total, etc.

                            dgDetalle.Rows(indice).Cells("clPrecioInicial").Value = precioAct
                            ' The row is updated in place, so only price, quantity, discount, IVA,
                            ' IEPS and total change. The row's other cells, including its utility
                            ' percentage, keep the values written when it was first added.
                            dgDetalle.Rows(indice).Cells("clCantidad").Value = cantidadFinal
                            dgDetalle.Rows(indice).Cells("clDescuento").Value = Math.Round(descuentoAct, 2)
                            dgDetalle.Rows(indice).Cells("clIVADetalle").Value = Math.Round(ivaAct, 2)
                            dgDetalle.Rows(indice).Cells("clIEPSDetalle").Value = Math.Round(iepsAct, 2)
                            dgDetalle.Rows(indice).Cells("clTotal").Value = Math.Round(TotalAct, 2)

                        Else

                            ' No matching row, a different price or discount, or the setting off
                            ' all give a separate row, so one product may span several rows. The
                            ' quantity sum at the top counts all of them.
                            dgDetalle.Rows.Add(arrDatosProducto(0),
                                       arrDatosProducto(10),
                                       arrDatosProducto(3),
                                       arrDatosProducto(2),
                                       cantidad,
                                       precio,
                                       iva,
                                       descuento,
                                       Total,
                                       arrDatosProducto(7),
                                       ieps,
                                       "",
                                       "",
                                       "",
                                       "",
                                       txtPorcentajeUtilidadDetalle.Text,
                                       "")

                        End If

                    End If

                    ' Clearing and recalculating run only after a successful add or merge. Focus
                    ' then returns to the identifier box for the next product.
                    LimpiaCamposDetalle()
                    ActualizaTotal()

                    txtIdentificador.Focus()

                Else

                    datos.ShowErrorMessage("Información incompleta en los datos del producto.", DatosEmpresa.Nombre)

                End If

            End If
        End If
    End Sub

    ''' <summary>
    ''' Shared by the five numeric boxes. NumConFracTextBox receives each key first, then Enter
    ''' triggers the add button, so a line can be entered from the keyboard.
    ''' </summary>
    Private Sub txtCantidad_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCantidad.KeyPress, txtIVA.KeyPress, txtPorcentajeDescuento.KeyPress, txtPrecio.KeyPress, txtIEPS.KeyPress
        NumConFracTextBox(sender, e)
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            btnAgregar.PerformClick()
        End If
    End Sub

    Private Sub dgDetalle_CellContentClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgDetalle.CellContentClick

        ' The column-name checks run in sequence rather than as alternatives, but the five names
        ' differ, so a click matches at most one.
        If dgDetalle.Columns(e.ColumnIndex).Name = "Eliminar" Then

            ' A non-empty txtidCompra marks a purchase already saved, and its rows cannot be
            ' removed.
            If txtidCompra.Text <> "" Then
                datos.ShowErrorMessage("No pueden eliminarse conceptos de una compra guardada", DatosEmpresa.Nombre)
                Exit Sub
            End If

            ' RowIndex is -1 for the header, which is skipped. After a removal, ActualizaTotal is
            ' called so the totals drop the removed line.
            If e.RowIndex >= 0 Then
                dgDetalle.Rows.RemoveAt(e.RowIndex)
                ActualizaTotal()
            End If

        End If

        If dgDetalle.Columns(e.ColumnIndex).Name = "clBtnSeries" Then

            If e.RowIndex >= 0 Then

                Dim indice As Integer

                indice = e.RowIndex

                ' Row values are read through sender, the grid raising the event, with late
                ' binding. They are passed as strings together with the row index, the purchase id
                ' and the detail id. ShowDialog blocks until the dialog closes.
                Dim idProducto As String = sender.Rows(indice).Cells("clidProducto").Value
                Dim Cantidad As String = sender.Rows(indice).Cells("clcantidad").Value
                Dim idProductoSerie As String = sender.Rows(indice).Cells("clidProductoSeries").Value
                Dim idCompraDetalle As String = sender.Rows(indice).Cells("clidCompraDetalle").Value

                Dim formCompraSeries As New frmCompraSeries(idProducto, Cantidad, indice, idProductoSerie, txtidCompra.Text, idCompraDetalle)

                formCompraSeries.StartPosition = FormStartPosition.CenterScreen
                formCompraSeries.ShowDialog()


            End If

        End If

        If dgDetalle.Columns(e.ColumnIndex).Name = "clBtnLotes" Then

            If e.RowIndex >= 0 Then

                Dim indice As Integer

                indice = e.RowIndex

                ' Lots are opened with the same arguments as series, including the
                ' clidProductoSeries cell.
                Dim idProducto As String = sender.Rows(indice).Cells("clidProducto").Value
                Dim Cantidad As String = sender.Rows(indice).Cells("clcantidad").Value
                Dim idProductoSerie As String = sender.Rows(indice).Cells("clidProductoSeries").Value
                Dim idCompraDetalle As String = sender.Rows(indice).Cells("clidCompraDetalle").Value

                Dim formCompraLotes As New frmCompraLotes(idProducto, Cantidad, indice, idProductoSerie, txtidCompra.Text, idCompraDetalle)

                formCompraLotes.StartPosition = FormStartPosition.CenterScreen
                formCompraLotes.ShowDialog()

            End If

        End If

        'BOTON PARA ACTUALIZAR TALLAS.

        If dgDetalle.Columns(e.ColumnIndex).Name = "clBtnTallas" Then

            If e.RowIndex >= 0 Then

                Dim indice As Integer

                indice = e.RowIndex

                Dim idProducto As String = sender.Rows(indice).Cells("clidProducto").Value
                Dim Cantidad As String = sender.Rows(indice).Cells("clcantidad").Value
                ' Sizes pass the clidProductoTallas cell where series and lots pass
                ' clidProductoSeries.
                Dim idProductoTalla As String = sender.Rows(indice).Cells("clidProductoTallas").Value
                Dim idCompraDetalle As String = sender.Rows(indice).Cells("clidCompraDetalle").Value

                Dim formCompraTallas As New frmCompraTallas(idProducto, Cantidad, indice, idProductoTalla, txtidCompra.Text, idCompraDetalle)

                formCompraTallas.StartPosition = FormStartPosition.CenterScreen
                formCompraTallas.ShowDialog()

            End If

        End If

        If dgDetalle.Columns(e.ColumnIndex).Name = "clbtnPrecios" Then

            If e.RowIndex >= 0 Then

                Dim indice As Integer

                indice = e.RowIndex

                Dim idProducto As String = sender.Rows(indice).Cells("clidProducto").Value
                ' Only the product id, the row's clPrecioInicial value and the row index are
                ' passed; no purchase or detail id goes to this dialog.
                Dim PrecioInicial As String = sender.Rows(indice).Cells("clPrecioInicial").Value

                Dim formActualizaPrecios As New frmActualizaPreciosExtras(idProducto, PrecioInicial, indice)

                formActualizaPrecios.StartPosition = FormStartPosition.CenterScreen
                formActualizaPrecios.ShowDialog()

            End If

        End If

    End Sub

End Class
