' Runs the quotation form's product search, product and client lookup, line editing and row
' reordering, all sharing form-level state such as arrDatosProducto, arrDatosCliente,
' EditarArticulo, nuevaCantidad and nuevoPrecio. Typing in txtIdentificador runs a filtered SQL
' query into the dgProductos grid. Picking a row, or pressing Enter, loads the product into
' arrDatosProducto and moves focus to txtCantidad, whose Leave handler may swap in a promotional
' price. Double-clicking a detail line opens an edit dialog, then editaArticulo recomputes taxes,
' discount and totals for that row and calls ActualizaTotal. Drag handlers on dgDetalle move a row
' to a new position, unless the company RFC equals one fixed value.
Imports jalviTo.ModuleGenerales
Imports ClassDatos.datos
Imports ClassCFDi
Imports System.Text
Imports System.Data.SqlClient
Imports ThoughtWorks
Imports jalviTo.ClassCFDi_RALNEZO_V32
Imports Telerik.WinControls.UI

Partial Public Class frmCotizaciones
    Inherits ShapedForm

#Region "Procedimientos Privados"

    ''' <summary>
    ''' Builds one SELECT over active products of the current company, with prices and stock, binds
    ''' the result to dgProductos and formats its columns; any error is shown as a message and the
    ''' grid keeps its previous contents.
    ''' </summary>
    Private Sub BuscarProductos()
        Using SqlCon As New SqlConnection(StringConection)

            Try
                btnBuscar.Cursor = Cursors.WaitCursor
                Dim lsSql As New System.Text.StringBuilder
                Dim sNombresProductos As String
                lsSql.Append("SELECT P.idProducto,isnull(Modelo,'') as Modelo, ")
                lsSql.Append("P.identificador,P.Producto,P.idAlmacen, A.Almacen,")
                ' When PrecioConIVA is null it is computed from Precio, and AplicaIVA acts as a
                ' 0/1 switch: Precio 100, AplicaIVA 1 and a current rate of 16 give 116, while
                ' AplicaIVA 0 gives 100. Disponible is stock minus the quantity that
                ' fnExistenciaBloqueada reports.
                lsSql.Append("P.Precio, isnull(P.PrecioConIVA,P.Precio + (P.AplicaIVA * P.Precio * (dbo.fnIvaVigente(P.idEmpresa)/100))) as PrecioConIVA,isnull(P.Existencia,0) as Existencia,dbo.fnExistenciaBloqueada(idProducto) as EnPedido, isnull(P.Existencia,0)- dbo.fnExistenciaBloqueada(idProducto) as Disponible,")
                lsSql.Append("isnull(P.PrecioMayorista, 0) as Precio2,isnull(P.Precio3,0) as Precio3,isnull(P.Precio4,0) as Precio4,isnull(P.Precio5,0) as Precio5, ")
                lsSql.Append("P.PrecioCompra + (P.AplicaIVA * P.PrecioCompra * (dbo.fnIvaVigente(P.idEmpresa)/100)) as PrecioCompra, ")
                lsSql.Append("isnull(M.Descripcion,'PESOS') as Moneda, ")
                lsSql.Append("dbo.fnControlInventario(P.idProducto) as ControlaInventario, ")
                lsSql.Append("dbo.fnPorImporte(P.idProducto) as PorImporte ")
                lsSql.Append("FROM Productos P ")
                lsSql.Append("left outer JOIN Almacenes A on A.idAlmacen=P.idAlmacen  ")
                lsSql.Append("left outer join Monedas M on P.idMoneda=M.idMoneda  ")
                lsSql.Append("Where isNull(P.Estatus,'A') = 'A' and  P.idEmpresa =")
                lsSql.Append(DatosEmpresa.idEmpresa)
                ' The clause "(idAlmacen = X or X = 0)" means a value of 0 lists products from all
                ' warehouses. A nonzero user warehouse always wins over the combo box selection.
                If idAlmacenUsuario <> 0 Then
                    lsSql.Append(" And (isnull(P.idAlmacen,0) = ")
                    lsSql.Append(idAlmacenUsuario)
                    lsSql.Append(" or ")
                    lsSql.Append(idAlmacenUsuario)
                    lsSql.Append(" =0) ")
                Else
                    lsSql.Append(" And (isnull(P.idAlmacen,0) = ")
                    lsSql.Append(cbAlmacen.SelectedValue)
                    lsSql.Append(" or ")
                    lsSql.Append(cbAlmacen.SelectedValue)
                    lsSql.Append("=0) ")
                End If

                ' Each typed fragment has its apostrophes doubled before it goes into a LIKE
                ' '%...%' test, so "O'Neil" becomes O''Neil inside the SQL text. The clause
                ' returned by fnDameFiltroBusquedaNombreProducto is inserted as is, inside the
                ' same parentheses.
                If txtIdentificador.Text.Trim.Length > 0 Then
                    sNombresProductos = ""
                    sNombresProductos = fnDameFiltroBusquedaNombreProducto(txtIdentificador.Text)
                    lsSql.Append(" and (identificador like '%")
                    lsSql.Append(txtIdentificador.Text.Trim.Replace("'", "''")).Append("%' ")
                    lsSql.Append(" OR " & sNombresProductos)
                    lsSql.Append(" Or  Producto2 like '%")
                    lsSql.Append(txtIdentificador.Text.Trim.Replace("'", "''")).Append("%' ")
                    lsSql.Append(" Or  CodigoDeBarras like '%")
                    lsSql.Append(txtIdentificador.Text.Trim.Replace("'", "''")).Append("%' ")
                    lsSql.Append(" Or  Modelo like '%")
                    lsSql.Append(txtIdentificador.Text.Trim.Replace("'", "''")).Append("%') ")

                End If
                lsSql.Append(" ORDER BY Producto")
                ' The column setup below looks columns up by the names returned by the query, so
                ' renaming an alias in the SELECT requires the same change here.
                dgProductos.DataSource = LoadDataSet(lsSql.ToString, SqlCon)
                dgProductos.Columns("idProducto").Visible = False
                dgProductos.Columns("idAlmacen").Visible = False
                dgProductos.Columns("ControlaInventario").Visible = False
                dgProductos.Columns("PorImporte").Visible = False
                ' Purchase price is shown only to users whose DatosUsuario.PrecioCompra flag is
                ' set.
                dgProductos.Columns("PrecioCompra").Visible = DatosUsuario.PrecioCompra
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
                dgProductos.Columns("EnPedido").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgProductos.Columns("Disponible").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

                dgProductos.Columns("identificador").Width = 100
                dgProductos.Columns("Producto").Width = 250
                dgProductos.Columns("Precio").Width = 70
                dgProductos.Columns("PrecioConIVA").Width = 70
                dgProductos.Columns("PrecioCompra").Width = 70
                dgProductos.Columns("Precio2").Width = 70
                dgProductos.Columns("Precio3").Width = 70
                dgProductos.Columns("Precio4").Width = 70
                dgProductos.Columns("Precio5").Width = 70

                ' Clearing the selection leaves no row preselected, so the Leave and Enter
                ' handlers decide which row becomes current.
                dgProductos.ClearSelection()
                lsSql = Nothing
            Catch ex As Exception
                ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                btnBuscar.Cursor = Cursors.Hand
            End Try
        End Using
    End Sub

    'Click enter en txtIdentificador para buscar producto con identificador
    Private Sub txtIdentificador_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtIdentificador.KeyPress
        ' Enter loads the product by the typed text; a blank first element means nothing was
        ' found, and focus then stays in the box.
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            arrDatosProducto = fnDatosProducto(txtIdentificador.Text)
            If arrDatosProducto(0) <> "" Then
                txtCantidad.Focus()
            End If
        End If
    End Sub

    Private Sub txtIdentificador_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIdentificador.TextChanged
        ' The search runs only when the length is strictly greater than the setting: with
        ' CantidadCaracteresBusqueda = 3, the fourth character starts the first query, and every
        ' later keystroke runs the query again.
        If txtIdentificador.Text.Length > CInt(ContaConfiguracion.CantidadCaracteresBusqueda) Then
            dgProductos.Visible = True
            BuscarProductos()
        Else
            dgProductos.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Clicking a cell loads that row's product by id. Writing the identifier back into
    ''' txtIdentificador raises TextChanged, which can run the search again. A failure to read the
    ''' row shows a "select a product" prompt, and focus still moves to the quantity.
    ''' </summary>
    Private Sub dgProductos_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgProductos.CellContentClick
        Try
            Dim idProducto As Integer
            Dim rowIndex As Integer
            rowIndex = e.RowIndex
            If rowIndex >= 0 Then
                idProducto = sender.Rows(rowIndex).Cells("idProducto").Value
                txtIdentificador.Text = sender.Rows(rowIndex).Cells("Identificador").Value
                arrDatosProducto = fnDatosProducto(idProducto)
            End If
        Catch ex As Exception
            ShowErrorMessage("Seleccione producto", DatosEmpresa.Nombre)
        End Try
        txtCantidad.Focus()
    End Sub


    ''' <summary>
    ''' Selects the first row when the grid gains focus. The current cell is set to column 1 because
    ''' column 0 (idProducto) is hidden, and WinForms refuses to make an invisible cell current.
    ''' </summary>
    Private Sub dgProductos_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgProductos.Enter
        If dgProductos.RowCount > 0 Then
            dgProductos.Rows(0).Selected = True
            dgProductos.CurrentCell = dgProductos.Rows(0).Cells(1)
        End If
    End Sub

    ''' <summary>
    ''' Marking Enter as handled stops the grid from moving down one row, so the row the user was on
    ''' stays selected when KeyUp moves focus away.
    ''' </summary>
    Private Sub dgProductos_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgProductos.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Moving focus to txtCantidad fires dgProductos_Leave, which is where the chosen row is
    ''' actually loaded.
    ''' </summary>
    Private Sub dgProductos_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgProductos.KeyUp
        If e.KeyCode = Keys.Enter Then
            txtCantidad.Focus()
        End If

    End Sub

    ''' <summary>
    ''' Loads the product of the selected row when focus leaves the grid, and then always hides the
    ''' grid, whether or not a row was loaded.
    ''' </summary>
    Private Sub dgProductos_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgProductos.Leave
        Try
            Dim idProducto As Integer
            Dim rowIndex As Integer
            If dgProductos.RowCount > 0 Then
                If dgProductos.SelectedCells.Count > 0 Then
                    rowIndex = dgProductos.SelectedCells(1).RowIndex
                    idProducto = dgProductos.Rows(rowIndex).Cells("idProducto").Value
                    If rowIndex >= 0 Then
                        txtIdentificador.Text = dgProductos.Rows(rowIndex).Cells("Identificador").Value
                        arrDatosProducto = fnDatosProducto(idProducto)
                    End If
                End If
            End If
        Catch ex As Exception
            ShowErrorMessage("Seleccione producto", DatosEmpresa.Nombre)
        End Try
        dgProductos.Visible = False
    End Sub

    Private Sub txtObservaciones_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtObservaciones.Enter
        dgClientes.Visible = False
    End Sub

    'Click enter en txtCodigoCliente para buscar cliente con identificador
    Private Sub txtCodigoCliente_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCodigoCliente.KeyPress
        ' After fnBuscarCliente, the full client record is reloaded through the id held in the
        ' first element of arrDatosCliente.
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            fnBuscarCliente(txtCodigoCliente.Text)
            arrDatosCliente = fnDatosCliente(arrDatosCliente(0))
            txtNombreCliente.Focus()
        End If
    End Sub

    Private Sub txtNombreCliente_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNombreCliente.Enter
        dgClientes.Visible = False
    End Sub

    ''' <summary>
    ''' Passes the path of the generated PDF to the mail dialog. The dialog is disposed only after
    ''' its modal session ends.
    ''' </summary>
    Private Sub btnMail_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMail.Click
        Dim _formulario As New frmMailCotizaciones(txtRutaPDF.Text)
        _formulario.StartPosition = FormStartPosition.CenterScreen
        _formulario.ShowDialog()
        _formulario.Dispose()
        _formulario = Nothing
        GC.Collect()
    End Sub

    ''' <summary>
    ''' Opens the edit dialog for one detail row and, only when EditarArticulo is True afterward,
    ''' rewrites that row's price, quantity, discount, taxes and total from nuevaCantidad and
    ''' nuevoPrecio. Both values are zeroed before the dialog opens.
    ''' </summary>
    Private Sub editaArticulo(ByVal numFila As Integer)
        nuevaCantidad = 0
        nuevoPrecio = 0

        Dim UserCantidad As Double = CDbl(dgDetalle.Rows(numFila).Cells("clCantidad").Value)
        Dim PrecioInicial As Double
        Dim PrecioFinal1 As Double
        PrecioInicial = CDbl(dgDetalle.Rows(numFila).Cells("clPrecioInicial").Value)
        PrecioFinal1 = CDbl(dgDetalle.Rows(numFila).Cells("clPrecioFinal").Value)
        Dim idproducto As Integer = CInt(dgDetalle.Rows(numFila).Cells("clidproducto").Value)

        arrDatosProducto = fnDatosProducto(idproducto)

        Dim Precio As Double = 0

        ' The dialog receives the price before taxes or the price with taxes, following the
        ' MostrarPreciosConImpuestos setting.
        If CDbl(ContaConfiguracion.MostrarPreciosConImpuestos) = 0 Then
            Precio = PrecioInicial
        Else
            Precio = PrecioFinal1
        End If
        Dim totalFormulario As New frmEditarArticuloCotizaciones(UserCantidad, Precio, idproducto)

        totalFormulario.StartPosition = FormStartPosition.CenterScreen
        totalFormulario.ShowDialog()

        Dim xCantidad As Double
        Dim xPrecioCompra As Double
        Dim xIVA As Double
        Dim xIEPS As Double
        Dim xPIeps As Double
        Dim xPIVA As Double
        Dim xIEPSXProd As Double
        Dim xVpu As Double
        Dim xVpuDesc As Double
        Dim xPrecioSinImpuestos As Double

        Dim xTotal As Double
        Dim xTotalSinImpuestos As Double
        Dim xDescuento As Double
        Dim Descuento As Double
        Dim xSubTotalSinDesc As Double
        Dim xImporteSinDesc As Double

        'esto para obtener el precio de compra actual 
        arrDatosProducto = fnDatosProducto(CInt(dgDetalle.Rows(numFila).Cells("clidProducto").Value))

        ' With the setting at 0, the entered price has no taxes and is grossed up by the factor 1
        ' + IEPS + IVA + IVA*IEPS, which equals (1+IEPS)*(1+IVA), because IVA is also charged on
        ' the IEPS amount. With IEPS 0.08 and IVA 0.16 the factor is 1.2528.
        If EditarArticulo = True Then
            If nuevaCantidad <> UserCantidad Then
                UserCantidad = nuevaCantidad
            End If
            If nuevoPrecio <> PrecioInicial Then
                PrecioInicial = nuevoPrecio
            End If
            xPIeps = Math.Round(CDbl(dgDetalle.Rows(numFila).Cells("clPorcientoIEPS").Value), 6)
            xPIVA = Math.Round(CDbl(dgDetalle.Rows(numFila).Cells("clPorcientoIVA").Value), 6)
            xIEPSXProd = Math.Round(xPIeps + xPIVA, 6)

            If CDbl(ContaConfiguracion.MostrarPreciosConImpuestos) = 0 Then
                nuevoPrecio = Math.Round(nuevoPrecio * (1 + xIEPSXProd + (xPIVA * xPIeps)), 6)
            End If

            xPrecioCompra = CDbl(dgDetalle.Rows(numFila).Cells("clPrecioCompra").Value)
            Descuento = CDbl(dgDetalle.Rows(numFila).Cells("clPorcentajeDescuento").Value)

            'campos necesarios para realizar calculos y enviar el producto al DataTable Detalle
            xCantidad = nuevaCantidad

            xVpu = Math.Round(nuevoPrecio, 6)
            ' Descuento is a fraction, not a percent: 0.10 takes 10% off the unit price.
            xVpuDesc = Math.Round(xVpu - (xVpu * Descuento), 6)
            xPrecioSinImpuestos = Math.Round(xVpu / (1 + xIEPSXProd + (xPIVA * xPIeps)), 6)

            ' Worked example with a unit price of 125.28, quantity 2, discount 0.10 and the factor
            ' 1.2528: the amount before discount is 250.56 (subtotal 200.00), the discounted total
            ' is 225.504 (subtotal 180.00), IEPS is 14.40, IVA is 28.80 + 2.304 = 31.104, the
            ' discount is 20.00 and the total is 225.50.
            xImporteSinDesc = Math.Round(UserCantidad * xVpu, 6)
            xTotal = Math.Round(UserCantidad * xVpuDesc, 6)

            xSubTotalSinDesc = Math.Round(xImporteSinDesc / (1 + xIEPSXProd + (xPIVA * xPIeps)), 2)
            xTotalSinImpuestos = xTotal / (1 + xIEPSXProd + (xPIVA * xPIeps))

            xIEPS = xTotalSinImpuestos * xPIeps
            xIVA = (xTotalSinImpuestos * xPIVA) + (xIEPS * xPIVA)

            ' The discount is taken as the difference of the two subtotals, each rounded to two
            ' places, and it is forced to exactly 0 when no discount rate applies.
            xDescuento = Math.Round(xSubTotalSinDesc, 2) - Math.Round(xTotalSinImpuestos, 2) 'DEV150904
            If Descuento = 0 Then xDescuento = 0 'DEV150904

            ' The total is rebuilt from components rounded separately, so it matches the sum of
            ' the displayed cells rather than the unrounded product of quantity and price.
            xTotal = Math.Round(xTotalSinImpuestos, 2) + Math.Round(xIVA, 2) + Math.Round(xIEPS, 2)

            ' clPrecioFinal keeps the price with taxes and clPrecioInicial the price without;
            ' editaArticulo reads both back on the next edit.
            dgDetalle.Rows(numFila).Cells("clPrecioFinal").Value = xVpu
            dgDetalle.Rows(numFila).Cells("clPrecioInicial").Value = xPrecioSinImpuestos

            dgDetalle.Rows(numFila).Cells("clCantidad").Value = xCantidad
            dgDetalle.Rows(numFila).Cells("clSubTotalSinDesc").Value = Math.Round(xSubTotalSinDesc, 2)
            dgDetalle.Rows(numFila).Cells("clDescuento").Value = Math.Round(xDescuento, 2)
            dgDetalle.Rows(numFila).Cells("clSubTotalConDesc").Value = Math.Round(xTotalSinImpuestos, 2)
            dgDetalle.Rows(numFila).Cells("clIVA").Value = Math.Round(xIVA, 2)
            dgDetalle.Rows(numFila).Cells("clIEPS").Value = Math.Round(xIEPS, 2)
            dgDetalle.Rows(numFila).Cells("clTotal").Value = Math.Round(xTotal, 2)

            ActualizaTotal()
        End If
    End Sub

    Private Sub dgDetalle_CellContentDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgDetalle.CellContentDoubleClick
        Dim rowIndex As Integer
        Dim Observaciones As String
        ' A double-click on the quantity column resets EditarArticulo first, so the row changes
        ' only if the dialog sets the flag; any other cell edits the row's notes instead.
        If dgDetalle.Columns(e.ColumnIndex).Name = "clCantidad" Then
            EditarArticulo = False
            editaArticulo(e.RowIndex)
            ActualizaTotal()
        ElseIf e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
            rowIndex = e.RowIndex
            Observaciones = InputBox("Observaciones al producto seleccionado", "Observaciones", CStr(sender.Rows(rowIndex).Cells("clObservaciones").Value))
            ' Text longer than 250 characters is cut to its first 249.
            If Observaciones.Length > 250 Then
                Observaciones = Observaciones.Substring(0, 249)
            End If
            sender.Rows(rowIndex).Cells("clObservaciones").Value = Observaciones
        End If

    End Sub

    ''' <summary>
    ''' Completes a row move: the row at rowIndexFromMouseDown is removed and the dragged row is
    ''' inserted at the row under the pointer. A drop outside any row returns a hit-test index of -1
    ''' and leaves the grid unchanged.
    ''' </summary>
    Private Sub Grid_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles dgDetalle.DragDrop
        '425 Si no pones esto no dejas cambiar el orden
        If DatosEmpresa.RFC <> "ZZZZ000000ZZ0" Then
            Dim clientPoint As Point = dgDetalle.PointToClient(New Point(e.X, e.Y))

            rowIndexOfItemUnderMouseToDrop = dgDetalle.HitTest(clientPoint.X, clientPoint.Y).RowIndex

            If rowIndexOfItemUnderMouseToDrop = -1 Then Exit Sub

            If (e.Effect = DragDropEffects.Move) Then

                Dim rowToMove As DataGridViewRow = TryCast(e.Data.GetData( _
                    GetType(DataGridViewRow)), DataGridViewRow)

                dgDetalle.Rows.RemoveAt(rowIndexFromMouseDown)
                dgDetalle.Rows.Insert(rowIndexOfItemUnderMouseToDrop, rowToMove)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Allowing the Move effect here is what lets the DragDrop handler's Move branch run.
    ''' </summary>
    Private Sub Grid_DragOver(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles dgDetalle.DragOver
        '425 Si no pones esto no dejas cambiar el orden 
        If DatosEmpresa.RFC <> "ZZZZ000000ZZ0" Then
            e.Effect = DragDropEffects.Move
        End If

    End Sub

    ''' <summary>
    ''' Starts a drag only while the left button is held, a pressed row is recorded, and the pointer
    ''' has left dragBoxFromMouseDown; small movements inside that rectangle count as clicks.
    ''' </summary>
    Private Sub Grid_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgDetalle.MouseMove
        '425 Si no pones esto no dejas cambiar el orden
        If DatosEmpresa.RFC <> "ZZZZ000000ZZ0" Then
            If (e.Button = Windows.Forms.MouseButtons.Left) Then
                If rowIndexFromMouseDown = -1 Then Exit Sub

                Dim effect As DragDropEffects
                Try
                    If (dragBoxFromMouseDown <> Rectangle.Empty AndAlso Not dragBoxFromMouseDown.Contains(e.X, e.Y)) Then
                        effect = sender.DoDragDrop(dgDetalle.Rows(rowIndexFromMouseDown), _
                                        DragDropEffects.Move)
                    End If
                Catch ex As Exception
                    ex.Data.Clear()
                End Try

            End If
        End If

    End Sub

    Private Sub lnkPrecio_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkPrecio.LinkClicked
        ' Opens the price list only after a product is loaded, passing the product id and an
        ' integer taken from the client data; focus then returns to the price box.
        If arrDatosProducto(0) <> "" Then
            Dim _formulario As New frmListaPrecios(arrDatosProducto(0), CInt(arrDatosCliente(20)))
            _formulario.StartPosition = FormStartPosition.CenterScreen
            _formulario.ShowDialog()
            _formulario.Dispose()
            _formulario = Nothing
            GC.Collect()
            txtPrecio.Focus()
        End If
    End Sub

    Private Sub btnCalculadora_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculadora.Click
        ' Launches the external program whose path is held in MyApp.
        Process.Start(MyApp)
    End Sub

    Private Sub cbMoneda_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbMoneda.Leave
        ' The currency data is reloaded before the totals are recomputed, so the totals use the
        ' newly chosen currency.
        arrMoneda = fnDatosMoneda(CInt(cbMoneda.SelectedValue))
        ActualizaTotal()
    End Sub


    Private Sub txtCantidad_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCantidad.Enter
        dgProductos.Visible = False
    End Sub

    ''' <summary>
    ''' Ctrl+F clears the whole quotation before opening the preload dialog, so the dialog starts
    ''' from an empty form.
    ''' </summary>
    Private Sub frmCotizaciones_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        Select Case e.KeyData
            Case Keys.Control Or Keys.F
                LimpiaTodo()
                Dim _formularioPC As New frmPreCargarCotizacion()
                _formularioPC.StartPosition = FormStartPosition.CenterScreen
                _formularioPC.ShowDialog()
                Exit Sub
        End Select
    End Sub

    Private Sub txtDescuento_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDescuento.Leave
        SoloPorcientos(sender)
    End Sub

    ''' <summary>
    ''' Returns the idPrecio of the promotion whose inclusive desde-hasta range contains the
    ''' quantity. For example, a range from 1 to 10 matches a quantity of 10. When no row matches,
    ''' ExecuteScalar yields Nothing and CInt turns it into 0, and any exception also returns 0.
    ''' </summary>
    Private Function fndameidPrecioPromocion(ByVal idProd As String, ByVal cant As String) As Integer

        Dim Result As Integer = 0

        Using SqlCon As New SqlConnection(StringConection)

            Try

                Using lscmd As New SqlCommand
                    With lscmd
                        .CommandType = CommandType.Text
                        .CommandText = "SELECT isnull(idPrecio,0)  FROM ProductoPromocion  " & _
                        "Where idproducto=@idProducto  and @Cantidad between desde and hasta  "

                        ' Both values are sent as command parameters rather than joined into the
                        ' SQL text.
                        .Parameters.AddWithValue("@idProducto", idProd)
                        .Parameters.AddWithValue("@Cantidad", cant)

                        .Connection = SqlCon

                        If .Connection.State = ConnectionState.Closed Then .Connection.Open()
                        Result = CInt(.ExecuteScalar)
                    End With
                End Using


            Catch ex As Exception
                Return 0
            Finally
                If SqlCon.State = ConnectionState.Open Then SqlCon.Close()
            End Try

            Return Result

        End Using

    End Function

    Private Sub txtCantidad_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCantidad.Leave
        ' A promotional price replaces txtPrecio only when the product's element 45 holds a number
        ' greater than zero; a blank value skips that conversion.
        If txtCantidad.Text <> "" AndAlso IsNumeric(txtCantidad.Text) Then
            If arrDatosProducto(45) <> "" Then
                If CDbl(arrDatosProducto(45)) > 0 Then
                    Dim idProd As Integer = CInt(arrDatosProducto(0))

                    txtPrecio.Text = fnDamePrecioPromocion(idProd, txtCantidad.Text)

                End If
            End If
            ' The text must parse as a number here. An empty or non-numeric box is stored as "0"
            ' instead.
            txtCantidad.Text = Format(CDbl(txtCantidad.Text), CantidadCerosParaFormatCantidad)
        Else
            ' An empty or non-numeric entry is reset to "0" rather than formatted.
            txtCantidad.Text = "0"
        End If

    End Sub

#End Region

End Class
