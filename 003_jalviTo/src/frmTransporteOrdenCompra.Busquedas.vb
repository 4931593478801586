Imports System.Data.SqlClient
Imports System.IO
Imports ClassDatos

''' <summary>
''' The transport order's next order number, saving a new order with its
''' lines, and the handlers of its buttons, lookup grids and entry boxes.
''' </summary>
Partial Public Class frmTransporteOrdenCompra
    Inherits Telerik.WinControls.UI.ShapedForm

    ''' <summary>The company's next purchase order number.</summary>
    Private Function fnTraerNumeroPedido(ByVal idEmpresa As String) As String
        Return CStr(fnEjecutaINV("SELECT ISNULL(MAX(NumeroPedido),0) + 1 FROM Pedidos WHERE idEmpresa = @idEmpresa", "@idEmpresa", CInt(Val(idEmpresa))))
    End Function

    ''' <summary>
    ''' One INSERT per line, run by the caller on its own command. The values are the grid's numbers
    ''' (written in invariant form) and the product's name is read from Productos.
    ''' </summary>
    Private Function GuardarDetalle(ByVal idPed As Integer) As ArrayList
        Dim Sentencias As New ArrayList
        Dim N = Function(v As Object) Val(CStr(v).Replace("$", "").Replace(",", "")).ToString(Globalization.CultureInfo.InvariantCulture)
        For Each row As DataGridViewRow In dgDetalle.Rows
            Sentencias.Add("INSERT INTO PedidosDetalle (idPedido, idProducto, Descripcion, Cantidad, Precio, IvaDetalle, Descuento, IEPSDetalle, kmAnterior, kmActual, kmRecorridos, Rendimiento) " &
                           "SELECT " & idPed & ", idProducto, Producto, " & N(row.Cells("clCantidad").Value) & ", " & N(row.Cells("clPrecio").Value) & ", " & N(row.Cells("clIva").Value) & ", " &
                           N(row.Cells("clDescuento").Value) & ", " & N(row.Cells("clIEPSDetalle").Value) & ", " & N(row.Cells("clkmAnterior").Value) & ", " & N(row.Cells("clkmActual").Value) & ", " &
                           N(row.Cells("clkmRecorridos").Value) & ", " & N(row.Cells("clRendimiento").Value) & " FROM Productos WHERE idProducto = " & CInt(Val(CStr(row.Cells("clidProducto").Value))))
        Next
        Return Sentencias
    End Function

    ''' <summary>Saves a new order (SPInsertPedido) and its lines in one transaction, and shows its id.</summary>
    Private Function GuardarPedido() As Boolean
        Dim mes As String = fnMesActual(CDate(txtFecha.Text))
        If Not Directory.Exists(RutaAplicacion & "OrdenesCompra\" & mes) Then Directory.CreateDirectory(RutaAplicacion & "OrdenesCompra\" & mes)
        txtRutaPDF.Text = RutaAplicacion & "OrdenesCompra\" & mes & "OrdenCompra_" & txtNumeroPedido.Text & ".pdf"
        Using cn As New SqlConnection(StringConection)
            cn.Open()
            Dim trans As SqlTransaction = cn.BeginTransaction
            Try
                Using cmd As SqlCommand = cn.CreateCommand
                    cmd.Transaction = trans
                    cmd.CommandType = CommandType.StoredProcedure
                    cmd.CommandText = "SPInsertPedido"
                    With cmd.Parameters
                        .AddWithValue("@idEmpresa", DatosEmpresa.idEmpresa)
                        .AddWithValue("@idProveedor", arrDatosProveedor(0))
                        .AddWithValue("@NombreProveedor", txtNombreProveedor.Text)
                        .AddWithValue("@NumeroPedido", txtNumeroPedido.Text)
                        .AddWithValue("@PorcentajeDescuento", Val(txtDescuento.Text))
                        .AddWithValue("@Fecha", FechaISO(txtFecha.Text))
                        .AddWithValue("@FechaPromesa", FechaISO(txtFechaPromesa.Text))
                        .AddWithValue("@Observaciones", txtObservaciones.Text)
                        .AddWithValue("@idUsuario", idUsuario)
                        .AddWithValue("@SubTotal", txtSubTotal.Text.Replace("$", "").Replace(",", ""))
                        .AddWithValue("@ImporteIVA", txtTotalIVA.Text.Replace("$", "").Replace(",", ""))
                        .AddWithValue("@RutaPDF", txtRutaPDF.Text)
                        .AddWithValue("@idAlmacen", cbAlmacen.SelectedValue)
                        .AddWithValue("@idEstatus", 0)
                        .AddWithValue("@ImporteDescuento", txtTotalDescuento.Text.Replace("$", "").Replace(",", ""))
                        .AddWithValue("@ImporteIEPS", txtTotalIEPS.Text.Replace("$", "").Replace(",", ""))
                        .AddWithValue("@Total", txtTotal.Text.Replace("$", "").Replace(",", ""))
                        .Add(New SqlParameter("@idPedido", SqlDbType.Int) With {.Direction = ParameterDirection.Output})
                    End With
                    cmd.ExecuteNonQuery()
                    Dim idPed As Integer = CInt(cmd.Parameters("@idPedido").Value)
                    cmd.CommandType = CommandType.Text
                    cmd.Parameters.Clear()
                    For Each Sentencia As String In GuardarDetalle(idPed)
                        cmd.CommandText = Sentencia
                        cmd.ExecuteNonQuery()
                    Next
                    trans.Commit()
                    txtidPedido.Text = CStr(idPed)
                End Using
                Return True
            Catch ex As Exception
                trans.Rollback()
                MessageBox.Show(ex.Message)
                Return False
            End Try
        End Using
    End Function

    Private Sub btnEliminar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnEliminar.Click
        If String.IsNullOrEmpty(txtidPedido.Text) Then
            datos.ShowErrorMessage("Debe seleccionar una orden de compra.", DatosEmpresa.Nombre)
        ElseIf MsgBox("¿Seguro desea eliminar esta orden de compra?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            fnEjecutaINV("DELETE FROM PedidosDetalle WHERE idPedido = @id; DELETE FROM Pedidos WHERE idPedido = @id", "@id", CInt(txtidPedido.Text))
            LimpiaTodo()
        End If
    End Sub

    Private Sub btnImprimir_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnImprimir.Click
        If String.IsNullOrEmpty(txtidPedido.Text) Then
            datos.ShowErrorMessage("Debe seleccionar una orden de compra.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        Dim frm As New frmImprimirOrdenCompra(CInt(txtidPedido.Text), txtRutaPDF.Text)
        frm.StartPosition = FormStartPosition.CenterScreen
        frm.ShowDialog()
    End Sub

    ''' <summary>Mails the order's PDF; the supplier's address is offered.</summary>
    Private Sub btnMail_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnMail.Click
        Dim f As New frmMailOrdenesCompra(arrDatosProveedor(17), txtRutaPDF.Text)
        f.StartPosition = FormStartPosition.CenterScreen
        f.ShowDialog()
    End Sub

    Private Sub btnViajes_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnViajes.Click
        If String.IsNullOrEmpty(txtidPedido.Text) Then Exit Sub
        Dim f As New frmPedidoViaje(CInt(txtidPedido.Text))
        f.StartPosition = FormStartPosition.CenterScreen
        f.ShowDialog()
    End Sub

    Private Sub dgDetalle_CellContentClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles dgDetalle.CellContentClick
        If e.RowIndex >= 0 AndAlso dgDetalle.Columns(e.ColumnIndex).Name = "Eliminar" Then
            dgDetalle.Rows.RemoveAt(e.RowIndex)
            ActualizaTotal()
        End If
    End Sub

    Private Sub OcultaBusquedas(ByVal sender As Object, ByVal e As EventArgs) Handles txtFecha.Enter, txtFechaPromesa.Enter, txtObservaciones.Enter
        dgProveedores.Visible = False
        dgProductos.Visible = False
    End Sub

    Private Sub txtNombreProducto_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles txtNombreProducto.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then btnAgregar.PerformClick()
    End Sub

#Region "Búsqueda de proveedores y productos"

    Private Sub txtCodigoProveedor_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles txtCodigoProveedor.Enter
        dgProductos.Visible = False
        If Buscando Then Exit Sub
        dgProveedores.Visible = True
        dgProveedores.BringToFront()
        txtCodigoProveedor_TextChanged(sender, e)
    End Sub

    Private Sub txtCodigoProveedor_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtCodigoProveedor.TextChanged
        If Buscando Or Not dgProveedores.Visible Then Exit Sub
        dgProveedores.DataSource = fnConsultaINV("SELECT idProveedor, RFC, Nombre, Calle, Colonia, Municipio FROM Proveedor WHERE idEmpresa = @idEmpresa AND (RFC LIKE @Like OR Nombre LIKE @Like) ORDER BY Nombre",
                                                 "@idEmpresa", DatosEmpresa.idEmpresa, "@Like", "%" & txtCodigoProveedor.Text.Trim & "%")
        dgProveedores.Columns("idProveedor").Visible = False
        dgProveedores.ClearSelection()
    End Sub

    Private Sub TomarProveedor(ByVal indice As Integer)
        If indice < 0 Or indice >= dgProveedores.RowCount Then Exit Sub
        Buscando = True
        txtCodigoProveedor.Text = CStr(dgProveedores.Rows(indice).Cells("RFC").Value)
        Buscando = False
        AsignarProveedor(CStr(dgProveedores.Rows(indice).Cells("idProveedor").Value))
        dgProveedores.Visible = False
    End Sub

    ''' <summary>Makes the supplier with this id the order's supplier.</summary>
    Friend Sub AsignarProveedor(ByVal idProveedor As String)
        arrDatosProveedor = fnDatosProveedor(idProveedor)
    End Sub

    Private Sub dgProveedores_CellContentClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles dgProveedores.CellContentClick
        TomarProveedor(e.RowIndex)
        txtIdentificador.Focus()
    End Sub

    Private Sub dgBusqueda_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles dgProveedores.Enter, dgProductos.Enter
        Dim g As DataGridView = CType(sender, DataGridView)
        If g.RowCount > 0 Then
            g.Rows(0).Selected = True
            g.CurrentCell = g.Rows(0).Cells(1)
        End If
    End Sub

    Private Sub dgBusqueda_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles dgProveedores.KeyDown, dgProductos.KeyDown
        If e.KeyCode = Keys.Enter Then e.Handled = True
    End Sub

    Private Sub dgProveedores_KeyUp(ByVal sender As Object, ByVal e As KeyEventArgs) Handles dgProveedores.KeyUp
        If e.KeyCode = Keys.Enter Then txtIdentificador.Focus()
    End Sub

    Private Sub dgProveedores_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles dgProveedores.Leave
        If dgProveedores.Visible AndAlso dgProveedores.CurrentRow IsNot Nothing Then TomarProveedor(dgProveedores.CurrentRow.Index)
        dgProveedores.Visible = False
    End Sub

    Private Sub txtIdentificador_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles txtIdentificador.Enter
        dgProveedores.Visible = False
    End Sub

    Private Sub txtIdentificador_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtIdentificador.TextChanged
        If Buscando Then Exit Sub
        If txtIdentificador.Text.Length <= CInt(Val(ContaConfiguracion.CantidadCaracteresBusqueda)) Then
            dgProductos.Visible = False
            Exit Sub
        End If
        dgProductos.DataSource = fnConsultaINV("SELECT idProducto, ISNULL(Modelo,'') AS Modelo, Identificador, Producto, ISNULL(PrecioCompra,0) AS PrecioCompra, ISNULL(Existencia,0) AS Existencia FROM Productos " &
            "WHERE ISNULL(Estatus,'A') = 'A' AND idEmpresa = @idEmpresa AND (ISNULL(idAlmacen,0) = @idAlmacen OR @idAlmacen = 0) AND (Identificador LIKE @Like OR Producto LIKE @Like OR Modelo LIKE @Like) ORDER BY Producto",
            "@idEmpresa", DatosEmpresa.idEmpresa, "@idAlmacen", CInt(Val(CStr(cbAlmacen.SelectedValue))), "@Like", "%" & txtIdentificador.Text.Trim & "%")
        dgProductos.Columns("idProducto").Visible = False
        dgProductos.ClearSelection()
        dgProductos.Visible = True
        dgProductos.BringToFront()
    End Sub

    Private Sub txtIdentificador_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles txtIdentificador.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then btnBuscarProducto.PerformClick()
    End Sub

    Private Sub TomarProducto(ByVal indice As Integer)
        If indice < 0 Or indice >= dgProductos.RowCount Then Exit Sub
        Buscando = True
        txtIdentificador.Text = CStr(dgProductos.Rows(indice).Cells("Identificador").Value)
        Buscando = False
        arrDatosProducto = fnDatosProducto(CInt(dgProductos.Rows(indice).Cells("idProducto").Value), CStr(cbAlmacen.SelectedValue))
        dgProductos.Visible = False
    End Sub

    Private Sub dgProductos_CellContentClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles dgProductos.CellContentClick
        TomarProducto(e.RowIndex)
        txtCantidad.Focus()
    End Sub

    Private Sub dgProductos_KeyUp(ByVal sender As Object, ByVal e As KeyEventArgs) Handles dgProductos.KeyUp
        If e.KeyCode = Keys.Enter Then txtCantidad.Focus()
    End Sub

    Private Sub dgProductos_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles dgProductos.Leave
        If dgProductos.Visible AndAlso dgProductos.CurrentRow IsNot Nothing Then TomarProducto(dgProductos.CurrentRow.Index)
        dgProductos.Visible = False
    End Sub

#End Region

End Class
