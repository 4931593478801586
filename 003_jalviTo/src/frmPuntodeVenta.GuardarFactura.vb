' Records a point-of-sale ticket or return in the database once the payment dialog accepts
' payment, then prints it. GuardarFactura may first re-split each grid row's taxes when a card
' surcharge applies. It also checks credit days and the credit limit for credit or layaway terms,
' and builds the XML path. It then opens one SQL transaction that inserts the header through
' SPInsertTicket, moves stock, adds one FacturasDetalle row per grid row, runs the series, lot and
' size statements, links quotes and orders, stores prescriptions and writes one till row per
' payment. Printing runs only after the commit, and the Boolean result reports whether the whole
' sequence finished.
Imports ClassCFDi
Imports System.Data.SqlClient
Imports System.ServiceProcess
Imports ClassDatos.datos
Imports ClassCFDiv33.CFDI33
Imports ClassCFDi_RALNEZO_V32

Partial Public Class frmPuntodeVenta
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns True only when the transaction commits and the optional printing after it completes.
    ''' Declined payment, each early exit and any exception caught below give False. The method
    ''' reads and rewrites dgDetalle and the total text boxes on the form, so the grid must hold the
    ''' final ticket lines when it is called.
    ''' </summary>
    Function GuardarFactura() As Boolean
        Dim vGuardar As Boolean = False
        Dim vidFactura As Integer = 0
        ' The total is passed without "$" and thousands separators, e.g. "$1,250.00" becomes
        ' "1250.00". PagoCorrecto and PagoTicket are read right after this modal dialog closes, so
        ' the payment outcome must be in them by then.
        Dim frmCobro As New frmCobroPuntoVenta(Me.txtTotal.Text.Replace("$", "").Replace(",", ""), Me.lblNombreCliente.Text)
        frmCobro.StartPosition = FormStartPosition.CenterScreen
        frmCobro.ShowDialog()
        frmCobro.Dispose()
        ' When payment was not accepted nothing is written and the function falls through to
        ' return False.
        If PagoCorrecto Then

            ' Only the first payment entry decides whether the card surcharge percentage is folded
            ' into the prices, and only for forms "04" and "28". Each row's price is raised by
            ' vPorcientoTC and its tax split is recomputed from the grossed-up total.
            If vPorcientoTC <> 0 And ((PagoTicket(LBound(PagoTicket)).idFormaPago = "04") Or (PagoTicket(LBound(PagoTicket)).idFormaPago = "28")) Then ' hay que desglosar los impuestos
                ' Each row needs a non-zero quantity, since unit values are later divided back out
                ' of the rounded totals.
                For i As Integer = 0 To dgDetalle.RowCount - 1
                    Dim cantidad, Precio, PorDesc, PorcIva, PorcIEPS, ImpIva, ImpIEPS, DescProducto As Decimal
                    PorcIva = 0
                    PorcIEPS = 0
                    ImpIva = 0
                    ImpIEPS = 0
                    DescProducto = 0

                    cantidad = dgDetalle.Rows(i).Cells("clCantidad").Value
                    PorDesc = dgDetalle.Rows(i).Cells("clPorcentajeDescuento").Value
                    Precio = dgDetalle.Rows(i).Cells("clPrecioFinal").Value
                    ' Example: price 100 with vPorcientoTC = 3 becomes 103, and two units give
                    ' TotProducto 206.
                    Precio = Precio + (Precio * (vPorcientoTC / 100))
                    Dim TotProducto As Decimal = Math.Round(cantidad * Precio, 6)
                    ' PorDesc is applied as a fraction, so DescProducto here holds the discounted
                    ' unit price, not the discount amount; with PorDesc 0 it stays 103.
                    DescProducto = Math.Round(Precio - (Precio * PorDesc), 6)
                    Dim TotalDet As Decimal = Math.Round(DescProducto * cantidad, 2)
                    ' redondeo 
                    If ContaConfiguracion.RedondeaPrecio = "1" Then
                        ' Settings "1", "2" and "3" round line totals to the nearest, up or down
                        ' to whole units, e.g. 205.40 becomes 205, 206 and 205; any other value
                        ' keeps the two-decimal total.
                        TotalDet = Math.Round(DescProducto * cantidad, 0)
                        TotProducto = Math.Round(Precio * cantidad, 0)
                    ElseIf ContaConfiguracion.RedondeaPrecio = "2" Then
                        TotalDet = Math.Ceiling(DescProducto * cantidad)
                        TotProducto = Math.Ceiling(Precio * cantidad)
                    ElseIf ContaConfiguracion.RedondeaPrecio = "3" Then
                        TotalDet = Math.Floor(DescProducto * cantidad)
                        TotProducto = Math.Floor(Precio * cantidad)
                    End If

                    ' Unit values are recovered from the rounded totals so that unit price times
                    ' quantity reproduces the chosen rounding.
                    DescProducto = Math.Round(TotalDet / cantidad, 6)
                    Precio = Math.Round(TotProducto / cantidad, 6)
                    ' Each row's own rates, already fractions (0.16), so exempt products stay
                    ' without IVA or IEPS.
                    PorcIEPS = Math.Round(CDec(dgDetalle.Rows(i).Cells("clPorcientoIEPS").Value), 6)
                    PorcIva = Math.Round(CDec(dgDetalle.Rows(i).Cells("clPorcientoIVA").Value), 6)

                    Dim iva_ieps As Decimal = Math.Round(PorcIEPS + PorcIva, 6)
                    ' The divisor is (1 + IEPS)(1 + IVA) expanded, because IVA is charged on the
                    ' price that already carries IEPS; with IEPS 0.08 and IVA 0.16 it is 1 + 0.24
                    ' + 0.0128 = 1.2528.
                    Dim PrecioSinImp As Decimal = Math.Round(Precio / (1 + iva_ieps + (PorcIva * PorcIEPS)), 6)
                    Dim TotSinImpuesto As Decimal = Math.Round(TotProducto / (1 + iva_ieps + (PorcIva * PorcIEPS)), 2)
                    ' Traced with the 206 total, IVA 0.16 and no IEPS: subtotal 206 / 1.16 =
                    ' 177.586..., IEPS 0, IVA 28.41, and the rebuilt total 177.59 + 28.41 + 0 =
                    ' 206.00.
                    Dim subtotalModel As Decimal = TotalDet / (1 + iva_ieps + PorcIva * PorcIEPS)  'subtotal normal
                    ImpIEPS = subtotalModel * PorcIEPS 'ieps
                    ImpIva = (subtotalModel * PorcIva) + (ImpIEPS * PorcIva)
                    ' From here DescProducto becomes the gap between the rounded pre-tax total and
                    ' the unrounded subtotal; in the example it is about 0.0038 and is stored as
                    ' 0.00.
                    DescProducto = TotSinImpuesto - (subtotalModel)
                    TotalDet = Math.Round(subtotalModel, 2) + Math.Round(ImpIva, 2) + Math.Round(ImpIEPS, 2)
                    ' Cells are written by position, so indexes 5 to 13 depend on the grid's
                    ' column order, while the rest of the method reads columns by name.
                    Dim dRow As DataGridViewRow = dgDetalle.Rows(i)
                    dRow.Cells(5).Value = PrecioSinImp
                    dRow.Cells(6).Value = Precio
                    dRow.Cells(7).Value = PorDesc
                    ' The stored amounts are rounded to two decimals, while PrecioSinImp and
                    ' Precio keep six.
                    dRow.Cells(8).Value = Math.Round(DescProducto, 2) ' descuento 
                    dRow.Cells(9).Value = Math.Round(ImpIEPS, 2) ' ieps
                    dRow.Cells(10).Value = Math.Round(TotSinImpuesto, 2)
                    dRow.Cells(11).Value = Math.Round(subtotalModel, 2)
                    dRow.Cells(12).Value = Math.Round(ImpIva, 2)
                    dRow.Cells(13).Value = Math.Round(TotalDet, 2)
                Next
                ' Runs once after every row is rewritten, before the header text boxes such as
                ' txtTotal are read for the limit check and the insert.
                ActualizaTotal()
            End If
            ' The payment condition chosen in the payment dialog is pushed into the combo so that
            ' the text tests below see its display text.
            Me.cbCondicionesPago.SelectedValue = PagoTicket(LBound(PagoTicket)).idCondicionesPago

            ' Any condition whose upper-cased text contains "CREDITO", "CRÉDITO" or "APARTADO" is
            ' treated as credit, so layaway gets the same checks.
            If cbCondicionesPago.Text.ToUpper.Contains("CREDITO") Or cbCondicionesPago.Text.ToUpper.Contains("CRÉDITO") Or cbCondicionesPago.Text.ToUpper.Contains("APARTADO") Then ' si es de credito
                ' Position 19 of the customer array holds the credit days; the value goes through
                ' Double first, so text such as "30.0" still converts.
                Dim diasCredito As Integer = CInt(CDbl(arrDatosCliente(19)))
                Dim diasVencidos As Integer
                ' A failed query stops the sale: it must not pass as a customer with no overdue days.
                Try
                    diasVencidos = Me.fnDiasVencidos(arrDatosCliente(0))
                Catch ex As Exception
                    ClassDatos.datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
                    Exit Function
                End Try
                ' Zero credit days skip the overdue test. Example: 30 credit days and 45 overdue
                ' days give -15, so the sale stops and returns False before anything is saved.
                If diasCredito <> 0 Then 'valida si el cliente tiene días de credito
                    If diasCredito - diasVencidos < 0 Then ' valida si tiene el credito Vencido
                        ClassDatos.datos.ShowErrorMessage("Cliente con saldo vencido por más de " & vbNewLine & diasCredito & " días " & vbNewLine, DatosEmpresa.Nombre)
                        Exit Function
                    End If
                End If
            End If
            If cbCondicionesPago.Text.ToUpper.Contains("CREDITO") Or cbCondicionesPago.Text.ToUpper.Contains("CRÉDITO") Or cbCondicionesPago.Text.ToUpper.Contains("APARTADO") Then ' si es de credito
                ' Position 22 of the customer array is the credit limit, and zero means no limit
                ' is enforced.
                Dim limiteCredito As Double = CDbl(arrDatosCliente(22))
                Dim saldoCliente As Double = 0
                saldoCliente = fnSaldoCliente(arrDatosCliente(0))
                If limiteCredito <> 0 Then 'Valida Limite de Credito
                    Dim cantidadRecibida As Double = CDbl(txtTotal.Text.Replace("$", "").Replace(",", ""))
                    ' The current balance plus this ticket total must not exceed the limit; e.g. a
                    ' balance of 9,500 plus a total of 600 makes 10,100 against a 10,000 limit, so
                    ' the sale is refused.
                    If saldoCliente + cantidadRecibida > limiteCredito Then
                        ClassDatos.datos.ShowErrorMessage("Monto de la factura excede Límite de crédito." & vbNewLine & "Límte de crédito= " & Format(limiteCredito, "c") & vbNewLine & "Saldo= " & Format(saldoCliente, "c"), DatosEmpresa.Nombre)
                        Exit Function
                    End If
                End If
            End If

            Dim vRutaAnioMes, VRutaArchivo As String
            ' The date part of the path is taken from txtFecha before that box is replaced by the
            ' server date below.
            vRutaAnioMes = fnMesActual(txtFecha.Text)
            TipoComprobante33 = fnGetTipoComprobante33(TipoComprobante)
            ' The path joins the files root, the date folder, the document type, the company RFC,
            ' then series and folio. For example, type "TICKET", series "A" and folio "15" end in
            ' "TICKET_<RFC>_A15.xml". It is stored with the ticket as @RutaXML.
            VRutaArchivo = RutaArchivos & vRutaAnioMes & cbTipoDocumento.Text & "_" & DatosEmpresa.RFC & "_" & txtSerie.Text & txtFolio.Text & ".xml"
            txtRutaXML.Text = VRutaArchivo
            Using cn As New SqlClient.SqlConnection(StringConection)

                cn.Open()
                Using cm As SqlClient.SqlCommand = cn.CreateCommand

                    Dim vSQL1, vSQL2, vSQL3, vSQL4, vSQL5 As String
                    vSQL1 = ""
                    vSQL5 = ""
                    vSQL2 = ""
                    vSQL3 = ""
                    vSQL4 = ""
                    Dim mTransaction As SqlClient.SqlTransaction
                    ' Every statement below runs on this one transaction through the same command
                    ' object, so header, detail, stock and till rows are committed together at the
                    ' end.
                    mTransaction = cn.BeginTransaction(System.Data.IsolationLevel.ReadUncommitted)
                    cm.Connection = cn
                    cm.Transaction = mTransaction
                    Dim resultado As Integer = 0

                    ' Dates come from the database server, not the local clock, just before the
                    ' insert; txtFechaSat keeps that moment in the "yyyy-MM-ddTHH:mm:ss" layout.
                    txtFecha.Text = fnFechaServidor()
                    txtFechaSat.Text = Format(fnFechaServidor(), "yyyy-MM-ddTHH:mm:ss")
                    With cm
                        .CommandType = CommandType.StoredProcedure
                        ' A timeout of zero lets the procedure run without a time limit.
                        .CommandTimeout = 0
                        .CommandText = "SPInsertTicket"

                        .Parameters.AddWithValue("@idEmpresa", DatosEmpresa.idEmpresa)
                        .Parameters.AddWithValue("@idTipoDocumento", cbTipoDocumento.SelectedValue)
                        .Parameters.AddWithValue("@idCliente", arrDatosCliente(0))
                        ' With no payment entries the header falls back to "01", "PUE" and
                        ' condition 0.
                        If PagoTicket.Length > 0 Then
                            .Parameters.AddWithValue("@idFormaPago", PagoTicket(LBound(PagoTicket)).idFormaPago)
                            .Parameters.AddWithValue("@idMetodoPago", PagoTicket(LBound(PagoTicket)).idMetodoPago)
                            .Parameters.AddWithValue("@idCondicionesPago", PagoTicket(LBound(PagoTicket)).idCondicionesPago)
                        Else
                            .Parameters.AddWithValue("@idFormaPago", "01")
                            .Parameters.AddWithValue("@idMetodoPago", "PUE")
                            .Parameters.AddWithValue("@idCondicionesPago", 0)

                        End If

                        .Parameters.AddWithValue("@Serie", txtSerie.Text)
                        .Parameters.AddWithValue("@Fecha", FechaISO(txtFecha.Text))
                        .Parameters.AddWithValue("@FechaSAT", txtFechaSat.Text)
                        .Parameters.AddWithValue("@SerieCertificado", DatosEmpresaCertificado.Serie)
                        .Parameters.AddWithValue("@Certificado", DatosEmpresaCertificado.Certificado)

                        .Parameters.AddWithValue("@PorcentajeDescuento", txtDescuento.Text)
                        .Parameters.AddWithValue("@SubTotalAntesDescuento", txtSubTotalSinDesc.Text.Replace("$", "").Replace(",", ""))
                        .Parameters.AddWithValue("@ImporteDescuento", txtTotalDescuento.Text.Replace("$", "").Replace(",", ""))
                        .Parameters.AddWithValue("@SubTotalConDescuento", txtSubTotalConDesc.Text.Replace("$", "").Replace(",", ""))
                        .Parameters.AddWithValue("@ImporteIVA", txtTotalIVA.Text.Replace("$", "").Replace(",", ""))
                        .Parameters.AddWithValue("@Total", txtTotal.Text.Replace("$", "").Replace(",", ""))
                        .Parameters.AddWithValue("@DatosEnvio", txtDatosEnvio.Text)
                        .Parameters.AddWithValue("@TotalLetras", lblCantidadLetras.Text)
                        .Parameters.AddWithValue("@ImporteIEPS", txtTotalIEPS.Text.Replace("$", "").Replace(",", ""))
                        .Parameters.AddWithValue("@idMoneda", cbMoneda.SelectedValue())
                        .Parameters.AddWithValue("@TipoCambio", txtTipoCambio.Text.Replace("$", "").Replace(",", ""))

                        .Parameters.AddWithValue("@idUsuario", idUsuario)
                        .Parameters.AddWithValue("@LlavePrivada", DatosEmpresaCertificado.LlavePrivada)
                        .Parameters.AddWithValue("@RutaCertificado", DatosEmpresaCertificado.RutaCertificado)
                        .Parameters.AddWithValue("@idPAC", 3)
                        .Parameters.AddWithValue("@idNotaVenta", 0)
                        .Parameters.AddWithValue("@idVendedor", cbComisionista.SelectedValue)
                        .Parameters.AddWithValue("@usoCFDi", "")
                        .Parameters.AddWithValue("@TipoRelacion", "0")
                        .Parameters.AddWithValue("@TipoComprobante", TipoComprobante33)
                        .Parameters.AddWithValue("@ObservacionesReceta", ObservacionesReceta)
                        .Parameters.AddWithValue("@RutaXML", txtRutaXML.Text)
                        .Parameters.AddWithValue("@idDevolucion", Me.vidDevolucion)
                        ' The two auto-invoice parameters are sent only when that setting is "1";
                        ' otherwise the procedure is called without them.
                        If ContaConfiguracion.AutoFactura = "1" Then
                            .Parameters.AddWithValue("@AutoFactura", 0)
                            .Parameters.AddWithValue("@FolioAutoFactura", CrearFolioAutoFactura)
                        End If

                        ' The new ticket id returns through this output parameter and feeds every
                        ' later step: detail rows, series statements, quote and order links,
                        ' prescriptions and till rows.
                        Dim pidFactura As New SqlClient.SqlParameter("@idFactura", SqlDbType.Int)
                        pidFactura.Direction = System.Data.ParameterDirection.Output
                        cm.Parameters.Add(pidFactura)
                        cm.ExecuteNonQuery()
                        ' The output value is turned into text and then implicitly into the
                        ' Integer vidFactura.
                        vidFactura = cm.Parameters("@idFactura").Value.ToString
                        Me.txtidFactura.Text = vidFactura
                    End With
                    '--------------------------- Actualiza Existencias--------------------------------------'
                    Dim factorExistencia As Integer = 0
                    ' A sale ("ingreso") passes -1 so stock goes down; any other type, such as a
                    ' return, passes 1 and puts stock back.
                    If TipoComprobante = "ingreso" Then
                        factorExistencia = -1
                    Else
                        factorExistencia = 1
                    End If
                    Dim identificador As String

                    ''=================================Registra Detalles ====================================''

                    For i As Integer = 0 To dgDetalle.Rows.Count - 1

                        ' Each cell is read into a local; the factor columns are later tested
                        ' against an empty string.
                        Dim vidProducto As Integer = dgDetalle.Rows(i).Cells("clidProducto").Value
                        identificador = dgDetalle.Rows(i).Cells("clIdentificador").Value
                        Dim producto As String = dgDetalle.Rows(i).Cells("clProducto").Value
                        Dim cantidad1 As String = dgDetalle.Rows(i).Cells("clCantidad").Value
                        Dim precioInicial As String = dgDetalle.Rows(i).Cells("clPrecioInicial").Value
                        Dim precioFinal As String = dgDetalle.Rows(i).Cells("clPrecioFinal").Value
                        Dim SubTotalSinDesc As String = dgDetalle.Rows(i).Cells("clSubTotalSinDesc").Value
                        Dim PorDesc As String = dgDetalle.Rows(i).Cells("clPorcentajeDescuento").Value
                        Dim descuento As String = dgDetalle.Rows(i).Cells("clDescuento").Value
                        Dim subtotalConDesc As String = dgDetalle.Rows(i).Cells("clSubTotalConDesc").Value
                        Dim IVA As String = dgDetalle.Rows(i).Cells("clIVA").Value
                        Dim ieps As String = dgDetalle.Rows(i).Cells("clIEPS").Value
                        Dim Total As String = dgDetalle.Rows(i).Cells("clTotal").Value
                        Dim observa As String = dgDetalle.Rows(i).Cells("clObservaciones").Value
                        Dim idProductoSeries As String = dgDetalle.Rows(i).Cells("clidProductoSeries").Value
                        Dim idProductoLotes As String = dgDetalle.Rows(i).Cells("clidProductoLotes").Value
                        Dim idProductoTallas As String = dgDetalle.Rows(i).Cells("clidProductoTallas").Value
                        Dim PorcientoIEPS As String = dgDetalle.Rows(i).Cells("clPorcientoIEPS").Value
                        Dim PorcientoIVA As String = dgDetalle.Rows(i).Cells("clPorcientoIVA").Value
                        Dim Tara As String = dgDetalle.Rows(i).Cells("clTara").Value
                        Dim Exento As String = dgDetalle.Rows(i).Cells("clExento").Value
                        Dim esPaquete As String = dgDetalle.Rows(i).Cells("clesPaquete").Value
                        Dim FactorExistenciaDet As String = dgDetalle.Rows(i).Cells("clFactorExistencia").Value
                        Dim vPlacas As String = dgDetalle.Rows(i).Cells("clPlacas").Value
                        Dim vHolograma As String = dgDetalle.Rows(i).Cells("clHolograma").Value
                        Dim Factor As String = dgDetalle.Rows(i).Cells("clFactorExistencia").Value
                        ' Both factors come from the same clFactorExistencia column and default to
                        ' "1" when blank.
                        If FactorExistenciaDet = "" Then
                            FactorExistenciaDet = "1"
                        End If
                        If Factor = "" Then ' este factor para productos con unidades, 12 latas un paquete. factor existencia = 12
                            Factor = "1"
                        End If
                        ' Example: 2 packages with a factor of 12 move 24 units of stock.
                        Dim cantidadAjustada As Double = cantidad1
                        cantidadAjustada = cantidadAjustada * Factor
                        cm.CommandType = CommandType.Text
                        ' Product id, adjusted quantity and sign are joined into the EXEC text.
                        ' This update must run before the select below so that ExistenciaFinal
                        ' reflects this line.
                        cm.CommandText = "EXEC SPActualizaExistenciasPuntoVenta  " & vidProducto & "," & cantidadAjustada.ToString & "," & factorExistencia & ";"
                        cm.ExecuteNonQuery()

                        Dim ExistenciaFinal As Double = 0
                        cm.CommandText = "Select isnull(Existencia,0) as Existencia from Productos   with (NOLOCK) Where idProducto =  " & vidProducto.ToString
                        ' Stored in the detail row as the stock after this line, so two rows of
                        ' the same product record successive balances.
                        ExistenciaFinal = cm.ExecuteScalar

                        With cm
                            .CommandText = "INSERT INTO FacturasDetalle WITH (ROWLOCK) " &
"(idFactura,idProducto,IdentificadorProducto,DescripcionProducto,Cantidad,PrecioInicial,PrecioFinal," &
"PorcentajeDescuento,DescuentoDetalle,ImporteIVA,IEPS,  " &
"SubTotalSinDescuentoDetalle," &
"SubTotalConDescuentoDetalle, " &
"TotalDetalle, " &
"Observaciones, " &
"ExistenciaFinal, idProductoSeries, idProductoLotes,idProductoTallas, PorcientoIEPS, PorcientoIVA, tara, Exento, esPaquete, FactorExistencia, Placas, FolioHolograma) " &
"VALUES (" & vidFactura & "," & vidProducto & ",@IdentificadorProducto,@DescripcionProducto,@Cantidad,@PrecioInicial,@PrecioFinal,@PorcentajeDescuento,@DescuentoDetalle,@ImporteIVA,@IEPS," &
"@SubTotalSinDescuentoDetalle,@SubTotalConDescuentoDetalle,@TotalDetalle,@Observaciones," & ExistenciaFinal & ",@idProductoSeries,@idProductoLotes,@idProductoTallas," &
"@PorcientoIEPS,@PorcientoIVA,@Tara,@Exento,@esPaquete,@FactorExistencia," &
"@Placas,@FolioHolograma);"

                            ' Clear drops the parameters still on the shared command, the header
                            ' procedure's on the first row and the previous row's after that,
                            ' before this row's names are added.
                            .Parameters.Clear()
                            ' If(x, "") turns a Nothing cell into an empty string for text
                            ' columns, and amounts are stripped of commas and "$" before being
                            ' sent.
                            .Parameters.AddWithValue("@IdentificadorProducto", If(identificador, ""))
                            .Parameters.AddWithValue("@DescripcionProducto", If(producto, ""))
                            .Parameters.AddWithValue("@Cantidad", cantidad1.Replace(",", ""))
                            .Parameters.AddWithValue("@PrecioInicial", precioInicial.Replace(",", "").Replace("$", ""))
                            .Parameters.AddWithValue("@PrecioFinal", precioFinal.Replace(",", "").Replace("$", ""))
                            .Parameters.AddWithValue("@PorcentajeDescuento", PorDesc.Replace(",", ""))
                            .Parameters.AddWithValue("@DescuentoDetalle", descuento.Replace(",", ""))
                            .Parameters.AddWithValue("@ImporteIVA", IVA.Replace(",", "").Replace("$", ""))
                            .Parameters.AddWithValue("@IEPS", ieps.Replace(",", "").Replace("$", ""))
                            .Parameters.AddWithValue("@SubTotalSinDescuentoDetalle", SubTotalSinDesc.Replace(",", "").Replace("$", ""))
                            .Parameters.AddWithValue("@SubTotalConDescuentoDetalle", subtotalConDesc.Replace(",", "").Replace("$", ""))
                            .Parameters.AddWithValue("@TotalDetalle", Total.Replace(",", "").Replace("$", ""))
                            .Parameters.AddWithValue("@Observaciones", If(observa, ""))
                            .Parameters.AddWithValue("@idProductoSeries", If(idProductoSeries, ""))
                            .Parameters.AddWithValue("@idProductoLotes", If(idProductoLotes, ""))
                            .Parameters.AddWithValue("@idProductoTallas", If(idProductoTallas, ""))
                            .Parameters.AddWithValue("@PorcientoIEPS", PorcientoIEPS)
                            .Parameters.AddWithValue("@PorcientoIVA", PorcientoIVA)
                            .Parameters.AddWithValue("@Tara", Tara)
                            .Parameters.AddWithValue("@Exento", Exento)
                            .Parameters.AddWithValue("@esPaquete", esPaquete)
                            .Parameters.AddWithValue("@FactorExistencia", FactorExistenciaDet)
                            .Parameters.AddWithValue("@Placas", If(vPlacas, ""))
                            .Parameters.AddWithValue("@FolioHolograma", vHolograma)
                            .ExecuteNonQuery()

                        End With

                    Next

                    Try

                        ' InactivarSeries needs the new ticket id. It and the lot and size helpers
                        ' return lists of SQL statements, run in order inside the same
                        ' transaction.
                        Dim TmpSQL = InactivarSeries(vidFactura)
                        cm.CommandType = CommandType.Text
                        For Each SQL1 In TmpSQL
                            vSQL1 = SQL1.ToString
                            cm.CommandText = vSQL1.ToString
                            cm.ExecuteNonQuery()
                        Next

                        ' The same sign rule as the per-row stock update, passed on to the lot and
                        ' size helpers.
                        Dim tmpFactorExistencia As Integer = 0
                        If TipoComprobante = "ingreso" Then
                            tmpFactorExistencia = -1
                        Else
                            tmpFactorExistencia = 1
                        End If
                        ' Lot statements run before size statements, and both finish before quotes
                        ' and orders are linked.
                        Dim TmpSQL2 As ArrayList = ActualizaExistenciaLotes(tmpFactorExistencia)
                        cm.CommandType = CommandType.Text
                        For Each SQL2 In TmpSQL2
                            vSQL2 = SQL2.ToString
                            cm.CommandText = vSQL2.ToString
                            cm.ExecuteNonQuery()
                        Next
                        Dim TmpSQL3 As ArrayList = ActualizaExistenciaTallas(tmpFactorExistencia)
                        cm.CommandType = CommandType.Text
                        For Each SQL3 In TmpSQL3
                            vSQL3 = SQL3.ToString
                            cm.CommandText = vSQL3.ToString
                            cm.ExecuteNonQuery()
                        Next


                        'termina inserta detalles
                        '------Aqui le colocamos un update a la tabla cotizaciones Con el id de la factura
                        If vidCotiz <> "0" Then
                            ' The id list carries a trailing comma before the closing parenthesis,
                            ' which is removed, e.g. "(5,7,)" becomes "(5,7)".
                            cm.CommandText = "Update Cotizaciones WITH (ROWLOCK) Set idFactura = " & Me.txtidFactura.Text & " Where idEmpresa = " & DatosEmpresa.idEmpresa & "  and idCotizacion in " & vidCotizacionesFacturar.Replace(",)", ")")
                            cm.ExecuteNonQuery()
                            'INSERT INTO Cobros 
                            cm.CommandText = "insert into Cobros WITH (ROWLOCK) SELECT " & Me.txtidFactura.Text & " ,0,idBanco,Fecha,Cantidad,NumeroDocumento, idUsuario, Observaciones, idBancoOrigen, FechaCaptura, 0, 0, 0, '',0,idFormaPago,0,0   FROM Anticipos Where idCotizacion in " & vidCotizacionesFacturar.Replace(",)", ")")
                            ' Advance payments recorded against those quotes are copied into
                            ' Cobros under the new ticket id.
                            cm.ExecuteNonQuery()
                        End If
                        If vidPedido <> "0" Then
                            cm.CommandText = "Update PedidosCliente WITH (ROWLOCK) Set idFactura = " & Me.txtidFactura.Text & " Where idEmpresa = " & DatosEmpresa.idEmpresa & "  and idPedidoCliente in " & vidPedidosFacturar.Replace(",)", ")")
                            cm.ExecuteNonQuery()
                            ' When orders have a validity period, products reserved for the billed
                            ' orders are released by setting Activo to 0.
                            If CInt(ModuleGenerales.ContaConfiguracion.DiasVigenciaPedido) > 0 Then ' Bloqueo de producto
                                cm.CommandText = "Update ProductoBloqueado WITH (ROWLOCK) Set Activo=0 " & " where idPedidoCliente in " & vidPedidosFacturar.Replace(",)", ")")
                                cm.ExecuteNonQuery()
                            End If
                        End If

                        ' for receta doctor
                        For r As Integer = 0 To dgDetalle.Rows.Count - 1
                            Dim vidProducto As Integer = dgDetalle.Rows(r).Cells("clidProducto").Value
                            Dim cantidad1 As String = dgDetalle.Rows(r).Cells("clCantidad").Value
                            Dim iddoctor As String = dgDetalle.Rows(r).Cells("clidDoctor").Value
                            Dim NumeroReceta As String = dgDetalle.Rows(r).Cells("clReceta").Value
                            ' Only rows with a doctor id get a prescription record. The parameters
                            ' are cleared first because the command still holds the detail
                            ' insert's.
                            If iddoctor <> "" Then
                                cm.CommandText = "INSERT INTO FacturasDetalleReceta WITH (ROWLOCK) (idFactura, idProducto,idDoctor, NumeroReceta, Cantidad) VALUES  (@idFacturaReceta,@idProducto, @idDoctor, @NumeroReceta, @Cantidad) "

                                cm.Parameters.Clear()
                                cm.Parameters.AddWithValue("@idFacturaReceta", vidFactura)
                                cm.Parameters.AddWithValue("@idProducto", vidProducto)
                                cm.Parameters.AddWithValue("@idDoctor", iddoctor)
                                cm.Parameters.AddWithValue("@NumeroReceta", NumeroReceta)
                                cm.Parameters.AddWithValue("@Cantidad", cantidad1)
                                cm.ExecuteNonQuery()
                            End If
                        Next
                        ' In gym mode the customer's next payment date is updated. This is skipped
                        ' when the box holds only its separators "/  /".
                        If ContaConfiguracion.GYM = "1" And txtFechaProximoPago.Text.Trim <> "/  /" Then
                            cm.Parameters.Clear()
                            cm.CommandType = CommandType.Text
                            cm.CommandText = "Update Cliente WITH (ROWLOCK) Set FechaProximoPago = @Fecha Where idCliente = @idCli"
                            cm.Parameters.AddWithValue("@idCli", arrDatosCliente(0))
                            cm.Parameters.AddWithValue("@Fecha", FechaISO(txtFechaProximoPago.Text))
                            cm.ExecuteNonQuery()
                        End If
                        ' One till row is inserted per payment entry, each linked to the new
                        ' ticket.
                        vSQL4 = "INSERT INTO OperacionCaja WITH (ROWLOCK) (idEmpresa,NotaVenta  ,Operacion  ,Fecha ,Importe ,Multiplicador , idUsuario, idFactura, Recibido, Cambio, idFormaPago, idMetodoPago, idCondicionesPago, Moneda, RecibidoUSD, TipoCambio)" &
" VALUES  (@idEmpresa,@NotaVenta,@Operacion, @FechaCaja,@Importe,@Multiplicador,@idUsuarioCaja, @idFacturaTicket, @Recibido, @Cambio, @idFormaPago1, @idMetodoPago1, @idCondicionesPago1, @Moneda, @recibidoUSD, @TipoCambio) "

                        Dim Referencia = ""
                        ' PagoTicket is walked from its lower to its upper bound, in the order it
                        ' holds the payments.
                        For vPagos As Integer = LBound(PagoTicket) To UBound(PagoTicket)
                            ' The reference is "Ref: " plus the payment's note number when it has
                            ' one, otherwise "DEVOLUCION" for returns or "TICKET".
                            If PagoTicket(vPagos).NotaVenta = "" Then
                                If TipoComprobante = "egreso" Then
                                    Referencia = "DEVOLUCION"
                                Else
                                    Referencia = "TICKET"
                                End If
                            Else
                                Referencia = "Ref: " & PagoTicket(vPagos).NotaVenta
                            End If
                            cm.Parameters.Clear()
                            cm.CommandType = CommandType.Text
                            cm.CommandText = vSQL4
                            cm.Parameters.AddWithValue("@idEmpresa", DatosEmpresa.idEmpresa)
                            cm.Parameters.AddWithValue("@NotaVenta", Referencia)
                            Dim Operacion As String = "Cobro en caja"
                            If TipoComprobante = "egreso" Then
                                Operacion = "Devolución en caja"
                            End If
                            ' Returns keep the till's label too: the cash cut reads "Cobro en caja" and
                            ' the -1 multiplier below takes them out.
                            cm.Parameters.AddWithValue("@Operacion", "Cobro en caja")
                            ' FechaCaja is read from the server again here, so it can differ
                            ' slightly from the ticket date.
                            cm.Parameters.AddWithValue("@FechaCaja", FechaISOconHora(Format(fnFechaServidor(), "dd/MM/yyyyTHH:mm:ss")))
                            ' Each row carries the whole ticket total as Importe, while Recibido
                            ' holds what that payment supplied.
                            cm.Parameters.AddWithValue("@Importe", txtTotal.Text.Replace("$", "").Replace(",", ""))
                            Dim Multiplicador As Integer = 1
                            ' Returns store -1 so that totals built with this multiplier subtract
                            ' them.
                            If TipoComprobante = "egreso" Then
                                Multiplicador = -1
                            End If
                            cm.Parameters.AddWithValue("@Multiplicador", Multiplicador)
                            cm.Parameters.AddWithValue("@idUsuarioCaja", idUsuario)
                            cm.Parameters.AddWithValue("@idFacturaTicket", vidFactura)
                            cm.Parameters.AddWithValue("@Recibido", PagoTicket(vPagos).Recibido)
                            ' Change is recorded only on the last payment; e.g. cash 500 then card
                            ' 300 with change 20 store 0 on the first row and 20 on the last.
                            If vPagos = UBound(PagoTicket) Then
                                cm.Parameters.AddWithValue("@Cambio", PagoTicket(vPagos).Cambio)
                            Else
                                cm.Parameters.AddWithValue("@Cambio", 0)
                            End If
                            cm.Parameters.AddWithValue("@idFormaPago1", PagoTicket(vPagos).idFormaPago)
                            cm.Parameters.AddWithValue("@idMetodoPago1", PagoTicket(vPagos).idMetodoPago)
                            cm.Parameters.AddWithValue("@idCondicionesPago1", PagoTicket(vPagos).idCondicionesPago)
                            cm.Parameters.AddWithValue("@Moneda", PagoTicket(vPagos).Moneda)
                            cm.Parameters.AddWithValue("@recibidoUSD", PagoTicket(vPagos).RecibidoUSD)
                            cm.Parameters.AddWithValue("@TipoCambio", PagoTicket(vPagos).TipoCambio)

                            cm.ExecuteNonQuery()
                        Next
                        ' The commit comes only after every till row. An exception raised inside
                        ' this Try before it reaches the catch, which rolls the work back.
                        mTransaction.Commit()

                        ' Printing runs after the commit and is skipped when vSoloGuardar is set.
                        If vSoloGuardar = False Then
                            ImprimirTicket()

                            If ContaConfiguracion.ImprimirSurtido = "1" Then
                                If MessageBox.Show("¿Imprimir surtido?", "Surtido.", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                                    ImprimirSurtido()
                                End If
                            End If
                            ' ImprimirSagitario runs only for one fixed company RFC.
                            If DatosEmpresa.RFC = "ABCD900101XY1" Then
                                ImprimirSagitario()
                            End If
                        End If
                        vGuardar = True
                    Catch ex As Exception
                        MessageBox.Show(ex.Message)
                        ' After Commit the transaction's Connection is Nothing, so a failure while
                        ' printing skips the rollback; the saved ticket stays, but the function
                        ' still returns False.
                        If mTransaction.Connection IsNot Nothing Then
                            mTransaction.Rollback()
                        End If
                        vGuardar = False
                    Finally
                        ' Closing here covers the error path as well; the surrounding Using
                        ' disposes the connection afterwards.
                        If cn.State = ConnectionState.Open Then
                            cn.Close()
                        End If

                    End Try
                End Using

            End Using
        End If
        ' vGuardar becomes True only after printing. The Exit Function paths above return the
        ' default False.
        Return vGuardar
    End Function

End Class
