' Implements the product search and the quotation detail grid of the quotation form. Typing in
' txtIdentificador past a configured length runs BuscarProductos, which fills dgProductos. Picking
' a row by click, Enter or leaving the grid loads arrDatosProducto through fnDatosProducto and
' moves focus to txtCantidad. Rows of dgDetalle can be edited through a dialog that sets
' nuevaCantidad, nuevoPrecio and EditarArticulo, reordered by drag-and-drop using
' rowIndexFromMouseDown and dragBoxFromMouseDown, repeated in bulk, and recoloured by their
' clesServicioCristal value. Changes to the detail grid or the currency end in ActualizaTotal so
' the form totals follow them.
Imports System.Text
Imports System.Data.SqlClient
Imports ClassDatos

Partial Public Class frmCotizacionesCristal
    Inherits Telerik.WinControls.UI.ShapedForm

    ''' <summary>
    ''' Builds the product query as text, binds the result to dgProductos and then formats the grid
    ''' columns by the aliases used in the SELECT. A renamed alias makes its Columns lookup fail,
    ''' and that failure is reported by the Catch.
    ''' </summary>
    Private Sub BuscarProductos()
        Dim con As New SqlConnection(StringConection)
        Try
            btnBuscar.Cursor = Cursors.WaitCursor
            Dim str As New StringBuilder
            str.Append("SELECT P.idProducto,isnull(Modelo,'') as Modelo, ")
            str.Append("P.identificador,P.Producto,P.idAlmacen, A.Almacen,")
            ' A stored PrecioConIVA wins, and otherwise it is computed from Precio. For example,
            ' if fnIvaVigente returns 16, Precio 100 with AplicaIVA 1 gives 116, and with
            ' AplicaIVA 0 it stays 100.
            str.Append("P.Precio, isnull(P.PrecioConIVA,P.Precio + (P.AplicaIVA * P.Precio * (dbo.fnIvaVigente(P.idEmpresa)/100))) as PrecioConIVA,isnull(P.Existencia,0) as Existencia,")
            str.Append("isnull(P.PrecioMayorista, 0) as Precio2,isnull(P.Precio3,0) as Precio3,isnull(P.Precio4,0) as Precio4,isnull(P.Precio5,0) as Precio5, ")
            str.Append("P.PrecioCompra + (P.AplicaIVA * P.PrecioCompra * (dbo.fnIvaVigente(P.idEmpresa)/100)) as PrecioCompra, ")
            str.Append("isnull(M.Descripcion,'PESOS') as Moneda, ")
            str.Append("dbo.fnControlInventario(P.idProducto) as ControlaInventario, ")
            str.Append("dbo.fnPorImporte(P.idProducto) as PorImporte ")
            str.Append("FROM Productos P ")
            str.Append("left outer JOIN Almacenes A on A.idAlmacen=P.idAlmacen  ")
            str.Append("left outer join Monedas M on P.idMoneda=M.idMoneda  ")
            ' Rows with a null Estatus count as active, and only products of the current company
            ' are listed.
            str.Append("Where isNull(P.Estatus,'A') = 'A' and  P.idEmpresa =")
            str.Append(DatosEmpresa.idEmpresa)

            ' The text filter is added only for non-blank input, and a product matches when any of
            ' the five columns contains the text anywhere.
            If txtIdentificador.Text.Trim.Length > 0 Then
                str.Append(" and (identificador like '%")
                ' Single quotes are doubled so the typed text stays inside the SQL string literal.
                str.Append(txtIdentificador.Text.Trim.Replace("'", "''")).Append("%' ")
                str.Append(" Or  Producto like '%")
                str.Append(txtIdentificador.Text.Trim.Replace("'", "''")).Append("%' ")
                str.Append(" Or  Producto2 like '%")
                str.Append(txtIdentificador.Text.Trim.Replace("'", "''")).Append("%' ")
                str.Append(" Or  CodigoDeBarras like '%")
                str.Append(txtIdentificador.Text.Trim.Replace("'", "''")).Append("%' ")
                str.Append(" Or  Modelo like '%")
                str.Append(txtIdentificador.Text.Trim.Replace("'", "''")).Append("%') ")
            End If
            str.Append(" ORDER BY identificador")

            dgProductos.DataSource = datos.LoadDataSet(str.ToString, con)
            dgProductos.Columns("idProducto").Visible = False
            dgProductos.Columns("idAlmacen").Visible = False
            dgProductos.Columns("ControlaInventario").Visible = False
            dgProductos.Columns("PorImporte").Visible = False
            ' The purchase price column is shown or hidden by DatosUsuario.PrecioCompra, but the
            ' value is still queried and formatted.
            dgProductos.Columns("PrecioCompra").Visible = DatosUsuario.PrecioCompra
            ' Shows thousands separators and two decimals, for example 1234567.5 is shown as
            ' 1,234,567.50.
            dgProductos.Columns("PrecioConIVA").DefaultCellStyle.Format = "###,###,##0.00"
            dgProductos.Columns("Precio").DefaultCellStyle.Format = "###,###,##0.00"
            dgProductos.Columns("PrecioCompra").DefaultCellStyle.Format = "###,###,##0.00"
            dgProductos.Columns("Precio2").DefaultCellStyle.Format = "###,###,##0.00"
            dgProductos.Columns("Precio3").DefaultCellStyle.Format = "###,###,##0.00"
            dgProductos.Columns("Precio4").DefaultCellStyle.Format = "###,###,##0.00"
            dgProductos.Columns("Precio5").DefaultCellStyle.Format = "###,###,##0.00"

            dgProductos.Columns("PrecioConIVA").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            dgProductos.Columns("Precio").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            dgProductos.Columns("PrecioCompra").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            dgProductos.Columns("Precio2").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            dgProductos.Columns("Precio3").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            dgProductos.Columns("Precio4").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            dgProductos.Columns("Precio5").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            dgProductos.Columns("Existencia").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

            dgProductos.Columns("identificador").Width = 100
            dgProductos.Columns("Producto").Width = 250
            dgProductos.Columns("Precio").Width = 70
            dgProductos.Columns("PrecioConIVA").Width = 70
            dgProductos.Columns("PrecioCompra").Width = 70
            dgProductos.Columns("Precio2").Width = 70
            dgProductos.Columns("Precio3").Width = 70
            dgProductos.Columns("Precio4").Width = 70
            dgProductos.Columns("Precio5").Width = 70
            ' No row starts selected, and dgProductos_Enter selects the first row once focus
            ' reaches the grid.
            dgProductos.ClearSelection()
            str = Nothing
        Catch ex As Exception
            datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        Finally
            ' Runs whether or not the query failed, so the cursor is restored and the connection
            ' is released on every path.
            btnBuscar.Cursor = Cursors.Hand
            If Not con Is Nothing Then con.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Enter looks the product up by the typed text, and focus moves on to the quantity only when
    ''' element 0 of the result is non-empty.
    ''' </summary>
    Private Sub txtIdentificador_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtIdentificador.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            arrDatosProducto = fnDatosProducto(Me.txtIdentificador.Text)
            If Not arrDatosProducto(0) = "" Then
                Me.txtCantidad.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Searching starts only when the length is strictly greater than the setting, so a setting of
    ''' 3 first queries on the fourth character. Every later keystroke queries again.
    ''' </summary>
    Private Sub txtIdentificador_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtIdentificador.TextChanged
        If Me.txtIdentificador.Text.Length > CInt(ContaConfiguracion.CantidadCaracteresBusqueda) Then
            Me.dgProductos.Visible = True
            BuscarProductos()
        Else
            Me.dgProductos.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Row index -1 is the header and is ignored. Focus moves to the quantity even when reading the
    ''' row failed.
    ''' </summary>
    Private Sub dgProductos_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgProductos.CellContentClick
        Dim FilaSelec As Integer
        Dim idProducto As Integer
        Try
            FilaSelec = e.RowIndex
            If FilaSelec >= 0 Then
                idProducto = CInt(sender.Rows(FilaSelec).Cells("idProducto").Value)
                ' Setting this text raises txtIdentificador_TextChanged, which can run
                ' BuscarProductos again.
                Me.txtIdentificador.Text = sender.Rows(FilaSelec).Cells("Identificador").Value
                arrDatosProducto = fnDatosProducto(idProducto)
            End If
        Catch ex As Exception
            datos.ShowErrorMessage("Seleccione producto", DatosEmpresa.Nombre)
        End Try

        Me.txtCantidad.Focus()
    End Sub

    ''' <summary>
    ''' Cell 1 is used because column 0 is the hidden idProducto, and a hidden cell cannot become
    ''' the current cell.
    ''' </summary>
    Private Sub dgProductos_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgProductos.Enter
        If dgProductos.RowCount > 0 Then
            Me.dgProductos.Rows(0).Selected = True
            Me.dgProductos.CurrentCell = Me.dgProductos.Rows(0).Cells(1)
        End If
    End Sub

    ''' <summary>
    ''' Marking Enter handled stops the grid from moving to the next row, so KeyUp leaves the row
    ''' the user chose.
    ''' </summary>
    Private Sub dgProductos_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgProductos.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Moving focus away raises dgProductos_Leave, which loads the selected product and hides the
    ''' grid.
    ''' </summary>
    Private Sub dgProductos_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgProductos.KeyUp
        If e.KeyCode = Keys.Enter Then
            Me.txtCantidad.Focus()
        End If
    End Sub

    ''' <summary>
    ''' The product is taken from the row of the first selected cell, and the grid is hidden even
    ''' when that fails.
    ''' </summary>
    Private Sub dgProductos_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgProductos.Leave
        Dim row As Integer
        Dim idProducto As Integer
        Try
            If dgProductos.RowCount > 0 Then
                If dgProductos.SelectedCells.Count > 0 Then
                    row = dgProductos.SelectedCells(0).RowIndex
                    idProducto = CInt(dgProductos.Rows(row).Cells("idProducto").Value)
                    If row >= 0 Then
                        Me.txtIdentificador.Text = dgProductos.Rows(row).Cells("Identificador").Value
                        arrDatosProducto = fnDatosProducto(idProducto)
                    End If
                End If
            End If
        Catch ex As Exception
            datos.ShowErrorMessage("Seleccione producto", DatosEmpresa.Nombre)
        End Try
        dgProductos.Visible = False
    End Sub

    Private Sub txtObservaciones_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtObservaciones.Enter
        dgClientes.Visible = False
    End Sub

    ''' <summary>
    ''' fnBuscarCliente runs first, and then the current arrDatosCliente(0) is passed to
    ''' fnDatosCliente to reload the full client data.
    ''' </summary>
    Private Sub txtCodigoCliente_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCodigoCliente.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            fnBuscarCliente(Me.txtCodigoCliente.Text)
            arrDatosCliente = fnDatosCliente(arrDatosCliente(0))
            Me.txtNombreCliente.Focus()
        End If
    End Sub

    Private Sub txtNombreCliente_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNombreCliente.Enter
        dgClientes.Visible = False
    End Sub

    ''' <summary>
    ''' The dialog gets the PDF path from txtRutaPDF and is disposed as soon as it closes.
    ''' </summary>
    Private Sub btnMail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMail.Click
        Dim Mail As New frmMailCotizaciones(Me.txtRutaPDF.Text)
        Mail.StartPosition = FormStartPosition.CenterScreen
        Mail.ShowDialog()
        Mail.Dispose()
        Mail = Nothing
        GC.Collect()
    End Sub

    ''' <summary>
    ''' Opens the edit dialog for one detail row and, when EditarArticulo is set afterwards,
    ''' recomputes that row from nuevaCantidad and nuevoPrecio.
    ''' </summary>
    Private Sub editaArticulo(numFila As Integer)
        Dim cantidad As Double = dgDetalle.Rows(numFila).Cells("clCantidad").Value
        Dim preciounitario As Double = dgDetalle.Rows(numFila).Cells("clPrecioInicial").Value
        Dim Modificar As frmEditarArticuloCotizaciones

        ' The dialog results are reset first so values left over from an earlier edit are not
        ' reused.
        nuevaCantidad = 0
        nuevoPrecio = 0
        Dim idproducto As Integer = dgDetalle.Rows(numFila).Cells("clidproducto").Value
        Modificar = New frmEditarArticuloCotizaciones(cantidad, preciounitario, idproducto)
        Modificar.StartPosition = FormStartPosition.CenterScreen
        Modificar.ShowDialog()
        ' Reloads the row's product so element 16 used for the purchase cost belongs to this row
        ' and not to the last product searched.
        arrDatosProducto = fnDatosProducto(CInt(dgDetalle.Rows(numFila).Cells("clidProducto").Value))
        'cotizaciones Evento para editar los articulos

        If Me.EditarArticulo Then
            Dim importe As Double
            Dim descuento As Double
            Dim iva As Double
            Dim total As Double
            Dim porcentajeIva As Double
            Dim subTotalSinDesc As Double
            Dim subTotalConDesc As Double
            Dim porcentajeDesc As Double
            Dim precioCompra As Double

            If Not nuevaCantidad = cantidad Then
                cantidad = nuevaCantidad
            End If
            If Not nuevoPrecio = preciounitario Then
                preciounitario = nuevoPrecio
            End If

            ' clIVA holds the row's tax amount, which is written back below, so only whether it is
            ' positive matters here. A zero-tax row stays at zero.
            porcentajeIva = CDbl(dgDetalle.Rows(numFila).Cells("clIVA").Value)
            iva = 0
            If porcentajeIva > 0 Then
                iva = DatosEmpresaImpuestos.IVA / 100
            End If

            porcentajeDesc = CDbl(txtPorcentajeDescuento.Text)
            ' Example: quantity 2, price 150.25 and discount 10 give 300.50, a discount of 30.05
            ' and 270.45. A company IVA of 16 then adds 43.272, for a total of 313.722.
            subTotalSinDesc = Math.Round(CDbl(cantidad * nuevoPrecio), 2)
            descuento = Math.Round(subTotalSinDesc * (porcentajeDesc / 100), 2)
            subTotalConDesc = Math.Round(subTotalSinDesc - descuento, 2)
            iva = Math.Round(subTotalConDesc * iva, 6)
            total = subTotalConDesc + iva
            ' The cost is the new quantity times element 16 of the product data, for example 2 ×
            ' 80 gives 160.
            precioCompra = nuevaCantidad * CDbl(arrDatosProducto(16))

            dgDetalle.Rows(numFila).Cells("clCantidad").Value = nuevaCantidad
            dgDetalle.Rows(numFila).Cells("clPrecioInicial").Value = nuevoPrecio
            dgDetalle.Rows(numFila).Cells("clDescuento").Value = descuento
            dgDetalle.Rows(numFila).Cells("clSubTotalConDesc").Value = subTotalConDesc
            dgDetalle.Rows(numFila).Cells("clIVA").Value = iva
            dgDetalle.Rows(numFila).Cells("clTotal").Value = total
            dgDetalle.Rows(numFila).Cells("clPrecioCompra").Value = precioCompra
            dgDetalle.Rows(numFila).Cells("clSubTotalSinDesc").Value = subTotalSinDesc
            ' Called after every cell is written so the totals see the new row values.
            ActualizaTotal()
        End If

    End Sub

    ''' <summary>
    ''' Prompts for the row's observation with the current text as the default. InputBox returns an
    ''' empty string on Cancel, which clears the observation.
    ''' </summary>
    Private Sub dgDetalle_CellContentDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgDetalle.CellContentDoubleClick
        'cotizaciones Evento para obtener la linea de detalle presionada
        Dim FilaSelec As Integer
        Dim texto As String
        If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
            FilaSelec = e.RowIndex

            texto = InputBox("Observaciones al producto seleccionado", _
                 "Observaciones", sender.Rows(FilaSelec).Cells("clObservaciones").Value)

            ' Text longer than 250 characters is cut to its first 249, for example 300 characters
            ' become 249.
            If texto.Length > 250 Then
                texto = texto.Substring(0, 249)
            End If

            sender.Rows(FilaSelec).Cells("clObservaciones").Value = texto
        End If

    End Sub
    ''' <summary>
    ''' Moves the dragged row to the row under the drop point, and a drop outside any row does
    ''' nothing.
    ''' </summary>
    Private Sub Grid_DragDrop(ByVal sender As System.Object, _
                          ByVal e As System.Windows.Forms.DragEventArgs) Handles dgDetalle.DragDrop
        Dim clientPoint As Point = _
            dgDetalle.PointToClient(New Point(e.X, e.Y))

        ' Get the row index of the item the mouse is below.
        rowIndexOfItemUnderMouseToDrop = _
            dgDetalle.HitTest(clientPoint.X, clientPoint.Y).RowIndex

        ' If the drag-and-drop operation was a move then.
        ' remove and insert the row.
        If rowIndexOfItemUnderMouseToDrop = -1 Then
            Exit Sub
        End If
        If e.Effect = DragDropEffects.Move Then
            ' Get the row
            Dim rowToMove As DataGridViewRow = _
                  TryCast(e.Data.GetData(GetType(DataGridViewRow)), DataGridViewRow)
            ' The source row is removed before the insert, so indexes after it shift. Dragging row
            ' 1 onto row 3 of rows 0 to 4 gives the order 0, 2, 3, 1, 4.
            dgDetalle.Rows.RemoveAt(rowIndexFromMouseDown)
            dgDetalle.Rows.Insert(rowIndexOfItemUnderMouseToDrop, rowToMove)
        End If

        ' Rows whose clesServicioCristal is "0" are shaded and all others are white. The same loop
        ' runs after a cell edit and after repeating rows.
        For Each row As DataGridViewRow In dgDetalle.Rows
            If row.Cells("clesServicioCristal").Value = "0" Then
                row.DefaultCellStyle.BackColor = Color.RosyBrown
            Else
                row.DefaultCellStyle.BackColor = Color.White
            End If
            dgDetalle.Refresh()
        Next

    End Sub
    Private Sub Grid_DragOver(ByVal sender As System.Object, _
            ByVal e As System.Windows.Forms.DragEventArgs) Handles dgDetalle.DragOver
        ' Every drag over the grid is accepted as a move, so the move branch of the drop handler
        ' always applies.
        e.Effect = DragDropEffects.Move
    End Sub

    ''' <summary>
    ''' A drag starts only with the left button, a recorded start row, and the pointer outside the
    ''' non-empty drag box. Small movements therefore stay ordinary clicks.
    ''' </summary>
    Private Sub Grid_MouseMove(ByVal sender As Object, _
     ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgDetalle.MouseMove
        If (e.Button = Windows.Forms.MouseButtons.Left) Then
            Dim Caso As DragDropEffects
            If rowIndexFromMouseDown = -1 Then
                Exit Sub
            End If
            Try
                If dragBoxFromMouseDown <> Rectangle.Empty AndAlso _
                        Not dragBoxFromMouseDown.Contains(e.X, e.Y) Then
                    Caso = sender.DoDragDrop( _
                                dgDetalle.Rows(rowIndexFromMouseDown), _
                                DragDropEffects.Move)
                End If
            Catch ex As Exception
                ' Any failure starting the drag is discarded, and the grid stays as it was.
                ex.Data.Clear()
            End Try
        End If

    End Sub

    ''' <summary>
    ''' The price list opens only once a product is loaded, and it takes the client data element 20
    ''' as an integer.
    ''' </summary>
    Private Sub lnkPrecio_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkPrecio.LinkClicked
        If Not arrDatosProducto(0) = "" Then
            Dim ListaPP As New frmListaPrecios(arrDatosProducto(0), CInt(arrDatosCliente(20)))
            ListaPP.StartPosition = FormStartPosition.CenterScreen
            ListaPP.ShowDialog()
            Me.txtPrecio.Focus()
        End If
    End Sub
    Private Sub btnCalculadora_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculadora.Click
        System.Diagnostics.Process.Start(MyApp)
    End Sub

    ''' <summary>
    ''' Leaving the currency box reloads the currency data and recalculates the totals in that
    ''' currency.
    ''' </summary>
    Private Sub cbMoneda_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbMoneda.Leave
        arrMoneda = fnDatosMoneda(CInt(cbMoneda.SelectedValue))
        ActualizaTotal()
    End Sub

    Private Sub txtCantidad_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCantidad.Enter
        dgProductos.Visible = False
    End Sub

    ''' <summary>
    ''' The quantity becomes length times width rounded to 2 decimals, for example 1.25 and 0.8 give
    ''' 1. It is recalculated only when both boxes have text and the box that changed is not "0".
    ''' </summary>
    Private Sub txtLargo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAncho.TextChanged, txtLargo.TextChanged
        Dim sTxt As TextBox = DirectCast(sender, TextBox)
        If sTxt.Text <> "" And sTxt.Text <> "0" And Me.txtLargo.Text <> "" And Me.txtAncho.Text <> "" Then
            Me.txtCantidad.Text = Math.Round(CDbl(Me.txtLargo.Text) * CDbl(Me.txtAncho.Text), 2)
        End If
    End Sub

    ''' <summary>
    ''' The quantity becomes the sum of the four sides, for example 1.2 + 0.8 + 1.2 + 0.8 gives 4.
    ''' It is recalculated only when all four boxes have text.
    ''' </summary>
    Private Sub txtLado1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLado3.TextChanged, txtLado2.TextChanged, txtLado1.TextChanged, txtLado4.TextChanged
        Dim sTxt As TextBox = DirectCast(sender, TextBox)
        If sTxt.Text <> "" And sTxt.Text <> "0" And Me.txtLado1.Text <> "" And Me.txtLado2.Text <> "" And Me.txtLado3.Text <> "" And Me.txtLado4.Text <> "" Then
            Me.txtCantidad.Text = Math.Round(CDbl(Me.txtLado1.Text) + CDbl(Me.txtLado2.Text) + CDbl(Me.txtLado3.Text) + CDbl(Me.txtLado4.Text), 2)
        End If

    End Sub

    Private Sub txtDescuento_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPorcentajeDescuento.Leave
        SoloPorcientos(sender)
    End Sub
    ''' <summary>
    ''' Clicking a cell of the clesServicioCristal column unlocks the whole grid, and
    ''' dgDetalle_CellLeave locks it again when that cell is left.
    ''' </summary>
    Private Sub dgDetalle_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgDetalle.CellClick
        If Me.dgDetalle.Columns(e.ColumnIndex).Name = "clesServicioCristal" Then
            If e.RowIndex >= 0 Then
                Dim row As Integer
                row = e.RowIndex
                dgDetalle.ReadOnly = False
            End If

        End If
    End Sub
    Private Sub dgDetalle_CellLeave(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgDetalle.CellLeave
        If Me.dgDetalle.Columns(e.ColumnIndex).Name = "clesServicioCristal" Then
            If e.RowIndex >= 0 Then
                dgDetalle.ReadOnly = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Recolouring after each edit makes a changed clesServicioCristal value show at once.
    ''' </summary>
    Private Sub dgDetalle_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgDetalle.CellEndEdit
        For Each row As DataGridViewRow In dgDetalle.Rows
            If row.Cells("clesServicioCristal").Value = "0" Then
                row.DefaultCellStyle.BackColor = Color.RosyBrown
            Else
                row.DefaultCellStyle.BackColor = Color.White
            End If
            dgDetalle.Refresh()
        Next

    End Sub
    ''' <summary>
    ''' Repeats all current detail rows the number of times entered. Zero or a negative number does
    ''' nothing, and non-numeric input shows an error.
    ''' </summary>
    Private Sub btnRepetir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRepetir.Click
        Dim res As String
        res = InputBox("Cuantas veces quieres repetir los conceptos", "Copias", "0")
        If IsNumeric(res) Then
            If CInt(res) > 0 Then
                Dim RowCount As Integer
                ' The count is taken before adding so only the original rows are copied, never the
                ' copies. For example, 3 rows repeated 2 times end as 9 rows.
                RowCount = dgDetalle.RowCount 'Record the original row count.
                For loopCounter As Integer = 1 To CInt(res) 'Loop through the original rows
                    For rowCount2 As Integer = 0 To RowCount - 1
                        Dim obj(-1) As String
                        ReDim obj(Me.dgDetalle.ColumnCount)
                        Dim row = Me.dgDetalle.Rows(rowCount2)
                        Dim col As Integer = 0
                        For col = 0 To Me.dgDetalle.ColumnCount - 1
                            ' Cell values are copied as strings, in column order.
                            obj(col) = CStr(row.Cells(col).Value)
                        Next
                        Me.dgDetalle.Rows.Add(obj)
                    Next
                Next

                For Each row As DataGridViewRow In dgDetalle.Rows
                    If row.Cells("clesServicioCristal").Value = "0" Then
                        row.DefaultCellStyle.BackColor = Color.RosyBrown
                    Else
                        row.DefaultCellStyle.BackColor = Color.White
                    End If
                    dgDetalle.Refresh()
                Next
                ActualizaTotal()
            End If
        Else
            datos.ShowErrorMessage("Debe ser un valor numérico", DatosEmpresa.Nombre)
        End If
    End Sub
End Class
