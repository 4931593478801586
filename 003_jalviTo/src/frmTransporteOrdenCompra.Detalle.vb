' Builds the line items of a transport purchase order. A product is looked up by identifier, and
' its data is loaded into the shared array arrDatosProducto and into the detail text boxes.
' btnAgregar_Click then turns price, quantity, discount, IVA and IEPS into one row of the
' dgDetalle grid. ActualizaTotal sums the grid into currency-formatted header totals, which
' btnGuardar_Click saves either as a new order or, through ModificarPedido, by updating the header
' and replacing every detail row in one transaction. The order of use is search, then add, then
' save, because adding needs a loaded product and saving reads the totals the grid produced.
Imports System.Data.SqlClient


Partial Public Class frmTransporteOrdenCompra
    Inherits Telerik.WinControls.UI.ShapedForm

    ''' <summary>
    ''' Only matches the identifier within the current company, with no status or warehouse filter,
    ''' so a product can pass here and still come back empty from fnDatosProducto. HasRows reports
    ''' whether the query returned any row, whatever the preceding Read did.
    ''' </summary>
    Private Function fnBuscarProducto(ByVal codProd As String) As Boolean
        ' Any database error is reported to the user. The function then ends without a Return and yields
        ' False, the same result as not found.
        Using conn As New SqlConnection(StringConection)
            Try
                Using cmd As New SqlCommand
                    With cmd

                        .CommandType = System.Data.CommandType.Text
                        ' The units of measure are joined in the WHERE clause, so a product whose
                        ' idUnidadMedida has no matching UnidadMedida row counts as not found.
                        .CommandText = "Select idProducto,idEmpresa,Identificador,Producto,Precio,idTipoProducto,P.idUnidadMedida ,UM.UnidadMedida ,isnull(Existencia,0) as Existencia, isnull(IEPS,0) as IEPS, AplicaIVA " & _
                                       "FROM Productos P, UnidadMedida UM " & _
                                       "WHERE Identificador = @CodProd And idEmpresa = @idEmp " & _
                                       "And P.idUnidadMedida = UM.idUnidadMedida"
                        .Parameters.AddWithValue("@codProd", codProd)
                        .Parameters.AddWithValue("@idEmp", DatosEmpresa.idEmpresa)
                        .Connection = conn
                        .Connection.Open()

                        Using rd As SqlDataReader = .ExecuteReader
                            rd.Read()
                            If rd.HasRows Then
                                Return True
                            Else
                                Return False
                            End If
                        End Using
                    End With
                End Using

            Catch ex As Exception
                Call ClassDatos.datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                If conn.State = ConnectionState.Open Then conn.Close()
            End Try

        End Using

    End Function


    ''' <summary>
    ''' Returns a 26-slot array that callers read by fixed position (0 is idProducto, 7 the unit
    ''' name, 22 the IEPS percentage). Slots 0 to 24 start as empty strings, so an empty slot 0
    ''' means no product was loaded. It also fills the name, price, IVA, IEPS and discount boxes
    ''' that btnAgregar_Click later reads.
    ''' </summary>
    Private Function fnDatosProducto(ByVal codProd As String, ByVal idAlmacen As String) As String()
        Dim arr(25) As String
        Using conn As New SqlConnection(StringConection)
            Try
                Dim i As Integer = 0
                For i = 0 To 24
                    arr(i) = ""
                Next
                Using cmd As New SqlCommand
                    With cmd

                        .CommandType = System.Data.CommandType.Text
                        ' Inactive products are excluded, with a null Estatus counted as active.
                        ' Passing 0 as the warehouse turns the warehouse filter off. Null prices,
                        ' stock, model and limits come back as 0 or an empty string, so the CStr
                        ' calls below do not meet DBNull for those columns.
                        .CommandText = "Select idProducto,idEmpresa,Identificador,Producto,isNull(PrecioCompra,0) as PrecioCompra,isnull(PrecioMayorista,0) as PrecioMayorista,idTipoProducto,P.idUnidadMedida ,UM.UnidadMedida ,isnull(Existencia,0) as Existencia, isnull(IEPS,0) as IEPS, AplicaIVA, " &
                                       "isnull(Modelo,'') as Modelo, dbo.fnControlInventario(P.idProducto) as ControlaInventario, isnull(P.Minimo,0) as Minimo,isnull(P.Maximo,0) as Maximo, isnull(P.PorcientoIEPS,0) as PorcientoIEPS " &
                                       "FROM Productos P, UnidadMedida UM " &
                                       "WHERE Identificador = @CodProd And idEmpresa = @idEmp " &
                                       "And P.idUnidadMedida = UM.idUnidadMedida and isNull(P.Estatus,'A') = 'A' " &
                                       " And (P.idAlmacen = @idAlmacen or @idAlmacen =0) "
                        .Parameters.AddWithValue("@idAlmacen", idAlmacen)
                        .Parameters.AddWithValue("@codProd", codProd)
                        .Parameters.AddWithValue("@idEmp", DatosEmpresa.idEmpresa)
                        .Connection = conn
                        .Connection.Open()

                        Using rd As SqlDataReader = .ExecuteReader
                            rd.Read()
                            ' When no row matches, the array stays empty and the form boxes keep
                            ' whatever values they had before.
                            If rd.HasRows Then
                                arr(0) = CStr(rd("idProducto"))
                                arr(1) = CStr(rd("idEmpresa"))
                                arr(2) = CStr(rd("Identificador"))
                                arr(3) = CStr(rd("Producto"))
                                arr(4) = CStr(rd("PrecioCompra"))
                                arr(5) = CStr(rd("idTipoProducto"))
                                arr(6) = CStr(rd("idUnidadMedida"))
                                arr(7) = CStr(rd("UnidadMedida"))
                                arr(8) = CStr(rd("PrecioMayorista"))
                                arr(9) = CStr(rd("Existencia"))

                                ' Slots 10 and 12 both hold the model. Slots 13 to 15, 19 to 21,
                                ' 23 and 24 are not filled here and stay empty, and slot 25 is
                                ' never set.
                                arr(10) = CStr(rd("Modelo"))
                                arr(11) = CStr(rd("AplicaIVA"))
                                arr(12) = CStr(rd("Modelo"))
                                arr(16) = CStr(rd("ControlaInventario"))
                                arr(17) = CStr(rd("Maximo"))
                                arr(18) = CStr(rd("Minimo"))
                                arr(22) = CStr(rd("PorcientoIEPS"))

                                Me.txtNombreProducto.Text = arr(3)
                                Me.txtPrecio.Text = arr(4)
                                ' The IVA box gets the company rate times AplicaIVA as an integer.
                                ' With a rate of 16, a value of 1 gives 16 and 0 gives 0, so a
                                ' product without IVA carries no IVA into the line calculation.
                                Me.txtIVA.Text = DatosEmpresaImpuestos.IVA * CInt(arr(11))
                                Me.txtIEPS.Text = arr(22)
                                ' The line discount percentage is copied from the header discount
                                ' box, so each added product uses the order-wide discount unless
                                ' the user edits the box first.
                                Me.txtPorcentajeDescuento.Text = txtDescuento.Text

                            End If
                        End Using
                    End With
                End Using

            Catch ex As Exception
                ' Clearing slot 0 after an error makes ValidaCamposDetalle reject the product,
                ' even if some slots were already filled.
                arr(0) = ""
                Call ClassDatos.datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                If conn.State = ConnectionState.Open Then conn.Close()
            End Try

        End Using
        Return arr

    End Function

    ''' <summary>
    ''' Same query and slot layout as the overload above, but keyed by the internal product id
    ''' instead of the identifier, and without a company filter.
    ''' </summary>
    Private Function fnDatosProducto(ByVal idProd As Integer, ByVal idAlmacen As String) As String()
        Dim arr(25) As String
        Using conn As New SqlConnection(StringConection)
            Try
                Dim i As Integer = 0
                For i = 0 To 24
                    arr(i) = ""
                Next
                Using cmd As New SqlCommand
                    With cmd

                        .CommandType = System.Data.CommandType.Text
                        .CommandText = "Select idProducto,idEmpresa,Identificador,Producto,isNull(PrecioCompra,0) as PrecioCompra,isnull(PrecioMayorista,0) as PrecioMayorista,idTipoProducto,P.idUnidadMedida ,UM.UnidadMedida ,isnull(Existencia,0) as Existencia, isnull(IEPS,0) as IEPS, AplicaIVA, " & _
                                       "isnull(Modelo,'') as Modelo,  dbo.fnControlInventario(P.idProducto) as ControlaInventario, isnull(P.Minimo,0) as Minimo,isnull(P.Maximo,0) as Maximo , isnull(P.PorcientoIEPS,0) as PorcientoIEPS " &
                       "FROM Productos P, UnidadMedida UM " & _
                                       "WHERE idProducto = @idProd " & _
                                       "And P.idUnidadMedida = UM.idUnidadMedida and isNull(P.Estatus,'A') = 'A' " &
                                       " And (P.idAlmacen = @idAlmacen or @idAlmacen =0) "
                        .Parameters.AddWithValue("@idAlmacen", idAlmacen)
                        .Parameters.AddWithValue("@idProd", idProd)
                        .Connection = conn
                        .Connection.Open()

                        Using rd As SqlDataReader = .ExecuteReader
                            rd.Read()
                            If rd.HasRows Then
                                arr(0) = CStr(rd("idProducto"))
                                arr(1) = CStr(rd("idEmpresa"))
                                arr(2) = CStr(rd("Identificador"))
                                arr(3) = CStr(rd("Producto"))
                                arr(4) = CStr(rd("PrecioCompra"))
                                arr(5) = CStr(rd("idTipoProducto"))
                                arr(6) = CStr(rd("idUnidadMedida"))
                                arr(7) = CStr(rd("UnidadMedida"))
                                arr(8) = CStr(rd("PrecioMayorista"))
                                arr(9) = CStr(rd("Existencia"))
                                arr(10) = CStr(rd("Modelo"))
                                arr(11) = CStr(rd("AplicaIVA"))
                                arr(12) = CStr(rd("Modelo"))
                                arr(16) = CStr(rd("ControlaInventario"))
                                arr(17) = CStr(rd("Maximo"))
                                arr(18) = CStr(rd("Minimo"))
                                arr(22) = CStr(rd("PorcientoIEPS"))

                                Me.txtNombreProducto.Text = arr(3)
                                Me.txtPrecio.Text = arr(4)
                                Me.txtIVA.Text = DatosEmpresaImpuestos.IVA * CInt(arr(11))
                                Me.txtIEPS.Text = arr(22)
                                Me.txtPorcentajeDescuento.Text = txtDescuento.Text
                            End If
                        End Using
                    End With
                End Using
            Catch ex As Exception
                arr(0) = ""
                Call ClassDatos.datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                If conn.State = ConnectionState.Open Then conn.Close()
            End Try
        End Using
        Return arr
    End Function

    Private Sub btnBuscarProducto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscarProducto.Click
        If ValidaCamposEncabezado() Then

            ' A product that exists but is inactive, or is kept in another warehouse, passes this
            ' check. It still leaves arrDatosProducto with an empty slot 0, which btnAgregar_Click
            ' then rejects.
            If fnBuscarProducto(Me.txtIdentificador.Text) Then
                arrDatosProducto = fnDatosProducto(Me.txtIdentificador.Text, CStr(Me.cbAlmacen.SelectedValue))

            Else
                Call ClassDatos.datos.ShowValidationMessage("Producto no existe", DatosEmpresa.Nombre)

                ' When the product is not found, the product form opens modally and the identifier
                ' it holds on close is copied back. No product data is loaded, so the user must
                ' search again before adding.
                Dim frm As New frmProductos
                frm.StartPosition = FormStartPosition.CenterScreen
                frm.ShowDialog()

                Me.txtIdentificador.Text = frm.txtIdentificador.Text

                Me.txtIdentificador.Focus()
            End If
        Else
            Call ClassDatos.datos.ShowErrorMessage("Información incompleta en los datos de la factura.", DatosEmpresa.Nombre)
        End If

    End Sub

    Private Function ValidaCamposDetalle() As Boolean
        ' Only a quantity of exactly "0" is rejected here. Forms such as "0.0" are caught earlier
        ' by the numeric check in btnAgregar_Click.
        If arrDatosProducto(0) = "" Or String.IsNullOrEmpty(Me.txtCantidad.Text) Or (Me.txtCantidad.Text = "0") Then
            Return False
        End If
        Return True
    End Function

    Private Sub btnAgregar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAgregar.Click

        ' A blank quantity becomes "0" so the check below shows the zero-quantity message instead
        ' of failing on conversion.
        If String.IsNullOrEmpty(txtCantidad.Text) Then
            txtCantidad.Text = "0"
        End If

        If CDbl(Me.txtCantidad.Text) = 0 = True Then
            ClassDatos.datos.ShowErrorMessage("El valor de cantidad no puede ser ceros", DatosEmpresa.Nombre)
            Exit Sub
        End If


        Dim totalIEPS As Double = 0
        If ValidaCamposDetalle() Then


            Dim PrecioUnitario As Double
            Dim Cantidad As Double
            Dim PorcenIva As Double
            Dim Total As Double
            Dim SUBTOTAL As Double
            Dim PRECIOCOSTOREAL As Double
            Dim PrecioSinIva As Double
            Dim SubtotalSinIva As Double
            Dim Precio As Double
            Dim PrecioIVA As Double
            Dim PorcentajeDescuentoProducto As Double
            Dim PorcientoIVAProducto As Double
            Dim PorcentajeIEPSProducto As Double
            Dim ImporteDescuento As Double
            Dim ImporteIVA As Double
            Dim ImporteIEPS As Double
            Dim TotalSinDescuento As Double
            Dim SubtotalSinDescuento As Double

            ' Percentages typed as whole numbers become fractions: a discount of 10 gives 0.1 and
            ' IVA 16 gives 0.16. PorcenIva is the IEPS rate plus the IVA rate.
            PorcentajeDescuentoProducto = CDbl(txtPorcentajeDescuento.Text) / 100
            Cantidad = CDbl(txtCantidad.Text)
            PorcentajeIEPSProducto = Math.Round(CDbl(txtIEPS.Text) / 100, 6)
            PorcientoIVAProducto = Math.Round(CDbl(txtIVA.Text) / 100, 6)
            PorcenIva = Math.Round((PorcentajeIEPSProducto + PorcientoIVAProducto), 6)

            ' Both branches divide by 1 + IEPS + IVA + IVA*IEPS, which equals (1 + IVA) * (1 +
            ' IEPS), because IVA is also charged on the IEPS amount.
            If ModuleGenerales.ContaConfiguracion.MostrarPreciosConImpuestos = "1" Then
                'C A L C U L O    C U A N D O    L O S   P R E C I O S   E S T A N   C O N  I M P U E S T O S    I N C L U I D O S
                Precio = Convert.ToDouble(Math.Round(CDec(txtPrecio.Text), 6))
                PrecioIVA = Math.Round(CDbl(Precio) - CDbl(Precio * PorcentajeDescuentoProducto), 6)   'PRECIO CON DESCUENTO
                ' Example with price 116, quantity 1, IVA 16%, no IEPS and no discount:
                ' PrecioSinIva and SUBTOTAL are 100, ImporteIVA is 16, the discount is 0 and the
                ' line total is 116.
                PrecioSinIva = Math.Round(CDbl(Precio) / (1 + PorcenIva + (PorcientoIVAProducto * PorcentajeIEPSProducto)), 6) 'PRECIO SIN IMPUESTO

                Total = Math.Round(Cantidad * Precio, 6)  'PRECIO SIN DESCUENTO
                PRECIOCOSTOREAL = Math.Round(Cantidad * PrecioIVA, 6)

                ' SUBTOTAL is the base before discount, rounded to cents. SubtotalSinIva is the
                ' discounted base, left unrounded, and the difference between the two becomes the
                ' discount amount.
                SUBTOTAL = Math.Round(CDbl(Total) / (1 + PorcenIva + (PorcientoIVAProducto * PorcentajeIEPSProducto)), 2) 'SUBTOTAL SIN IMPUESTOS
                SubtotalSinIva = CDbl(PRECIOCOSTOREAL) / (1 + PorcenIva + (PorcientoIVAProducto * PorcentajeIEPSProducto)) 'SUBTOTAL SIN IMPUESTO

                ImporteIEPS = CDbl(SubtotalSinIva) * PorcentajeIEPSProducto 'IMPORTE DEL IEPS
                ImporteIVA = CDbl(SubtotalSinIva) * PorcientoIVAProducto + (CDbl(ImporteIEPS) * PorcientoIVAProducto)  'IMPORTE DEL IVA
                ImporteDescuento = CDbl(SUBTOTAL) - CDbl(SubtotalSinIva) ' IMPORTE DEL DESCUENTO 
                ' The line total is rebuilt from the three parts, each rounded to cents. It
                ' therefore matches the grid's subtotal, IVA and IEPS cells added together, even
                ' where that differs by a cent from quantity times the discounted price.
                PRECIOCOSTOREAL = Math.Round(CDbl(SubtotalSinIva), 2) + Math.Round(CDbl(ImporteIVA), 2) + Math.Round(CDbl(ImporteIEPS), 2) 'TOTAL DE CADA PRODUCTO
            Else
                'C A L C U L O    C U A N D O    L O S    P R E C I O S    N O   E S T A N   C O N   I M P U E S T O S
                PrecioSinIva = Convert.ToDouble(Math.Round(CDec(txtPrecio.Text), 6))
                ' Example with price 100, quantity 2, IVA 16%, no IEPS and a 10% discount:
                ' PrecioUnitario is 116, PrecioIVA 104.4, TotalSinDescuento 232, the discounted
                ' total 208.8, SubtotalSinDescuento 200 and SubtotalSinIva 180. ImporteIVA is
                ' 28.8, the discount 20, and the line total is 180 + 28.8 + 0 = 208.8.
                PrecioUnitario = Math.Round(CDbl(PrecioSinIva) * (1 + PorcenIva + (PorcientoIVAProducto * PorcentajeIEPSProducto)), 6)
                PrecioIVA = Math.Round(CDbl(PrecioUnitario) - CDbl(PrecioUnitario * PorcentajeDescuentoProducto), 6)

                TotalSinDescuento = Math.Round(CDbl(Cantidad) * CDbl(PrecioUnitario), 6)
                PRECIOCOSTOREAL = Math.Round(CDbl(Cantidad) * CDbl(PrecioIVA), 6)

                SubtotalSinDescuento = Math.Round(CDbl(TotalSinDescuento) / (1 + PorcenIva + (PorcientoIVAProducto * PorcentajeIEPSProducto)), 2) 'SUBTOTAL SIN IMPUESTOS
                SubtotalSinIva = CDbl(PRECIOCOSTOREAL) / (1 + PorcenIva + (PorcientoIVAProducto * PorcentajeIEPSProducto)) 'SUBTOTAL SIN IMPUESTO
                ImporteIEPS = CDbl(SubtotalSinIva) * PorcentajeIEPSProducto 'IMPORTE DEL IEPS
                ImporteIVA = CDbl(SubtotalSinIva) * PorcientoIVAProducto + (CDbl(ImporteIEPS) * PorcientoIVAProducto)  'IMPORTE DEL IVA
                ImporteDescuento = CDbl(SubtotalSinDescuento) - CDbl(SubtotalSinIva) ' IMPORTE DEL DESCUENTO 
                PRECIOCOSTOREAL = Math.Round(CDbl(SubtotalSinIva), 2) + Math.Round(CDbl(ImporteIVA), 2) + Math.Round(CDbl(ImporteIEPS), 2) 'TOTAL DE CADA PRODUCTO
            End If

            ' Cell order must follow the grid's columns: product id, name, quantity, unit price
            ' before tax, IVA, discounted subtotal, line total, unit name, discount as a fraction
            ' (0.1), discount amount and IEPS. The mileage and performance boxes come last, and
            ' they are converted with CDbl, so they must hold numbers when a line is added.
            dgDetalle.Rows.Add(arrDatosProducto(0), _
                               txtNombreProducto.Text, _
                               Cantidad, _
                               PrecioSinIva, _
                               Math.Round(ImporteIVA, 2),
                               Math.Round(SubtotalSinIva, 2),
                               Math.Round(PRECIOCOSTOREAL, 2), arrDatosProducto(7), PorcentajeDescuentoProducto, Math.Round(ImporteDescuento, 2),
                               Math.Round(ImporteIEPS, 2),
                               Math.Round(CDbl(txtkmAnterior.Text), 2), Math.Round(CDbl(txtkmActual.Text), 2), Math.Round(CDbl(txtkmRecorrido.Text), 2), Math.Round(CDbl(txtRendimiento.Text), 2)
                               )
            ' Totals are recomputed from all grid rows after each addition, so the header boxes
            ' follow the grid rather than a running sum.
            ActualizaTotal()
            LimpiaCamposDetalle()
            Me.txtIdentificador.Focus()
        Else
            Call ClassDatos.datos.ShowErrorMessage("Información incompleta en los datos del producto.", DatosEmpresa.Nombre)
        End If

    End Sub


    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        ' The search dialog is shown modally, then disposed, and a collection is forced once it
        ' closes.
        Dim frm As New frmBuscarTransporteOrdenCompra
        frm.StartPosition = FormStartPosition.CenterScreen
        frm.ShowDialog()
        frm.Dispose()
        frm = Nothing
        GC.Collect()
    End Sub


    ''' <summary>
    ''' Rewrites an existing order in one transaction: it updates the header row, deletes all of the
    ''' order's detail rows, then runs the statements built by GuardarDetalle to insert the current
    ''' grid lines. It returns True only after the commit succeeds.
    ''' </summary>
    Private Function ModificarPedido() As Boolean
        Dim Exito As Boolean = False
        Using conn As New SqlConnection(StringConection)
            conn.Open()
            Using cmd As SqlCommand = conn.CreateCommand()
                Dim Consulta As String = ""
                Dim Trans As SqlTransaction
                Trans = conn.BeginTransaction()
                cmd.Connection = conn
                cmd.Transaction = Trans
                cmd.CommandType = System.Data.CommandType.Text

                '   ENCABEZADO   '
                Consulta = ("Update Pedidos " & _
                                                           "Set NombreProveedor=@NombreProveedor," & _
                                                           "FechaPromesa=@FechaPromesa, " & _
                                                           "Observaciones = @Observaciones," & _
                                                           "SubTotal = @SubTotal ," & _
                                                           "ImporteIVA = @Iva, " & _
                                                           "PorcentajeDescuento=@PorcentajeDescuento, " & _
                                                           "idAlmacen=@idAlmacen ," & _
                                                           "ImporteDescuento=@ImporteDescuento, " & _
                                                           "ImporteIEPS=@ImporteIEPS, " & _
                                                           "Total = @Total " & _
                                                           "Where idPedido= @idPed")
                cmd.CommandText = Consulta.ToString()
                cmd.Parameters.AddWithValue("@NombreProveedor", Me.txtNombreProveedor.Text)
                cmd.Parameters.AddWithValue("@FechaPromesa", ModuleGenerales.FechaISO(txtFechaPromesa.Text))
                ' Amounts are read from the currency-formatted boxes that ActualizaTotal fills, so
                ' the dollar sign and thousands separators are removed before sending. A culture
                ' that formats currency with other symbols would leave other characters in the
                ' value.
                cmd.Parameters.AddWithValue("@SubTotal", Me.txtSubTotal.Text.Replace("$", "").Replace(",", ""))
                cmd.Parameters.AddWithValue("@Iva", Me.txtTotalIVA.Text.Replace("$", "").Replace(",", ""))
                cmd.Parameters.AddWithValue("@Observaciones", Me.txtObservaciones.Text)
                cmd.Parameters.AddWithValue("@idPed", Me.txtidPedido.Text)
                cmd.Parameters.AddWithValue("@PorcentajeDescuento", Me.txtDescuento.Text)
                cmd.Parameters.AddWithValue("@idAlmacen", cbAlmacen.SelectedValue)
                cmd.Parameters.AddWithValue("@ImporteDescuento", Me.txtTotalDescuento.Text.Replace("$", "").Replace(",", ""))
                cmd.Parameters.AddWithValue("@ImporteIEPS", Me.txtTotalIEPS.Text.Replace("$", "").Replace(",", ""))
                cmd.Parameters.AddWithValue("@Total", Me.txtTotal.Text.Replace("$", "").Replace(",", ""))

                cmd.ExecuteNonQuery()

                ' D E T A L L E

                cmd.CommandType = System.Data.CommandType.Text
                Consulta = ("Delete from PedidosDetalle Where idPedido= @idPedido")
                cmd.CommandText = Consulta.ToString()
                ' The command's parameters are not cleared, so the header parameters stay attached
                ' to this delete and to the detail statements that follow.
                cmd.Parameters.AddWithValue("@idPedido", Me.txtidPedido.Text)
                cmd.ExecuteNonQuery()

                Dim arrCmd As ArrayList
                ' GuardarDetalle returns SQL text for the detail lines, which runs one statement
                ' at a time on the same command and transaction.
                arrCmd = GuardarDetalle(CInt(Me.txtidPedido.Text))
                Try
                    For Each consulta2 In arrCmd
                        Consulta = consulta2.ToString()
                        cmd.CommandText = Consulta.ToString()
                        cmd.ExecuteNonQuery()
                    Next
                    Trans.Commit()
                    Exito = True
                Catch ex As Exception
                    MessageBox.Show(ex.Message)
                    ' A failure in any detail statement also undoes the header update and the
                    ' delete, since they all run in the same transaction.
                    Trans.Rollback()
                    Exito = False
                Finally
                    If conn.State = ConnectionState.Open Then conn.Close()
                End Try
            End Using
        End Using
        Return Exito
    End Function

    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        Cursor.Current = Cursors.WaitCursor
        If ValidaCamposEncabezado() Then
            ' An empty order id means the order has never been saved, so it is inserted. Otherwise
            ' the existing order is rewritten by ModificarPedido. Printing is enabled only after
            ' the first save.
            If Me.txtidPedido.Text = "" Then
                Dim resp As Boolean
                resp = GuardarPedido()
                If resp Then
                    Call ClassDatos.datos.ShowMessage("Orden de compra guardada correctamente.", DatosEmpresa.Nombre)
                    Me.btnImprimir.Enabled = True
                    Me.btnViajes.Enabled = True
                Else
                    Call ClassDatos.datos.ShowErrorMessage("Error al guardar la Orden de compra.", DatosEmpresa.Nombre)
                End If
            Else
                Dim resp As Boolean
                resp = ModificarPedido()
                If resp Then
                    Call ClassDatos.datos.ShowMessage("Orden de compra guardado correctamente.", DatosEmpresa.Nombre)
                    Me.btnViajes.Enabled = True
                Else
                    Call ClassDatos.datos.ShowErrorMessage("Error al guardar la Orden de compra.", DatosEmpresa.Nombre)
                End If
            End If

        Else
            Call ClassDatos.datos.ShowErrorMessage("Información incompleta en los datos de la Orden de compra.", DatosEmpresa.Nombre)
        End If
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Sums the subtotal, discount, IVA, IEPS and total cells of every grid row into the header
    ''' boxes, formatted as currency for the current culture.
    ''' </summary>
    Private Sub ActualizaTotal()
        Dim SubTotal As Double = 0
        Dim Total As Double = 0
        Dim IEPS As Double = 0
        Dim IVA As Double = 0
        Dim TOTAL_total As Double = 0
        Dim DESCUENTO As Double = 0
        For i As Integer = 0 To dgDetalle.Rows.Count - 1
            SubTotal += CDbl(dgDetalle.Rows(i).Cells("clSubTotal").Value)
            DESCUENTO += CDbl(dgDetalle.Rows(i).Cells("clDescuento").Value)
            IVA += CDbl(dgDetalle.Rows(i).Cells("clIVA").Value)
            IEPS += CDbl(dgDetalle.Rows(i).Cells("clIEPSDetalle").Value)
            TOTAL_total += CDbl(dgDetalle.Rows(i).Cells("clTotal").Value)
        Next
        ' The grid subtotal is already net of discount, so adding the discount back shows the
        ' subtotal before discount. With subtotal 180 and discount 20 the box shows 200, while the
        ' total stays 208.8.
        Total = SubTotal + DESCUENTO

        txtSubTotal.Text = Format(Total, "c")
        txtTotalDescuento.Text = Format(DESCUENTO, "c")
        txtTotalIVA.Text = Format(IVA, "c")
        txtTotalIEPS.Text = Format(IEPS, "c")
        txtTotal.Text = Format(TOTAL_total, "c")

    End Sub

End Class
