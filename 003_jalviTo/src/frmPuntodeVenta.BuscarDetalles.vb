' Handles the point-of-sale form's pop-up search grids for clients and products, and loads stored
' sale lines into the detail grid dgDetalle. Enter in the client code box moves focus into the
' client grid, and leaving that grid copies the chosen client into the form. Leaving the product
' grid fills the identifier or opens a presentation grid. The two loaders read order or invoice
' lines with a parameterized query, add one dgDetalle row per line in a fixed column order and
' recompute totals after each row. Two cancellation helpers write a stock reversal for each
' invoice line and release restaurant accounts tied to an invoice.
Imports ClassDatos.datos
Imports System.Data.SqlClient
Imports Telerik.WinControls.UI

Partial Public Class frmPuntodeVenta
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The grids and combo are declared WithEvents so the Handles clauses below can attach to them.
    ''' </summary>
    Public WithEvents dgClientes As System.Windows.Forms.DataGridView
    Public WithEvents cbComisionista As System.Windows.Forms.ComboBox
    Public WithEvents dgProductos As System.Windows.Forms.DataGridView
    Public WithEvents dgProductoPresentacion As System.Windows.Forms.DataGridView

    ''' <summary>
    ''' Cleared when Enter goes down inside the presentation grid. While it is True, an Enter
    ''' released there does not jump to the quantity box, so a key press whose key-down went to
    ''' another control is ignored.
    ''' </summary>
    Dim DesdeIdentificador As Boolean
    ''' <summary>
    ''' Sent unchanged as the presentation column of each row loaded by BuscarDetalles; nothing in
    ''' this file assigns it.
    ''' </summary>
    Dim vTienePresentacion As Integer
    ''' <summary>
    ''' Runs whenever focus leaves the client search grid. If the grid has rows, it loads the client
    ''' from the selected row. If it has none, it blanks the client data and asks again.
    ''' </summary>
    Private Sub dgClientes_Leave(sender As Object, e As System.EventArgs) Handles dgClientes.Leave
        Try
            If dgClientes.RowCount > 0 Then
                If dgClientes.SelectedCells.Count > 0 Then
                    ' Index 1 reads the second selected cell. If fewer than two cells are
                    ' selected, the access throws and the catch below shows "Seleccione Cliente".
                    Dim row = dgClientes.SelectedCells(1).RowIndex
                    Dim idCliente As Integer = dgClientes.Rows(row).Cells("idCliente").Value
                    If row >= 0 Then
                        ' When configuration ties sellers to users, the commission agent is the
                        ' logged-in user's seller; otherwise it is the agent stored on the client
                        ' row.
                        If ContaConfiguracion.VendedorPorUsuario = "1" Then
                            cbComisionista.SelectedValue = DatosUsuario.idVendedor
                        Else
                            cbComisionista.SelectedValue = dgClientes.Rows(row).Cells("idComisionista").Value
                        End If

                        txtCodigoCliente.Text = dgClientes.Rows(row).Cells("RFC").Value
                        ' arrDatosCliente is form state shared with other code; it is replaced
                        ' whole here and blanked element by element in the empty branch.
                        arrDatosCliente = fnDatosCliente(idCliente)
                        ' A pending ticket open on the form is moved to the chosen client, except
                        ' when the company RFC equals the fixed value tested below. The ticket id
                        ' is parsed first, so non-numeric text skips the update.
                        If txtidTicketPendiente.Text <> "" Then
                            If DatosEmpresa.RFC <> "XYZ010101AB1" Then
                                Dim idTicket As Integer
                                If Integer.TryParse(txtidTicketPendiente.Text, idTicket) Then
                                    EjecutarQuerySinResultados("update TicketPendiente set idcliente=" + idCliente.ToString + " Where idTicketPendiente =" + idTicket.ToString)
                                End If
                            End If

                        End If

                    End If
                End If

            Else
                ' No rows means the typed code matched no client. Elements 0 to 31 of the client
                ' data are blanked, the name label is cleared and focus returns to the code box
                ' for another try.
                For I = 0 To 31
                    arrDatosCliente(I) = ""
                Next
                lblNombreCliente.Text = ""
                MessageBox.Show("Cliente no existe", DatosEmpresa.Nombre)
                txtCodigoCliente.Focus()
            End If
        Catch ex As Exception
            ShowErrorMessage("Seleccione Cliente", DatosEmpresa.Nombre)
        End Try
        ' Placed outside the Try, so the pop-up closes even when loading the selection failed.
        dgClientes.Visible = False

    End Sub

    ''' <summary>
    ''' Enter is marked handled on key-down so the grid does not move to the next row. The key-up
    ''' handler then moves focus, and leaving the grid fires its Leave handler.
    ''' </summary>
    Private Sub dgClientes_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles dgClientes.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Moving focus to the identifier box triggers dgClientes_Leave, which loads the selected
    ''' client.
    ''' </summary>
    Private Sub dgClientes_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles dgClientes.KeyUp
        If e.KeyCode = Keys.Enter Then
            txtIdentificador.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as the client grid: Enter is swallowed on key-down and focus moves on key-up.
    ''' </summary>
    Private Sub dgProductos_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles dgProductos.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.Handled = True
        End If
    End Sub
    Private Sub dgProductoPresentacion_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles dgProductoPresentacion.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.Handled = True
            ' Clearing the flag here means the key-up handler only acts on an Enter that was
            ' pressed while this grid had focus.
            DesdeIdentificador = False
        End If
    End Sub
    Private Sub dgProductos_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles dgProductos.KeyUp
        If e.KeyCode = Keys.Enter Then
            ' Focus leaving the grid runs dgProductos_Leave, which copies the identifier and may
            ' open the presentation grid.
            txtCantidad.Focus()
        End If
    End Sub
    Private Sub dgProductoPresentacion_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles dgProductoPresentacion.KeyUp
        ' And does not short-circuit, but both operands are plain Booleans, so the result is the
        ' same.
        If e.KeyCode = Keys.Enter And Not DesdeIdentificador Then
            txtCantidad.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Copies the selected product's identifier and data into the form. When element 46 of the
    ''' product data is above zero, BuscarProductoPresentacion fills the presentation grid, which is
    ''' then shown and focused with its first row selected. The user then picks a presentation
    ''' before entering a quantity.
    ''' </summary>
    Private Sub dgProductos_Leave(sender As Object, e As System.EventArgs) Handles dgProductos.Leave
        Try
            If dgProductos.RowCount > 0 Then
                If dgProductos.SelectedCells.Count > 0 Then
                    ' As in dgClientes_Leave, the row comes from the second selected cell.
                    Dim row = dgProductos.SelectedCells(1).RowIndex
                    Dim idProducto As Integer = dgProductos.Rows(row).Cells("idProducto").Value
                    If row >= 0 Then

                        txtIdentificador.Text = dgProductos.Rows(row).Cells("Identificador").Value
                        arrDatosProducto = fnDatosProducto(idProducto)

                        If arrDatosProducto(46) > 0 Then
                            dgProductos.Visible = False
                            dgProductoPresentacion.Visible = True
                            BuscarProductoPresentacion()
                            dgProductoPresentacion.Focus()
                            ' If the presentation grid ends up empty, Rows(0) throws and the catch
                            ' shows "Seleccione producto".
                            dgProductoPresentacion.Rows(0).Selected = True

                        End If

                    End If
                End If
            End If

        Catch ex As Exception
            ShowErrorMessage("Seleccione producto", DatosEmpresa.Nombre)
        End Try
        ' Runs after the Try on every path, so the product grid is hidden after a normal pick and
        ' after an error.
        dgProductos.Visible = False
    End Sub

    ''' <summary>
    ''' Enter in the client code box sends focus to the client grid; leaving that grid later loads
    ''' the client.
    ''' </summary>
    Private Sub txtCodigoCliente_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCodigoCliente.KeyPress

        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            dgClientes.Focus()

        End If

    End Sub
    ''' <summary>
    ''' Appends the lines of a customer order to dgDetalle without clearing it first, so they add to
    ''' any lines already on the form. Each line is checked against stock before it is added. Any
    ''' exception ends the load with no message and leaves the rows added so far in place.
    ''' </summary>
    Public Sub BuscarDetallesPedidoCliente(idPedido As Integer)

        Using Conn As New SqlConnection(StringConection)
            Try
                Using comm As New SqlCommand()
                    With comm
                        .CommandType = CommandType.Text
                        .CommandText = "SELECT PCD.idPedidoClienteDetalle,PCD.idPedidoCliente,PCD.idProducto,PCD.Cantidad,PCD.Precio,PCD.PorcentajeDescuento, PCD.IvaDetalle, isnull(PCD.IEPSDetalle,0) as IEPSDetalle, P.Producto, " +
                        "P.Identificador, isnull(P.Modelo,'') as Modelo, isnull(UM.CLaveUnidadMedida,'C62') + '|' + UM.UnidadMedida as UnidadMedida, P.AplicaIVA, isnull(PCD.ObservacionesDetalle,'') as Observaciones," +
                        "isnull(P.ClaveProdServ,'') as ClaveProdServ, isnull(PCD.PorcientoIVA,0) as PorcientoIVA, isnull(PCD.PorcientoIEPS,0) as PorcientoIEPS, " +
                        "isnull(PCD.Exento,0) as Exento, isnull(PCD.PrecioFinal,0) as PrecioFinal, isnull(PCD.SubTotalSinDescuentoDetalle,0) as SubTotalSinDescuentoDetalle, " +
                        "isnull(PCD.SubTotalConDescuentoDetalle,0) as SubTotalConDescuentoDetalle,isnull(PCD.DescuentoDetalle,0) as DescuentoDetalle, isnull(PCD.TotalDetalle,0) as TotalDetalle, " +
                        " isnull(P.Existencia,0) as Existencia " +
                        " FROM PedidosClienteDetalle PCD, Productos P, UnidadMedida UM  with (NOLOCK) Where PCD.idPedidoCliente = @idPedido and PCD.idProducto = P.idProducto and P.idUnidadMedida=UM.idUnidadMedida "

                        .Parameters.AddWithValue("@idPedido", idPedido)
                        .Connection = Conn
                        .Connection.Open()
                        Using dr As SqlDataReader = .ExecuteReader()
                            ' Running total of quantity per product id across this order's lines;
                            ' it starts empty on each call.
                            Dim cantidadesPorProducto As New Dictionary(Of Integer, Double)
                            Do While dr.Read

                                Dim cantidad As Double = dr("Cantidad")
                                Dim Existencia As Double = dr("Existencia")
                                Dim precioInicial As Double = dr("Precio")
                                Dim subTotal As Double = dr("SubTotalSinDescuentoDetalle")
                                Dim porcDesc As Double = dr("PorcentajeDescuento")
                                Dim descuento As Double = dr("DescuentoDetalle")
                                Dim subtotalDesc As Double = dr("SubTotalConDescuentoDetalle")
                                Dim iva As Double = dr("IvaDetalle")
                                Dim ieps As Double = dr("IEPSDetalle")
                                Dim total As Double = dr("TotalDetalle")
                                Dim PrecioFinal As Double = dr("PrecioFinal")
                                Dim unidad As String = dr("UnidadMedida")
                                Dim obserrvaciones As String = dr("Observaciones")
                                Dim identificador As String = dr("Identificador")
                                Dim porcientoIVA As String = dr("PorcientoIVA")
                                Dim porcientoIEPS As String = dr("PorcientoIEPS")
                                Dim exento As String = dr("Exento")
                                arrDatosProducto = fnDatosProducto(dr("idProducto"))
                                Dim idProd As Integer = dr("idProducto")
                                Dim acumulado As Double = 0
                                ' TryGetValue leaves acumulado at 0 for a product not seen yet.
                                ' Example: two lines of 4 and 3 of one product with stock 6
                                ' accumulate 4, then 7, so the second line fails the check below.
                                cantidadesPorProducto.TryGetValue(idProd, acumulado)
                                acumulado += cantidad
                                cantidadesPorProducto(idProd) = acumulado
                                ' The line is refused only when element 16 of the product data is
                                ' "1", the stored stock minus the quantity of this product so far
                                ' is below zero, and negative sales are off. Quantities of a
                                ' product repeated across lines are summed. Lines added before the
                                ' refused one are already in the grid when Limpiar is clicked.
                                If arrDatosProducto(16) = "1" And Existencia - acumulado < 0 And ContaConfiguracion.PermiteVentaNegativos = 0 Then

                                    ShowErrorMessage("No hay suficiente existencia para esta venta. Producto: " & dr("Producto"), DatosEmpresa.Nombre)
                                    btnLimpiar.PerformClick()
                                    Exit Sub
                                End If

                                Dim filas = dgDetalle.Rows

                                ' Values are positional and follow the same column order as
                                ' BuscarDetalles. The RetIVA, ISR, IMCD and ISSH positions and
                                ' several text columns get fixed "0" or empty values because the
                                ' order query does not read them.
                                filas.Add(dr("idProducto"), dr("Identificador"), dr("Modelo"), dr("Producto"), cantidad, precioInicial, PrecioFinal, porcDesc,
                                       descuento, ieps, subTotal, subtotalDesc, iva, total, unidad, "0", "0", "0", "0", obserrvaciones, "", "", "", "", "", "", "", "", "0", "0", "", "", porcientoIEPS,
                                "0", porcientoIVA, exento, "", "0", "1", "", "0", "0", "", "")
                                dgDetalle.PerformLayout()
                                ' Totals are recomputed after each row, so they match the grid
                                ' even if a later line stops the load.
                                ActualizaTotal()

                            Loop
                            dr.Close()
                        End Using
                    End With
                End Using
            Catch ex As Exception

            Finally
                If Conn.State = ConnectionState.Open Then Conn.Close()
            End Try
        End Using

    End Sub
    ''' <summary>
    ''' Replaces dgDetalle's content with the lines of an invoice. The grid is emptied, then one row
    ''' is added per FacturasDetalle line with its taxes, series, sizes, pedimento, plates and
    ''' hologram folio. Errors are shown to the user.
    ''' </summary>
    Public Sub BuscarDetalles(idFact As Integer)

        Using Conn As New SqlConnection(StringConection)
            ' Emptying happens before the Try, so the grid is cleared even if the query then
            ' fails.
            dgDetalle.RowCount = 0
            Try
                Using comm As New SqlCommand()
                    With comm
                        .CommandType = CommandType.Text
                        .CommandText = "SELECT FD.idFacturaDetalle,FD.idFactura,FD.idProducto,FD.Cantidad,FD.PrecioInicial,FD.PrecioFinal,FD.PorcentajeDescuento,FD.ImporteIVA,FD.IEPS,FD.RetIVA,FD.ISR,isnull(FD.ISSH,0) as ISSH,isnull(FD.IMCD,0) as IMCD,isnull(FD.Observaciones,'') as Observaciones, P.Producto, " +
                        "P.Identificador, isnull(P.Modelo,'') as Modelo,isnull(UM.CLaveUnidadMedida,'C62') + '|' + UM.UnidadMedida as UnidadMedida ,isnull(FD.nombreAlumno,'') as NombreAlumno, " +
                        "isnull(FD.CURP,'') as CURP,isnull(FD.nivelEducativo,'') as nivelEducativo, isnull(FD.autRVOE,'') as autRVOE ,isnull(FD.ComplementoPedimento,'') as Pedimento, " +
                        "isNull(FD.CuentaPredial,'') as CuentaPredial, isnull(FD.ExistenciaFinal,0) as ExistenciaFinal, isnull(FD.idProductoSeries,'') as idProductoSeries, " +
                        "isnull(FD.idProductoLotes,'') as idProductoLotes, isnull(FD.PorcientoIEPS,0) as PorcientoIEPS ,isnull(idProductoTallas,'') as idProductoTallas ," +
                        "isnull(FD.DescImpLocalTrasladado,'') as DescImpLocalTrasladado ,isnull(P.ClaveProdServ,'') as ClaveProdServ ,isnull(FD.PorcientoIVA,0) as PorcientoIVA ," +
                        "isnull(FD.PorcientoRetIVA,0) as PorcientoRetIVA ,isnull(FD.PorcientoISR,0) as PorcientoISR ,isnull(FD.Exento,0) as Exento ,isnull(FD.esPaquete,0) as esPaquete, " +
                        "isnull(FD.tara,0) as Tara ,isnull(FD.SubTotalSinDescuentoDetalle,0) as SubTotalSinDescuentoDetalle ,isnull(FD.SubTotalConDescuentoDetalle,0) as SubTotalConDescuentoDetalle ," +
                        "isnull(FD.TotalDetalle,0) as TotalDetalle ,isnull(FD.DescuentoDetalle,0) as DescuentoDetalle ,isnull(FD.FactorExistencia,1) as FactorExistencia ," +
                        "isnull(FD.Placas,'') as Placas ,isnull(FD.FolioHolograma,'0') as FolioHolograma FROM FacturasDetalle FD, Productos P, UnidadMedida UM  with (NOLOCK) Where FD.idFactura = @idFact and FD.idProducto = P.idProducto and P.idUnidadMedida=UM.idUnidadMedida "

                        .Parameters.AddWithValue("@idFact", idFact)
                        .Connection = Conn
                        .Connection.Open()
                        Using dr As SqlDataReader = .ExecuteReader()
                            Do While dr.Read

                                Dim cantidad As Double = dr("Cantidad")
                                Dim precioInicial As Double = dr("PrecioInicial")
                                Dim precioFinal As Double = dr("PrecioFinal")
                                Dim subTotal As Double = dr("SubTotalSinDescuentoDetalle")
                                Dim porcDesc As Double = dr("PorcentajeDescuento")
                                Dim descuento As Double = dr("DescuentoDetalle")
                                ' A stored discount of 0 is recomputed from the percentage applied
                                ' to the pre-discount subtotal. Example: subtotal 250 at 10
                                ' percent gives 25.00; a line with no percentage stays at 0.
                                If descuento = 0 Then
                                    descuento = Math.Round(subTotal * (porcDesc / 100), 2)

                                End If
                                Dim ieps As Double = dr("IEPS")
                                Dim subtotalDesc As Double = dr("SubTotalConDescuentoDetalle")
                                Dim iva As Double = dr("ImporteIVA")
                                Dim isr As Double = dr("ISR")
                                Dim imcd As Double = dr("IMCD")
                                Dim issh As Double = dr("ISSH")
                                Dim retIva As Double = dr("RetIVA")
                                Dim total As Double = dr("TotalDetalle")
                                Dim unidad As String = dr("UnidadMedida")
                                Dim observaciones As String = dr("Observaciones")
                                Dim cuentaPredial As String = dr("CuentaPredial")
                                Dim idProductoSeries As String = dr("idProductoSeries")
                                Dim idProductoTallas As String = dr("idProductoTallas")
                                Dim porcieIEPS As String = dr("PorcientoIEPS")
                                Dim porciIVA As String = dr("PorcientoIVA")
                                Dim tara As String = dr("Tara")
                                Dim exento As String = dr("Exento")
                                Dim esPaquete As String = dr("esPaquete")
                                Dim Pedimento As String = dr("Pedimento")
                                Dim placas As String = dr("Placas")
                                Dim folioHolograma As String = dr("FolioHolograma")
                                Dim filas = dgDetalle.Rows
                                ' Same positional layout as BuscarDetallesPedidoCliente, but the
                                ' tax columns carry the stored RetIVA, ISR, IMCD and ISSH values.
                                ' The later columns carry series, tare, sizes, package flag,
                                ' FactorExistencia, plates, hologram folio and vTienePresentacion.
                                filas.Add(dr("idProducto"), dr("Identificador"), dr("Modelo"), dr("Producto"), cantidad, precioInicial, precioFinal, porcDesc,
                                       descuento, ieps, subTotal, subtotalDesc, iva, total, unidad, retIva, isr, imcd, issh, observaciones, "", "", "", "", "", "", "",
                                cuentaPredial, "0", "0", idProductoSeries, "", porcieIEPS, tara, porciIVA, exento, idProductoTallas,
                                esPaquete, dr("FactorExistencia"), placas, folioHolograma, vTienePresentacion, "", "")
                                dgDetalle.PerformLayout()
                                ActualizaTotal()

                            Loop
                            dr.Close()
                        End Using
                    End With
                End Using
            Catch ex As Exception
                ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                If Conn.State = ConnectionState.Open Then Conn.Close()
            End Try
        End Using

    End Sub
    ''' <summary>
    ''' Writes one AjusteExistencias row for each line of the given invoice to reverse its effect on
    ''' stock. Each row is labelled with the form's document type and folio and records the
    ''' product's stock as read just before the insert.
    ''' </summary>
    Private Sub CalcularExistenciaCancelaciones(idFact As Integer)
        Using Conn As New SqlConnection(StringConection)
            Try
                Using comm As New SqlCommand()
                    With comm
                        .CommandType = CommandType.Text
                        .CommandText = "SELECT CD.idFacturaDetalle, CD.idProducto,CD.Cantidad, isnull(CD.FactorExistencia,1) as Factor " +
                        " FROM FacturasDetalle CD  with (NOLOCK) Where CD.idFactura = @idFact  "
                        .Parameters.AddWithValue("@idFact", idFact)
                        .Connection = Conn
                        .Connection.Open()
                        Using dr As SqlDataReader = .ExecuteReader()
                            Do While dr.Read
                                Dim sql As String
                                Dim desde As String
                                Dim factor As Double = dr("Factor")
                                Dim cantidad As Double = dr("Cantidad")
                                Dim idProducto As Double = dr("idProducto")
                                Dim idFacturaDetalle As Integer = dr("idFacturaDetalle")
                                Dim ExisFinal As Double = 0
                                ' Read before this line's insert, so ExistenciaFinal holds what
                                ' DameExistencia returns prior to this adjustment.
                                ExisFinal = DameExistencia(idProducto)
                                ' FactorExistencia converts the invoiced quantity to stock units.
                                ' Example: 3 units with factor 12 reverse 36, or -36 for an
                                ' egreso. A null factor reads as 1, as in BuscarDetalles.
                                cantidad *= factor
                                ' TipoComprobante is form state; only the exact lowercase "egreso"
                                ' flips the sign.
                                If TipoComprobante = "egreso" Then
                                    cantidad *= -1
                                End If
                                ' The adjustment is dated by the server's clock rather than the
                                ' local one. The date is formatted as day/month/year with time and
                                ' then passed through FechaISOconHora.
                                desde = ModuleGenerales.FechaISOconHora(Format(fnFechaServidor(), "dd/MM/yyyyTHH:mm:ss"))
                                ' Single quotes in the label are doubled before it goes into the
                                ' SQL literal. The numeric values are concatenated as they are.
                                Dim observaciones As String = "CANCELACION " & cbTipoDocumento.Text & " " & txtFolio.Text
                                sql = "INSERT INTO AjusteExistencias   WITH (ROWLOCK)" & _
                                " (idProducto ,Fecha  ,Observaciones ,Operacion ,Cantidad  ,idUsuario, ExistenciaFinal) " & _
                                " VALUES (" & idProducto & ",'" & desde & "','" & observaciones.Replace("'", "''") & "',1," & cantidad & "," & idUsuario & "," & ExisFinal & ")"
                                ' Each insert is sent through ActualizaFacturaDetalle while this
                                ' reader is still open on its own connection.
                                ActualizaFacturaDetalle(sql)
                            Loop
                            dr.Close()
                        End Using
                    End With
                End Using
            Catch ex As Exception
                ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                If Conn.State = ConnectionState.Open Then Conn.Close()
            End Try
        End Using

    End Sub
    ''' <summary>
    ''' Releases the restaurant accounts tied to an invoice. Each matching RestaurantCuenta is set
    ''' back to status 'P' with idFactura 0, and its comandas get status 'P' with idCuenta 0.
    ''' </summary>
    Private Sub ActivarCuentaComandero(idFact As Integer)
        Dim sSql As String = ""
        Using Conn As New SqlConnection(StringConection)
            Try
                Using comm As New SqlCommand()
                    With comm
                        .CommandType = CommandType.Text
                        .CommandText = "SELECT idCuenta  " +
                    " FROM RestaurantCuenta  with (NOLOCK)  Where idFactura = @idFact  "
                        .Parameters.AddWithValue("@idFact", idFact)
                        .Connection = Conn
                        .Connection.Open()
                        Using dr As SqlDataReader = .ExecuteReader()
                            Do While dr.Read

                                Dim idCuenta As Integer = dr("idCuenta")

                                sSql = "Update RestaurantCuenta Set Estatus='P', idFactura=0 Where idCuenta = " & idCuenta.ToString
                                EjecutarQuerySinResultados(sSql)
                                ' The account update above leaves idCuenta unchanged, so the
                                ' comandas can still be found by it here. Setting their idCuenta
                                ' to 0 detaches them from the account.
                                sSql = "Update RestaurantComanda Set Estatus='P', idCuenta=0 Where idCuenta = " & idCuenta.ToString
                                EjecutarQuerySinResultados(sSql)
                            Loop
                            dr.Close()
                        End Using
                    End With
                End Using
            Catch ex As Exception
                ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                If Conn.State = ConnectionState.Open Then Conn.Close()
            End Try
        End Using

    End Sub
End Class
