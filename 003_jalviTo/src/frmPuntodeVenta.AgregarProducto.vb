' Handles the add button of the point-of-sale form by checking the product loaded in
' arrDatosProducto and the detail text boxes, then writing a sale line into dgDetalle. The checks
' run in a fixed order: empty and zero inputs, the saved-document lock, zero or negative price,
' stock and minimum-stock limits, package stock and, in vehicular mode, hologram folio rules. A
' gas branch derives liters from an amount of money. The general branch prices with a discount,
' configurable rounding and combined IEPS/IVA, and may merge into an existing row for the same
' product. Follow-up dialogs capture prescription, series, lot and size data, then totals are
' refreshed, the detail fields cleared and the pending ticket's detail statements run against the
' database.
Imports System.Data.SqlClient
Imports ClassDatos.datos
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Drawing.Printing

Partial Public Class frmPuntodeVenta
    Inherits System.Windows.Forms.Form

#Region "Agregar productos a la venta"

    ''' <summary>
    ''' Early exits leave the grid unchanged. The stock and package exits also clear the detail
    ''' fields and return focus to the identifier box, while the others keep the typed values so
    ''' they can be corrected.
    ''' </summary>
    Private Sub btnAgregar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAgregar.Click

        ' With no identifier no product was chosen, so the click does nothing.
        If txtIdentificador.Text = "" Then Exit Sub

        ' The text is compared numerically through implicit conversion. An empty quantity passes
        ' because it defaults to 1 below.
        If txtCantidad.Text <> "" AndAlso txtCantidad.Text = 0 Then
            ShowErrorMessage("El valor de cantidad no puede ser ceros", DatosEmpresa.Nombre)
            Exit Sub
        End If

        ' The price box is enabled before Focus so focus can land on it, then its final enabled
        ' state comes from the user's price-edit permission.
        If Me.txtPrecio.Enabled = False Then Me.txtPrecio.Enabled = True
        txtPrecio.Focus()
        txtPrecio.Enabled = DatosUsuario.PtoVentaPrecio

        ' Blank tax boxes become 0 so the later CDec and CDbl conversions do not fail on empty
        ' text.
        If String.IsNullOrEmpty(txtIVA.Text) Then
            txtIVA.Text = "0"
        End If
        If String.IsNullOrEmpty(txtIEPS.Text) Then
            txtIEPS.Text = "0"
        End If

        ' Blank quantity becomes 1 and blank price, discount, IEPS percent and tare become 0, so
        ' the later conversions see numbers.
        If txtCantidad.Text = "" Then txtCantidad.Text = "1"
        If txtPrecio.Text = "" Then txtPrecio.Text = "0"
        If txtPorcentajeDescuento.Text = "" Then txtPorcentajeDescuento.Text = "0"

        If txtIVA.Text = "" Then txtIVA.Text = "16"
        If txtIEPS.Text = "" Then txtIEPS.Text = "0"
        If txtPorcientoIEPS.Text = "" Then txtPorcientoIEPS.Text = "0"
        If txtTara.Text = "" Then txtTara.Text = "0"

        ' idRow stays -1 unless the merge search finds a row for the same product. Afterwards it
        ' picks which row the follow-up dialogs edit.
        Dim idRow As Integer = -1

        ' A disabled save button marks an already saved document. This check comes after the
        ' defaults above, so those boxes may already have been filled in.
        If btnGuardar.Enabled = False Then
            ShowErrorMessage("Esta factura ya está guardada, no se puede modificar.", DatosEmpresa.Nombre)
            Exit Sub
        End If

        ' The document type decides whether the stock shortage check below applies; "egreso" skips
        ' it.
        TipoComprobante = fnGetTipoComprobante(cbTipoDocumento.SelectedValue)

        ' With VentaPrecioCeros set to "0" a zero price is refused outright; otherwise the cashier
        ' must confirm it in the next prompt.
        If txtPrecio.Text = 0 And ContaConfiguracion.VentaPrecioCeros = "0" Then
            ShowErrorMessage("No se permite venta de productos con precio en ceros", DatosEmpresa.Nombre)
            Exit Sub
        End If

        If txtPrecio.Text = 0 Then
            If MessageBox.Show("El precio está en ceros. ¿Desea continuar?", "Alerta.", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
                Exit Sub
            End If
        End If

        If CDbl(txtPrecio.Text) < 0 Then
            ShowErrorMessage("Verifique el precio. No debe ser negativo.", DatosEmpresa.Nombre)
            Exit Sub
        End If

        ' saldo totals the stock units already in the grid for this product, as quantity times
        ' clFactorExistencia per row. It stays 0 when field 20 is above zero, which is the package
        ' case.
        Dim saldo As Double = 0

        For f As Integer = 0 To Me.dgDetalle.Rows.Count - 1
            If Me.dgDetalle.Rows(f).Cells("clidProducto").Value = arrDatosProducto(0) And CInt(arrDatosProducto(20)) = 0 Then
                saldo += CDbl(dgDetalle.Rows(f).Cells("clCantidad").Value) * CDbl(dgDetalle.Rows(f).Cells("clFactorExistencia").Value)
            End If
        Next

        ' Example: field 9 = 10, field 18 = 3, saldo 4, and adding 4 with factor (field 47) 1
        ' gives 8 > 7, so the below-minimum warning is armed.
        If (saldo + (CDbl(txtCantidad.Text) * CDbl(arrDatosProducto(47))) > CDbl(arrDatosProducto(9)) - CDbl(arrDatosProducto(18))) Then
            mensajeMinimo = True
        Else
            mensajeMinimo = False
        End If

        ' This applies only when field 16 is "1" and negative sales are off. With field 9 = 10 and
        ' saldo 4, adding 7 units gives 6 < 7, so the line is refused and the detail fields
        ' cleared.
        If TipoComprobante <> "egreso" Then
            If arrDatosProducto(16) = "1" Then
                If (CDbl(arrDatosProducto(9)) - saldo < CDbl(txtCantidad.Text) * CDbl(arrDatosProducto(47))) And ContaConfiguracion.PermiteVentaNegativos = 0 Then

                    If MessageBox.Show("No hay existencia suficiente. No es posible hacer la venta.", "Control de existencias.") <> System.Windows.Forms.DialogResult.None Then
                        LimpiaCamposDetalle()
                        txtIdentificador.Focus()
                        Exit Sub
                    End If

                End If
            End If
        End If

        ' Package products have their stock checked by fnVerificaExistenciaPaquete with the
        ' requested quantity. A False result clears the detail fields and aborts.
        If CInt(arrDatosProducto(20)) > 0 Then
            If fnVerificaExistenciaPaquete(arrDatosProducto(0), CDbl(saldo + txtCantidad.Text)) = False Then
                LimpiaCamposDetalle()
                txtIdentificador.Focus()
                Exit Sub
            End If
        End If

        ' The minimum-stock prompt appears only for products with field 16 = "1" and a nonzero
        ' field 18. Answering No aborts and Yes resets the flag.
        If arrDatosProducto(16) = "1" And arrDatosProducto(18) <> 0 Then
            If mensajeMinimo = True Then
                If MessageBox.Show("Las existencias se pondrán por debajo del mínimo. ¿Desea continuar?", "Control de existencias.", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
                    Exit Sub
                Else
                    mensajeMinimo = False
                End If
            End If
        End If

        ' Outside vehicular mode an empty folio is stored as "0" in the row.
        If txtFolioHolograma.Text = "" And ContaConfiguracion.ModuloVehicular = "0" Then txtFolioHolograma.Text = "0"

        ' In vehicular mode a line needs plates and a folio that is not registered as damaged, not
        ' already used, and active for this product. The checks run in that order and stop at the
        ' first failure.
        If ContaConfiguracion.ModuloVehicular = "1" Then
            If txtPlacas.Text = "" Or txtFolioHolograma.Text = "0" Then
                ShowErrorMessage("Teclee placas y folio del Holograma.", DatosEmpresa.Nombre)
                Exit Sub
            End If
            If fnFolioDanado(txtFolioHolograma.Text) Then
                ShowErrorMessage("Este folio se encuentra registrado como dañado.", DatosEmpresa.Nombre)
                txtFolioHolograma.Focus()
                Exit Sub
            End If
            If fnFolioUsado(txtFolioHolograma.Text) Then
                ShowErrorMessage("Este folio ya fue utilizado.", DatosEmpresa.Nombre)
                txtFolioHolograma.Focus()
                Exit Sub
            End If

            If Not fnFolioActivo(txtFolioHolograma.Text, arrDatosProducto(0)) Then
                ShowErrorMessage("Este folio no se encuentra registrado.", DatosEmpresa.Nombre)
                txtFolioHolograma.Focus()
                Exit Sub
            End If
        End If

        ' ValidaCamposDetalle gates the whole add. When it returns False nothing is added and the
        ' fields keep their values.
        If ValidaCamposDetalle() = True Then

            ' Gas branch: the quantity box holds an amount of money, liters come from amount
            ' divided by price, and txtIEPS is applied per liter.
            If esGas = True And arrDatosProducto(49).Contains("151015") Then

                Dim tasa As Decimal = Math.Round(CDec(txtIVA.Text) / 100, 6)
                Dim cant As Double = Math.Round(CDbl(txtCantidad.Text), 2)
                Dim litros As Double = If(CDbl(txtPrecio.Text) <> 0, CDbl(txtCantidad.Text) / CDbl(txtPrecio.Text), 0)
                Dim tasaIEPS As Double = Math.Round(CDbl(txtIEPS.Text), 6)
                Dim precio As Double
                Dim iepsProducto As Double
                Dim importe As Double
                Dim unit As Double
                Dim iva As Double
                Dim descuento As Double = 0
                Dim subT As Double
                Dim precUnit As Double = 0
                precio = Math.Round(CDbl(txtPrecio.Text), 2)
                ' Example: amount 500, price 20, IEPS 0.5, IVA 16 gives liters 25, IEPS 12.50,
                ' importe 487.50, unit 420.26, IVA 67.24, subT 432.76 and precUnit 17.3104.
                iepsProducto = Math.Round(litros * tasaIEPS, 2)
                importe = Math.Round(cant - iepsProducto, 2)
                unit = Math.Round(importe / (Me.txtIVA.Text / 100 + 1), 2)
                iva = Math.Round(importe - unit, 2)
                subT = Math.Round(unit + iepsProducto + descuento, 2)
                If litros <> 0 Then
                    precUnit = subT / litros
                End If
                If descuento <> 0 Then
                    cant = cant - descuento
                    subT = subT - descuento
                    If litros <> 0 Then
                        precUnit = unit / litros
                    Else
                        precUnit = 0
                    End If

                End If
                ' The row carries liters as its quantity, the amount as its total, and tasaIEPS
                ' and tasa in the tax-rate positions the general branch also fills.
                dgDetalle.Rows.Add(arrDatosProducto(0), arrDatosProducto(2), arrDatosProducto(12), arrDatosProducto(3),
                   litros, precio, precUnit, "0", "0",
                  iepsProducto, Math.Round(unit, 2), subT, iva, cant, arrDatosProducto(7), "0", "0", "0", "0", "", "", "", "",
                   "", "", "", arrDatosProducto(48), "", "", arrDatosProducto(9), "", "", tasaIEPS,
                  "0", tasa, arrDatosProducto(26), "", arrDatosProducto(20), arrDatosProducto(47), txtPlacas.Text, txtFolioHolograma.Text, vTienePresentacion, "", "")

                ' Gas lines skip merging and the series, lot, size, package and image steps, but
                ' still reach the field clearing and pending-ticket save below.
                ActualizaTotal()
            Else

                ' Both prescription values are cleared first, so only values set while the modal
                ' dialog is open let the line through. An empty or "0" doctor id aborts.
                If fnRequiereReceta(arrDatosProducto(0)) Then

                    vidDoctor = ""
                    vNumeroReceta = ""
                    Dim myfrm As New frmPuntodeVenta
                    myfrm = Me
                    ' The dialog receives this form, field 3 and the product id.
                    Dim Datos As New frmPuntoVentaDatosReceta(myfrm, arrDatosProducto(3), arrDatosProducto(0))
                    Datos.StartPosition = FormStartPosition.CenterScreen
                    Datos.ShowDialog()
                    Datos.Dispose()
                    Datos = Nothing

                    If vidDoctor = "" Or vidDoctor = "0" Then
                        ShowErrorMessage("Este producto requiere RECETA", DatosEmpresa.Nombre)
                        Exit Sub
                    End If

                    myfrm = Nothing

                End If

                Dim PrecioUni As Decimal
                Dim precioNeto1 As Decimal
                Dim descuentoD As Decimal
                Dim subTotal1 As Decimal
                Dim cantidad As Decimal
                Dim subTotal2 As Decimal

                cantidad = CDec(txtCantidad.Text)
                ' The discount percent becomes a fraction, so 10 gives 0.1.
                descuentoD = CDec(txtPorcentajeDescuento.Text) / 100 'se pide de la cantidad

                ' Example: quantity 3, price 10 and discount 10% give subTotal2 30, precioNeto1 9
                ' and subTotal1 27.
                PrecioUni = Math.Round(CDec(txtPrecio.Text), 6) 'Obtenemos el precio con 6 decimales
                subTotal2 = Math.Round(cantidad * PrecioUni, 6)
                precioNeto1 = Math.Round(PrecioUni - (PrecioUni * descuentoD), 6) 'Obtenemos el precio neto por unidad con 6 decimales descontandoles el decuento
                subTotal1 = Math.Round(precioNeto1 * cantidad, 2) 'sacamos el subtotal con decimales redondeados

                ' RedondeaPrecio "1" rounds both subtotals to whole units, "2" raises them and "3"
                ' lowers them. Any other value keeps the results above. With "2", 3 × 3.35 = 10.05
                ' becomes 11.
                If ContaConfiguracion.RedondeaPrecio = "1" Then
                    subTotal1 = Math.Round(precioNeto1 * cantidad, 0) 'sacamos el subtotal con decimales redondeados
                    subTotal2 = Math.Round(PrecioUni * cantidad, 0)
                Else
                    If ContaConfiguracion.RedondeaPrecio = "2" Then
                        subTotal1 = Math.Ceiling(precioNeto1 * cantidad) 'sacamos el subtotal con decimales redondeados
                        subTotal2 = Math.Ceiling(PrecioUni * cantidad)
                    Else
                        If ContaConfiguracion.RedondeaPrecio = "3" Then
                            subTotal1 = Math.Floor(precioNeto1 * cantidad) 'sacamos el subtotal con decimales redondeados
                            subTotal2 = Math.Floor(PrecioUni * cantidad)
                        End If
                    End If
                End If

                ' Unit prices are rebuilt from the adjusted subtotals so quantity times price
                ' matches them, e.g. 11 / 3 gives 3.666667. The earlier zero-quantity check keeps
                ' this divisor nonzero.
                precioNeto1 = Math.Round(subTotal1 / cantidad, 6) 'el precio neto que resulta para 6 decimales
                PrecioUni = Math.Round(subTotal2 / cantidad, 6)

                Dim porcIEPS As Decimal
                Dim porcIVA As Decimal
                Dim tasaPIva As Decimal
                Dim PrecioFinI As Decimal
                Dim preciIConIva As Decimal

                Dim subTotalIepsI As Decimal
                Dim unitI As Decimal
                Dim desc As Decimal
                Dim ivaI As Decimal
                Dim Tara As String

                ' The divisor 1 + IEPS + IVA + IVA×IEPS equals (1+IEPS)(1+IVA). Prices are treated
                ' as including IEPS, with IVA charged on the IEPS-inclusive amount. With 8% and
                ' 16% the divisor is 1.2528.
                porcIEPS = Math.Round(CDec(txtPorcientoIEPS.Text) / 100, 6)
                porcIVA = Math.Round(CDec(txtIVA.Text) / 100, 6)
                tasaPIva = Math.Round(porcIEPS + porcIVA, 6)

                PrecioFinI = Math.Round(PrecioUni / ((1) + (tasaPIva) + (porcIVA * porcIEPS)), 6) 'Obtenemos el precio sin IVA de 6 decimales que se guardara en precio con imp
                preciIConIva = Math.Round(subTotal2 / ((1) + (tasaPIva) + (porcIVA * porcIEPS)), 2)
                subTotalIepsI = subTotal1 / ((1) + (tasaPIva) + (porcIVA * porcIEPS))

                ' desc holds the IEPS amount and unitI the pre-tax discount. With the rates above,
                ' subTotal1 27 and subTotal2 30 give base 21.5517, IEPS 1.7241, IVA 3.7241,
                ' preciIConIva 23.95 and unitI 2.40, and the rebuilt total is 21.55 + 3.72 + 1.72
                ' = 26.99.
                desc = subTotalIepsI * porcIEPS
                ivaI = subTotalIepsI * (porcIVA) + desc * porcIVA
                unitI = preciIConIva - subTotalIepsI
                subTotal1 = Math.Round(subTotalIepsI, 2) + Math.Round(ivaI, 2) + Math.Round(desc, 2)
                ' Tare text is passed through to its row position as typed.
                Tara = txtTara.Text

                ' Vehicular mode always adds a new row and finishes here. It skips merging, the
                ' follow-up dialogs, package detail, the image and the pending-ticket save.
                If ContaConfiguracion.ModuloVehicular = "1" Then
                    dgDetalle.Rows.Add(arrDatosProducto(0), arrDatosProducto(2), arrDatosProducto(12), arrDatosProducto(3),
                                       cantidad, PrecioFinI, PrecioUni, descuentoD,
                                       Math.Round(unitI, 2), Math.Round(desc, 2),
                                       Math.Round(preciIConIva, 2), Math.Round(subTotalIepsI, 2),
                                       Math.Round(ivaI, 2), Math.Round(subTotal1, 2), arrDatosProducto(7), "0", "0", "0", "0", "", "", "", "",
                                       "", "", "", arrDatosProducto(48), "", "", arrDatosProducto(9), "", "", porcIEPS,
                                       Tara, porcIVA, arrDatosProducto(26), "", arrDatosProducto(20), arrDatosProducto(47), txtPlacas.Text, txtFolioHolograma.Text, vTienePresentacion, vidDoctor, vNumeroReceta)
                    ActualizaTotal()
                    LimpiaCamposDetalle()
                    txtIdentificador.Focus()
                    Exit Sub
                End If

                ' An empty grid has nothing to merge with, so the first line is added directly.
                If dgDetalle.RowCount = 0 Then 'si es la primer fila la que va a agregar al gris
                    dgDetalle.Rows.Add(arrDatosProducto(0), arrDatosProducto(2), arrDatosProducto(12), arrDatosProducto(3),
                                       cantidad, PrecioFinI, PrecioUni, descuentoD,
                                       Math.Round(unitI, 2), Math.Round(desc, 2),
                                       Math.Round(preciIConIva, 2), Math.Round(subTotalIepsI, 2),
                                       Math.Round(ivaI, 2), Math.Round(subTotal1, 2), arrDatosProducto(7), "0", "0", "0", "0", "", "", "", "",
                                       "", "", "", arrDatosProducto(48), "", "", arrDatosProducto(9), "", "", porcIEPS,
                                       Tara, porcIVA, arrDatosProducto(26), "", arrDatosProducto(20), arrDatosProducto(47), txtPlacas.Text, txtFolioHolograma.Text, vTienePresentacion, vidDoctor, vNumeroReceta)
                Else

                    Dim PrecioGirdID As Double = 0
                    Dim DescuentoID As Double = 0
                    Dim IdProducto As Integer

                    '''VALIDACION PARA SUMAR CANTIDADES SI TIENE IDENTICOS LOS PRECIOS
                    'Separo las filas que hay para validar el producto que se esta tratando de ingresar
                    For i As Integer = 0 To dgDetalle.RowCount - 1
                        ' Only the first row with the same product id is considered. Its final
                        ' price and stored discount are kept for the comparison below.
                        IdProducto = Int(dgDetalle.Rows(i).Cells("clidProducto").Value)
                        If IdProducto = CInt(arrDatosProducto(0)) Then
                            'si se repite el producto, guardo el Id y me salgo del FOR
                            idRow = i

                            PrecioGirdID = CDbl(dgDetalle.Rows(idRow).Cells("clPrecioFinal").Value) 'Esta funcion es para tomar en cuenta el valor de los decimales en ves que te hace el redonde
                            DescuentoID = CDbl(dgDetalle.Rows(idRow).Cells("clDescuento").Value)
                            Exit For
                        End If
                    Next

                    Dim precioNeto1ID As Decimal
                    Dim descuentoDID As Decimal
                    Dim subTotal1ID As Decimal
                    Dim cantidad2ID As Decimal
                    Dim subTotal2ID As Decimal
                    Dim PrecioUniID As Decimal
                    Dim porcIEPSID As Decimal
                    Dim porcIVAID As Decimal
                    Dim tasaPIvaID As Decimal
                    Dim PrecioFinID As Decimal
                    Dim preciIConIvaID As Decimal
                    Dim subTotalIepsID As Decimal
                    Dim unitID As Decimal
                    Dim descID As Decimal
                    Dim ivaID As Decimal
                    ' A merge happens only when that row's final price equals the new unit price,
                    ' its stored discount equals the new one, the product is not a package and
                    ' SumarProductosIguales is "1". Otherwise a separate row is added.
                    If idRow > -1 And PrecioGirdID = CDbl(PrecioUni) And CDbl(Math.Round(unitI, 2)) = DescuentoID And CInt(arrDatosProducto(20)) = 0 And ContaConfiguracion.SumarProductosIguales = "1" Then

                        ' The combined quantity goes to fnDamePrecioPromocion, so the merged line
                        ' may get a different unit price than either part had.
                        cantidad2ID = CDec(dgDetalle.Rows(idRow).Cells("clCantidad").Value) + cantidad
                        IdProducto = CInt(dgDetalle.Rows(idRow).Cells("clidProducto").Value)

                        PrecioUni = CDec(fnDamePrecioPromocion(IdProducto, cantidad2ID))

                        ' The current discount percent applies to the whole merged quantity, and
                        ' the same rounding and tax steps as above rebuild every money cell of the
                        ' row.
                        descuentoDID = CDec(txtPorcentajeDescuento.Text) / 100
                        PrecioUniID = PrecioUni
                        subTotal2ID = Math.Round(cantidad2ID * PrecioUniID, 6)
                        precioNeto1ID = Math.Round(PrecioUniID - (PrecioUniID * descuentoDID), 6)
                        subTotal1ID = Math.Round(cantidad2ID * precioNeto1ID, 2)

                        If ContaConfiguracion.RedondeaPrecio = "1" Then
                            subTotal1ID = Math.Round(precioNeto1ID * cantidad2ID, 0) 'sacamos el subtotal con decimales redondeados
                            subTotal2ID = Math.Round(PrecioUniID * cantidad2ID, 0)
                        Else
                            If ContaConfiguracion.RedondeaPrecio = "2" Then
                                subTotal1ID = Math.Ceiling(precioNeto1ID * cantidad2ID) 'sacamos el subtotal con decimales redondeados
                                subTotal2ID = Math.Ceiling(PrecioUniID * cantidad2ID)
                            Else
                                If ContaConfiguracion.RedondeaPrecio = "3" Then
                                    subTotal1ID = Math.Floor(precioNeto1ID * cantidad2ID) 'sacamos el subtotal con decimales redondeados
                                    subTotal2ID = Math.Floor(PrecioUniID * cantidad2ID)
                                End If
                            End If
                        End If

                        precioNeto1ID = Math.Round(subTotal1ID / cantidad2ID, 6)
                        PrecioUniID = Math.Round(subTotal2ID / cantidad2ID, 6)

                        porcIEPSID = Math.Round(CDec(txtPorcientoIEPS.Text) / 100, 6)
                        porcIVAID = Math.Round(CDec(txtIVA.Text) / 100, 6)
                        tasaPIvaID = Math.Round(porcIEPSID + porcIVAID, 6)

                        PrecioFinID = Math.Round(PrecioUniID / ((1) + (tasaPIvaID) + (porcIVAID * porcIEPSID)), 6) 'Obtenemos el precio sin IVA de 6 decimales que se guardara en precio con imp

                        preciIConIvaID = Math.Round(subTotal2ID / ((1) + (tasaPIvaID) + (porcIVAID * porcIEPSID)), 2)

                        subTotalIepsID = subTotal1ID / ((1) + (tasaPIvaID) + (porcIVAID * porcIEPSID))

                        descID = subTotalIepsID * porcIEPSID
                        ivaID = subTotalIepsID * (porcIVAID) + descID * porcIVAID
                        unitID = preciIConIvaID - subTotalIepsID
                        subTotal1ID = Math.Round(subTotalIepsID, 2) + Math.Round(ivaID, 2) + Math.Round(descID, 2)

                        ' Only the price, quantity and money cells are rewritten. The row's other
                        ' columns keep the values from when it was first added.
                        dgDetalle.Rows(idRow).Cells("clPrecioFinal").Value = PrecioUniID
                        dgDetalle.Rows(idRow).Cells("clPrecioInicial").Value = PrecioFinID
                        dgDetalle.Rows(idRow).Cells("clCantidad").Value = cantidad2ID
                        dgDetalle.Rows(idRow).Cells("clSubTotalSinDesc").Value = Math.Round(preciIConIvaID, 2)
                        dgDetalle.Rows(idRow).Cells("clDescuento").Value = Math.Round(unitID, 2)
                        dgDetalle.Rows(idRow).Cells("clSubTotalConDesc").Value = Math.Round(subTotalIepsID, 2)
                        dgDetalle.Rows(idRow).Cells("clIVA").Value = Math.Round(ivaID, 2)
                        dgDetalle.Rows(idRow).Cells("clIEPS").Value = Math.Round(descID, 2)
                        dgDetalle.Rows(idRow).Cells("clTotal").Value = Math.Round(subTotal1ID, 2)
                    Else
                        dgDetalle.Rows.Add(arrDatosProducto(0), arrDatosProducto(2), arrDatosProducto(12), arrDatosProducto(3),
                                      cantidad, PrecioFinI, PrecioUni, descuentoD,
                                      Math.Round(unitI, 2), Math.Round(desc, 2),
                                      Math.Round(preciIConIva, 2), Math.Round(subTotalIepsI, 2),
                                      Math.Round(ivaI, 2), Math.Round(subTotal1, 2), arrDatosProducto(7), "0", "0", "0", "0", "", "", "", "",
                                       "", "", "", arrDatosProducto(48), "", "", arrDatosProducto(9), "", "", porcIEPS,
                                      Tara, porcIVA, arrDatosProducto(26), "", arrDatosProducto(20), arrDatosProducto(47), txtPlacas.Text, txtFolioHolograma.Text, vTienePresentacion, vidDoctor, vNumeroReceta)
                        ' -1 tells the code below to use the newly added last row.
                        idRow = -1
                    End If

                End If

                Dim Index As Integer
                Dim serie As String
                Dim series As String
                Dim talla As String
                Dim frmPrin As New frmPuntodeVenta
                ' The dialogs receive the index of the merged row, or else of the last grid row.
                Index = If(idRow > -1, idRow, dgDetalle.RowCount - 1)
                ' A merged row holds the summed quantity, which its series, lots or sizes must match.
                cantidad = CDec(dgDetalle.Rows(Index).Cells("clCantidad").Value)
                ' The series, lot and size ids already recorded on the row are passed to the
                ' matching dialog.
                series = dgDetalle.Rows(Index).Cells("clidProductoSeries").Value
                serie = dgDetalle.Rows(Index).Cells("clidProductoLotes").Value
                talla = dgDetalle.Rows(Index).Cells("clidProductoTallas").Value
                frmPrin = Me

                ' Fields 21, 23 and 27 turn on series, lot and size capture. Each shows its grid
                ' button column and opens a modal dialog given this form, the product, the row's
                ' quantity and its index.
                If CInt(arrDatosProducto(21)) > 0 Then
                    dgDetalle.Columns("clBtnSeries").Visible = True
                    Dim frm As New frmPuntoVentaDetalleSerie(frmPrin, arrDatosProducto(0), cantidad, Index, series)

                    frm.StartPosition = FormStartPosition.CenterScreen
                    frm.ShowDialog()
                    frm.Dispose()
                    frm = Nothing
                    frmPrin = Nothing
                End If
                If CInt(arrDatosProducto(23)) > 0 Then
                    dgDetalle.Columns("clBtnLotes").Visible = True
                    Dim frm As New frmPuntoVentaDetalleLote(Me, arrDatosProducto(0), cantidad, Index, serie)
                    frm.StartPosition = FormStartPosition.CenterScreen
                    frm.ShowDialog()
                    frm.Dispose()
                End If
                If CInt(arrDatosProducto(27)) > 0 Then
                    dgDetalle.Columns("clBtnTallas").Visible = True
                    Dim frm As New frmPuntoVentaDetalleTalla(Me, arrDatosProducto(0), cantidad, Index, talla)
                    frm.StartPosition = FormStartPosition.CenterScreen
                    frm.ShowDialog()
                    frm.Dispose()
                End If

                ' Packages are never merged, so cantidad here is the quantity just entered.
                If CInt(arrDatosProducto(20)) > 0 Then
                    AgregaDetallePaquete(arrDatosProducto(0), cantidad)
                End If

                ' If the product has no readable image, or loading fails in any way, the picture
                ' box is left empty and the add continues.
                Try
                    Using ms As New IO.MemoryStream(ExtraerImagen(arrDatosProducto(0)))
                        Me.PictureBox1.Image = Image.FromStream(ms)
                    End Using
                Catch ex As Exception
                    Me.PictureBox1.Image = Nothing
                End Try

                ' Totals are refreshed after the row and its dialogs are done.
                ActualizaTotal()

            End If

            ' Both the gas and general branches reach this point.
            LimpiaCamposDetalle()

            ' For every company whose RFC differs from this literal, the pending ticket's detail
            ' is saved after each add.
            If Not DatosEmpresa.RFC = "RMC770103NK5" Then
                Using con As New SqlConnection(StringConection)
                    con.Open()
                    Using cmd As SqlCommand = con.CreateCommand
                        Dim LineaNueva As String = ""
                        cmd.Connection = con

                        ' GuardarDetalleTicketPendiente returns SQL statements for the ticket id
                        ' in txtidTicketPendiente, which must hold an integer for CInt to succeed.
                        ' Each statement runs in order.
                        Dim arrTickets As ArrayList = GuardarDetalleTicketPendiente(CInt(Me.txtidTicketPendiente.Text))

                        cmd.CommandType = CommandType.Text
                        ' The first failing statement shows its message and the remaining ones are
                        ' skipped. Statements already run stay applied, since no transaction wraps
                        ' them.
                        Try
                            For Each item In arrTickets
                                LineaNueva = item.ToString
                                cmd.CommandText = LineaNueva.ToString
                                cmd.ExecuteNonQuery()
                            Next
                        Catch ex As Exception
                            MessageBox.Show(ex.Message)
                        Finally
                            If con.State = ConnectionState.Open Then
                                con.Close()
                            End If
                        End Try
                    End Using
                End Using
            End If

            ' Focus returns to the identifier box, ready for the next product.
            txtIdentificador.Focus()

        End If
    End Sub

#End Region

End Class
