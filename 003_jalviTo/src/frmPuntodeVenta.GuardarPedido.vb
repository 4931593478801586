' Saves the current point-of-sale grid as a customer order, and supports editing a grid line and
' looking up quantity-based promotions. Clicking the orders button checks the header, customer tax
' ID and grid, and then calls GuardarPedido. GuardarPedido writes the header through a stored
' procedure, then the line inserts from GuardarDetallePedido, then optional stock reservations
' from GuardarBloqueos, and finally the folio increment, all in one transaction, and prints only
' after the commit. editaArticulo shares nuevaCantidad, NuevoPrecio and EditarArticulo with the
' edit dialog: it resets them before the dialog opens and reads them after it closes, then
' recomputes the row's tax and discount cells.
Imports System.Data.SqlClient
Imports System.IO
Imports System.Text.RegularExpressions
Imports System.Drawing.Printing
Imports System.Net.Mail
Imports System.Data.OleDb
Imports Telerik.WinControls
Imports CrystalDecisions
Imports System.Math
Imports System.Xml.Serialization
Imports System.Web.Script.Serialization

Imports System.Security.Cryptography
Imports System.Security.Cryptography.X509Certificates
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.Window
Imports System.Data.Common
Imports ClassCFDi_RALNEZO_V32
Imports ClassCFDiv33


Partial Public Class frmPuntodeVenta
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reopens one grid row in the edit dialog and, if the edit is accepted, rewrites that row's
    ''' price, quantity, discount and tax cells. For a package row it first rebuilds the component
    ''' rows that follow it.
    ''' </summary>
    Private Sub editaArticulo(ByVal NumeroFila As Integer)
        ' Cleared before the dialog opens so that values from an earlier edit can't leak into this
        ' one.
        nuevaCantidad = 0
        NuevoPrecio = 0
        Dim CantidadOriginal As Double
        'ID de Presentacion del producto
        Dim c As Integer = 0

        CantidadOriginal = dgDetalle.Rows(NumeroFila).Cells("clCantidad").Value
        Dim PrecioInicial As Double = dgDetalle.Rows(NumeroFila).Cells("clPrecioInicial").Value

        Dim PrecioFinal As Double = dgDetalle.Rows(NumeroFila).Cells("clPrecioFinal").Value
        Dim idProducto As Integer = dgDetalle.Rows(NumeroFila).Cells("clidProducto").Value
        Dim Paquete As Integer = dgDetalle.Rows(NumeroFila).Cells("clesPaquete").Value
        vTienePresentacion = dgDetalle.Rows(NumeroFila).Cells("clPresentacion").Value
        c = 0
        ' The dialog is keyed by the presentation id when the row has one, and by the product id
        ' otherwise.
        If vTienePresentacion <> 0 Then
            c = vTienePresentacion
        Else
            c = idProducto
        End If

        ' Product data is loaded here because the stock check below reads element 9 and the flag
        ' in element 16.
        arrDatosProducto = fnDatosProducto(idProducto)
        Dim ventanaAAbrir As New frmPuntodeVenta
        ventanaAAbrir = Me

        Dim frmEditarArticuloPunto As New frmEditarArticuloPuntoVenta(CantidadOriginal, PrecioFinal, ventanaAAbrir, c)
        frmEditarArticuloPunto.StartPosition = FormStartPosition.CenterScreen
        frmEditarArticuloPunto.ShowDialog()
        frmEditarArticuloPunto.Dispose()
        frmEditarArticuloPunto = Nothing
        ventanaAAbrir = Nothing

        'CARGAR DATOS DE DETALLE ARTICULO
        If EditarArticulo = True Then
            ' After the dialog, CantidadOriginal holds the quantity the stock check is made
            ' against.
            If nuevaCantidad <> CantidadOriginal Then
                CantidadOriginal = nuevaCantidad
            End If
            If NuevoPrecio <> PrecioInicial Then
                PrecioInicial = NuevoPrecio
            End If

            ' The stock check is skipped for "egreso" documents, when the element 16 flag is not
            ' "1", and when the configuration allows negative sales. If it fails, the edit is
            ' abandoned and the row keeps its old values.
            If TipoComprobante <> "egreso" And arrDatosProducto(16) = "1" And CDbl(arrDatosProducto(9)) - CantidadOriginal < 0 And CDbl(ContaConfiguracion.PermiteVentaNegativos) = 0 Then
                If MessageBox.Show("No hay existencia suficiente. No es posible hacer la venta.", "Control de existencias.") <> System.Windows.Forms.DialogResult.None Then
                    Exit Sub
                End If
            End If

            ' A package row is followed by component rows marked "-1". The run of rows with that
            ' mark directly after it is selected, removed, and then rebuilt for the new quantity.
            If Paquete > 0 Then
                dgDetalle.ClearSelection()
                ' The scan stops at the first row not marked "-1", so a later package's components
                ' are never selected.
                For r As Integer = NumeroFila + 1 To dgDetalle.Rows.Count - 1 Step 1
                    If dgDetalle.Rows(r).Cells("clesPaquete").Value = "-1" Then
                        dgDetalle.Rows(r).Selected = True
                    Else
                        Exit For
                    End If
                Next

                For Each r As DataGridViewRow In dgDetalle.SelectedRows
                    ' For one specific company RFC the pending-ticket detail is not deleted, and
                    ' the rows are only removed from the grid.
                    If ModuleGenerales.DatosEmpresa.RFC <> "BRIRONEX" Then
                        EliminaTicketPendienteDetalle(dgDetalle.Rows(r.Index).Cells("clidProducto").Value)
                    End If
                    dgDetalle.Rows.Remove(r)
                Next

                ' Inserts new component rows for the package at the edited quantity, positioned
                ' relative to NumeroFila.
                EditarArticuloAgregaDetallePaquete(idProducto, CantidadOriginal, NumeroFila)

            End If


            Dim PorcDescuento As Decimal = dgDetalle.Rows(NumeroFila).Cells("clPorcentajeDescuento").Value
            Dim cantidad As Decimal = nuevaCantidad
            ' PorcDescuento is a fraction. For example, a unit price of 125.28 with 0.10 gives a
            ' discounted unit price of 112.75.
            Dim PrecioFinalUnitario As Decimal = Math.Round(CDec(ModuleGenerales.NuevoPrecio), 2)
            Dim pDescuentoPrecio As Decimal = Math.Round((PrecioFinalUnitario - (PrecioFinalUnitario * PorcDescuento)), 2)
            Dim PorcentajeDeIEPS As Decimal = Math.Round(CDec(dgDetalle.Rows(NumeroFila).Cells("clPorcientoIEPS").Value), 6)
            Dim PorcentajeDeIVA As Decimal = Math.Round(CDec(dgDetalle.Rows(NumeroFila).Cells("clPorcientoIVA").Value), 6)
            Dim Porcentajes As Decimal = Math.Round(PorcentajeDeIEPS + PorcentajeDeIVA, 6)

            ' The divisor 1 + IEPS + IVA + IVA*IEPS removes IEPS and then IVA charged on top of
            ' IEPS. With IVA 0.16 and IEPS 0.08 the divisor is 1.2528, so 125.28 becomes a base of
            ' 100.
            Dim PrecioArticuloSinImpuestos As Decimal = Math.Round(PrecioFinalUnitario / (1 + Porcentajes + (PorcentajeDeIVA * PorcentajeDeIEPS)), 6)
            Dim SubTotalSinDescuento As Decimal = Math.Round(cantidad * PrecioFinalUnitario, 6)
            Dim SubTotalConDescuento As Decimal = Math.Round(cantidad * pDescuentoPrecio, 6)

            'CAMBIOS 06/04/2016
            Dim SubtotalGeneralSinDescuento As Decimal = Math.Round(SubTotalSinDescuento / (1 + Porcentajes + (PorcentajeDeIVA * PorcentajeDeIEPS)), 2)
            ' This value is left unrounded so that the IEPS, IVA and discount figures below are
            ' computed from the exact base.
            Dim SubtotalGeneralConDescuento As Decimal = SubTotalConDescuento / (1 + Porcentajes + (PorcentajeDeIVA * PorcentajeDeIEPS))

            Dim ImporteIEPSPartidaDesc As Decimal = SubtotalGeneralConDescuento * PorcentajeDeIEPS
            ' IVA is charged on the base plus the IEPS. For a base of 100 at 0.16 and 0.08, IEPS
            ' is 8 and IVA is 16 + 1.28 = 17.28.
            Dim ImporteIVAPartidaDesc As Decimal = (SubtotalGeneralConDescuento * PorcentajeDeIVA) + (ImporteIEPSPartidaDesc * PorcentajeDeIVA)
            Dim Descuento As Decimal = SubtotalGeneralSinDescuento - SubtotalGeneralConDescuento


            ' The total is rebuilt from the separately rounded parts, so the row total always
            ' equals the sum of the displayed subtotal, IVA and IEPS cells.
            SubTotalConDescuento = Math.Round(SubtotalGeneralConDescuento, 2) + Math.Round(ImporteIVAPartidaDesc, 2) + Math.Round(ImporteIEPSPartidaDesc, 2)


            dgDetalle.Rows(NumeroFila).Cells("clPrecioFinal").Value = PrecioFinalUnitario  'PRECIO CON Iva
            ' clPrecioInicial now stores the tax-free unit price, even though it was read at the
            ' start as the price to compare against NuevoPrecio.
            dgDetalle.Rows(NumeroFila).Cells("clPrecioInicial").Value = PrecioArticuloSinImpuestos 'PRECIO SIN IVA
            dgDetalle.Rows(NumeroFila).Cells("clCantidad").Value = cantidad
            dgDetalle.Rows(NumeroFila).Cells("clSubTotalSinDesc").Value = Math.Round(SubtotalGeneralSinDescuento, 2)

            dgDetalle.Rows(NumeroFila).Cells("clDescuento").Value = Math.Round(Descuento, 2)
            dgDetalle.Rows(NumeroFila).Cells("clSubTotalConDesc").Value = Math.Round(SubtotalGeneralConDescuento, 2)
            dgDetalle.Rows(NumeroFila).Cells("clIVA").Value = Math.Round(ImporteIVAPartidaDesc, 2)
            dgDetalle.Rows(NumeroFila).Cells("clIEPS").Value = Math.Round(ImporteIEPSPartidaDesc, 2)
            dgDetalle.Rows(NumeroFila).Cells("clTotal").Value = Math.Round(SubTotalConDescuento, 2)
        End If

    End Sub

    ''' <summary>
    ''' Returns the price plus price times vaplicaIVA, plus vieps added as a flat amount. For
    ''' example, "100" with 0.16 and 5 gives 121. A zero price also zeroes the IEPS amount, so the
    ''' result stays 0.
    ''' </summary>
    Private Function fnDamePrecioConImpuestos(ByVal vaplicaIVA As Double, ByVal vieps As Double, ByVal vPrecio As String) As String
        If CDbl(vPrecio) = 0.0 Then
            vieps = 0.0
        End If
        Dim vImpuesto As Double = CDbl(vPrecio) * vaplicaIVA
        vPrecio = CDbl(vPrecio) + vImpuesto + vieps

        Return vPrecio
    End Function

    ''' <summary>
    ''' Recomputes the IEPS amount shown in txtIEPS from a tax-inclusive price. It runs only when
    ''' both boxes have text and the IEPS percentage is above 0. For example, 125.28 at IVA 16 and
    ''' IEPS 8 gives a base of 100 and an IEPS of 8.00.
    ''' </summary>
    Private Sub txtPrecio_TextChanged(sender As Object, e As EventArgs) Handles txtPrecio.TextChanged
        If txtPorcientoIEPS.Text <> "" And txtPrecio.Text <> "" Then
            If CDbl(txtPorcientoIEPS.Text) > 0 Then
                Dim vPrecioSinCalculoIeps = CDbl(txtPrecio.Text)


                ' The text boxes hold whole percentages, so they are divided by 100 to get rates.
                Dim vPorcientoIVAFloat As Double = CDbl(txtIVA.Text) / 100
                Dim vPorcientoDeIeps As Double = CDbl(txtPorcientoIEPS.Text) / 100

                Dim vImporteIeps As Double = 0.0

                Dim vPrecioSinImpuestos As Double = 0.0

                vPrecioSinImpuestos = vPrecioSinCalculoIeps / (1 + vPorcientoDeIeps + vPorcientoIVAFloat + (vPorcientoDeIeps * vPorcientoIVAFloat))

                vImporteIeps = vPrecioSinImpuestos * vPorcientoDeIeps
                txtIEPS.Text = Math.Round(vImporteIeps, 2)
            End If

        End If

    End Sub

    ''' <summary>
    ''' Validates in this order: document type, customer, at least one grid row, then the RFC
    ''' pattern. The first failing check shows a message and moves focus to its control, and nothing
    ''' is saved.
    ''' </summary>
    Private Sub btnPedidos_Click(sender As Object, e As EventArgs) Handles btnPedidos.Click

        If cbTipoDocumento.SelectedValue = 0 Then
            MessageBox.Show("Debe seleccionar el tipo de documento.", "Información incompleta.", MessageBoxButtons.OK, MessageBoxIcon.Error)
            cbTipoDocumento.Focus()
        ElseIf arrDatosCliente(0) = "" Then
            MessageBox.Show("Debe seleccionar el cliente.", "Información incompleta.", MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtCodigoCliente.Focus()
        ElseIf dgDetalle.RowCount = 0 Then
            MessageBox.Show("Debe agregar al ticket a menos un concepto. " & vbCrLf & "Presione el botón Agregar al carrito.", "Información incompleta.", MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtIdentificador.Focus()
        Else

            ' An empty discount becomes "0" because the text is passed as-is to
            ' @PorcentajeDescuento.
            If txtDescuento.Text = "" Then
                txtDescuento.Text = "0"
            End If
            ' Pattern for a Mexican RFC: 3 or 4 letters (including Ñ and &), six digits shaped
            ' like YYMMDD, and three alphanumeric characters.
            If Regex.IsMatch(txtCodigoCliente.Text, "^[A-ZÑ&]{3,4}[0-9]{2}[0-1][0-9][0-3][0-9][A-Z0-9][A-Z0-9][0-9A-Z]$") = False Then
                MessageBox.Show("Teclee un RFC valido", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
                txtCodigoCliente.Focus()
            Else
                System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
                If ValidaCamposEncabezado() Then
                    ' Totals are refreshed before saving because GuardarPedido reads the header
                    ' amounts from the total text boxes.
                    ActualizaTotal()
                    If GuardarPedido() = True Then
                        ' The pending ticket is deleted only after the order has committed. Val
                        ' turns non-numeric text into 0.
                        If ModuleGenerales.DatosEmpresa.RFC <> "BRIRONEX" Then
                            'Elimino ticket pendiente
                            ModuleGenerales.EjecutarQuerySinResultados("Delete from TicketPendiente where idTicketPendiente =" & CLng(Val(txtidTicketPendiente.Text)))
                        End If
                        btnLimpiar.PerformClick()

                    End If


                Else
                    ClassDatos.datos.ShowErrorMessage("Información incompleta en los datos del " & cbTipoDocumento.Text, DatosEmpresa.Nombre)

                End If
                System.Windows.Forms.Cursor.Current = Cursors.Default
            End If

        End If
    End Sub

    ''' <summary>
    ''' Returns True only when the header, the lines, any reservations and the folio update have all
    ''' committed together. The PDF path is stored with the order before ImprimirPedido runs, and
    ''' ImprimirPedido runs only on success.
    ''' </summary>
    Function GuardarPedido() As Boolean

        Dim vbRes As Boolean


        Dim dirpedidoMensual As String = fnMesActual(txtFecha.Text)
        ' Orders are filed in one folder per month under Pedidos, named from txtFecha, and the
        ' folder is created on first use.
        If Not System.IO.Directory.Exists(ModuleGenerales.RutaAplicacion & "Pedidos\" & dirpedidoMensual) Then
            System.IO.Directory.CreateDirectory(ModuleGenerales.RutaAplicacion & "Pedidos\" & dirpedidoMensual)
        End If
        ' The number is fetched before the transaction starts. It is used both as the order number
        ' and in the PDF file name.
        Dim vNumCotizacion As String = fnTraerNumeroPedidoCliente(txtidEmpresa.Text)
        Dim vNombreCotizacion As String = ModuleGenerales.RutaAplicacion & "Pedidos\" & dirpedidoMensual & "\Pedido_" & vNumCotizacion & ".pdf"
        vbRes = False
        Dim vIdPedidoInsertado As Integer = 0

        Using sqlBd As New SqlClient.SqlConnection(ModuleGenerales.StringConection)
            Dim command As SqlCommand = sqlBd.CreateCommand()

            Dim sqlStringParte1, sqlStringParte2 As String
            Dim sqlTransaction As SqlClient.SqlTransaction

            Try
                sqlBd.Open()
                sqlTransaction = sqlBd.BeginTransaction
                Try
                    sqlStringParte1 = ""
                    sqlStringParte2 = ""
                    command.Connection = sqlBd
                    command.Transaction = sqlTransaction
                    'Encabezado
                    With command

                        .CommandType = CommandType.StoredProcedure
                        .CommandTimeout = 0
                        .CommandText = "SPInsertPedidoCliente"


                        .Parameters.AddWithValue("@idEmpresa", DatosEmpresa.idEmpresa)
                        .Parameters.AddWithValue("@idCliente", arrDatosCliente(0))
                        .Parameters.AddWithValue("@NombreCliente", lblNombreCliente.Text)
                        .Parameters.AddWithValue("@NumeroPedidoCliente", vNumCotizacion)
                        ' The order timestamp comes from the database server clock, not from the
                        ' local machine or txtFecha.
                        .Parameters.AddWithValue("@Fecha", ModuleGenerales.FechaISOconHora(Format(ModuleGenerales.fnFechaServidor, "dd/MM/yyyy HH:mm:ss")))


                        .Parameters.AddWithValue("@PorcentajeDescuento", txtDescuento.Text)
                        ' Currency text such as "$1,234.50" is stripped to "1234.50" before being
                        ' passed.
                        .Parameters.AddWithValue("@SubTotalAntesDescuento", txtSubTotalSinDesc.Text.Replace("$", "").Replace(",", ""))

                        .Parameters.AddWithValue("@ImporteDescuento", txtTotalDescuento.Text.Replace("$", "").Replace(",", ""))

                        .Parameters.AddWithValue("@ImporteIVA", txtTotalIVA.Text.Replace("$", "").Replace(",", ""))
                        .Parameters.AddWithValue("@ImporteIEPS", txtTotalIEPS.Text.Replace("$", "").Replace(",", ""))

                        .Parameters.AddWithValue("@Observaciones", txtDatosEnvio.Text)

                        .Parameters.AddWithValue("@idUsuario", ModuleGenerales.idUsuario)
                        .Parameters.AddWithValue("@RutaPDF", vNombreCotizacion)
                        .Parameters.AddWithValue("@CantidadLetra", lblCantidadLetras.Text)

                        .Parameters.AddWithValue("@idVendedor", cbComisionista.SelectedValue)
                        Dim paramIdPedido As SqlClient.SqlParameter
                        paramIdPedido = New SqlClient.SqlParameter("@idPedidoCliente", SqlDbType.Int)
                        paramIdPedido.Direction = ParameterDirection.Output
                        command.Parameters.Add(paramIdPedido)
                        command.ExecuteNonQuery()

                        ' The new id is read from the output parameter, and every detail and
                        ' reservation row is linked to it.
                        vIdPedidoInsertado = command.Parameters("@idPedidoCliente").Value.ToString

                    End With

                    'Detalle
                    Dim arrPasoSQLDetalle As ArrayList
                    ' The detail commands are built without a connection, so each one is bound to
                    ' this connection and transaction before it runs.
                    arrPasoSQLDetalle = GuardarDetallePedido(vIdPedidoInsertado)

                    command.CommandType = CommandType.Text
                    Dim query As Object
                    For Each query In arrPasoSQLDetalle
                        Using cmdDetalle As SqlCommand = CType(query, SqlCommand)
                            sqlStringParte1 = cmdDetalle.CommandText
                            cmdDetalle.Connection = sqlBd
                            cmdDetalle.Transaction = sqlTransaction
                            cmdDetalle.ExecuteNonQuery()
                        End Using
                    Next

                    ' Stock is reserved only when orders have a validity period. Each
                    ' reservation's end date is derived from that number of days.
                    If CInt(ContaConfiguracion.DiasVigenciaPedido) > 0 Then

                        'Bloqueos
                        Dim arrPasoSQLBloqueos As ArrayList
                        arrPasoSQLBloqueos = GuardarBloqueos(vIdPedidoInsertado)
                        command.CommandType = CommandType.Text

                        For Each query In arrPasoSQLBloqueos
                            Using cmdBloqueo As SqlCommand = CType(query, SqlCommand)
                                sqlStringParte2 = cmdBloqueo.CommandText
                                cmdBloqueo.Connection = sqlBd
                                cmdBloqueo.Transaction = sqlTransaction
                                cmdBloqueo.ExecuteNonQuery()
                            End Using
                        Next

                    End If

                    'Actualizamos serie
                    If ContaConfiguracion.FolioPedidoPorUsuario = "1" Then
                        ' When folios are per user, the current user's counter is advanced inside
                        ' the same transaction, so a rollback also undoes the increment.
                        command.CommandText = "Update SerieFolioPedido Set Folio=Folio+1 Where idUsuario=" & idUsuario
                        command.ExecuteNonQuery()
                    End If

                    sqlTransaction.Commit()

                    vbRes = True


                Catch ex As Exception
                    MessageBox.Show(ex.Message)
                    sqlTransaction.Rollback()
                    vbRes = False
                Finally
                    If sqlBd.State = ConnectionState.Open Then
                        sqlBd.Close()
                    End If

                End Try
            Finally
                If command IsNot Nothing Then
                    CType(command, IDisposable).Dispose()
                End If

            End Try
            sqlTransaction.Dispose()
            If vbRes = True Then
                ImprimirPedido(vIdPedidoInsertado)
            End If

            Return vbRes

        End Using


    End Function

    ''' <summary>
    ''' Builds one unbound INSERT per grid row into ProductoBloqueado with Activo = 1. FechaFinal is
    ''' txtFecha plus DiasVigenciaPedido days, so a 5-day validity ends five days after the order
    ''' date.
    ''' </summary>
    Private Function GuardarBloqueos(ByVal idPed As Integer) As ArrayList
        Dim sqlinsert As String = ""

        Dim arrSQL As New ArrayList
        Dim i As Integer = 0
        Dim cantidad As String
        Dim fechafinal As Date
        Dim fechafinalstr As String

        For i = 0 To dgDetalle.Rows.Count - 1

            Dim idProd As Integer = dgDetalle.Rows(i).Cells("clidProducto").Value
            cantidad = dgDetalle.Rows(i).Cells("clCantidad").Value
            fechafinal = DateAdd(DateInterval.Day, CInt(ContaConfiguracion.DiasVigenciaPedido), CDate(txtFecha.Text))
            fechafinalstr = ModuleGenerales.FechaISO(fechafinal.ToShortDateString)

            sqlinsert = "INSERT INTO ProductoBloqueado  WITH (ROWLOCK)" & _
                " (idProducto ,idPedidoCliente ,Cantidad ,Activo, FechaFinal) " & _
                " VALUES (@idProducto, @idPedidoCliente, @Cantidad, 1, @FechaFinal);"
            Dim cmdBloqueo As New SqlCommand(sqlinsert)
            cmdBloqueo.CommandType = CommandType.Text
            cmdBloqueo.Parameters.AddWithValue("@idProducto", idProd)
            cmdBloqueo.Parameters.AddWithValue("@idPedidoCliente", idPed)
            ' Thousands separators are removed, so "1,250" is sent as "1250".
            cmdBloqueo.Parameters.AddWithValue("@Cantidad", cantidad.Replace(",", ""))
            cmdBloqueo.Parameters.AddWithValue("@FechaFinal", fechafinalstr)
            arrSQL.Add(cmdBloqueo)
        Next

        Return arrSQL

    End Function

    ''' <summary>
    ''' Builds one unbound parameterized INSERT per grid row into PedidosClienteDetalle, copying the
    ''' row's cells. The caller attaches the connection and transaction and runs them.
    ''' </summary>
    Private Function GuardarDetallePedido(ByVal idPed As Integer) As ArrayList
        Dim sqlinsert As String = ""
        Dim vPrecio, vPrecioFinal, vCantidad, vIeps, vIva, vSubTot, vPorcDescto, vDescto, vSubTotConDesc, vTtal As String
        Dim arrSQL As New ArrayList
        Dim i As Integer = 0
        Dim idProd As Integer
        Dim esExento, vObservadciones, PorcientoIVA, PorcientoIEPS, Descripcion As String

        For i = 0 To dgDetalle.Rows.Count - 1
            idProd = dgDetalle.Rows(i).Cells("clidProducto").Value
            vCantidad = dgDetalle.Rows(i).Cells("clCantidad").Value
            Descripcion = dgDetalle.Rows(i).Cells("clProducto").Value
            vPrecio = dgDetalle.Rows(i).Cells("clPrecioInicial").Value
            vPrecioFinal = dgDetalle.Rows(i).Cells("clPrecioFinal").Value
            vPorcDescto = dgDetalle.Rows(i).Cells("clPorcentajeDescuento").Value
            vIva = dgDetalle.Rows(i).Cells("clIVA").Value
            vObservadciones = dgDetalle.Rows(i).Cells("clObservaciones").Value
            'NUEVOS CAMPOS EN PEDIDOS DETALLE
            PorcientoIVA = dgDetalle.Rows(i).Cells("clPorcientoIVA").Value
            PorcientoIEPS = dgDetalle.Rows(i).Cells("clPorcientoIEPS").Value
            vIeps = dgDetalle.Rows(i).Cells("clIEPS").Value
            esExento = dgDetalle.Rows(i).Cells("clExento").Value
            vDescto = dgDetalle.Rows(i).Cells("clDescuento").Value
            vSubTot = dgDetalle.Rows(i).Cells("clSubTotalSinDesc").Value
            vSubTotConDesc = dgDetalle.Rows(i).Cells("clSubTotalConDesc").Value
            vTtal = dgDetalle.Rows(i).Cells("clTotal").Value
            sqlinsert = "INSERT INTO PedidosClienteDetalle WITH (ROWLOCK)" & _
                " (idPedidoCliente,idProducto,Cantidad,Descripcion,Precio,PrecioFinal,PorcentajeDescuento,IvaDetalle,IEPSDetalle,ObservacionesDetalle, " & _
                "PorcientoIVA, PorcientoIEPS, Exento,SubTotalSinDescuentoDetalle, DescuentoDetalle, SubTotalConDescuentoDetalle,TotalDetalle )" & _
                " VALUES (@idPedidoCliente, @idProducto, @Cantidad, @Descripcion, @Precio, @PrecioFinal, @PorcentajeDescuento, @IvaDetalle, @IEPSDetalle, @ObservacionesDetalle, " & _
                "@PorcientoIVA, @PorcientoIEPS, @Exento, @SubTotalSinDescuentoDetalle, @DescuentoDetalle, @SubTotalConDescuentoDetalle, @TotalDetalle);"

            Dim cmdDetalle As New SqlCommand(sqlinsert)
            cmdDetalle.CommandType = CommandType.Text
            cmdDetalle.Parameters.AddWithValue("@idPedidoCliente", idPed)
            cmdDetalle.Parameters.AddWithValue("@idProducto", idProd)
            cmdDetalle.Parameters.AddWithValue("@Cantidad", vCantidad.Replace(",", ""))
            ' A null description or null observations cell is stored as an empty string rather
            ' than NULL.
            cmdDetalle.Parameters.AddWithValue("@Descripcion", If(Descripcion, String.Empty))
            cmdDetalle.Parameters.AddWithValue("@Precio", vPrecio.Replace(",", "").Replace("$", ""))
            cmdDetalle.Parameters.AddWithValue("@PrecioFinal", vPrecioFinal.Replace(",", "").Replace("$", ""))
            cmdDetalle.Parameters.AddWithValue("@PorcentajeDescuento", vPorcDescto.Replace(",", "").Replace("$", ""))
            cmdDetalle.Parameters.AddWithValue("@IvaDetalle", vIva.Replace(",", "").Replace("$", ""))
            cmdDetalle.Parameters.AddWithValue("@IEPSDetalle", vIeps.Replace(",", "").Replace("$", ""))
            cmdDetalle.Parameters.AddWithValue("@ObservacionesDetalle", If(vObservadciones, String.Empty))
            cmdDetalle.Parameters.AddWithValue("@PorcientoIVA", PorcientoIVA)
            cmdDetalle.Parameters.AddWithValue("@PorcientoIEPS", PorcientoIEPS)
            cmdDetalle.Parameters.AddWithValue("@Exento", esExento)
            ' Unlike the price and tax cells, the subtotal, discount and total cells are passed
            ' without stripping "$" or ",".
            cmdDetalle.Parameters.AddWithValue("@SubTotalSinDescuentoDetalle", vSubTot)
            cmdDetalle.Parameters.AddWithValue("@DescuentoDetalle", vDescto)
            cmdDetalle.Parameters.AddWithValue("@SubTotalConDescuentoDetalle", vSubTotConDesc)
            cmdDetalle.Parameters.AddWithValue("@TotalDetalle", vTtal)

            arrSQL.Add(cmdDetalle)
        Next

        Return arrSQL

    End Function

    ''' <summary>
    ''' Returns the idPrecio of the promotion whose desde-hasta range contains the quantity. It
    ''' returns 0 when no row matches, when the column is NULL, or on any error. If several ranges
    ''' match, the first row returned is used.
    ''' </summary>
    Private Function fndameidPrecioPromocion(ByVal idProd As String, ByVal cant As String) As Integer
        Dim vidPrecio As Integer = 0

        Using sqlBd As New SqlClient.SqlConnection(ModuleGenerales.StringConection)
            Try
                Using sqlCmd As New SqlClient.SqlCommand
                    With sqlCmd

                        .CommandType = CommandType.Text
                        .CommandText = "SELECT isnull(idPrecio,0)  FROM ProductoPromocion  with (NOLOCK) Where idproducto=@idProducto  and @Cantidad between desde and hasta  "

                        .Parameters.AddWithValue("@idProducto", idProd)
                        .Parameters.AddWithValue("@Cantidad", cant)

                        .Connection = sqlBd
                        If .Connection.State = ConnectionState.Closed Then
                            .Connection.Open()
                        End If

                        ' ExecuteScalar gives Nothing when no row matches, and Nothing converts to
                        ' 0.
                        vidPrecio = .ExecuteScalar()

                    End With

                End Using


            Catch ex As Exception
                Return 0
            Finally
                If sqlBd.State = ConnectionState.Open Then
                    sqlBd.Close()
                End If
            End Try
        End Using
        Return vidPrecio

    End Function

    ''' <summary>
    ''' Same range lookup as fndameidPrecioPromocion, but it returns the promotion's
    ''' CantidadMostrarMensaje, with 0 for no match, NULL or error.
    ''' </summary>
    Private Function fndameCantidadMostrarMensaje(ByVal idProd As String, ByVal cant As String) As Double
        Dim vid As Double = 0
        Using sqlBd As New SqlClient.SqlConnection(ModuleGenerales.StringConection)
            Try
                Using sqlCmd As New SqlClient.SqlCommand
                    With sqlCmd

                        .CommandType = CommandType.Text
                        .CommandText = "SELECT isnull(CantidadMostrarMensaje,0)  FROM ProductoPromocion  with (NOLOCK) Where idproducto=@idProducto  and @Cantidad between desde and hasta  "
                        .Parameters.AddWithValue("@idProducto", idProd)
                        .Parameters.AddWithValue("@Cantidad", cant)
                        .Connection = sqlBd
                        If .Connection.State = ConnectionState.Closed Then
                            .Connection.Open()
                        End If
                        vid = .ExecuteScalar()
                    End With
                End Using

            Catch ex As Exception
                Return 0
            Finally
                If sqlBd.State = ConnectionState.Open Then
                    sqlBd.Close()
                End If
            End Try
        End Using
        Return vid

    End Function
    ''' <summary>
    ''' Same range lookup, returning the upper bound (hasta) of the matching promotion range. For
    ''' example, a quantity of 7 inside a 5-10 range gives 10. It returns 0 when there is no match
    ''' or an error occurs.
    ''' </summary>
    Private Function fndameHasta(ByVal idProd As String, ByVal cant As String) As Double
        Dim vid As Double = 0
        Using sqlBd As New SqlClient.SqlConnection(ModuleGenerales.StringConection)
            Try
                Using sqlCmd As New SqlClient.SqlCommand
                    With sqlCmd
                        .CommandType = CommandType.Text
                        .CommandText = "SELECT isnull(hasta,0)  FROM ProductoPromocion  with (NOLOCK) Where idproducto=@idProducto  and @Cantidad between desde and hasta  "
                        .Parameters.AddWithValue("@idProducto", idProd)
                        .Parameters.AddWithValue("@Cantidad", cant)
                        .Connection = sqlBd
                        If .Connection.State = ConnectionState.Closed Then
                            .Connection.Open()
                        End If
                        vid = .ExecuteScalar()

                    End With

                End Using

            Catch ex As Exception
                Return 0
            Finally
                If sqlBd.State = ConnectionState.Open Then
                    sqlBd.Close()
                End If
            End Try
        End Using
        Return vid

    End Function

End Class
