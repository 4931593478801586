' Event handlers for the customer order form cover several jobs: picking products from a pop-up
' grid, looking up a customer by code, editing per-line notes, reordering detail rows by drag and
' drop, cancelling an order, pricing by quantity tier, and applying one discount to every captured
' line. Choosing a product fills arrDatosProducto through fnDatosProducto, and that array is read
' later when the quantity box loses focus. The quantity-leave handler calls fnDamePrecioPromocion,
' which asks fndameidPrecioPromocion for the matching tier and then picks the price from that
' array. The three drag fields are shared between the mouse-move and drop handlers of dgDetalle.
Imports System.Data.SqlClient
Imports ClassDatos.datos
Imports System.ComponentModel
Imports Telerik.WinControls

Partial Public Class frmPedidosCliente
    Inherits Telerik.WinControls.UI.ShapedForm


#Region " BUSQUEDA DE CLIENTES "


    ''' <summary>
    ''' Loads the clicked product's id and identifier and refreshes arrDatosProducto. A header click
    ''' gives RowIndex -1, so nothing is loaded. Any conversion or lookup failure shows "Seleccione
    ''' producto". Focus moves to the quantity box either way.
    ''' </summary>
    Private Sub dgProductos_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgProductos.CellContentClick
        Dim fila As Integer
        Dim idProducto As Integer
        Try

            fila = e.RowIndex
            If fila >= 0 Then
                ' sender is typed Object, so Rows and Cells are resolved by late binding at run
                ' time.
                idProducto = CInt(sender.Rows(fila).Cells("idProducto").Value)
                txtIdentificador.Text = sender.Rows(fila).Cells("Identificador").Value()
                arrDatosProducto = fnDatosProducto(idProducto)

            End If
        Catch ex As Exception
            ShowErrorMessage("Seleccione producto", DatosEmpresa.Nombre)
        End Try


        txtCantidad.Focus()

    End Sub

    ''' <summary>
    ''' Selects the first row and puts the current cell in column index 1, so keyboard navigation
    ''' starts at the top of the list.
    ''' </summary>
    Private Sub dgProductos_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgProductos.Enter
        If dgProductos.RowCount > 0 Then
            dgProductos.Rows(0).Selected = True
            dgProductos.CurrentCell = dgProductos.Rows(0).Cells(1)
        End If
    End Sub

    ''' <summary>
    ''' Marking Enter as handled keeps the grid from moving to the next row, so the row the user
    ''' chose stays current for the KeyUp and Leave handlers.
    ''' </summary>
    Private Sub dgProductos_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgProductos.KeyDown
        If e.KeyCode = Keys.Enter Then e.Handled = True
    End Sub

    ''' <summary>
    ''' Leaving the grid by this focus change triggers dgProductos_Leave, which loads the selected
    ''' product.
    ''' </summary>
    Private Sub dgProductos_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgProductos.KeyUp
        If e.KeyCode = Keys.Enter Then txtCantidad.Focus()
    End Sub

    ''' <summary>
    ''' Reads the product from the row of the second entry in SelectedCells. If fewer than two cells
    ''' are selected, that index throws and the catch shows the message instead. The grid is hidden
    ''' whether or not loading succeeded.
    ''' </summary>
    Private Sub dgProductos_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgProductos.Leave
        Dim fila As Integer
        Dim idProducto As Integer
        Try
            If dgProductos.RowCount > 0 Then
                fila = dgProductos.SelectedCells(1).RowIndex
                idProducto = CInt(dgProductos.Rows(fila).Cells("idProducto").Value)
                If fila >= 0 Then
                    txtIdentificador.Text = dgProductos.Rows(fila).Cells("Identificador").Value()
                    arrDatosProducto = fnDatosProducto(idProducto)
                End If
            End If
        Catch ex As Exception
            ShowErrorMessage("Seleccione producto", DatosEmpresa.Nombre)
        End Try

        dgProductos.Visible = False
    End Sub

    ''' <summary>
    ''' On Enter, searches the customer by the typed code and then reloads customer data using
    ''' element 0 of arrDatosCliente. That array must hold a value by the time fnBuscarCliente
    ''' returns.
    ''' </summary>
    Private Sub txtCodigoCliente_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCodigoCliente.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            fnBuscarCliente(txtCodigoCliente.Text)
            arrDatosCliente = fnDatosCliente(arrDatosCliente(0))
            txtObservaciones.Focus()

        End If
    End Sub

    ''' <summary>
    ''' Hides the customer results grid once focus reaches a following field.
    ''' </summary>
    Private Sub txtObservaciones_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtObservaciones.Enter
        dgClientes.Visible = False
    End Sub

    Private Sub txtNombreCliente_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNombreCliente.Enter
        dgClientes.Visible = False
    End Sub

    ''' <summary>
    ''' Opens the mail dialog for the PDF path shown in txtRutaPDF, modally, and disposes it after
    ''' it closes.
    ''' </summary>
    Private Sub btnMail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMail.Click
        'Abre forma de Externar CFDi
        Dim Forma As New frmMailCotizaciones(txtRutaPDF.Text)
        Forma.StartPosition = FormStartPosition.CenterScreen
        Forma.ShowDialog()
        Forma.Dispose()
        Forma = Nothing
        GC.Collect()
    End Sub

#End Region

    ''' <summary>
    ''' Prompts with the line's current observation as the default answer. InputBox returns an empty
    ''' string on Cancel, so cancelling clears the note.
    ''' </summary>
    Private Sub dgDetalle_CellContentDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgDetalle.CellContentDoubleClick
        'Editar observaciones
        Dim fila As Integer
        Dim Observaciones As String

        If (e.RowIndex >= 0) AndAlso (e.ColumnIndex >= 0) Then
            fila = e.RowIndex
            Observaciones = InputBox("Observaciones al producto seleccionado", "Observaciones", sender.Rows(fila).Cells("clObservaciones").Value())
            ' Caps the note at 250 characters. For example, a 300-character entry keeps its first
            ' 250.
            If Observaciones.Length > 250 Then
                Observaciones = Observaciones.Substring(0, 250)
            End If
            sender.Rows(fila).Cells("clObservaciones").Value() = Observaciones
        End If

    End Sub

#Region "Drag and Drop"
    ''' <summary>
    ''' Rectangle around the mouse-down point. A drag starts only once the pointer leaves it, and
    ''' Rectangle.Empty means no drag is armed.
    ''' </summary>
    Private dragBoxFromMouseDown As Rectangle
    ''' <summary>
    ''' Row where the drag began. A value of -1 stops MouseMove from starting a drag.
    ''' </summary>
    Private rowIndexFromMouseDown As Integer
    ''' <summary>
    ''' Target row found by hit-testing at drop time.
    ''' </summary>
    Private rowIndexOfItemUnderMouseToDrop As Integer

    ''' <summary>
    ''' Moves the dragged row object to the row under the pointer. Removal comes first, so indices
    ''' shift before the insert. Dragging row 1 onto row 3 of A,B,C,D,E gives A,C,D,B,E, placing it
    ''' after the target. Dragging row 3 onto row 1 gives A,D,B,C,E, placing it before the target.
    ''' </summary>
    Private Sub Grid_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles dgDetalle.DragDrop
        ' The mouse locations are relative to the screen, so they must be 
        ' converted to client coordinates.
        Dim clientPoint As Point = _
        dgDetalle.PointToClient(New Point(e.X, e.Y))

        ' Get the row index of the item the mouse is below. 
        rowIndexOfItemUnderMouseToDrop = _
        dgDetalle.HitTest(clientPoint.X, clientPoint.Y).RowIndex

        ' If the drag operation was a move then remove and insert the row.
        If rowIndexOfItemUnderMouseToDrop = -1 Then
            ' HitTest returns -1 when the drop lands outside any row, such as on the headers or
            ' empty space, and the drop is ignored.
            Exit Sub
        End If

        If e.Effect = DragDropEffects.Move Then
            Dim rowToMove As DataGridViewRow = _
                TryCast(e.Data.GetData( _
                GetType(DataGridViewRow)), DataGridViewRow)
            If rowToMove Is Nothing Then
                Exit Sub
            End If
            ' The row must leave the collection before it is inserted again, because a
            ' DataGridViewRow can't be added while it still belongs to the grid.
            dgDetalle.Rows.RemoveAt(rowIndexFromMouseDown)
            dgDetalle.Rows.Insert( _
                rowIndexOfItemUnderMouseToDrop, rowToMove)
        End If
    End Sub

    ''' <summary>
    ''' Always offering Move is what lets Grid_DragDrop see DragDropEffects.Move and perform the
    ''' reorder.
    ''' </summary>
    Private Sub Grid_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles dgDetalle.DragOver
        e.Effect = DragDropEffects.Move
    End Sub

    ''' <summary>
    ''' With the left button held, starts a drag of the row at rowIndexFromMouseDown once the
    ''' pointer leaves the armed rectangle. DoDragDrop blocks until the drop finishes. Exceptions
    ''' raised during the drag are swallowed.
    ''' </summary>
    Private Sub Grid_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgDetalle.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then

            ' If the mouse moves outside the rectangle, start the drag.
            If rowIndexFromMouseDown = -1 Then
                Exit Sub
            End If
            Try
                If (dragBoxFromMouseDown <> Rectangle.Empty) AndAlso Not _
                    dragBoxFromMouseDown.Contains(e.X, e.Y) Then


                    ' Proceed with the drag and drop, passing in the list item.                    
                    Dim dropEffect As DragDropEffects = _
                        sender.DoDragDrop(dgDetalle.Rows(rowIndexFromMouseDown), _
                        DragDropEffects.Move)

                End If
            Catch ex As Exception
                'OBSERVANDO QUE SUCEDE LOGICAMENTE AL ARRASTRAR UN DATAGRID NO PASA NADA.
                ex.Data.Clear()
            End Try

        End If

    End Sub
#End Region

    ''' <summary>
    ''' Cancels the order rather than deleting it. Estatus becomes 'C' and the order's
    ''' ProductoBloqueado rows are set inactive in one transaction, so both updates apply or neither
    ''' does. The status label changes only after the commit.
    ''' </summary>
    Private Sub btnEliminar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEliminar.Click
        'Cancela pedidoCliente
        If Not String.IsNullOrEmpty(txtidPedidoCliente.Text) Then
            Dim op As MsgBoxResult = MsgBox("¿Seguro desea eliminar este Pedido?", MsgBoxStyle.YesNo)
            If op.Equals(MsgBoxResult.Yes) Then
                Me.Refresh()

                Using Conn As New SqlClient.SqlConnection(StringConection)
                    Dim tran As SqlTransaction
                    Using sqlComm As SqlCommand = Conn.CreateCommand
                        Conn.Open()
                        tran = Conn.BeginTransaction
                        sqlComm.Transaction = tran
                        Try
                            ' The parameter stays on the command, so both UPDATE statements reuse
                            ' the same @idPedidoCliente value taken from the text box.
                            sqlComm.Parameters.AddWithValue("@idPedidoCliente", txtidPedidoCliente.Text)
                            sqlComm.CommandText = "Update PedidosCliente set Estatus='C' where idPedidoCliente = @idPedidoCliente"
                            sqlComm.ExecuteNonQuery()
                            sqlComm.CommandText = "Update ProductoBloqueado Set Activo=0 Where idPedidoCliente= @idPedidoCliente"
                            sqlComm.ExecuteNonQuery()
                            tran.Commit()
                            Me.lblEstatus.Text = "Cancelado"
                            Me.lblEstatus.BackColor = Me.BackColor
                            Me.lblEstatus.ForeColor = System.Drawing.Color.Red
                        Catch ex As Exception
                            MessageBox.Show(ex.Message)
                            ' Rolls back both updates after showing the error, leaving the order's
                            ' status and locks untouched.
                            tran.Rollback()

                        Finally
                            If Conn.State = ConnectionState.Open Then
                                Conn.Close()
                            End If
                        End Try
                    End Using

                    tran.Dispose()
                End Using
            End If
        Else
            ShowErrorMessage("Debe seleccionar un Pedido.", DatosEmpresa.Nombre)
        End If
    End Sub

    ''' <summary>
    ''' Both discount boxes share SoloPorcientos for their leave-time check.
    ''' </summary>
    Private Sub txtPorcentajeDescuento_Leave(sender As System.Object, e As System.EventArgs) Handles txtPorcentajeDescuento.Leave, txtDescuento.Leave
        SoloPorcientos(sender)
    End Sub

    ''' <summary>
    ''' If element 45 of arrDatosProducto is above zero, the price is replaced by the tier price for
    ''' the typed quantity before the quantity is reformatted. An empty box becomes "0". A product
    ''' must already be loaded into arrDatosProducto.
    ''' </summary>
    Private Sub txtCantidad_Leave(sender As System.Object, e As System.EventArgs) Handles txtCantidad.Leave

        If txtCantidad.Text <> "" Then
            'Inluye precio de promocion
            If CDbl(arrDatosProducto(45)) > 0 Then
                txtPrecio.Text = fnDamePrecioPromocion(arrDatosProducto(0), txtCantidad.Text)
            End If

            txtCantidad.Text = Format(CDbl(txtCantidad.Text), CantidadCerosParaFormatCantidad)
        Else
            txtCantidad.Text = "0"
        End If

    End Sub


    ''' <summary>
    ''' Returns the idPrecio of the ProductoPromocion row whose desde..hasta range contains the
    ''' quantity; BETWEEN includes both ends. For example, a row with desde 10, hasta 49 and
    ''' idPrecio 2 gives 2 for a quantity of 12 or 49. With no matching row, ExecuteScalar yields
    ''' Nothing and CInt turns it into 0. Any database error also returns 0.
    ''' </summary>
    Private Function fndameidPrecioPromocion(ByVal idProd As String, ByVal cant As String) As Integer
        Dim vCant As Integer = 0
        Using Conn As New SqlClient.SqlConnection(StringConection)
            Try
                Using sdaNum As New SqlCommand
                    With sdaNum
                        .CommandType = CommandType.Text
                        .CommandText = "SELECT isnull(idPrecio,0)  FROM ProductoPromocion  Where idproducto=@idProducto " & _
                                       " and @Cantidad between desde and hasta  "
                        .Parameters.AddWithValue("@idProducto", idProd)
                        .Parameters.AddWithValue("@Cantidad", cant)
                        .Connection = Conn
                        If .Connection.State = ConnectionState.Closed Then .Connection.Open()
                        vCant = CInt(.ExecuteScalar)
                    End With
                End Using
            Catch ex As Exception
                Return 0
            Finally
                If Conn.State = ConnectionState.Open Then
                    Conn.Close()
                End If
            End Try
        End Using
        Return vCant
    End Function

    ''' <summary>
    ''' Maps tier 0 to element 4, tier 1 to element 8, tiers 2–4 to elements 13–15 and tiers 5–19 to
    ''' elements 29–43 of arrDatosProducto. Any other tier leaves the price at 0. The result is
    ''' written to txtPrecio here and also returned as text.
    ''' </summary>
    Private Function fnDamePrecioPromocion(ByVal idProd As String, ByVal cant As String) As String
        Dim vCant As Integer = fndameidPrecioPromocion(idProd, cant)
        Dim precio As Double = 0
        Dim ieps As Double

        If vCant = 0 Then : precio = CDbl(arrDatosProducto(4))
        ElseIf vCant = 1 Then : precio = CDbl(arrDatosProducto(8))
        ElseIf vCant = 2 Then : precio = CDbl(arrDatosProducto(13))
        ElseIf vCant = 3 Then : precio = CDbl(arrDatosProducto(14))
        ElseIf vCant = 4 Then : precio = CDbl(arrDatosProducto(15))
        ElseIf vCant = 5 Then : precio = CDbl(arrDatosProducto(29))
        ElseIf vCant = 6 Then : precio = CDbl(arrDatosProducto(30))
        ElseIf vCant = 7 Then : precio = CDbl(arrDatosProducto(31))
        ElseIf vCant = 8 Then : precio = CDbl(arrDatosProducto(32))
        ElseIf vCant = 9 Then : precio = CDbl(arrDatosProducto(33))
        ElseIf vCant = 10 Then : precio = CDbl(arrDatosProducto(34))
        ElseIf vCant = 11 Then : precio = CDbl(arrDatosProducto(35))
        ElseIf vCant = 12 Then : precio = CDbl(arrDatosProducto(36))
        ElseIf vCant = 13 Then : precio = CDbl(arrDatosProducto(37))
        ElseIf vCant = 14 Then : precio = CDbl(arrDatosProducto(38))
        ElseIf vCant = 15 Then : precio = CDbl(arrDatosProducto(39))
        ElseIf vCant = 16 Then : precio = CDbl(arrDatosProducto(40))
        ElseIf vCant = 17 Then : precio = CDbl(arrDatosProducto(41))
        ElseIf vCant = 18 Then : precio = CDbl(arrDatosProducto(42))
        ElseIf vCant = 19 Then : precio = CDbl(arrDatosProducto(43))
        End If

        ' Tax rate as a fraction: company IVA times element 11, divided by 100. With IVA 16 and
        ' element 11 equal to 1, the rate is 0.16.
        Dim IVA As Double = CDbl(DatosEmpresaImpuestos.IVA) * CInt(arrDatosProducto(11)) / 100
        ieps = (precio * IVA)
        ' Element 10 plus its own tax at the same rate; for 5, that gives 5.8.
        Dim total As Double = CDbl(arrDatosProducto(10)) + (CDbl(arrDatosProducto(10)) * IVA)

        ' Adds the taxes only for a nonzero tier when prices are shown with taxes. With price 100,
        ' rate 0.16 and element 10 equal to 5, the price becomes 100 + 16 + 5.8 = 121.8. Tier 0
        ' keeps the base price as is.
        If ContaConfiguracion.MostrarPreciosConImpuestos = "1" And vCant <> 0 Then
            precio = Math.Round((precio + ieps + total), 2)
        End If

        txtPrecio.Text = precio
        Return precio
    End Function


    ''' <summary>
    ''' KeyData must match exactly, so Ctrl+T or Ctrl+F with Shift held does nothing. Both shortcuts
    ''' clear the form before opening their modal dialog.
    ''' </summary>
    Private Sub frmPedidosCliente_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        Select Case e.KeyData
            Case Keys.T Or Keys.Control
                LimpiaTodo()
                Dim frm As New frmConvertirVariasCotizacionesPedidoCliente
                frm.StartPosition = FormStartPosition.CenterScreen
                frm.ShowDialog()
                frm.Dispose()
                frm = Nothing
                GC.Collect()

            Case Keys.F Or Keys.Control
                LimpiaTodo()
                Dim frm As New frmPreCargarPedidoCliente
                frm.StartPosition = FormStartPosition.CenterScreen
                frm.ShowDialog()
            Case Else
        End Select
    End Sub


    ''' <summary>
    ''' Filters keystrokes through NumConFracPositivos before the range check on validation.
    ''' </summary>
    Private Sub txtDescuento_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtDescuento.KeyPress
        NumConFracPositivos(sender, e)
    End Sub

    ''' <summary>
    ''' A value outside 0–100, as read by Val, is reset to "0" and no rows change. Otherwise, after
    ''' confirmation, each detail row is repriced from its tax-included final price.
    ''' </summary>
    Private Sub txtDescuento_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles txtDescuento.Validating
        If Val(txtDescuento.Text) < 0 Or Val(txtDescuento.Text) > 100 Then
            txtDescuento.Text = "0"
        Else
            If dgDetalle.RowCount > 0 Then
                If MessageBox.Show("¿Quiere aplicar el descuento a todos los conceptos capturados?", "Alerta.", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                    Dim idProducto As Integer
                    Dim Cantidad, PorcentajeDescuento, Subtotal, PorcentajeIVA, PorcentajeIEPS, PorcentajeTotalIVAIEPS, Descuento As Decimal
                    Dim PrecioUnitario, PrecioSinDescuento, preciofinal, SubtotalSinImpuesto, TotalSinImpuestos, iva, ieps, total As Decimal
                    For i As Integer = 0 To dgDetalle.RowCount - 1

                        idProducto = CInt(dgDetalle.Rows(i).Cells("clidproducto").Value)

                        ' Stored as a fraction, so 10 becomes 0.1, and written to
                        ' clPorcentajeDescuento as such.
                        PorcentajeDescuento = (CDbl(txtDescuento.Text) / 100)
                        Cantidad = CDec(dgDetalle.Rows(i).Cells("clCantidad").Value)

                        preciofinal = Math.Round(CDec(dgDetalle.Rows(i).Cells("clPrecioFinal").Value), 2)

                        PrecioSinDescuento = Math.Round(preciofinal - (preciofinal * PorcentajeDescuento), 2)

                        PorcentajeIEPS = Math.Round(CDec(dgDetalle.Rows(i).Cells("clPorcientoIEPS").Value), 6)
                        PorcentajeIVA = Math.Round(CDec(dgDetalle.Rows(i).Cells("clPorcientoIVA").Value), 6)
                        ' The divisor used below, 1 + IEPS + IVA + IVA×IEPS, equals
                        ' (1+IEPS)(1+IVA), because IVA is charged on the price plus IEPS. It turns
                        ' a tax-included amount back into the pre-tax base.
                        PorcentajeTotalIVAIEPS = Math.Round(PorcentajeIEPS + PorcentajeIVA, 6)

                        'Calcula precio neto sin impuestos
                        PrecioUnitario = Math.Round(preciofinal / (1 + PorcentajeTotalIVAIEPS + (PorcentajeIVA * PorcentajeIEPS)), 6)


                        'FORMULAS CORRECTAS(Dentro de estas dos formulas se obtienen un total de las cantidades y precios SiN descuento)
                        Subtotal = Math.Round(Cantidad * preciofinal, 6) 'esta no ocupa calculo de precio con impuestos...solo el precio final * cantidad
                        ' Worked example with final price 116, quantity 2, discount 10%, IVA 0.16
                        ' and IEPS 0: discounted unit price 104.4, Subtotal 232,
                        ' SubtotalSinImpuesto 208.8, and pre-tax undiscounted total 232/1.16 =
                        ' 200.
                        SubtotalSinImpuesto = Math.Round(Cantidad * PrecioSinDescuento, 6) 'esta no ocupa calculo de precio con impuestos...solo el precio final * cantidad

                        'Calculo de impuestos.
                        TotalSinImpuestos = Math.Round(Subtotal / (1 + PorcentajeTotalIVAIEPS + (PorcentajeIVA * PorcentajeIEPS)), 2) 'total sin impuestos

                        ' The variable now holds the pre-tax line amount after the discount, not a
                        ' unit price. In the example it is 208.8/1.16 = 180.
                        PrecioSinDescuento = (SubtotalSinImpuesto / (1 + PorcentajeTotalIVAIEPS + (PorcentajeIVA * PorcentajeIEPS))) 'precio sin Descuento
                        ieps = PrecioSinDescuento * PorcentajeIEPS
                        ' IVA falls on the base plus IEPS, matching the divisor above. In the
                        ' example it is 180 × 0.16 = 28.8.
                        iva = (PrecioSinDescuento * PorcentajeIVA) + (ieps * PorcentajeIVA)
                        ' Discount in pre-tax terms; in the example 200 − 180 = 20. The line
                        ' total, built from the rounded parts, is 180 + 28.8 + 0 = 208.8.
                        Descuento = TotalSinImpuestos - PrecioSinDescuento

                        'Esta formula de redondeo corrige errores de milecima en el calculo
                        total = Math.Round(PrecioSinDescuento, 2) + Math.Round(iva, 2) + Math.Round(ieps, 2)

                        'actualizar precios y cantidades
                        dgDetalle.Rows(i).Cells("clPorcentajeDescuento").Value = PorcentajeDescuento
                        ' Each stored value is rounded to cents, so the shown subtotal, IVA and
                        ' IEPS add up exactly to clTotal.
                        dgDetalle.Rows(i).Cells("clDescuento").Value = Math.Round(Descuento, 2)
                        dgDetalle.Rows(i).Cells("clSubTotalConDesc").Value = Math.Round(PrecioSinDescuento, 2)
                        dgDetalle.Rows(i).Cells("clIVA").Value = Math.Round(iva, 2)
                        dgDetalle.Rows(i).Cells("clIEPS").Value = Math.Round(ieps, 2)
                        dgDetalle.Rows(i).Cells("clTotal").Value = Math.Round(total, 2)

                        'Actualiza totales al costado izquierdo.
                        ActualizaTotal()
                    Next
                End If
            End If

        End If

        ' Focus returns to the product identifier after validation, whether or not the discount
        ' was applied.
        txtIdentificador.Focus()
    End Sub


End Class
