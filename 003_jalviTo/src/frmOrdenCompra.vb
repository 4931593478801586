' Runs the purchase-order entry form: it loads a product's data and price, adds priced lines to
' the dgDetalle grid, totals them into the header text boxes, and writes the order and its lines
' to SQL Server. Product data goes from fnDatosProducto into the form-level arrDatosProducto
' array, which ValidaCamposDetalle and btnAgregar_Click read by slot index. ActualizaTotal and
' GuardarDetalle both read the grid rows by column name, so the grid ties line entry to totals and
' saving. txtidPedido holds the saved order id: when it is empty the next save inserts through
' GuardarPedido, and otherwise ModificarPedido rewrites the order. Both save paths write the
' header and its lines in one transaction.
Imports ClassDatos
Imports System.Data.SqlClient
Imports System.IO
Partial Public Class frmOrdenCompra
    Inherits Telerik.WinControls.UI.ShapedForm

    ''' <summary>
    ''' Besides returning the slot array, it writes the product name, price, VAT rate and excise
    ''' rate into the form's text boxes, and btnAgregar_Click later reads its pricing from those
    ''' boxes rather than from the array.
    ''' </summary>
    Private Function fnDatosProducto(ByVal idProd As Integer, ByVal idAlmacen As String) As String()
        ' Slots 0–12, 16–18 and 22 are filled from the row (10 and 12 both hold Modelo); the other
        ' slots stay "". An exception is reported and leaves slots 0–24 empty.
        Dim tmpFila(25) As String
        Using cnNet As New SqlConnection(StringConection)

            Try
                For i As Integer = 0 To 24
                    tmpFila(i) = ""
                Next
                Using cmd As New SqlCommand
                    With cmd
                        .CommandType = CommandType.Text
                        ' Only products with Estatus null or 'A' are returned. An @idAlmacen of 0
                        ' matches products of any warehouse; any other value requires the product
                        ' to belong to that warehouse. The unit name comes from the join with
                        ' UnidadMedida, so a product whose idUnidadMedida has no match returns no
                        ' row.
                        .CommandText = "Select idProducto,idEmpresa,Identificador,Producto,isNull(PrecioCompra,0) as PrecioCompra,isnull(PrecioMayorista,0) as PrecioMayorista,idTipoProducto,P.idUnidadMedida ,UM.UnidadMedida ,isnull(Existencia,0) as Existencia, isnull(IEPS,0) as IEPS, AplicaIVA, isnull(Modelo,'') as Modelo,  dbo.fnControlInventario(P.idProducto) as ControlaInventario, isnull(P.Minimo,0) as Minimo,isnull(P.Maximo,0) as Maximo , isnull(P.PorcientoIEPS,0) as PorcientoIEPS FROM Productos P, UnidadMedida UM WHERE idProducto = @idProd And P.idUnidadMedida = UM.idUnidadMedida and isNull(P.Estatus,'A') = 'A'  And (P.idAlmacen = @idAlmacen or @idAlmacen =0) "
                        .Parameters.AddWithValue("@idAlmacen", idAlmacen)
                        .Parameters.AddWithValue("@idProd", idProd)
                        .Connection = cnNet
                        .Connection.Open()
                        Using dr As SqlDataReader = .ExecuteReader
                            ' Read runs before HasRows. When no row matches, the block is skipped,
                            ' the text boxes keep their previous values and the array comes back
                            ' with empty slots, which ValidaCamposDetalle treats as no product
                            ' loaded.
                            dr.Read()
                            If dr.HasRows Then
                                tmpFila(0) = dr("idProducto")
                                tmpFila(1) = dr("idEmpresa")
                                tmpFila(2) = dr("Identificador")
                                tmpFila(3) = dr("Producto")
                                tmpFila(4) = dr("PrecioCompra")
                                tmpFila(5) = dr("idTipoProducto")
                                tmpFila(6) = dr("idUnidadMedida")
                                tmpFila(7) = dr("UnidadMedida")
                                tmpFila(8) = dr("PrecioMayorista")
                                tmpFila(9) = dr("Existencia")
                                tmpFila(10) = dr("Modelo")
                                tmpFila(11) = dr("AplicaIVA")
                                tmpFila(12) = dr("Modelo")
                                tmpFila(16) = dr("ControlaInventario")
                                tmpFila(17) = dr("Maximo")
                                tmpFila(18) = dr("Minimo")
                                tmpFila(22) = dr("PorcientoIEPS")

                                Dim Subtotal As Double
                                Dim ImporteIVA As Double = 0
                                Dim ImporteIEPS As Double = 0
                                Dim ImporteIEPS2 As Double

                                txtNombreProducto.Text = tmpFila(3)
                                txtPrecio.Text = tmpFila(4)
                                ' The rate shown is the company IVA multiplied by AplicaIVA, so a
                                ' product with AplicaIVA 0 shows 0 and btnAgregar_Click then
                                ' charges no VAT on it.
                                txtIVA.Text = CDbl(DatosEmpresaImpuestos.IVA) * CInt(tmpFila(11))
                                txtIEPS.Text = tmpFila(22)

                                Dim Precio As Double = 0

                                Precio = CDbl(tmpFila(4))

                                ImporteIVA = CDbl(DatosEmpresaImpuestos.IVA) * CInt(tmpFila(11)) / 100
                                ' The excise percentage is divided by 100, e.g. 8 becomes 0.08.
                                ImporteIEPS = CDbl(tmpFila(22)) / 100

                                ' Example: price 100, company IVA 16, AplicaIVA 1 and
                                ' PorcientoIEPS 8 give ImporteIVA 0.16, ImporteIEPS2 8 and
                                ' Subtotal 16 + 1.28 = 17.28, because VAT is also charged on the
                                ' excise amount.
                                ImporteIEPS2 = Precio * ImporteIEPS
                                Subtotal = (Precio * ImporteIVA) + (ImporteIEPS2 * ImporteIVA)

                                ' With tax-inclusive display the example price becomes 100 + 17.28
                                ' + 8 = 125.28, and btnAgregar_Click later divides that gross
                                ' figure back out; otherwise the net 100 is kept.
                                If ContaConfiguracion.MostrarPreciosConImpuestos = "1" Then
                                    Precio = Math.Round(Precio + Subtotal + ImporteIEPS2, 2)
                                End If
                                txtPrecio.Text = Precio
                                tmpFila(4) = Precio

                                ' The header discount percentage is copied into the line discount
                                ' box, so each newly loaded product starts with the order's
                                ' discount.
                                txtPorcentajeDescuento.Text = txtDescuento.Text
                            End If
                        End Using
                    End With
                End Using
            Catch ex As Exception
                MessageBox.Show(ex.Message)
                For i As Integer = 0 To 24
                    tmpFila(i) = ""
                Next
            Finally
                If cnNet.State = ConnectionState.Open Then cnNet.Close()
            End Try
        End Using
        Return tmpFila
    End Function

    ''' <summary>
    ''' Loads the typed identifier only when the header validates. When fnBuscarProducto returns
    ''' False, frmProductos opens as a dialog and its identifier is copied back so the user can try
    ''' again.
    ''' </summary>
    Private Sub btnBuscarProducto_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBuscarProducto.Click
        If ValidaCamposEncabezado() Then
            If fnBuscarProducto(txtIdentificador.Text) Then
                ' arrDatosProducto is replaced here and then read by ValidaCamposDetalle and
                ' btnAgregar_Click. The identifier text is converted to the Integer idProd at this
                ' call, so a non-numeric identifier raises here rather than inside
                ' fnDatosProducto's Try.
                arrDatosProducto = fnDatosProducto(txtIdentificador.Text, CStr(cbAlmacen.SelectedValue))
            Else
                datos.ShowValidationMessage("Producto no existe", DatosEmpresa.Nombre)
                Dim frm As New frmProductos
                frm.StartPosition = FormStartPosition.CenterScreen
                frm.ShowDialog()
                txtIdentificador.Text = frm.txtIdentificador.Text
                txtIdentificador.Focus()


            End If
        Else
            datos.ShowErrorMessage("Información incompleta en los datos de la factura.", DatosEmpresa.Nombre)
        End If
    End Sub

    ''' <summary>
    ''' Slot 0 is empty when no product has been loaded or the last load failed, so a line cannot be
    ''' added until fnDatosProducto has found a product.
    ''' </summary>
    Private Function ValidaCamposDetalle() As Boolean
        ' Si todos los valores requeridos estan llenos regresa true
        If arrDatosProducto(0) = "" Or String.IsNullOrEmpty(txtCantidad.Text) Or txtCantidad.Text = "0" Then
            Return False
        Else
            Return True
        End If
    End Function

    Private Sub btnAgregar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAgregar.Click
        Dim Cantidad As Double
        Dim cantidadVendida As Double
        Dim PorcentajeDescuento As Double
        Dim lIEPS, IVA, ImporteIVA As Double

        ' An empty quantity is turned into "0" so that CDbl can read it, and the zero check below
        ' then rejects it with a message.
        If String.IsNullOrEmpty(txtCantidad.Text) Then
            txtCantidad.Text = "0"
        End If
        If CDbl(txtCantidad.Text) = 0 Then
            datos.ShowErrorMessage("El valor de cantidad no puede ser ceros", DatosEmpresa.Nombre)
            Exit Sub
        End If
        cantidadVendida = 0

        If ValidaCamposDetalle() Then

            ' Sums the quantities of grid lines that already hold this product, so the
            ' stock-maximum check counts current stock, plus everything already ordered, plus the
            ' new quantity.
            For i = 0 To dgDetalle.Rows.Count - 1
                If dgDetalle.Rows(i).Cells("clidProducto").Value = arrDatosProducto(0) Then
                    cantidadVendida = cantidadVendida + CDbl(dgDetalle.Rows(i).Cells("clCantidad").Value)
                End If
            Next
            'Para validar solo al primer articulo con el mensaje de existencias del maximo.
            If cantidadVendida < CDbl(arrDatosProducto(17)) Then
                ' mensajeMaximo is a form-level flag. It is set again whenever the quantity
                ' already on the grid for this product is below Maximo, so clearing it after a Yes
                ' silences the question only once that quantity reaches Maximo.
                mensajeMaximo = True
            End If

            ' The question is asked only for products with ControlaInventario "1", a non-zero
            ' Maximo and mensajeMaximo set. Example: Existencia 8, nothing yet on the grid, new
            ' quantity 3 and Maximo 10 give 11 > 10, so it asks. Answering No cancels the line.
            If arrDatosProducto(16) = "1" And CDbl(arrDatosProducto(9)) + cantidadVendida + CDbl(txtCantidad.Text) > CDbl(arrDatosProducto(17)) And CDbl(arrDatosProducto(17)) <> 0 And mensajeMaximo Then
                If MessageBox.Show("Las existencias se pondrán por encima del máximo. ¿Desea continuar?", "Control de existencias.", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
                    mensajeMaximo = True
                    Exit Sub

                Else
                    If True Then
                        mensajeMaximo = False
                    End If
                End If
            End If


            ' Descripcion:  Obtiene el Precio del producto
            PorcentajeDescuento = CDbl(txtPorcentajeDescuento.Text) / 100
            Cantidad = CDbl(txtCantidad.Text)
            ' Rates become fractions rounded to six places, and ImporteIVA here is the combined
            ' rate IVA + IEPS. The divisor 1 + ImporteIVA + IVA × lIEPS used below also adds the
            ' VAT charged on the excise, as fnDatosProducto does; with 16 and 8 it is 1 + 0.24 +
            ' 0.0128 = 1.2528.
            lIEPS = Math.Round(CDbl(txtIEPS.Text) / 100, 6)
            IVA = Math.Round(CDbl(txtIVA.Text) / 100, 6)
            ImporteIVA = Math.Round(lIEPS + IVA, 6)
            'Se contempla que los montos ya traen impuestos incluidos.

            If ContaConfiguracion.MostrarPreciosConImpuestos = "1" Then
                ' txtPrecio holds a gross unit price in this branch. Example: price 125.28,
                ' quantity 2 and discount 10 % give a net unit price of 125.28 / 1.2528 = 100, an
                ' undiscounted net of 250.56 / 1.2528 = 200, a discounted net of 225.504 / 1.2528
                ' = 180, IEPS 14.4, IVA 180 × 0.16 + 14.4 × 0.16 = 31.104, Subtotal 200 − 180 = 20
                ' and a total of 180 + 31.10 + 14.40 = 225.50.
                Dim PrecioBaseDetalle, TotalDescuentoDetalle As Double
                Dim Subtotal, ImporteIVADetalle, importeieps As Double
                PrecioBaseDetalle = Math.Round(CDec(txtPrecio.Text), 6)
                Dim PrecioBaseSinIVADetalle = System.Math.Round(PrecioBaseDetalle - (PrecioBaseDetalle * PorcentajeDescuento), 6)
                Dim ImporteTotalDetalleConSinIVADetalle As Double = System.Math.Round(PrecioBaseDetalle / (1 + ImporteIVA + (IVA * lIEPS)), 6)

                Dim TotalDescuentoDetallePrecioConImpuestosDetalle As Double = System.Math.Round(Cantidad * PrecioBaseDetalle, 6)
                Dim TotalDescuentoDetalleSinIVADetalle As Double = Math.Round(Cantidad * PrecioBaseSinIVADetalle, 6)

                Dim SubTotalDetalleSinImpuestos As Double = Math.Round(TotalDescuentoDetallePrecioConImpuestosDetalle / (1 + ImporteIVA + (IVA * lIEPS)), 2)
                Dim TotalDescuentoDetalleSinIVADetalleCalculado As Double = TotalDescuentoDetalleSinIVADetalle / (1 + ImporteIVA + (IVA * lIEPS))

                importeieps = TotalDescuentoDetalleSinIVADetalleCalculado * lIEPS
                ImporteIVADetalle = (TotalDescuentoDetalleSinIVADetalleCalculado * IVA) + (importeieps * IVA)
                ' Subtotal is the undiscounted net minus the discounted net, so it holds the
                ' line's net discount amount.
                Subtotal = SubTotalDetalleSinImpuestos - TotalDescuentoDetalleSinIVADetalleCalculado

                ' Each part is rounded to cents before adding, so the line total equals the sum of
                ' the rounded amounts stored in the row.
                TotalDescuentoDetalle = Math.Round(TotalDescuentoDetalleSinIVADetalleCalculado, 2) + Math.Round(ImporteIVADetalle, 2) + Math.Round(importeieps, 2)

                ' Rows.Add is positional, so the argument order must match the grid's column
                ' order. The fourth value is the net unit price, and the money values are the ones
                ' ActualizaTotal and GuardarDetalle later read back by column name.
                dgDetalle.Rows.Add(arrDatosProducto(0), txtNombreProducto.Text, Cantidad, ImporteTotalDetalleConSinIVADetalle, System.Math.Round(ImporteIVADetalle, 2), System.Math.Round(TotalDescuentoDetalleSinIVADetalleCalculado, 2), System.Math.Round(TotalDescuentoDetalle, 2), arrDatosProducto(7), PorcentajeDescuento, Math.Round(Subtotal, 2), Math.Round(importeieps, 2))
            Else

                ' txtPrecio holds a net unit price in this branch. It is first grossed up (100 ×
                ' 1.2528 = 125.28) and the discount is taken from the gross figure. From there the
                ' steps match the tax-inclusive branch, so quantity 2 at 10 % again gives 20, 180,
                ' 31.10, 14.40 and 225.50.
                Dim PrecioBaseDetalle, TotalDescuentoDetalle As Double
                Dim Subtotal, ImporteIVADetalle, importeieps As Double
                PrecioBaseDetalle = Math.Round(CDec(txtPrecio.Text), 6)
                Dim ImporteTotalDetalleConSinIVADetalle As Double = System.Math.Round(PrecioBaseDetalle * (1 + ImporteIVA + (IVA * lIEPS)), 6)
                Dim PrecioBaseSinIVADetalle = System.Math.Round(ImporteTotalDetalleConSinIVADetalle - (ImporteTotalDetalleConSinIVADetalle * PorcentajeDescuento), 6)

                Dim TotalDescuentoDetallePrecioConImpuestosDetalle As Double = System.Math.Round(Cantidad * ImporteTotalDetalleConSinIVADetalle, 6)
                Dim TotalDescuentoDetalleSinIVADetalle As Double = Math.Round(Cantidad * PrecioBaseSinIVADetalle, 6)

                Dim SubTotalDetalleSinImpuestos As Double = Math.Round(TotalDescuentoDetallePrecioConImpuestosDetalle / (1 + ImporteIVA + (IVA * lIEPS)), 2)
                Dim TotalDescuentoDetalleSinIVADetalleCalculado As Double = TotalDescuentoDetalleSinIVADetalle / (1 + ImporteIVA + (IVA * lIEPS))

                importeieps = TotalDescuentoDetalleSinIVADetalleCalculado * lIEPS
                ImporteIVADetalle = (TotalDescuentoDetalleSinIVADetalleCalculado * IVA) + (importeieps * IVA)
                Subtotal = SubTotalDetalleSinImpuestos - TotalDescuentoDetalleSinIVADetalleCalculado

                TotalDescuentoDetalle = Math.Round(TotalDescuentoDetalleSinIVADetalleCalculado, 2) + Math.Round(ImporteIVADetalle, 2) + Math.Round(importeieps, 2)

                ' The unit price stored in the row is PrecioBaseDetalle as typed, because it is
                ' already net in this branch.
                dgDetalle.Rows.Add(arrDatosProducto(0), txtNombreProducto.Text, Cantidad, PrecioBaseDetalle, System.Math.Round(ImporteIVADetalle, 2), System.Math.Round(TotalDescuentoDetalleSinIVADetalleCalculado, 2), System.Math.Round(TotalDescuentoDetalle, 2), arrDatosProducto(7), PorcentajeDescuento, Math.Round(Subtotal, 2), Math.Round(importeieps, 2))

            End If
            'Actualiza los totales
            ActualizaTotal()
            'Limpia todo lo referente al detalle
            LimpiaCamposDetalle()
            'Foco al identificador
            txtIdentificador.Focus()
        Else
            datos.ShowErrorMessage("Información incompleta en los datos del producto.", DatosEmpresa.Nombre)

        End If
    End Sub

    ''' <summary>
    ''' Opens frmBuscarOrdenCompra as a dialog, then disposes it and forces a garbage collection.
    ''' Nothing is read back from the dialog here.
    ''' </summary>
    Private Sub btnBuscar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        Dim frm As New frmBuscarOrdenCompra
        frm.StartPosition = FormStartPosition.CenterScreen
        frm.ShowDialog()
        frm.Dispose()
        frm = Nothing
        GC.Collect()
    End Sub

    ''' <summary>
    ''' Rewrites the order identified by txtidPedido in three steps: it updates the header, deletes
    ''' the order's lines, then inserts one line per grid row built by GuardarDetalle. It returns
    ''' True only after Commit.
    ''' </summary>
    Private Function ModificarPedido() As Boolean
        Dim Pedidos As Boolean = False
        Using cnNet As New SqlConnection(StringConection)
            cnNet.Open()
            Using cmd As SqlCommand = cnNet.CreateCommand
                Dim strInsert As String = ""
                ' Header update, detail delete and detail reinserts share one transaction, so the
                ' details are replaced completely or not at all. An exception from the update,
                ' delete or details is caught, shown and rolled back.
                Dim trans As SqlTransaction = cnNet.BeginTransaction
                cmd.Connection = cnNet
                cmd.Transaction = trans
                With cmd
                    Try
                    .CommandType = CommandType.Text
                    strInsert = "Update Pedidos Set NombreProveedor=@NombreProveedor,FechaPromesa=@FechaPromesa, Observaciones = @Observaciones,SubTotal = @SubTotal ,ImporteIVA = @Iva, PorcentajeDescuento=@PorcentajeDescuento, idAlmacen=@idAlmacen ,ImporteDescuento=@ImporteDescuento, ImporteIEPS=@ImporteIEPS, Total = @Total Where idPedido= @idPed"
                    .CommandText = strInsert.ToString()
                    .Parameters.AddWithValue("@NombreProveedor", txtNombreProveedor.Text)
                    .Parameters.AddWithValue("@FechaPromesa", FechaISO(txtFechaPromesa.Text))
                    ' Header totals are taken from the formatted text boxes filled by
                    ' ActualizaTotal. Removing "$" and "," leaves a number string, so this relies
                    ' on the current currency format using just those symbols.
                    .Parameters.AddWithValue("@SubTotal", txtSubTotal.Text.Replace("$", "").Replace(",", ""))
                    .Parameters.AddWithValue("@Iva", txtTotalIVA.Text.Replace("$", "").Replace(",", ""))
                    .Parameters.AddWithValue("@Observaciones", txtObservaciones.Text)
                    .Parameters.AddWithValue("@idPed", txtidPedido.Text)
                    .Parameters.AddWithValue("@PorcentajeDescuento", txtDescuento.Text)
                    .Parameters.AddWithValue("@idAlmacen", cbAlmacen.SelectedValue)
                    .Parameters.AddWithValue("@ImporteDescuento", txtTotalDescuento.Text.Replace("$", "").Replace(",", ""))
                    .Parameters.AddWithValue("@ImporteIEPS", txtTotalIEPS.Text.Replace("$", "").Replace(",", ""))
                    .Parameters.AddWithValue("@Total", txtTotal.Text.Replace("$", "").Replace(",", ""))

                    .ExecuteNonQuery()
                    .CommandType = CommandType.Text
                    strInsert = "Delete from PedidosDetalle Where idPedido= @idPedido"
                    .CommandText = strInsert.ToString()
                    ' The command keeps the update's parameters, and @idPedido is added beside
                    ' them. SQL Server ignores the parameters that the delete text does not use.
                    .Parameters.AddWithValue("@idPedido", txtidPedido.Text)
                    .ExecuteNonQuery()

                        'Guar detalle.
                        Dim queries As ArrayList = GuardarDetalle(txtidPedido.Text)

                        ' The commands from GuardarDetalle have no connection yet, so each one is
                        ' attached to this connection and transaction before it runs. A failing
                        ' insert therefore also rolls back the header update and the delete.
                        For Each query As SqlCommand In queries
                            query.Connection = cnNet
                            query.Transaction = trans
                            query.ExecuteNonQuery()
                        Next
                        trans.Commit()
                        Pedidos = True

                    Catch ex As Exception
                        MessageBox.Show(ex.Message)
                        trans.Rollback()
                        Pedidos = False
                    Finally
                        If cnNet.State = ConnectionState.Open Then cnNet.Close()
                    End Try
                End With

            End Using
        End Using
        Return Pedidos

    End Function
    ''' <summary>
    ''' Chooses between insert and update using txtidPedido. When it is empty, GuardarPedido saves a
    ''' new order and printing is enabled on success; otherwise ModificarPedido rewrites the order.
    ''' If ValidaCamposEncabezado fails or the grid is empty, nothing is saved.
    ''' </summary>
    Private Sub btnGuardar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        Cursor.Current = Cursors.WaitCursor
        Dim resu As Boolean
        'Valida los datos del encabezado
        If ValidaCamposEncabezado() And dgDetalle.RowCount > 0 Then
            If txtidPedido.Text = "" Then
                resu = GuardarPedido()
                If resu = True Then
                    datos.ShowMessage("Orden de compra guardada correctamente.", DatosEmpresa.Nombre)
                    btnImprimir.Enabled = True
                Else
                    datos.ShowErrorMessage("Error al guardar la Orden de compra.", DatosEmpresa.Nombre)
                End If
            Else
                resu = ModificarPedido()
                If resu Then
                    datos.ShowMessage("Orden de compra guardado correctamente.", DatosEmpresa.Nombre)
                Else
                    datos.ShowErrorMessage("Error al guardar la Orden de compra.", DatosEmpresa.Nombre)
                End If
            End If
        Else
            datos.ShowErrorMessage("Información incompleta en los datos de la Orden de compra.", DatosEmpresa.Nombre)
        End If
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Sums the money columns of every grid row and writes them as currency text; with an empty
    ''' grid every total becomes zero. The header subtotal is the sum of clSubTotal plus the sum of
    ''' clDescuento. This must run after every change to the grid, because both save methods take
    ''' their header totals from these text boxes rather than from the rows.
    ''' </summary>
    Friend Sub ActualizaTotal()
        Dim Desc_Det As Double = 0
        Dim SumaSubtotalDet As Double = 0
        Dim SubtotalMenosDescuento As Double = 0
        Dim IVA As Double = 0
        Dim Image_Iva As Double = 0
        Dim total As Double = 0

        For i As Integer = 0 To dgDetalle.Rows.Count - 1
            SumaSubtotalDet = SumaSubtotalDet + CDbl(dgDetalle.Rows(i).Cells("clSubTotal").Value)
            Desc_Det = Desc_Det + CDbl(dgDetalle.Rows(i).Cells("clDescuento").Value)
            IVA = IVA + CDbl(dgDetalle.Rows(i).Cells("clIVA").Value)
            Image_Iva = Image_Iva + CDbl(dgDetalle.Rows(i).Cells("clIEPSDetalle").Value)
            total = total + CDbl(dgDetalle.Rows(i).Cells("clTotal").Value)
        Next

        SubtotalMenosDescuento = SumaSubtotalDet + Desc_Det
        txtSubTotal.Text = Format(SubtotalMenosDescuento, "c")
        txtTotalDescuento.Text = Format(Desc_Det, "c")
        txtTotalIVA.Text = Format(IVA, "c")
        txtTotalIEPS.Text = Format(Image_Iva, "c")
        txtTotal.Text = Format(total, "c")
    End Sub

    ''' <summary>
    ''' Inserts a new order through the SPInsertPedido stored procedure, then inserts its lines, all
    ''' in one transaction. It returns True only after Commit.
    ''' </summary>
    Function GuardarPedido() As Boolean
        Dim pedidos As Boolean = False
        Dim idPed As Integer = 0
        Dim strInsert As String

        ' Before any database work, the month folder under RutaAplicacion is created if missing.
        ' The PDF path is built from the month and txtNumeroPedido, stored with the order and
        ' later passed to frmImprimirOrdenCompra. The folder remains even if the save rolls back.
        Dim mes As String = fnMesActual(Me.txtFecha.Text)
        If Not Directory.Exists(RutaAplicacion + "OrdenesCompra\" + mes) Then
            Directory.CreateDirectory(RutaAplicacion + "OrdenesCompra\" + mes)
        End If
        txtRutaPDF.Text = (RutaAplicacion + "OrdenesCompra\" + mes & "OrdenCompra_" & txtNumeroPedido.Text & ".pdf")
        Using cnNet As New SqlConnection(StringConection)
            cnNet.Open()
            Using cmd As SqlCommand = cnNet.CreateCommand
                strInsert = ""
                Dim trans As SqlTransaction = cnNet.BeginTransaction
                cmd.Connection = cnNet
                cmd.Transaction = trans
                Try
                With cmd
                    .CommandType = CommandType.StoredProcedure
                    ' A CommandTimeout of 0 removes the time limit for the procedure call.
                    .CommandTimeout = 0
                    .CommandText = "SPInsertPedido"
                    .Parameters.AddWithValue("@idEmpresa", DatosEmpresa.idEmpresa)
                    .Parameters.AddWithValue("@idProveedor", arrDatosProveedor(0))
                    .Parameters.AddWithValue("@NombreProveedor", txtNombreProveedor.Text)
                    .Parameters.AddWithValue("@NumeroPedido", txtNumeroPedido.Text)
                    .Parameters.AddWithValue("@PorcentajeDescuento", txtDescuento.Text)
                    .Parameters.AddWithValue("@Fecha", FechaISO(txtFecha.Text))
                    .Parameters.AddWithValue("@FechaPromesa", FechaISO(txtFechaPromesa.Text))
                    .Parameters.AddWithValue("@Observaciones", txtObservaciones.Text)
                    .Parameters.AddWithValue("@idUsuario", idUsuario)
                    .Parameters.AddWithValue("@SubTotal", txtSubTotal.Text.Replace("$", "").Replace(",", ""))
                    .Parameters.AddWithValue("@ImporteIVA", txtTotalIVA.Text.Replace("$", "").Replace(",", ""))
                    .Parameters.AddWithValue("@RutaPDF", txtRutaPDF.Text)
                    .Parameters.AddWithValue("@idAlmacen", cbAlmacen.SelectedValue)
                    .Parameters.AddWithValue("@idEstatus", 0)
                    .Parameters.AddWithValue("@ImporteDescuento", txtTotalDescuento.Text.Replace("$", "").Replace(",", ""))
                    .Parameters.AddWithValue("@ImporteIEPS", txtTotalIEPS.Text.Replace("$", "").Replace(",", ""))
                    .Parameters.AddWithValue("@Total", txtTotal.Text.Replace("$", "").Replace(",", ""))
                    ' The procedure returns the new order id through this output parameter. It is
                    ' read after ExecuteNonQuery and passed to GuardarDetalle for every line.
                    Dim outParam As New SqlParameter("@idPedido", SqlDbType.Int)
                    outParam.Direction = ParameterDirection.Output
                    cmd.Parameters.Add(outParam)

                    .ExecuteNonQuery()
                    ' The new id is shown before the details are written, and it is cleared if
                    ' they roll back. A non-empty txtidPedido sends the next save to
                    ' ModificarPedido.
                    idPed = .Parameters("@idPedido").Value.ToString()
                    txtidPedido.Text = idPed
                End With

                cmd.CommandType = CommandType.Text
                    'Guar detalle.
                    Dim queries As ArrayList = GuardarDetalle(idPed)
                    For Each query As SqlCommand In queries
                        query.Connection = cnNet
                        query.Transaction = trans
                        query.ExecuteNonQuery()
                    Next
                    trans.Commit()
                    pedidos = True

                Catch ex As Exception
                    MessageBox.Show(ex.Message)
                    txtidPedido.Text = ""
                    trans.Rollback()
                Finally
                    ' When the save fails, this generic message follows the exception text, and
                    ' btnGuardar_Click then shows its own error, so one failure produces several
                    ' dialogs.
                    If Not pedidos Then 'Envía alerta si el proceso no guardó
                        MsgBox("Error en el proceso")
                    End If
                    If cnNet.State = ConnectionState.Open Then cnNet.Close()
                End Try
            End Using
        End Using
        Return pedidos
    End Function

    ''' <summary>
    ''' Builds one parameterised INSERT per grid row without running it; the caller attaches the
    ''' connection and transaction and executes the commands in order. Cell values are read as
    ''' strings, and commas are stripped before CDbl so that thousands separators do not break the
    ''' conversion. An empty grid gives an empty list.
    ''' </summary>
    Private Function GuardarDetalle(ByVal idPed As Integer) As ArrayList
        ' Descripcion:  Genera las instrucciones para guardar el detalle de la orden de compra

        Dim strInsert As String = ""
        ' The result is returned through the function name, which this line sets to a new list
        ' before rows are added.
        GuardarDetalle = New ArrayList
        Dim id As Integer
        Dim cantidad, desc, producto, precio As String
        Dim iva As String
        Dim ImageIva As String

        For i As Integer = 0 To dgDetalle.Rows.Count - 1
            id = dgDetalle.Rows(i).Cells("clIdProducto").Value
            cantidad = dgDetalle.Rows(i).Cells("clCantidad").Value
            producto = dgDetalle.Rows(i).Cells("clProducto").Value
            precio = dgDetalle.Rows(i).Cells("clPrecio").Value
            iva = dgDetalle.Rows(i).Cells("clIVA").Value
            ImageIva = dgDetalle.Rows(i).Cells("clIEPSDetalle").Value
            desc = dgDetalle.Rows(i).Cells("clDescuento").Value
            strInsert = "INSERT INTO PedidosDetalle (idPedido,idProducto,Descripcion,Cantidad,Precio,IvaDetalle, Descuento, IEPSDetalle) VALUES (@idPedido,@idProducto,@Descripcion,@Cantidad,@Precio,@IvaDetalle,@Descuento,@IEPSDetalle);"
            Dim cmdDetalle As New SqlCommand(strInsert)
            cmdDetalle.CommandType = CommandType.Text
            With cmdDetalle.Parameters
                .AddWithValue("@idPedido", idPed)
                .AddWithValue("@idProducto", id)
                .AddWithValue("@Descripcion", producto)
                .AddWithValue("@Cantidad", CDbl(cantidad.Replace(",", "")))
                .AddWithValue("@Precio", CDbl(precio.Replace(",", "")))
                .AddWithValue("@IvaDetalle", CDbl(iva.Replace(",", "")))
                .AddWithValue("@Descuento", CDbl(desc.Replace(",", "")))
                .AddWithValue("@IEPSDetalle", CDbl(ImageIva.Replace(",", "")))
            End With
            GuardarDetalle.Add(cmdDetalle)

        Next

    End Function

    ''' <summary>
    ''' Pressing Enter in the product name box runs the same path as clicking btnAgregar.
    ''' </summary>
    Private Sub txtNombreProducto_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtNombreProducto.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            btnAgregar.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' Printing needs a saved order id. It passes txtRutaPDF along, which GuardarPedido fills when
    ''' a new order is saved.
    ''' </summary>
    Private Sub btnImprimir_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnImprimir.Click
        If Not String.IsNullOrEmpty(txtidPedido.Text) Then
            Dim frm As New frmImprimirOrdenCompra(txtidPedido.Text, txtRutaPDF.Text)
            frm.StartPosition = FormStartPosition.CenterScreen
            frm.ShowDialog()
            frm.Dispose()
            frm = Nothing
            GC.Collect()
        Else
            datos.ShowErrorMessage("Debe seleccionar una orden de compra.", DatosEmpresa.Nombre)
        End If
    End Sub

    ''' <summary>
    ''' While Buscando is set, entering the box does nothing. Otherwise it shows dgProveedores and
    ''' calls BuscarProveedores.
    ''' </summary>
    Private Sub txtCodigoProveedor_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCodigoProveedor.Enter
        If Not Buscando Then
            dgProveedores.Visible = True
            BuscarProveedores()
        End If
    End Sub

End Class
