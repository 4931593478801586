Imports System.Data.SqlClient
Imports ClassDatos

''' <summary>
''' The purchase's line and header checks, product and supplier lookups, totals, saving a new
''' purchase with its stock movement, and the handlers of its buttons, lookup grids and total boxes.
''' </summary>
Partial Public Class frmCompras
    Inherits Telerik.WinControls.UI.ShapedForm

    Private Buscando As Boolean

    ''' <summary>A number shown with "$" or thousands separators, as the total boxes hold them.</summary>
    Private Function fnImporte(ByVal Texto As String) As Double
        Return Val(Texto.Replace("$", "").Replace(",", "").Trim)
    End Function

    Private Function ValidaCamposDetalle() As Boolean
        Return Not (arrDatosProducto(0) = "" Or String.IsNullOrEmpty(txtCantidad.Text) Or fnImporte(txtCantidad.Text) = 0 Or String.IsNullOrEmpty(txtPrecio.Text))
    End Function

    ''' <summary>Sums the lines into the header: gross subtotal, discount, IVA and IEPS; the total follows from them.</summary>
    Private Sub ActualizaTotal()
        Dim SubTotal, Descuento, IVA, IEPS As Double
        For Each row As DataGridViewRow In dgDetalle.Rows
            SubTotal += Math.Round(Val(CStr(row.Cells("clCantidad").Value)) * Val(CStr(row.Cells("clPrecioInicial").Value)), 2)
            Descuento += Val(CStr(row.Cells("clDescuento").Value))
            IVA += Val(CStr(row.Cells("clIVADetalle").Value))
            IEPS += Val(CStr(row.Cells("clIEPSDetalle").Value))
        Next
        txtSubTotal.Text = Format(SubTotal, "0.00")
        txtDescuentoComercial.Text = Format(Descuento, "0.00")
        txtTotalIVA.Text = Format(IVA, "0.00")
        txtTotalIEPS.Text = Format(IEPS, "0.00")
        RecalculaTotal()
    End Sub

    Private Sub RecalculaTotal()
        txtTotal.Text = Format(Math.Round(fnImporte(txtSubTotal.Text) - fnImporte(txtDescuentoComercial.Text) + fnImporte(txtTotalIVA.Text) + fnImporte(txtTotalIEPS.Text), 2), "0.00")
    End Sub

    Private Sub txtTotales_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSubTotal.TextChanged, txtTotalIVA.TextChanged, txtTotalIEPS.TextChanged, txtDescuentoComercial.TextChanged
        RecalculaTotal()
    End Sub

    Private Sub txtDescuentoComercial_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDescuentoComercial.Leave
        txtDescuentoComercial.Text = Format(fnImporte(txtDescuentoComercial.Text), "0.00")
    End Sub

    ''' <summary>The discount percentage of the header is the one new lines get.</summary>
    Private Sub txtDescuento_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDescuento.TextChanged
        txtPorcentajeDescuento.Text = CStr(Val(txtDescuento.Text))
    End Sub

    ''' <summary>A product limited to some suppliers (ProductoProveedor) may be bought only from them.</summary>
    Private Function fnProveedorAutorizado(ByVal idProveedor As String, ByVal idProducto As String) As Boolean
        Return CInt(fnEjecutaINV("SELECT COUNT(*) FROM ProductoProveedor WHERE idProveedor = @idProveedor AND idProducto = @idProducto", "@idProveedor", CInt(Val(idProveedor)), "@idProducto", CInt(Val(idProducto)))) > 0
    End Function

    ''' <summary>A CFDI date (yyyy-MM-ddTHH:mm:ss) as dd/MM/yyyy.</summary>
    Private Function fnFecha(ByVal vfecha As String) As String
        Return vfecha.Substring(8, 2) & "/" & vfecha.Substring(5, 2) & "/" & vfecha.Substring(0, 4)
    End Function

    ''' <summary>
    ''' The product's data in the slots the purchase reads (0 id, 2 code, 3 name, 4 cost, 7 unit,
    ''' 9 stock, 10 model, 16 stock control, 17 maximum, 23 ClaveProdServ, 24 suppliers it is
    ''' limited to), and its name, cost, taxes and margin in the entry boxes.
    ''' </summary>
    Private Function fnDatosProducto(ByVal codProd As String, ByVal idAlmacen As Object) As String()
        Return fnDatosProductoDonde("P.Identificador = @Valor", codProd, idAlmacen)
    End Function

    Private Function fnDatosProductoPorNombre(ByVal Descripcion As String, ByVal idAlmacen As Object) As String()
        Return fnDatosProductoDonde("P.Producto = @Valor", Descripcion, idAlmacen)
    End Function

    Private Function fnDatosProductoDonde(ByVal Condicion As String, ByVal Valor As String, ByVal idAlmacen As Object) As String()
        Dim arr(40) As String
        For i As Integer = 0 To 40
            arr(i) = ""
        Next
        Dim t As DataTable = fnConsultaINV("SELECT P.idProducto, P.idEmpresa, P.Identificador, P.Producto, ISNULL(P.PrecioCompra,0) AS PrecioCompra, P.idTipoProducto, P.idUnidadMedida, ISNULL(UM.UnidadMedida,'') AS UnidadMedida, " &
            "ISNULL(P.PrecioMayorista,0) AS PrecioMayorista, ISNULL(P.Existencia,0) AS Existencia, ISNULL(P.Modelo,'') AS Modelo, ISNULL(P.AplicaIVA,0) AS AplicaIVA, dbo.fnControlInventario(P.idProducto) AS ControlaInventario, " &
            "ISNULL(P.Maximo,0) AS Maximo, ISNULL(P.Minimo,0) AS Minimo, ISNULL(P.PorcientoIEPS,0) AS PorcientoIEPS, ISNULL(P.PorcientoUtilidad,0) AS PorcientoUtilidad, ISNULL(P.ClaveProdServ,'') AS ClaveProdServ, " &
            "(SELECT COUNT(*) FROM ProductoProveedor PP WHERE PP.idProducto = P.idProducto) AS Proveedores " &
            "FROM Productos P LEFT JOIN UnidadMedida UM ON UM.idUnidadMedida = P.idUnidadMedida WHERE " & Condicion & " AND P.idEmpresa = @idEmp AND (P.idAlmacen = @idAlmacen OR @idAlmacen = 0)",
            "@Valor", Valor, "@idEmp", DatosEmpresa.idEmpresa, "@idAlmacen", CInt(Val(CStr(If(idAlmacen, "0")))))
        If t.Rows.Count = 0 Then Return arr
        Dim r As DataRow = t.Rows(0)
        Dim Campos() As String = {"idProducto", "idEmpresa", "Identificador", "Producto", "PrecioCompra", "idTipoProducto", "idUnidadMedida", "UnidadMedida", "PrecioMayorista", "Existencia", "Modelo", "AplicaIVA"}
        For i As Integer = 0 To Campos.Length - 1
            arr(i) = If(IsDBNull(r(Campos(i))), "", CStr(r(Campos(i))))
        Next
        arr(16) = CStr(r("ControlaInventario"))
        arr(17) = CStr(r("Maximo"))
        arr(18) = CStr(r("Minimo"))
        arr(22) = CStr(r("PorcientoIEPS"))
        arr(23) = CStr(r("ClaveProdServ"))
        arr(24) = CStr(r("Proveedores"))
        lblNombreProducto.Text = arr(3)
        txtPrecio.Text = arr(4)
        txtIVA.Text = CStr(CDbl(DatosEmpresaImpuestos.IVA) * CInt(Val(arr(11))))
        ' The IEPS box holds the rate as a fraction, the way the line amounts use it.
        txtIEPS.Text = CStr(Val(arr(22)) / 100)
        txtPorcentajeUtilidadDetalle.Text = CStr(r("PorcientoUtilidad"))
        Return arr
    End Function

    ''' <summary>
    ''' Saves a new purchase: the header with the next purchase number, its lines, and for each line
    ''' the stock (entering for an income document, leaving otherwise), cost and margin of the
    ''' product, its lots and sizes, and a stock adjustment entry; then the extra prices chosen. All in
    ''' one transaction.
    ''' </summary>
    Private Function GuardarCompra() As Boolean
        Using cn As New SqlConnection(StringConection)
            cn.Open()
            Dim trans As SqlTransaction = cn.BeginTransaction
            Try
                TipoComprobante = fnGetTipoComprobante(cbTipoDocumento.SelectedValue)
                Dim Signo As Integer = If(TipoComprobante = "ingreso" Or TipoComprobante = "traslado", 1, -1)
                Using cmd As SqlCommand = cn.CreateCommand
                    cmd.Transaction = trans
                    cmd.CommandText = "INSERT INTO Compras (Estatus, Fecha, idProveedor, folio, idEmpresa, idTipoDocumento, idObra, Descuento, FechaVencimientoCredito, FolioCompra, FormaPago, idAlmacen, idCondicionesPago, idMoneda, idTipoGasto, IEPS, IVA, MetodoPago, Observaciones, PorcientoUtilidad, RutaPDF, RutaXML, SubTotal, Total, idUsuario) " &
                        "SELECT 'A', @Fecha, @idProveedor, @Folio, @idEmpresa, @idTipoDocumento, @idObra, @Descuento, @FechaVencimientoCredito, ISNULL(MAX(FolioCompra),0) + 1, @FormaPago, @idAlmacen, @idCondicionesPago, @idMoneda, @idTipoGasto, @IEPS, @IVA, @MetodoPago, @Observaciones, @PorcientoUtilidad, @RutaPDF, @RutaXML, @SubTotal, @Total, @idUsuario " &
                        "FROM Compras WHERE idEmpresa = @idEmpresa; SELECT SCOPE_IDENTITY()"
                    With cmd.Parameters
                        .AddWithValue("@Fecha", FechaISO(dtpFecha.Value.ToShortDateString))
                        .AddWithValue("@idProveedor", arrDatosProveedor(0))
                        .AddWithValue("@Folio", txtFolio.Text)
                        .AddWithValue("@idEmpresa", DatosEmpresa.idEmpresa)
                        .AddWithValue("@idTipoDocumento", cbTipoDocumento.SelectedValue)
                        ' A purchase opened from a works (frmObra) is that works' purchase.
                        .AddWithValue("@idObra", If(Me.Modal AndAlso Val(ld_idObraDesdeObra) > 0, CObj(CInt(Val(ld_idObraDesdeObra))), DBNull.Value))
                        .AddWithValue("@Descuento", fnImporte(txtDescuentoComercial.Text))
                        .AddWithValue("@FechaVencimientoCredito", If(IsDate(txtFechaVencimientoCredito.Text), CObj(FechaISO(txtFechaVencimientoCredito.Text)), DBNull.Value))
                        .AddWithValue("@FormaPago", CStr(cbFormaPago.SelectedValue))
                        .AddWithValue("@idAlmacen", CInt(Val(CStr(cbAlmacen.SelectedValue))))
                        .AddWithValue("@idCondicionesPago", CInt(Val(CStr(cbCondicionesPago.SelectedValue))))
                        .AddWithValue("@idMoneda", CInt(Val(CStr(cbMoneda.SelectedValue))))
                        .AddWithValue("@idTipoGasto", CInt(Val(CStr(cbTipoGasto.SelectedValue))))
                        .AddWithValue("@IEPS", fnImporte(txtTotalIEPS.Text))
                        .AddWithValue("@IVA", fnImporte(txtTotalIVA.Text))
                        .AddWithValue("@MetodoPago", CStr(cbMetodoPago.SelectedValue))
                        .AddWithValue("@Observaciones", txtObservaciones.Text)
                        .AddWithValue("@PorcientoUtilidad", CInt(Val(txtPorcientoUtilidad.Text)))
                        .AddWithValue("@RutaPDF", txtRutaPDF.Text)
                        .AddWithValue("@RutaXML", txtRutaXML.Text)
                        .AddWithValue("@SubTotal", fnImporte(txtSubTotal.Text))
                        .AddWithValue("@Total", fnImporte(txtTotal.Text))
                        .AddWithValue("@idUsuario", idUsuario)
                    End With
                    Dim idCompra As Integer = CInt(cmd.ExecuteScalar())

                    For Each row As DataGridViewRow In dgDetalle.Rows
                        Dim idProducto As Integer = CInt(row.Cells("clidProducto").Value)
                        Dim Cantidad As Double = Val(CStr(row.Cells("clCantidad").Value))
                        Dim Total As Double = Val(CStr(row.Cells("clTotal").Value))
                        Dim IVA As Double = Val(CStr(row.Cells("clIVADetalle").Value))
                        Dim IEPS As Double = Val(CStr(row.Cells("clIEPSDetalle").Value))
                        Dim Utilidad As Integer = CInt(Val(CStr(row.Cells("clPorcientoUtilidad").Value)))
                        ' The unit cost before taxes, as cancelling the purchase works it out.
                        Dim Costo As Double = If(Cantidad = 0, 0, (Total - IVA - IEPS) / Cantidad)
                        cmd.Parameters.Clear()
                        cmd.CommandText = "EXEC SPActualizaExistenciasCompras @idProducto, @Cantidad, @Signo, @Precio, @PorcientoUtilidad; " &
                            "SELECT ISNULL(Existencia,0) FROM Productos WHERE idProducto = @idProducto"
                        cmd.Parameters.AddWithValue("@idProducto", idProducto)
                        cmd.Parameters.AddWithValue("@Cantidad", Cantidad)
                        cmd.Parameters.AddWithValue("@Signo", Signo)
                        cmd.Parameters.AddWithValue("@Precio", Costo)
                        cmd.Parameters.AddWithValue("@PorcientoUtilidad", Utilidad)
                        Dim Existencia As Double = CDbl(cmd.ExecuteScalar())

                        cmd.Parameters.Clear()
                        cmd.CommandText = "INSERT INTO ComprasDetalle (idProducto, ImporteCompra, idCompra, ObservacionesComprasDetalle, Cantidad, DescuentoDetalle, ExistenciaFinal, idProductoSeries, idProductoTallas, IEPSDetalleCompra, IvaDetalleCompra, PorcientoUtilidad, PrecioCompra) " &
                            "VALUES (@idProducto, @Importe, @idCompra, @Observaciones, @Cantidad, @Descuento, @Existencia, @Series, @Tallas, @IEPS, @IVA, @PorcientoUtilidad, @Precio); " &
                            "INSERT INTO AjusteExistencias (idProducto, Fecha, Observaciones, Operacion, Cantidad, idUsuario, ExistenciaFinal) VALUES (@idProducto, GETDATE(), @Movimiento, @Signo, @Cantidad, @idUsuario, @Existencia)"
                        cmd.Parameters.AddWithValue("@idProducto", idProducto)
                        cmd.Parameters.AddWithValue("@Importe", Total)
                        cmd.Parameters.AddWithValue("@idCompra", idCompra)
                        cmd.Parameters.AddWithValue("@Observaciones", CStr(If(row.Cells("clObservaciones").Value, "")))
                        cmd.Parameters.AddWithValue("@Cantidad", Cantidad)
                        cmd.Parameters.AddWithValue("@Descuento", Val(CStr(row.Cells("clDescuento").Value)))
                        cmd.Parameters.AddWithValue("@Existencia", Existencia)
                        cmd.Parameters.AddWithValue("@Series", CStr(If(row.Cells("clidProductoSeries").Value, "")))
                        cmd.Parameters.AddWithValue("@Tallas", CStr(If(row.Cells("clidProductoTallas").Value, "")))
                        cmd.Parameters.AddWithValue("@IEPS", IEPS)
                        cmd.Parameters.AddWithValue("@IVA", IVA)
                        cmd.Parameters.AddWithValue("@PorcientoUtilidad", Utilidad)
                        cmd.Parameters.AddWithValue("@Precio", Val(CStr(row.Cells("clPrecioInicial").Value)))
                        cmd.Parameters.AddWithValue("@Movimiento", cbTipoDocumento.Text & " " & txtFolio.Text)
                        cmd.Parameters.AddWithValue("@Signo", Signo)
                        cmd.Parameters.AddWithValue("@idUsuario", idUsuario)
                        cmd.ExecuteNonQuery()

                        ' Lots and sizes carry "(ids);(quantities)": each quantity moves its lot or size.
                        For Each Destino As String() In {New String() {CStr(If(row.Cells("clidProductoSeries").Value, "")), "ProductosDetalle", "ExistenciaDetalle", "idProductoDetalle"},
                                                         New String() {CStr(If(row.Cells("clidProductoTallas").Value, "")), "ProductosTallaColor", "ExistenciaTallaColor", "idProductoTallaColor"}}
                            If Not Destino(0).Contains(";") Then Continue For
                            Dim ids() As String = Destino(0).Split(";"c)(0).Trim("("c, ")"c).Split(","c)
                            Dim cants() As String = Destino(0).Split(";"c)(1).Trim("("c, ")"c).Split(","c)
                            For i As Integer = 0 To Math.Min(ids.Length, cants.Length) - 1
                                cmd.Parameters.Clear()
                                cmd.CommandText = "UPDATE " & Destino(1) & " SET " & Destino(2) & " = ISNULL(" & Destino(2) & ",0) + @Cantidad WHERE " & Destino(3) & " = @id"
                                cmd.Parameters.AddWithValue("@Cantidad", Val(cants(i)) * Signo)
                                cmd.Parameters.AddWithValue("@id", CInt(Val(ids(i))))
                                cmd.ExecuteNonQuery()
                            Next
                        Next
                    Next

                    For Each Precios As TDatosPreciosExtras In DatosPreciosExtra
                        cmd.Parameters.Clear()
                        Dim Asignaciones As New List(Of String)
                        For n As Integer = 1 To 20
                            Dim Precio As String = CStr(CallByName(Precios, "Precio" & n, CallType.Get))
                            If Precio = "" Then Continue For
                            Asignaciones.Add("Precio" & n & " = @Precio" & n)
                            cmd.Parameters.AddWithValue("@Precio" & n, Val(Precio))
                        Next
                        If Asignaciones.Count = 0 Then Continue For
                        cmd.CommandText = "UPDATE Productos SET " & String.Join(", ", Asignaciones) & " WHERE idProducto = @id"
                        cmd.Parameters.AddWithValue("@id", CInt(Val(Precios.idProducto)))
                        cmd.ExecuteNonQuery()
                    Next

                    cmd.Parameters.Clear()
                    cmd.CommandText = "SELECT FolioCompra FROM Compras WHERE idCompra = @id"
                    cmd.Parameters.AddWithValue("@id", idCompra)
                    txtFolioCompra.Text = CStr(cmd.ExecuteScalar())
                    trans.Commit()
                    txtidCompra.Text = CStr(idCompra)
                End Using
                BuscarDetalles(CInt(txtidCompra.Text))
                lblSaldo.Text = Format(fnImporte(txtTotal.Text), "c")
                Return True
            Catch ex As Exception
                trans.Rollback()
                MessageBox.Show(ex.Message)
                Return False
            End Try
        End Using
    End Function

#Region "Búsqueda de proveedores y productos"

    Private Sub BuscarProveedores()
        Try
            dgProveedores.DataSource = fnConsultaINV("SELECT idProveedor, RFC, Nombre, Calle, Colonia, Municipio FROM Proveedor WHERE idEmpresa = @idEmpresa AND (@Buscar = '' OR RFC LIKE @Like OR Nombre LIKE @Like) ORDER BY Nombre",
                                                     "@idEmpresa", DatosEmpresa.idEmpresa, "@Buscar", txtCodigoProveedor.Text.Trim, "@Like", "%" & txtCodigoProveedor.Text.Trim & "%")
            dgProveedores.Columns("idProveedor").Visible = False
            dgProveedores.Columns("Nombre").Width = 300
            dgProveedores.ClearSelection()
        Catch ex As Exception
            datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        End Try
    End Sub

    Private Sub txtCodigoProveedor_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCodigoProveedor.Enter
        dgProductos.Visible = False
        If Buscando Or txtidCompra.Text <> "" Then Exit Sub
        dgProveedores.Visible = True
        dgProveedores.BringToFront()
        BuscarProveedores()
    End Sub

    Private Sub txtCodigoProveedor_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCodigoProveedor.TextChanged
        If Buscando Or Not dgProveedores.Visible Then Exit Sub
        BuscarProveedores()
    End Sub

    Private Sub txtCodigoProveedor_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCodigoProveedor.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            arrDatosProveedor = fnDatosProveedor(txtCodigoProveedor.Text.Trim)
            dgProveedores.Visible = False
            If arrDatosProveedor(0) <> "" Then txtIdentificador.Focus() Else datos.ShowErrorMessage("Proveedor no existe.", DatosEmpresa.Nombre)
        End If
    End Sub

    ''' <summary>Takes the supplier of the row chosen in the supplier grid.</summary>
    Private Sub TomarProveedor(ByVal indice As Integer)
        If indice < 0 Or indice >= dgProveedores.RowCount Then Exit Sub
        Buscando = True
        txtCodigoProveedor.Text = CStr(dgProveedores.Rows(indice).Cells("RFC").Value)
        Buscando = False
        arrDatosProveedor = fnDatosProveedorXID(CStr(dgProveedores.Rows(indice).Cells("idProveedor").Value))
        dgProveedores.Visible = False
    End Sub

    Private Sub dgProveedores_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgProveedores.CellContentClick
        TomarProveedor(e.RowIndex)
        txtIdentificador.Focus()
    End Sub

    Private Sub dgProveedores_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgProveedores.Enter
        If dgProveedores.RowCount > 0 Then
            dgProveedores.Rows(0).Selected = True
            dgProveedores.CurrentCell = dgProveedores.Rows(0).Cells(1)
        End If
    End Sub

    Private Sub dgProveedores_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgProveedores.KeyDown
        If e.KeyCode = Keys.Enter Then e.Handled = True
    End Sub

    Private Sub dgProveedores_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgProveedores.KeyUp
        If e.KeyCode = Keys.Enter Then txtIdentificador.Focus()
    End Sub

    Private Sub dgProveedores_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgProveedores.Leave
        If dgProveedores.Visible AndAlso dgProveedores.CurrentRow IsNot Nothing Then TomarProveedor(dgProveedores.CurrentRow.Index)
        dgProveedores.Visible = False
    End Sub

    Private Sub BuscarProductos()
        Try
            dgProductos.DataSource = fnConsultaINV("SELECT P.idProducto, ISNULL(P.Modelo,'') AS Modelo, P.Identificador, P.Producto, ISNULL(P.PrecioCompra,0) AS PrecioCompra, ISNULL(P.Existencia,0) AS Existencia FROM Productos P " &
                "WHERE ISNULL(P.Estatus,'A') = 'A' AND P.idEmpresa = @idEmpresa AND (ISNULL(P.idAlmacen,0) = @idAlmacen OR @idAlmacen = 0) AND (P.Identificador LIKE @Like OR P.Producto LIKE @Like OR P.Modelo LIKE @Like) ORDER BY P.Producto",
                "@idEmpresa", DatosEmpresa.idEmpresa, "@idAlmacen", CInt(Val(CStr(cbAlmacen.SelectedValue))), "@Like", "%" & txtIdentificador.Text.Trim & "%")
            dgProductos.Columns("idProducto").Visible = False
            dgProductos.Columns("Producto").Width = 300
            dgProductos.ClearSelection()
        Catch ex As Exception
            datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        End Try
    End Sub

    Private Sub txtIdentificador_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIdentificador.Enter
        dgProveedores.Visible = False
    End Sub

    Private Sub txtIdentificador_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIdentificador.TextChanged
        If Buscando Then Exit Sub
        If txtIdentificador.Text.Length > CInt(Val(ContaConfiguracion.CantidadCaracteresBusqueda)) Then
            dgProductos.Visible = True
            dgProductos.BringToFront()
            BuscarProductos()
        Else
            dgProductos.Visible = False
        End If
    End Sub

    Private Sub txtIdentificador_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtIdentificador.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then btnBuscarProducto.PerformClick()
    End Sub

    Private Sub btnBuscarProducto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscarProducto.Click
        dgProductos.Visible = False
        If fnBuscarProducto(txtIdentificador.Text.Trim, CStr(cbAlmacen.SelectedValue)) Then
            arrDatosProducto = fnDatosProducto(txtIdentificador.Text.Trim, cbAlmacen.SelectedValue)
            txtCantidad.Focus()
        Else
            datos.ShowValidationMessage("Producto no existe", DatosEmpresa.Nombre)
            Dim frm As New frmProductos
            frm.StartPosition = FormStartPosition.CenterScreen
            frm.ShowDialog()
            txtIdentificador.Text = frm.txtIdentificador.Text
            txtIdentificador.Focus()
        End If
    End Sub

    ''' <summary>Takes the product of the row chosen in the product grid.</summary>
    Private Sub TomarProducto(ByVal indice As Integer)
        If indice < 0 Or indice >= dgProductos.RowCount Then Exit Sub
        Buscando = True
        txtIdentificador.Text = CStr(dgProductos.Rows(indice).Cells("Identificador").Value)
        Buscando = False
        arrDatosProducto = fnDatosProducto(txtIdentificador.Text, cbAlmacen.SelectedValue)
        dgProductos.Visible = False
    End Sub

    Private Sub dgProductos_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgProductos.CellContentClick
        TomarProducto(e.RowIndex)
        txtCantidad.Focus()
    End Sub

    Private Sub dgProductos_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgProductos.Enter
        If dgProductos.RowCount > 0 Then
            dgProductos.Rows(0).Selected = True
            dgProductos.CurrentCell = dgProductos.Rows(0).Cells(1)
        End If
    End Sub

    Private Sub dgProductos_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgProductos.KeyDown
        If e.KeyCode = Keys.Enter Then e.Handled = True
    End Sub

    Private Sub dgProductos_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgProductos.KeyUp
        If e.KeyCode = Keys.Enter Then txtCantidad.Focus()
    End Sub

    Private Sub dgProductos_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgProductos.Leave
        If dgProductos.Visible AndAlso dgProductos.CurrentRow IsNot Nothing Then TomarProducto(dgProductos.CurrentRow.Index)
        dgProductos.Visible = False
    End Sub

    Private Sub txtCantidad_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCantidad.Enter
        dgProductos.Visible = False
        txtCantidad.SelectAll()
    End Sub

#End Region

    Private Sub cbTipoDocumento_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbTipoDocumento.Leave
        Try
            TipoComprobante = fnGetTipoComprobante(cbTipoDocumento.SelectedValue)
        Catch ex As Exception
            datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        End Try
    End Sub

    ''' <summary>Payment terms with days (such as "30 DIAS") give the credit due date; cash terms have none.</summary>
    Private Sub cbCondicionesPago_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbCondicionesPago.SelectedIndexChanged
        If cargando Then Exit Sub
        Dim Dias As Double = Val(cbCondicionesPago.Text)
        lblFechaVencimientoCredito.Visible = Dias > 0
        txtFechaVencimientoCredito.Visible = Dias > 0
        txtFechaVencimientoCredito.Text = If(Dias > 0, Format(dtpFecha.Value.AddDays(Dias), "dd/MM/yyyy"), "")
    End Sub

    Private Sub dgDetalle_CellContentDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgDetalle.CellContentDoubleClick
        If e.RowIndex < 0 Then Exit Sub
        Dim Observaciones As String = InputBox("Observaciones al producto seleccionado", "Observaciones", CStr(dgDetalle.Rows(e.RowIndex).Cells("clObservaciones").Value))
        If Observaciones.Length > 250 Then Observaciones = Observaciones.Substring(0, 250)
        dgDetalle.Rows(e.RowIndex).Cells("clObservaciones").Value = Observaciones
    End Sub

    Private Sub btnLeerXML_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLeerXML.Click
        If txtidCompra.Text <> "" Then
            datos.ShowErrorMessage("Limpie la pantalla antes de leer otra factura.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        Dim f As New frmLeerXMLCompra
        f.StartPosition = FormStartPosition.CenterScreen
        f.ShowDialog()
        LeerXML = CInt(Val(CStr(f.cbLeerXMLCompras.SelectedValue)))
        If LeerXML = 0 Then Exit Sub
        OpenFileDialog1.Filter = "CFDI (*.xml)|*.xml"
        OpenFileDialog1.FileName = ""
        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        dgDetalle.RowCount = 0
        Dim prov As TProveedor = LeerXMLVersion33(OpenFileDialog1.FileName)
        txtRutaXML.Text = OpenFileDialog1.FileName
        Buscando = True
        txtCodigoProveedor.Text = prov.RFC
        Buscando = False
        arrDatosProveedor = fnDatosProveedor(prov.RFC)
        If arrDatosProveedor(0) = "" Then datos.ShowErrorMessage("El proveedor " & prov.RFC & " " & prov.Nombre & " no está registrado.", DatosEmpresa.Nombre)
        ActualizaTotal()
    End Sub

    Private Sub btnImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprimir.Click
        If txtidCompra.Text = "" Then
            datos.ShowErrorMessage("Debe seleccionar una compra.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        ' A return to the supplier (an egreso document) prints as a return.
        If fnGetTipoComprobante(cbTipoDocumento.SelectedValue) = "egreso" Then
            Using frmDevolucion As New frmImprimirDevolucion(CInt(txtidCompra.Text))
                frmDevolucion.StartPosition = FormStartPosition.CenterScreen
                frmDevolucion.ShowDialog()
            End Using
            Exit Sub
        End If
        Dim frm As New frmImprimirCompra(CInt(txtidCompra.Text), txtRutaPDF.Text)
        frm.StartPosition = FormStartPosition.CenterScreen
        frm.ShowDialog()
        frm.Dispose()
        frm = Nothing
        GC.Collect()
    End Sub

    ''' <summary>Labels of the purchased products, on the purchase labels report.</summary>
    Private Sub btnEtiquetas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEtiquetas.Click
        If txtidCompra.Text = "" Then Exit Sub
        Dim frm As New frmVistaPreviaFormatoCompra(CInt(txtidCompra.Text), New crCodigoBarrasCompras)
        frm.StartPosition = FormStartPosition.CenterScreen
        frm.ShowDialog()
    End Sub

    Private Sub btnPagos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPagos.Click
        If txtidCompra.Text = "" Then
            datos.ShowErrorMessage("Debe guardar la compra antes de registrar pagos.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        Dim frm As New frmPagos(lblNombreProveedor.Text, txtidCompra.Text, fnImporte(txtTotal.Text), txtCodigoProveedor.Text)
        frm.StartPosition = FormStartPosition.CenterScreen
        frm.ShowDialog()
        lblSaldo.Text = Format(fnImporte(txtTotal.Text) - CDbl(fnEjecutaINV("SELECT ISNULL(SUM(cantidad),0) FROM Pagos WHERE idCompra = @id", "@id", CInt(txtidCompra.Text))), "c")
    End Sub

    Private Sub btnTipoGasto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTipoGasto.Click
        Dim frm As New frmTipoGasto
        frm.StartPosition = FormStartPosition.CenterScreen
        frm.ShowDialog()
        FillTipoGasto(cbTipoGasto)
    End Sub

    Private Sub btnCalculadora_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculadora.Click
        Try
            Process.Start(MyApp)
        Catch ex As Exception
            datos.ShowErrorMessage("No se encontró la calculadora.", DatosEmpresa.Nombre)
        End Try
    End Sub

    ''' <summary>Ctrl+F loads a saved purchase by its folio as the base of a new one.</summary>
    Private Sub frmCompras_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.KeyData = (Keys.Control Or Keys.F) Then
            Dim frm As New frmPreCargarCompra
            frm.StartPosition = FormStartPosition.CenterScreen
            frm.ShowDialog()
        End If
    End Sub

End Class
