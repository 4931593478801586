' Handles the point-of-sale form's line-item work: tier pricing by quantity, loading a chosen
' presentation, spreading a percentage discount over all captured rows with taxes recomputed,
' swapping a row for a similar product, and checking hologram folios in the database. Handlers
' share form-level state instead of parameters: arrDatosProducto holds the current product by
' numeric slot, and vTienePresentacion holds the chosen presentation's product id. Flags such as
' idProductoSimilar and vAutorizadoPuntoVenta are read once a modal dialog closes and set to their
' idle value around it. Row amounts go into dgDetalle cells, and ActualizaTotal then refreshes the
' totals.
Imports System.Data.SqlClient
Imports System.Drawing.Image
Imports System.IO
Imports System.Xml.Serialization
Imports System.Font
Imports System.Drawing.Printing
Imports System.IO.Stream
Imports Telerik.WinControls
Imports ClassDatos.datos
Imports System.Drawing
Imports Microsoft.Office.Interop

Partial Public Class frmPuntodeVenta


    ''' <summary>
    ''' Looks up the product and asks fndameidPrecioPromocion which price tier applies to the
    ''' quantity. It then maps that tier to a slot of the product array: tier 0 reads slot 4, tier 1
    ''' reads slot 8, tiers 2 to 4 read slots 13 to 15, and tiers 5 to 19 read slots 29 to 43. Any
    ''' other tier leaves the price at 0. The result is both written to txtPrecio and returned as
    ''' text.
    ''' </summary>
    Private Function fnDamePrecioPromocion(idProd As String, cant As String) As String
        Dim meArrProducto(60) As String
        Dim precio As Double
        Dim idprecio As Integer
        Dim subT As Double
        Dim iva As Double
        Dim ieps As Double

        meArrProducto = fnDatosProducto(idProd)
        idprecio = fndameidPrecioPromocion(idProd, cant)

        precio = 0
        If idprecio = 0 Then
            precio = meArrProducto(4)
        ElseIf (idprecio = 1) Then
            precio = meArrProducto(8)
        ElseIf (idprecio = 2) Then
            precio = meArrProducto(13)
        ElseIf (idprecio = 3) Then
            precio = meArrProducto(14)
        ElseIf (idprecio = 4) Then
            precio = meArrProducto(15)
        ElseIf (idprecio = 5) Then
            precio = meArrProducto(29)
        ElseIf (idprecio = 6) Then
            precio = meArrProducto(30)
        ElseIf (idprecio = 7) Then
            precio = meArrProducto(31)
        ElseIf (idprecio = 8) Then
            precio = meArrProducto(32)
        ElseIf (idprecio = 9) Then
            precio = meArrProducto(33)
        ElseIf (idprecio = 10) Then
            precio = meArrProducto(34)
        ElseIf (idprecio = 11) Then
            precio = meArrProducto(35)
        ElseIf (idprecio = 12) Then
            precio = meArrProducto(36)
        ElseIf (idprecio = 13) Then
            precio = meArrProducto(37)
        ElseIf (idprecio = 14) Then
            precio = meArrProducto(38)
        ElseIf (idprecio = 15) Then
            precio = meArrProducto(39)
        ElseIf (idprecio = 16) Then
            precio = meArrProducto(40)
        ElseIf (idprecio = 17) Then
            precio = meArrProducto(41)
        ElseIf (idprecio = 18) Then
            precio = meArrProducto(42)
        ElseIf (idprecio = 19) Then
            precio = meArrProducto(43)
        End If
        ' The company IVA counts only when slot 11 is 1 or more. With a company IVA of 16 and slot
        ' 11 equal to 1 the rate is 0.16, and with slot 11 equal to 0 the rate is 0.
        iva = DatosEmpresaImpuestos.IVA * CInt(meArrProducto(11)) / 100
        ' Despite its name, this holds the price multiplied by the IVA rate, not an IEPS amount.
        ieps = precio * iva
        subT = CDbl(meArrProducto(10)) + CDbl(meArrProducto(10)) * iva
        ' Tax is added only for tiers other than 0. Example: a price of 100, a rate of 0.16 and
        ' slot 10 equal to 10 give ieps 16 and subT 11.6, so the shown price becomes 127.6.
        If ContaConfiguracion.MostrarPreciosConImpuestos = "1" And idprecio <> 0 Then
            precio = Math.Round(precio + ieps + subT, 2)
        End If

        txtPrecio.Text = CStr(precio)
        Return (CStr(precio))
    End Function


    ''' <summary>
    ''' Reprices only when the product has a value in slot 45 or a presentation was chosen. The
    ''' presentation's product id takes precedence over the base product id in slot 0. The quantity
    ''' is then reformatted with the configured decimal pattern, and an empty box becomes "0".
    ''' </summary>
    Private Sub txtCantidad_Leave(sender As Object, e As System.EventArgs) Handles txtCantidad.Leave
        Dim idProd As Integer
        If txtCantidad.Text <> "" Then
            ' The outer test guards the numeric comparison in the inner one. Slot 45 is compared
            ' with 0 only once it is known to be non-empty, unless a presentation is set, in which
            ' case OrElse stops before reaching it.
            If arrDatosProducto(45) <> "" Or vTienePresentacion <> 0 Then
                If (vTienePresentacion <> 0) OrElse (arrDatosProducto(45) > 0) Then
                    idProd = arrDatosProducto(0)
                    If vTienePresentacion <> 0 Then
                        idProd = vTienePresentacion
                    End If
                    txtPrecio.Text = fnDamePrecioPromocion(idProd, txtCantidad.Text)
                End If
            End If
            txtCantidad.Text = Format(CDbl(txtCantidad.Text), CantidadCerosParaFormatCantidad)
        Else
            txtCantidad.Text = "0"
        End If
        ' Leaving the quantity box always stops Timer1, whether or not a price was recalculated.
        Timer1.Enabled = False
    End Sub
    ''' <summary>
    ''' Copies the selected presentation row into the current product array, so the array then
    ''' carries the presentation's price, description, unit and stock factor. The child product id
    ''' goes into vTienePresentacion for later repricing. MostrarPreciosConImpuestos decides whether
    ''' the price with or without taxes is taken. The grid is hidden on leave even when nothing was
    ''' selected.
    ''' </summary>
    Private Sub dgProductoPresentacion_Leave(sender As Object, e As EventArgs) Handles dgProductoPresentacion.Leave
        Dim NumFilaPresentacion As Integer
        If Me.dgProductoPresentacion.RowCount > 0 Then
            If dgProductoPresentacion.SelectedCells.Count > 0 Then
                NumFilaPresentacion = dgProductoPresentacion.SelectedCells(0).RowIndex
                If NumFilaPresentacion >= 0 Then
                    If ContaConfiguracion.MostrarPreciosConImpuestos = "1" Then
                        arrDatosProducto(4) = dgProductoPresentacion.Rows(NumFilaPresentacion).Cells("PrecioConImpuestos").Value
                    Else
                        arrDatosProducto(4) = dgProductoPresentacion.Rows(NumFilaPresentacion).Cells("PrecioSinImpuestos").Value
                    End If
                    vTienePresentacion = dgProductoPresentacion.Rows(NumFilaPresentacion).Cells("idProductoHijo").Value
                    arrDatosProducto(3) = dgProductoPresentacion.Rows(NumFilaPresentacion).Cells("Descripcion").Value
                    arrDatosProducto(6) = dgProductoPresentacion.Rows(NumFilaPresentacion).Cells("idUnidadMedida").Value
                    arrDatosProducto(7) = dgProductoPresentacion.Rows(NumFilaPresentacion).Cells("UnidadMedida").Value
                    arrDatosProducto(47) = dgProductoPresentacion.Rows(NumFilaPresentacion).Cells("FactorExistencia").Value
                    txtPrecio.Text = arrDatosProducto(4)
                End If
            End If
        End If
        dgProductoPresentacion.Visible = False
    End Sub

    ''' <summary>
    ''' Hides and undocks the invoice report viewer, along with this button.
    ''' </summary>
    Private Sub btnCerrar_Click(sender As System.Object, e As System.EventArgs) Handles btnCerrar.Click
        crFactura.Visible = False
        crFactura.Dock = DockStyle.None
        btnCerrar.Visible = False
    End Sub
    ''' <summary>
    ''' Reads the product's image column as a byte array. When the column is null, the query
    ''' substitutes a one-byte value, so ExecuteScalar still returns bytes rather than DBNull. The
    ''' id is an Integer, so the concatenated SQL only ever contains digits. Returning inside the
    ''' Using blocks still disposes the command and the connection.
    ''' </summary>
    Function ExtraerImagen(ByVal pidProducto As Integer) As Byte()
        Using conne As New SqlConnection(StringConection)
            Dim qrySql As String
            qrySql = "Select isnull(Imagen,(0x01)) From Productos  with (NOLOCK) Where idProducto = " & CStr(pidProducto)
            Dim elImagen As Byte()

            Using scomd As New SqlCommand(qrySql, conne)
                conne.Open()
                elImagen = scomd.ExecuteScalar
                conne.Close()
                Return elImagen
            End Using
        End Using
    End Function

    ''' <summary>
    ''' Clicking a data cell in clComplementoPedimento makes the whole sender grid editable. Header
    ''' clicks, which have a RowIndex of -1, are ignored. The CellLeave handler below sets the grid
    ''' back to read-only.
    ''' </summary>
    Private Sub dgDetallePercepcion_CellClick(sender As Object, e As DataGridViewCellEventArgs)
        If sender.Columns(e.ColumnIndex).Name = "clComplementoPedimento" Then
            If e.RowIndex < 0 Then
                Exit Sub
            End If
            sender.ReadOnly = False
        End If
    End Sub

    ''' <summary>
    ''' Reverses the click handler: leaving a data cell of clComplementoPedimento returns the whole
    ''' grid to read-only.
    ''' </summary>
    Private Sub dgDetallePercepcion_CellLeave(sender As Object, e As DataGridViewCellEventArgs)
        If sender.Columns(e.ColumnIndex).Name = "clComplementoPedimento" Then
            If e.RowIndex < 0 Then
                Exit Sub
            End If
            sender.ReadOnly = True
        End If
    End Sub

    ''' <summary>
    ''' Shows the image of the product on the entered row. Any failure, such as a header row index,
    ''' an empty id, or bytes that Image.FromStream cannot read, is caught and clears the picture
    ''' instead.
    ''' </summary>
    Private Sub dgDetalle_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles dgDetalle.CellEnter
        Try
            Dim row As String = e.RowIndex
            Dim column As String = dgDetalle.Rows(row).Cells("clidProducto").Value
            Using myStream As New MemoryStream(ExtraerImagen(Convert.ToInt32(column)))
                PictureBox1.Image = Drawing.Image.FromStream(myStream)
            End Using
        Catch ex As Exception
            PictureBox1.Image = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Both discount boxes pass through SoloPorcientos when focus leaves them.
    ''' </summary>
    Private Sub txtPorcentajeDescuento_Leave(sender As Object, e As EventArgs) Handles txtPorcentajeDescuento.Leave
        SoloPorcientos(sender)
    End Sub
    Private Sub txtDescuento_Leave(sender As Object, e As EventArgs) Handles txtDescuento.Leave
        SoloPorcientos(sender)
    End Sub

    ''' <summary>
    ''' A value outside 0 to 100 resets the box to "0" without touching any row. Otherwise, once the
    ''' user confirms, every row of dgDetalle is repriced with this percentage. Discount, subtotal,
    ''' IVA, IEPS and total are recomputed from the row's tax-inclusive clPrecioFinal. Focus moves
    ''' to txtIdentificador in every case.
    ''' </summary>
    Private Sub txtDescuento_Validating(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles txtDescuento.Validating
        If Val(txtDescuento.Text) < 0 Or Val(txtDescuento.Text) > 100 Then
            txtDescuento.Text = "0"
        ElseIf dgDetalle.RowCount > 0 Then
            If MessageBox.Show("¿Quiere aplicar el descuento a todos los conceptos capturados?", "Alerta.", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                For i As Integer = 0 To dgDetalle.RowCount - 1
                    Dim idProducto As Integer

                    Dim dblCantidad As Decimal
                    Dim dblPrecio As Decimal
                    Dim dblPorcientoDescuento As Decimal
                    Dim dblImporte As Decimal
                    Dim dblImporteConDescuento As Decimal
                    Dim dblTotal, vdblTara As Decimal

                    Dim decIeps As New Decimal
                    Dim decIva As New Decimal
                    Dim decTotalIva As New Decimal
                    Dim decTotalIeps As New Decimal
                    Dim decSubTotalConDesc As New Decimal
                    Dim decPorcientoIeps As New Decimal
                    Dim decPorcientoIva As New Decimal
                    Dim decPorcientoTotalImp As New Decimal
                    Dim decPrecioSinDescuento As New Decimal
                    Dim decImporteSinDescuento As New Decimal
                    Dim decDescuento As New Decimal

                    Dim strTara As String
                    Dim vIdProd As Integer

                    idProducto = dgDetalle.Rows(i).Cells("clidProducto").Value
                    dblPorcientoDescuento = CDec(CDbl(txtDescuento.Text) / 100)

                    dblCantidad = CDec(dgDetalle.Rows(i).Cells("clCantidad").Value)
                    decPrecioSinDescuento = Math.Round(CDec(dgDetalle.Rows(i).Cells("clPrecioFinal").Value), 2)
                    ' Despite its name, this is the unit price after the discount, still including
                    ' taxes.
                    decImporteSinDescuento = Math.Round(decPrecioSinDescuento - (decPrecioSinDescuento * dblPorcientoDescuento), 2)

                    decPorcientoIeps = Math.Round(CDec(dgDetalle.Rows(i).Cells("clPorcientoIEPS").Value), 6)
                    decPorcientoIva = Math.Round(CDec(dgDetalle.Rows(i).Cells("clPorcientoIVA").Value), 6)

                    decPorcientoTotalImp = Math.Round(decPorcientoIeps + decPorcientoIva, 6)
                    ' The divisor 1 + IEPS + IVA + IVA·IEPS equals (1 + IEPS)(1 + IVA). Dividing
                    ' by it strips both IEPS and the IVA compounded on IEPS, matching how
                    ' decTotalIva is built below.
                    dblPrecio = Math.Round(decPrecioSinDescuento / (1 + decPorcientoTotalImp + (decPorcientoIva * decPorcientoIeps)), 6)

                    '----------------------------------------------------PORCENTAJE DESCUENTO --------
                    dblImporte = Math.Round(dblCantidad * decPrecioSinDescuento, 6)
                    dblImporteConDescuento = Math.Round(dblCantidad * decImporteSinDescuento, 6)
                    ' Worked example: quantity 2, clPrecioFinal 116, discount 10%, IVA 0.16 and
                    ' IEPS 0. The discounted unit price is 104.4, so dblImporte is 232 and the
                    ' discounted amount is 208.8. dblTotal is 232 / 1.16 = 200, and
                    ' decSubTotalConDesc is 208.8 / 1.16 = 180.
                    dblTotal = Math.Round(dblImporte / (1 + decPorcientoTotalImp + (decPorcientoIva * decPorcientoIeps)), 2)
                    decSubTotalConDesc = dblImporteConDescuento / (1 + decPorcientoTotalImp + (decPorcientoIva * decPorcientoIeps))
                    decTotalIeps = decSubTotalConDesc * decPorcientoIeps
                    ' IVA is charged on the subtotal plus the IEPS amount. In the example IEPS is
                    ' 0 and IVA is 28.8.
                    decTotalIva = (decSubTotalConDesc * decPorcientoIva) + (decTotalIeps * decPorcientoIva)

                    ' The discount is the pre-tax difference, 200 - 180 = 20 in the example. The
                    ' row total becomes 180 + 28.8 + 0 = 208.8, summed from amounts each rounded
                    ' to cents.
                    decDescuento = dblTotal - decSubTotalConDesc
                    dblImporteConDescuento = Math.Round(decSubTotalConDesc, 2) + Math.Round(decTotalIva, 2) + Math.Round(decTotalIeps, 2)
                    strTara = dgDetalle.Rows(i).Cells("clTara").Value

                    ' The stored percentage is a fraction, so a typed 10 is stored as 0.1.
                    dgDetalle.Rows(i).Cells("clPorcentajeDescuento").Value = dblPorcientoDescuento
                    dgDetalle.Rows(i).Cells("clDescuento").Value = Math.Round(decDescuento, 2)
                    dgDetalle.Rows(i).Cells("clSubTotalConDesc").Value = Math.Round(decSubTotalConDesc, 2)
                    dgDetalle.Rows(i).Cells("clIVA").Value = Math.Round(decTotalIva, 2)
                    dgDetalle.Rows(i).Cells("clIEPS").Value = Math.Round(decTotalIeps, 2)
                    dgDetalle.Rows(i).Cells("clTotal").Value = Math.Round(dblImporteConDescuento, 2)

                    ' Totals are refreshed after each row rather than once after the loop.
                    ActualizaTotal()

                Next
            End If
        End If
        txtIdentificador.Focus()

    End Sub

    ''' <summary>
    ''' The ticket id reaches the invoice form through the shared variable. It must be set before
    ''' ShowDialog and is cleared once the modal form closes.
    ''' </summary>
    Private Sub Facturar()
        ld_idFacturaDesdePuntoVenta = txtidFactura.Text
        frmFactura33.ShowDialog()
        GC.Collect()
        ld_idFacturaDesdePuntoVenta = ""
    End Sub
    Private Sub btnCFDi_Click(sender As System.Object, e As System.EventArgs) Handles btnCFDi.Click
        ' The facturado box holds the text "True" for a ticket that is already invoiced, which
        ' blocks a second invoice.
        If txtFacturado.Text = "True" Then
            ClassDatos.datos.ShowErrorMessage("Este ticket ya está facturado", DatosEmpresa.Nombre)
            Exit Sub
        End If
        Facturar()
    End Sub

    Private Sub btnCobros_Click(sender As System.Object, e As System.EventArgs) Handles btnCobros.Click
        Dim nfrmCobros As frmCobros

        ' Opens collections for the current ticket, passing slot 3 of arrDatosCliente, the ticket
        ' id and the ticket total.
        nfrmCobros = New frmCobros(arrDatosCliente(3), txtidFactura.Text, txtTotal.Text, True)
        nfrmCobros.StartPosition = FormStartPosition.CenterScreen
        nfrmCobros.ShowDialog()
    End Sub

    Private Sub txtCantidad_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtCantidad.KeyUp
        Dim nfrmPuntodeVenta As frmPuntodeVenta
        Dim nfrmPuntodeVentaAutorizacion As frmAutorizacionPuntoVenta
        ' Ctrl+A in the quantity box opens the authorization dialog, which receives this form.
        ' vAutorizadoPuntoVenta is read after the dialog closes.
        Select Case e.KeyData
            Case Keys.Control Or Keys.A
                nfrmPuntodeVenta = New frmPuntodeVenta
                nfrmPuntodeVenta = Me
                nfrmPuntodeVentaAutorizacion = New frmAutorizacionPuntoVenta(nfrmPuntodeVenta)
                nfrmPuntodeVentaAutorizacion.StartPosition = FormStartPosition.CenterScreen
                nfrmPuntodeVentaAutorizacion.ShowDialog()
                ' On approval, the price box, the discount percentage and the detail grid are
                ' enabled.
                If vAutorizadoPuntoVenta Then
                    txtPrecio.Enabled = True
                    txtPorcentajeDescuento.Enabled = True
                    dgDetalle.Enabled = True
                End If
                nfrmPuntodeVentaAutorizacion = Nothing
                nfrmPuntodeVenta = Nothing
                ' The flag is cleared so the next request starts unauthorized. txtPrecio's enabled
                ' state is then reset from the user's PtoVentaPrecio setting, while the discount
                ' box and the grid keep the state the approval gave them.
                vAutorizadoPuntoVenta = False
                txtPrecio.Enabled = DatosUsuario.PtoVentaPrecio
                GC.Collect()
        End Select

    End Sub

    Private Sub btnAyuda_Click(sender As System.Object, e As System.EventArgs) Handles btnAyuda.Click
        Dim ofrmAyudaPuntoVenta As frmAyudaPuntoVenta
        ofrmAyudaPuntoVenta = New frmAyudaPuntoVenta
        ofrmAyudaPuntoVenta.StartPosition = FormStartPosition.CenterScreen
        ofrmAyudaPuntoVenta.ShowDialog()
        ' The help form is disposed explicitly after its modal session.
        ofrmAyudaPuntoVenta.Dispose()
        ofrmAyudaPuntoVenta = Nothing
        GC.Collect()
    End Sub

    Private Sub txtPlacas_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtPlacas.KeyPress
        ' Enter in the plates box submits the line as if btnAgregar were clicked.
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            btnAgregar.PerformClick()
        End If
    End Sub

    Private Sub txtFolioHolograma_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtFolioHolograma.KeyPress
        ' Keystrokes pass through SoloEnterosTextBox first, and then Enter submits the line
        ' through btnAgregar.
        Call SoloEnterosTextBox(sender, e)
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            btnAgregar.PerformClick()
        End If
    End Sub
    ''' <summary>
    ''' Returns True when the folio appears at least once in HologramasDanados. The folio is sent as
    ''' a parameter, not concatenated into the SQL.
    ''' </summary>
    Private Function fnFolioDanado(ByVal vFolio As String) As Boolean
        Using conne As New SqlConnection(StringConection)
            Dim qryStringFoliosDanados As String
            Dim vFolioDanado As Integer
            conne.Open()
            Using comm As SqlCommand = conne.CreateCommand
                qryStringFoliosDanados = ""
                comm.Connection = conne
                Try
                    comm.CommandText = "Select count(0)  from HologramasDanados with (NOLOCK)  Where FolioDanado = @Folio "
                    comm.Parameters.AddWithValue("@Folio", vFolio)
                    vFolioDanado = CInt(comm.ExecuteScalar)

                    ' An error from the query is shown and the function returns True, so the folio
                    ' is refused. A failure in Open, which runs before the Try, still propagates.
                    Return (vFolioDanado <> 0)

                Catch exc As Exception
                    ShowErrorMessage(exc.Message, DatosEmpresa.Nombre)
                    Return True
                Finally
                    If conne.State = ConnectionState.Open Then
                        conne.Close()
                    End If
                End Try
            End Using
        End Using
    End Function
    ''' <summary>
    ''' Returns True when some invoice detail line carries this hologram folio and its invoice's
    ''' Estatus is anything other than 'C'. As in fnFolioDanado, a query error is shown and counts
    ''' as a used folio.
    ''' </summary>
    Private Function fnFolioUsado(ByVal vFolio As String) As Boolean
        Using cone As New SqlConnection(StringConection)
            Dim qryStringFoliosUsados As String
            Dim vFolioUsado As Integer
            cone.Open()
            Using commm As SqlCommand = cone.CreateCommand
                qryStringFoliosUsados = ""
                commm.Connection = cone
                Try
                    commm.CommandText = "Select count(0) from FacturasDetalle FD, Facturas F   with (NOLOCK) Where F.idFactura=FD.idFactura And FolioHolograma = @Folio and F.Estatus<> 'C' "
                    commm.Parameters.AddWithValue("@Folio", vFolio)
                    vFolioUsado = CInt(commm.ExecuteScalar)
                    Return (vFolioUsado <> 0)

                Catch exc As Exception
                    ShowErrorMessage(exc.Message, DatosEmpresa.Nombre)
                    Return True
                Finally
                    If cone.State = ConnectionState.Open Then
                        cone.Close()
                    End If
                End Try
            End Using
        End Using
    End Function
    ''' <summary>
    ''' Returns True when the folio lies between folioInicial and folioFinal of a hologram range for
    ''' this product whose Estatus is 'A'. Unlike the two checks above, an exception here is
    ''' swallowed without a message. The function then ends without reaching a Return, so the caller
    ''' gets False, the Boolean default.
    ''' </summary>
    Private Function fnFolioActivo(ByVal vFolio As String, ByVal idProd As String) As Boolean
        Using cone As New SqlConnection(StringConection)
            Dim qryStringFoliosActivos As String
            Dim vFolioActivo As Integer
            cone.Open()
            Using commm As SqlCommand = cone.CreateCommand
                qryStringFoliosActivos = ""
                commm.Connection = cone
                Try
                    commm.CommandText = "SELECT count(0) FROM Hologramas  with (NOLOCK) where idProducto=@idprod and @Folio between folioInicial And folioFinal And Estatus='A' "
                    commm.Parameters.AddWithValue("@Folio", vFolio)
                    commm.Parameters.AddWithValue("@idprod", idProd)

                    vFolioActivo = CInt(commm.ExecuteScalar)
                    Return (vFolioActivo <> 0)

                Catch exc As Exception

                Finally
                    If cone.State = ConnectionState.Open Then
                        cone.Close()
                    End If
                End Try
            End Using
        End Using
    End Function
    ''' <summary>
    ''' Replaces row NumeroFila with product idProdNuevo and prices it from slot 4 of the new
    ''' product's data. The row's quantity, discount percentage and tara are kept. The shared
    ''' arrDatosProducto is overwritten with the new product. The rebuilt row is appended at the end
    ''' of the grid rather than put back at its old index.
    ''' </summary>
    Private Sub SustituirArticulo(ByVal NumeroFila As Integer, ByVal idProdNuevo As Integer)
        Dim idProducto As Integer
        Dim dblCantidad As Double
        Dim dblPrecio As Double
        Dim dblIva As Double
        Dim dblPorcientoDescuento As Decimal
        Dim dblImporte As Decimal
        Dim dblImporteConDescuento As Decimal
        Dim dblTotal, vdblTara As Decimal

        Dim decCantidad As New Decimal
        Dim decPrecio As New Decimal
        Dim decIeps As New Decimal
        Dim decIva As New Decimal
        Dim decTotalIva As New Decimal
        Dim decTotalIeps As New Decimal
        Dim decSubTotalConDesc As New Decimal
        Dim decPorcientoIeps As New Decimal
        Dim decPorcientoIva As New Decimal
        Dim decPorcientoTotalImp As New Decimal
        Dim decPrecioSinDescuento As New Decimal
        Dim decImporteSinDescuento As New Decimal
        Dim decDescuento As New Decimal

        Dim strTara As String
        Dim vIdProd As Integer

        vIdProd = idProdNuevo

        arrDatosProducto = fnDatosProducto(vIdProd)

        dblCantidad = dgDetalle.Rows(NumeroFila).Cells("clCantidad").Value
        Dim vExistencia As Double = 0
        dblPrecio = arrDatosProducto(4)

        ' Stock check for receipts other than egreso: the product's slot 16 must be "1", stock in
        ' slot 9 minus the quantity must be negative, and negative sales must be disabled. When
        ' all hold, a message is shown and the row is left unchanged. MessageBox.Show never
        ' returns None, so the Exit always runs.
        If TipoComprobante <> "egreso" And arrDatosProducto(16) = "1" And (arrDatosProducto(9) - dblCantidad) < 0 And ContaConfiguracion.PermiteVentaNegativos = 0 Then
            If MessageBox.Show("No hay existencia suficiente. No es posible hacer la venta.", "Control de existencias.") <> Windows.Forms.DialogResult.None Then
                Exit Sub
            End If
        End If

        ' Same rate rule as fnDamePrecioPromocion: the company IVA counts only when slot 11 is 1
        ' or more. IEPS comes from slot 22.
        dblIva = DatosEmpresaImpuestos.IVA * CInt(arrDatosProducto(11)) / 100

        dblPorcientoDescuento = CDec(dgDetalle.Rows(NumeroFila).Cells("clPorcentajeDescuento").Value)
        decCantidad = dblCantidad

        decPrecioSinDescuento = Math.Round(dblPrecio, 2)
        decImporteSinDescuento = Math.Round(decPrecioSinDescuento - (decPrecioSinDescuento * dblPorcientoDescuento), 2)
        decPorcientoIeps = Math.Round(CDec(arrDatosProducto(22)), 6)

        decPorcientoIva = Math.Round(dblIva, 6)

        decPorcientoTotalImp = Math.Round(decPorcientoIeps + decPorcientoIva, 6)
        ' The remaining figures follow the same formulas as txtDescuento_Validating. With the same
        ' inputs, the worked example there gives the same cells here.
        decPrecio = Math.Round(decPrecioSinDescuento / (1 + decPorcientoTotalImp + (decPorcientoIva * decPorcientoIeps)), 6)

        'Subtotal
        dblImporte = Math.Round(decCantidad * decPrecioSinDescuento, 6)
        dblImporteConDescuento = Math.Round(decCantidad * decImporteSinDescuento, 6)
        dblTotal = Math.Round(dblImporte / (1 + decPorcientoTotalImp + (decPorcientoIva * decPorcientoIeps)), 2)

        decSubTotalConDesc = dblImporteConDescuento / (1 + decPorcientoTotalImp + (decPorcientoIva * decPorcientoIeps))
        decTotalIeps = decSubTotalConDesc * decPorcientoIeps
        decTotalIva = (decSubTotalConDesc * decPorcientoIva) + (decTotalIeps * decPorcientoIva)

        decDescuento = dblTotal - decSubTotalConDesc
        dblImporteConDescuento = Math.Round(decSubTotalConDesc, 2) + Math.Round(decTotalIva, 2) + Math.Round(decTotalIeps, 2)
        strTara = dgDetalle.Rows(NumeroFila).Cells("clTara").Value
        ' Rows.Add takes values by position, so this list must stay in step with dgDetalle's
        ' column order. The empty strings and zeros fill columns not set here. vTienePresentacion
        ' is stored as the form currently holds it.
        dgDetalle.Rows.RemoveAt(NumeroFila)
        dgDetalle.Rows.Add(arrDatosProducto(0), arrDatosProducto(2), arrDatosProducto(12), arrDatosProducto(3), decCantidad, decPrecio, decPrecioSinDescuento, dblPorcientoDescuento, Math.Round(decDescuento, 2), Math.Round(decTotalIeps, 2), Math.Round(dblTotal, 2), Math.Round(decSubTotalConDesc, 2), Math.Round(decTotalIva, 2), Math.Round(dblImporteConDescuento, 2), arrDatosProducto(7), "0", "0", "0", "0", "", "", "", "", "", "", "", "", "", "", 0, "", "", decPorcientoIeps, strTara, decPorcientoIva, arrDatosProducto(26), "", arrDatosProducto(20), "1", "", "0", vTienePresentacion, "", "")
        ActualizaTotal()

    End Sub
    ''' <summary>
    ''' idProductoSimilar is zeroed before the dialog, which receives this form, so only a choice
    ''' made in that dialog triggers a substitution. The current row's index is captured first
    ''' because SustituirArticulo removes and re-adds that row.
    ''' </summary>
    Private Sub btnSimilares_Click(sender As Object, e As EventArgs) Handles btnSimilares.Click
        Dim vIdProd As Integer
        Dim vNombre As String
        Dim vNumFila As Integer
        idProductoSimilar = 0
        If Not dgDetalle.CurrentRow Is Nothing Then
            vNumFila = dgDetalle.CurrentRow.Index
            vIdProd = dgDetalle.Rows(vNumFila).Cells("clidProducto").Value
            vNombre = dgDetalle.Rows(vNumFila).Cells("clProducto").Value
            'Abre fo
            Dim frmNuevo As New frmPuntodeVenta
            frmNuevo = Me
            Dim ConceptoFrm As New frmPuntoVentaProductoSimilares(frmNuevo, vIdProd, vNombre)
            ConceptoFrm.StartPosition = FormStartPosition.CenterScreen
            ConceptoFrm.ShowDialog()
            If idProductoSimilar <> 0 Then
                SustituirArticulo(vNumFila, idProductoSimilar)
            End If
            ConceptoFrm = Nothing
            frmNuevo = Nothing
        End If

    End Sub
End Class
