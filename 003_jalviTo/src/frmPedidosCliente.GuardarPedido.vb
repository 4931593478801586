Imports ClassDatos
Imports System.Data.SqlClient
Imports System.Text
Imports Telerik.WinControls
Imports System.IO

Partial Public Class frmPedidosCliente
    Inherits Telerik.WinControls.UI.ShapedForm

    Public Function GuardarPedido() As Boolean
        'VERIFICA EXISTENCIA DE CARPETA:
        Dim sMesActual As String = fnMesActual(txtFecha.Text)
        If Not Directory.Exists(RutaAplicacion & "Pedidos\" & sMesActual) Then
            Directory.CreateDirectory(RutaAplicacion & "Pedidos\" & sMesActual)
        End If
        txtNumeroPedidoCliente.Text = fnTraerNumeroPedidoCliente(txtidEmpresa.Text)
        txtRutaPDF.Text = RutaAplicacion & "Pedidos\" & sMesActual & "\Pedido_" & txtNumeroPedidoCliente.Text & ".pdf"
        GuardarPedido = False
        Dim idPedidosCliente As Integer = 0
        Dim con As New SqlConnection(StringConection)
        Try
            Dim tran As SqlTransaction
            Using com As SqlCommand = con.CreateCommand()

                con.Open()

                tran = con.BeginTransaction()
                Try
                    Dim sql As String = ""
                    Dim sqlBloq As String = ""
                    Dim fila As Object

                    com.Connection = con
                    com.Transaction = tran

                    With com
                        .CommandType = CommandType.StoredProcedure
                        .CommandTimeout = 0
                        .CommandText = "SPInsertPedidoCliente"
                        .Parameters.AddWithValue("@idEmpresa", DatosEmpresa.idEmpresa)
                        .Parameters.AddWithValue("@idCliente", arrDatosCliente(0))
                        .Parameters.AddWithValue("@NombreCliente", txtNombreCliente.Text)
                        .Parameters.AddWithValue("@NumeroPedidoCliente", txtNumeroPedidoCliente.Text)


                        .Parameters.AddWithValue("@Fecha", FechaISOconHora(Format(fnFechaServidor(), "dd/MM/yyyy HH:mm:ss")))
                        .Parameters.AddWithValue("@PorcentajeDescuento", txtDescuento.Text)
                        .Parameters.AddWithValue("@SubTotalAntesDescuento", txtSubTotalSinDesc.Text.Replace("$", "").Replace(",", ""))
                        .Parameters.AddWithValue("@ImporteDescuento", txtTotalDescuento.Text.Replace("$", "").Replace(",", ""))
                        .Parameters.AddWithValue("@ImporteIVA", txtTotalIVA.Text.Replace("$", "").Replace(",", ""))
                        .Parameters.AddWithValue("@ImporteIEPS", txtTotalIEPS.Text.Replace("$", "").Replace(",", ""))
                        .Parameters.AddWithValue("@Observaciones", txtObservaciones.Text)
                        .Parameters.AddWithValue("@idUsuario", idUsuario)
                        .Parameters.AddWithValue("@RutaPDF", txtRutaPDF.Text)
                        .Parameters.AddWithValue("@CantidadLetra", lblCantidadLetras.Text)


                        .Parameters.AddWithValue("@idVendedor", cbComisionista.SelectedValue)

                        Dim PvParm As New SqlParameter("@idPedidoCliente", SqlDbType.Int)
                        PvParm.Direction = ParameterDirection.Output
                        com.Parameters.Add(PvParm)
                        com.ExecuteNonQuery()

                        idPedidosCliente = com.Parameters.Item("@idPedidoCliente").Value.ToString

                        txtidPedidoCliente.Text = idPedidosCliente
                    End With
                    Dim res As ArrayList = GuardarDetalle(idPedidosCliente)
                    com.CommandType = CommandType.Text
                    For Each fila In res
                        Using comDetalle As SqlCommand = DirectCast(fila, SqlCommand)
                            comDetalle.Connection = con
                            comDetalle.Transaction = tran
                            comDetalle.ExecuteNonQuery()
                        End Using
                    Next

                    If CInt(ContaConfiguracion.DiasVigenciaPedido) > 0 Then
                        Dim resBloq As ArrayList = GuardarBloqueos(idPedidosCliente)
                        com.CommandType = CommandType.Text
                        For Each fila In resBloq
                            Using comBloqueo As SqlCommand = DirectCast(fila, SqlCommand)
                                comBloqueo.Connection = con
                                comBloqueo.Transaction = tran
                                comBloqueo.ExecuteNonQuery()
                            End Using
                        Next
                    End If

                    com.CommandText = "Update SerieFolioPedido Set Folio=Folio+1 Where idUsuario=" & idUsuario

                    com.ExecuteNonQuery()

                    If vidCotiz <> "0" Then
                        com.CommandText = "Update Cotizaciones Set idFactura = " & idPedidosCliente.ToString & " Where idEmpresa = " & DatosEmpresa.idEmpresa & "  and idCotizacion in " & vidCotizacionesFacturar.Replace(",)", ")")
                        com.ExecuteNonQuery()
                    End If

                    tran.Commit()
                    GuardarPedido = True

                Catch ex As Exception

                    MessageBox.Show(ex.Message)

                    tran.Rollback()
                    GuardarPedido = False
                Finally

                    If con.State = ConnectionState.Open Then
                        con.Close()
                    End If

                End Try
            End Using
            tran.Dispose()

        Finally

            If con Is Nothing = False Then
                con.Dispose()
            End If

        End Try

    End Function

    Private Function GuardarDetalle(ByVal idPed As Integer) As ArrayList
        Dim Cantidad As String
        Dim Descripcion As String
        Dim idProductoInt As Integer
        Dim PrecioInicial As String
        Dim PrecioFinal As String
        Dim PorcentajeDescuento As String
        Dim IVA As String
        Dim Observaciones As String
        Dim IEPS As String
        Dim PorcientoIVA As String
        Dim PorcientoIEPS As String
        Dim Exento As String
        Dim esPaquete As String
        Dim idProductoSeries As String
        Dim sqlFac As String = ""
        Dim arrSQL As New ArrayList
        Dim ImporteDescuento As String
        Dim SubTotalSinDesc As String
        Dim SubTotalCondDescDetalle As String
        Dim vTotal As String
        Dim i As Integer
        Dim Filas As Integer
        With dgDetalle
            Filas = dgDetalle.Rows.Count - 1
            For i = 0 To Filas
                idProductoInt = CType(.Rows(i).Cells("clidProducto").Value, Integer)
                Cantidad = CType(.Rows(i).Cells("clCantidad").Value, String)
                Descripcion = CType(.Rows(i).Cells("clProducto").Value, String)

                PrecioInicial = CType(.Rows(i).Cells("clPrecioInicial").Value, String)
                PrecioFinal = CType(.Rows(i).Cells("clPrecioFinal").Value, String)
                PorcentajeDescuento = CType(.Rows(i).Cells("clPorcentajeDescuento").Value, String)
                IVA = CType(.Rows(i).Cells("clIVA").Value, String)
                Observaciones = CType(.Rows(i).Cells("clObservaciones").Value, String)

                PorcientoIVA = CType(.Rows(i).Cells("clPorcientoIVA").Value, String)
                PorcientoIEPS = CType(.Rows(i).Cells("clPorcientoIEPS").Value, String)
                IEPS = CType(.Rows(i).Cells("clIEPS").Value, String)
                Exento = CType(.Rows(i).Cells("clExento").Value, String)
                esPaquete = CType(.Rows(i).Cells("clesPaquete").Value, String)
                idProductoSeries = CType(.Rows(i).Cells("clidProductoSeries").Value, String)
                ImporteDescuento = CType(.Rows(i).Cells("clDescuento").Value, String)
                SubTotalSinDesc = CType(.Rows(i).Cells("clSubTotalSinDesc").Value, String)
                SubTotalCondDescDetalle = CType(.Rows(i).Cells("clSubTotalConDesc").Value, String)
                vTotal = CType(.Rows(i).Cells("clTotal").Value, String)

                sqlFac = "INSERT INTO PedidosClienteDetalle (idPedidoCliente," & _
                        "idProducto,Cantidad,Descripcion,Precio,PrecioFinal,PorcentajeDescuento,IvaDetalle,IEPSDetalle,ObservacionesDetalle," & _
                        " PorcientoIVA, PorcientoIEPS, Exento,SubTotalSinDescuentoDetalle, DescuentoDetalle, " & _
                        "SubTotalConDescuentoDetalle,TotalDetalle, esPaquete, idProductoSeries ) VALUES (" & _
                        "@idPedidoCliente,@idProducto,@Cantidad,@Descripcion,@Precio,@PrecioFinal,@PorcentajeDescuento," & _
                        "@IvaDetalle,@IEPSDetalle,@ObservacionesDetalle,@PorcientoIVA,@PorcientoIEPS,@Exento," & _
                        "@SubTotalSinDescuentoDetalle,@DescuentoDetalle,@SubTotalConDescuentoDetalle,@TotalDetalle," & _
                        "@esPaquete,@idProductoSeries);"

                Dim comDetalle As New SqlCommand(sqlFac)
                comDetalle.CommandType = CommandType.Text
                comDetalle.CommandTimeout = 0
                comDetalle.Parameters.AddWithValue("@idPedidoCliente", idPed)
                comDetalle.Parameters.AddWithValue("@idProducto", idProductoInt)
                comDetalle.Parameters.AddWithValue("@Cantidad", Cantidad.Replace(",", ""))
                comDetalle.Parameters.AddWithValue("@Descripcion", If(Descripcion, ""))
                comDetalle.Parameters.AddWithValue("@Precio", PrecioInicial.Replace(",", "").Replace("$", ""))
                comDetalle.Parameters.AddWithValue("@PrecioFinal", PrecioFinal.Replace(",", "").Replace("$", ""))
                comDetalle.Parameters.AddWithValue("@PorcentajeDescuento", PorcentajeDescuento.Replace(",", "").Replace("$", ""))
                comDetalle.Parameters.AddWithValue("@IvaDetalle", IVA.Replace(",", "").Replace("$", ""))
                comDetalle.Parameters.AddWithValue("@IEPSDetalle", IEPS.Replace(",", "").Replace("$", ""))
                comDetalle.Parameters.AddWithValue("@ObservacionesDetalle", If(Observaciones, ""))
                comDetalle.Parameters.AddWithValue("@PorcientoIVA", PorcientoIVA)
                comDetalle.Parameters.AddWithValue("@PorcientoIEPS", PorcientoIEPS)
                comDetalle.Parameters.AddWithValue("@Exento", Exento)
                comDetalle.Parameters.AddWithValue("@SubTotalSinDescuentoDetalle", SubTotalSinDesc)
                comDetalle.Parameters.AddWithValue("@DescuentoDetalle", ImporteDescuento)
                comDetalle.Parameters.AddWithValue("@SubTotalConDescuentoDetalle", SubTotalCondDescDetalle)
                comDetalle.Parameters.AddWithValue("@TotalDetalle", vTotal)
                comDetalle.Parameters.AddWithValue("@esPaquete", esPaquete)
                comDetalle.Parameters.AddWithValue("@idProductoSeries", If(idProductoSeries, ""))

                arrSQL.Add(comDetalle)

            Next

        End With
        Return arrSQL

    End Function
    Private Function GuardarBloqueos(ByVal idPed As Integer) As ArrayList
        Dim Cantidad As String
        Dim idProductoInt As Integer
        Dim sqlFac As String = ""
        Dim arrSQL As New ArrayList
        Dim vFechaFinal As String
        Dim FechaVigencia As Date
        Dim i As Integer
        Dim Filas As Integer
        With dgDetalle
            Filas = dgDetalle.Rows.Count - 1
            For i = 0 To Filas
                idProductoInt = CType(.Rows(i).Cells("clidProducto").Value, Integer)
                Cantidad = CType(.Rows(i).Cells("clCantidad").Value, String)
                FechaVigencia = DateAdd(DateInterval.Day, CInt(ContaConfiguracion.DiasVigenciaPedido), CDate(txtFecha.Text))
                vFechaFinal = FechaISO(FechaVigencia.ToShortDateString)

                sqlFac = "INSERT INTO ProductoBloqueado (idProducto ,idPedidoCliente ,Cantidad ,Activo, FechaFinal) " & _
                        " VALUES (@idProducto,@idPedidoCliente,@Cantidad,1,@FechaFinal);"

                Dim comBloqueo As New SqlCommand(sqlFac)
                comBloqueo.CommandType = CommandType.Text
                comBloqueo.CommandTimeout = 0
                comBloqueo.Parameters.AddWithValue("@idProducto", idProductoInt)
                comBloqueo.Parameters.AddWithValue("@idPedidoCliente", idPed)
                comBloqueo.Parameters.AddWithValue("@Cantidad", Cantidad.Replace(",", ""))
                comBloqueo.Parameters.AddWithValue("@FechaFinal", vFechaFinal)

                arrSQL.Add(comBloqueo)

            Next

        End With
        Return arrSQL

    End Function

    Private Sub txtFecha_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFecha.Leave
        If txtFecha.Text.Trim <> "/  /" Then
            Try
                If txtFecha.Text.Trim.Length = 10 Then
                    Dim vFecha As Date = txtFecha.Text
                Else
                    datos.ShowErrorMessage("Formato de fecha no válido.", DatosEmpresa.Nombre)
                    txtFecha.Focus()
                    Exit Sub
                End If
            Catch ex As Exception
                datos.ShowErrorMessage("Formato de fecha no válido.", DatosEmpresa.Nombre)
                txtFecha.Focus()
            End Try
        End If
    End Sub

    Private Sub txtCodigoCliente_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCodigoCliente.Enter
        dgClientes.Visible = True
        BuscarClientes()
    End Sub

    Private Sub BuscarClientes()
        Using con As New SqlConnection(StringConection)
            Try
                btnBuscar.Cursor = Cursors.WaitCursor
                Dim sql As New StringBuilder()
                Dim strWhere As String
                sql.Append("SELECT idCliente,RFC,isnull(CodigoCliente,'') as Codigo,C.Nombre,Calle,Colonia,Municipio, ")
                sql.Append("isNull(dbo.fnUltimaObservacionCliente(idCliente),'') as Observaciones,   ")
                sql.Append("isNull(CM.Nombre,'') as Vendedor, isNull(C.Referencia,'') as Referencia  ")
                sql.Append("FROM Cliente C ")
                sql.Append("LEFT OUTER JOIN  Comisionista CM On C.idComisionista= CM.idComisionista ")
                sql.Append(" Where isNull(C.Estatus,'A') = 'A' and  C.idEmpresa =")
                sql.Append(DatosEmpresa.idEmpresa)

                If txtCodigoCliente.Text.Trim.Length > 0 Then

                    sql.Append(" and (RFC like '%")
                    sql.Append(txtCodigoCliente.Text.Trim.Replace("'", "''")).Append("%' ")
                    sql.Append(" Or  CodigoCliente like '%")
                    sql.Append(txtCodigoCliente.Text.Trim.Replace("'", "''")).Append("%' ")
                    strWhere = ""
                    strWhere = fnDameFiltroBusquedaNombreCliente(txtCodigoCliente.Text.Trim)
                    sql.Append(" OR " & strWhere).Append(") ")

                End If

                sql.Append(" ORDER BY C.Nombre")
                dgClientes.DataSource = datos.LoadDataSet(sql.ToString, con)
                dgClientes.Columns("idCliente").Visible = False
                dgClientes.Columns("RFC").Width = 100
                dgClientes.Columns("Nombre").Width = 200
                dgClientes.Columns("Observaciones").Width = 200
                dgClientes.Columns("Calle").Width = 100
                dgClientes.Columns("Colonia").Width = 100
                dgClientes.Columns("Municipio").Width = 100


                dgClientes.ClearSelection()

                sql = Nothing

            Catch ex As Exception
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                btnBuscar.Cursor = Cursors.Hand
            End Try
        End Using

    End Sub

    Private Sub txtCodigoCliente_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCodigoCliente.TextChanged
        BuscarClientes()
    End Sub

    Private Sub dgClientes_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgClientes.CellContentClick
        Dim vRow As Integer
        Dim vID As Integer
        Try
            vRow = e.RowIndex
            If vRow >= 0 Then
                vID = sender.Rows(vRow).Cells("idCliente").Value
                txtCodigoCliente.Text = sender.Rows(vRow).Cells("RFC").Value
                arrDatosCliente = fnDatosCliente(vID)
            End If
        Catch ex As Exception
            datos.ShowErrorMessage("Seleccione el cliente.", DatosEmpresa.Nombre)
        End Try
    End Sub

    Private Sub dgClientes_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgClientes.Enter
        If dgClientes.RowCount > 0 Then
            dgClientes.Rows(0).Selected = True
            dgClientes.CurrentCell = dgClientes.Rows(0).Cells(1)
        End If
    End Sub

    Private Sub dgClientes_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgClientes.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.Handled = True
        End If
    End Sub

    Private Sub dgClientes_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgClientes.KeyUp
        If e.KeyCode = Keys.Enter Then
            txtObservaciones.Focus()
        End If
    End Sub

    Private Sub dgClientes_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgClientes.Leave
        Dim vRow As Integer
        Dim vId As Integer
        Dim i As Integer
        Try
            If dgClientes.RowCount > 0 Then
                vRow = dgClientes.SelectedCells(1).RowIndex
                vId = dgClientes.Rows(vRow).Cells("idCliente").Value
                If vRow >= 0 Then
                    txtCodigoCliente.Text = dgClientes.Rows(vRow).Cells("RFC").Value
                    arrDatosCliente = fnDatosCliente(vId)
                End If
            Else
                For i = 0 To 31
                    arrDatosCliente(i) = ""
                Next
                txtNombreCliente.Text = ""
                MessageBox.Show("Cliente no existe", DatosEmpresa.Nombre)
            End If

        Catch ex As Exception
            datos.ShowErrorMessage("Seleccione Cliente", DatosEmpresa.Nombre)
        End Try
        dgClientes.Visible = False
    End Sub

    Private Sub txtIdentificador_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIdentificador.Enter
        dgClientes.Visible = False
        If txtIdentificador.Text.Length > CInt(ContaConfiguracion.CantidadCaracteresBusqueda) Then
            dgProductos.Visible = True
            BuscarProductos()
        Else
            dgProductos.Visible = False
        End If
    End Sub

    Private Sub BuscarProductos()
        Using con As New SqlConnection(StringConection)
            Try
                btnBuscar.Cursor = Cursors.WaitCursor
                Dim sql As New StringBuilder()
                Dim strWhere As String
                sql.Append("SELECT P.idProducto,isnull(Modelo,'') as Modelo, ")
                sql.Append("P.identificador,P.Producto,P.idAlmacen, A.Almacen,")
                sql.Append("P.Precio, P.Precio + (P.AplicaIVA * P.Precio * (dbo.fnIvaVigente(P.idEmpresa)/100)) as PrecioConIVA,")
                sql.Append("isnull(P.PrecioMayorista, P.Precio) as PrecioMayorista,isnull(P.Existencia,0) as Existencia, dbo.fnExistenciaBloqueada(idProducto) as EnPedido, isnull(P.Existencia,0)- dbo.fnExistenciaBloqueada(idProducto) as Disponible,isnull(M.Descripcion,'PESOS') as Moneda ")
                sql.Append("FROM Productos P ")
                sql.Append("left outer JOIN Almacenes A on A.idAlmacen=P.idAlmacen  ")
                sql.Append("left outer join Monedas M on P.idMoneda=M.idMoneda  ")
                sql.Append("Where  isNull(P.Estatus,'A') = 'A' and P.idEmpresa =")
                sql.Append(DatosEmpresa.idEmpresa)
                sql.Append(" And (isnull(P.idAlmacen,0) = ")
                sql.Append(idAlmacenUsuario)
                sql.Append(" or ")
                sql.Append(idAlmacenUsuario)
                sql.Append(" =0) ")


                If txtIdentificador.Text.Trim.Length > 0 Then
                    strWhere = ""
                    strWhere = fnDameFiltroBusquedaNombreProducto(txtIdentificador.Text)
                    sql.Append(" and (identificador like '%")
                    sql.Append(txtIdentificador.Text.Trim.Replace("'", "''")).Append("%' ")
                    sql.Append(" OR " & strWhere)
                    sql.Append(" Or  Modelo like '%")
                    sql.Append(txtIdentificador.Text.Trim.Replace("'", "''")).Append("%') ")
                End If

                sql.Append(" ORDER BY Producto")
                dgProductos.DataSource = datos.LoadDataSet(sql.ToString, con)
                dgProductos.Columns("idProducto").Visible = False
                dgProductos.Columns("idAlmacen").Visible = False

                dgProductos.Columns("identificador").Width = 100
                dgProductos.Columns("Producto").Width = 400
                dgProductos.Columns("Precio").Width = 100
                dgProductos.Columns("PrecioConIVA").Width = 100
                dgProductos.Columns("PrecioMayorista").Width = 100

                dgProductos.Columns("Precio").DefaultCellStyle.Format = "###,###,##0.00"
                dgProductos.Columns("PrecioConIVA").DefaultCellStyle.Format = "###,###,##0.00"
                dgProductos.Columns("PrecioMayorista").DefaultCellStyle.Format = "###,###,##0.00"
                dgProductos.Columns("Precio").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgProductos.Columns("PrecioConIVA").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgProductos.Columns("PrecioMayorista").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgProductos.Columns("Existencia").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgProductos.Columns("EnPedido").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgProductos.Columns("Disponible").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight


                dgProductos.ClearSelection()

                sql = Nothing

            Catch ex As Exception
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                btnBuscar.Cursor = Cursors.Hand
            End Try
        End Using

    End Sub

    Private Sub txtIdentificador_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtIdentificador.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            arrDatosProducto = fnDatosProducto(txtIdentificador.Text)
            If arrDatosProducto(0) <> "" Then
                txtCantidad.Focus()
            End If
        End If
    End Sub

    Private Sub txtIdentificador_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIdentificador.TextChanged
        If txtIdentificador.Text.Length > CInt(ContaConfiguracion.CantidadCaracteresBusqueda) Then
            dgProductos.Visible = True
            BuscarProductos()
        Else
            dgProductos.Visible = False
        End If
    End Sub

    Private Sub dgProductos_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles dgProductos.CellFormatting
        If e.ColumnIndex = 11 Then
            e.CellStyle.ForeColor = Color.Red
        End If
    End Sub

End Class
