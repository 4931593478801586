' Adds one concept line to the invoice detail grid when the add button is clicked. It first fills
' blank numeric fields with zero, then runs checks that can stop the add: saved invoice, payment
' voucher, sale note, product key, unit of measure, existence, package existence, minimum, price
' below purchase price and discount reason. Product data comes from arrDatosProducto, read by
' fixed index; dialogs shown along the way may set the shared flags vAutorizadoFactura33 and
' vidMotivoDescuento. Line amounts are computed by a gas path, a prices-with-taxes path or a
' prices-without-taxes path and written into dgDetalle as one positional row. Totals are then
' refreshed and the capture fields cleared.
Imports ClassDatos.datos
Imports System.Drawing.Printing
Imports ClassCFDi_RALNEZO_V32
Imports ClassCFDiv33
Imports Newtonsoft.Json
Imports Telerik.WinControls
Imports System.IO.Compression

Partial Public Class frmFactura33
    Inherits Telerik.WinControls.UI.ShapedForm

    ''' <summary>
    ''' Control fields of the form. WithEvents lets handlers attach with Handles. The grid columns
    ''' are also looked up by their Name strings (for example "clidProducto", "clCantidad",
    ''' "clPredial"), so renaming a column field without its Name breaks those lookups.
    ''' </summary>
    Public WithEvents cbTipoDocumento As System.Windows.Forms.ComboBox
    Friend WithEvents txtPorcentajeDescuento As System.Windows.Forms.TextBox
    Friend WithEvents txtPrecio As System.Windows.Forms.TextBox
    Friend WithEvents txtCantidad As System.Windows.Forms.TextBox
    Friend WithEvents txtIdentificador As System.Windows.Forms.TextBox
    Friend WithEvents dgDetalle As System.Windows.Forms.DataGridView
    Friend WithEvents btnGuardar As Telerik.WinControls.UI.RadButton
    Friend WithEvents txtRetIVA As System.Windows.Forms.TextBox
    Friend WithEvents txtISR As System.Windows.Forms.TextBox
    Friend WithEvents txtIVA As System.Windows.Forms.TextBox
    Friend WithEvents txtIEPS As System.Windows.Forms.TextBox
    Friend WithEvents txtIMCD As System.Windows.Forms.TextBox
    Friend WithEvents txtPorcientoIEPS As System.Windows.Forms.TextBox
    Friend WithEvents txtDescripcionImpuestoLocal As System.Windows.Forms.TextBox
    Public WithEvents lblPorcientoImpLocRet As System.Windows.Forms.Label
    Friend WithEvents clidProducto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clCantidad As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clPredial As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clidProductoSeries As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clidProductoLotes As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clidProductoTallas As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' When True, and the product key contains "151015", the gas path is used: the quantity field
    ''' is read as an amount and the quantity is derived from the price.
    ''' </summary>
    Dim esGas As Boolean

    ''' <summary>
    ''' The order of checks matters. Each Exit Sub leaves the capture fields as they are, except
    ''' where LimpiaCamposDetalle is called first. Rows are added only after every check has passed.
    ''' </summary>
    Private Sub btnAgregar_Click(sender As Object, e As EventArgs) Handles btnAgregar.Click
        ' Blank numeric fields become "0" so the arithmetic and comparisons below always get a
        ' number instead of an empty string.
        If String.IsNullOrEmpty(txtIVA.Text) Then txtIVA.Text = "0"
        If String.IsNullOrEmpty(txtPorcentajeDescuento.Text) Then txtPorcentajeDescuento.Text = "0"
        If String.IsNullOrEmpty(txtRetIVA.Text) Then txtRetIVA.Text = "0"
        If String.IsNullOrEmpty(txtISR.Text) Then txtISR.Text = "0"
        If String.IsNullOrEmpty(txtIEPS.Text) Then txtIEPS.Text = "0"
        If String.IsNullOrEmpty(txtCantidad.Text) Then txtCantidad.Text = "0"
        If String.IsNullOrEmpty(txtPorcientoIEPS.Text) Then txtPorcientoIEPS.Text = "0"
        ' The label is updated before the IMCD field is defaulted, so an empty field leaves the
        ' label's previous text unchanged.
        If txtIMCD.Text <> "" Then
            lblPorcientoImpLocRet.Text = txtIMCD.Text & "%"
        End If
        If String.IsNullOrEmpty(txtIMCD.Text) Then txtIMCD.Text = "0"
        ' A quantity of zero skips the whole add and only shows the message at the end of the
        ' method.
        If txtCantidad.Text <> 0 Then
            txtPrecio.Focus()

            ' A disabled save button marks the invoice as already saved, so no lines may be added.
            If Not btnGuardar.Enabled Then
                ShowErrorMessage("Esta factura ya está guardada, no se puede modificar.", DatosEmpresa.Nombre)
                Exit Sub
            End If

            ' Payment vouchers ("P") get their concepts filled by other code, so manual lines are
            ' refused.
            If TipoComprobante33 = "P" Then
                ShowErrorMessage("Este es un CFDi de Pagos. No agregue conceptos el sistema lo hace por usted.", DatosEmpresa.Nombre)
                Exit Sub
            End If

            ' Invoices tied to a sale note (vidNotaVenta other than "0") are locked, except when
            ' the company RFC equals this literal.
            If vidNotaVenta <> "0" And DatosEmpresa.RFC <> "XYZ010101AB1" Then
                ShowErrorMessage("Esta factura corresponde a una nota de venta/ticket, no se puede modificar.", DatosEmpresa.Nombre)
                Exit Sub
            End If

            ' The predial column is shown either for lease document types or when product flag 44
            ' is "1". Once shown, it is not hidden here again.
            If cbTipoDocumento.Text.Contains("ARRENDAMIENTO") Then
                dgDetalle.Columns("clPredial").Visible = True
            End If
            If arrDatosProducto(44) = "1" Then
                dgDetalle.Columns("clPredial").Visible = True
            End If
            ' The product/service key is demanded only when TipoComprobante33 is set. After the
            ' capture dialog the key is read again, and the add stops if it is still missing.
            If arrDatosProducto(24) = "" And Not TipoComprobante33 = "" Then
                ShowErrorMessage("Capture clave de productos y servicios.", DatosEmpresa.Nombre)
                Dim vForm As New frmCapturaClaveProdServ(arrDatosProducto(0), arrDatosProducto(3))
                vForm.StartPosition = FormStartPosition.CenterScreen
                vForm.ShowDialog()
                vForm.Dispose()
                vForm = Nothing
                arrDatosProducto(24) = fnDatosProducto(arrDatosProducto(0))(24)
                If arrDatosProducto(24) = "" Then Exit Sub
            End If
            ' A unit flag of "I" opens the unit capture dialog. Unlike the product key above, the
            ' array is not reloaded afterward, and the add continues.
            If arrDatosProducto(27) = "I" Then
                ShowErrorMessage("El concepto no tiene Unidad de medida correcta.", DatosEmpresa.Nombre)
                Dim vForm As New frmCapturaUnidadMedida(arrDatosProducto(0), arrDatosProducto(3))
                vForm.StartPosition = FormStartPosition.CenterScreen
                vForm.ShowDialog()
                vForm.Dispose()
                vForm = Nothing
            End If
            ' The unit field is expected to hold exactly two parts separated by "|". Any other
            ' count opens the same unit dialog, and the add goes on.
            Dim arrUnidadMedida() As String = arrDatosProducto(7).Split("|"c)
            If arrUnidadMedida.Length <> 2 Then
                ShowErrorMessage("El concepto no tiene Unidad de medida correcta.", DatosEmpresa.Nombre)
                Dim vForm As New frmCapturaUnidadMedida(arrDatosProducto(0), arrDatosProducto(3))
                vForm.StartPosition = FormStartPosition.CenterScreen
                vForm.ShowDialog()
                vForm.Dispose()
                vForm = Nothing
            End If
            ' Sums the quantities already captured in the grid for this same product, so stock
            ' checks cover the whole invoice and not just this entry.
            Dim vCantidadTrasladado As Double = 0

            ' If the detail fields fail validation, nothing is added and the fields are kept for
            ' correction.
            If ValidaCamposDetalle() Then
                For i = 0 To dgDetalle.Rows.Count() - 1
                    If dgDetalle.Rows(i).Cells("clidProducto").Value = arrDatosProducto(0) Then
                        vCantidadTrasladado += dgDetalle.Rows(i).Cells("clCantidad").Value
                    End If
                Next
                ' Index 9 is compared as the existence and index 18 as the minimum. For example,
                ' with existence 10, minimum 3, 4 already in the grid and 4 entered, 8 > 7 sets
                ' mensajeMinimo.
                If vCantidadTrasladado + txtCantidad.Text > arrDatosProducto(9) - arrDatosProducto(18) Then 'Diferencia con el stock minimo
                    mensajeMinimo = True

                Else
                    mensajeMinimo = False
                End If
                ' Applies only when existence control (index 16 = "1") is on and the voucher is
                ' not "egreso". For example, with existence 10, 4 already in the grid and 7
                ' entered, 10 - 4 = 6 < 7. With PermiteVentaNegativos = 0, the entry is cleared
                ' and the add stops.
                If TipoComprobante <> "egreso" And arrDatosProducto(16) = "1" And arrDatosProducto(9) - vCantidadTrasladado < txtCantidad.Text And ContaConfiguracion.PermiteVentaNegativos = 0 Then
                    If MessageBox.Show("No hay existencia suficiente. No es posible hacer la venta.", "Control de existencias.") <> Windows.Forms.DialogResult.None Then
                        LimpiaCamposDetalle()
                        txtIdentificador.Focus()
                        Exit Sub
                    End If
                End If

                Dim vSinExistencia As Boolean = False

                ' Same shortage test when negative sales are allowed: the user may continue, and
                ' vSinExistencia later paints the new row red.
                If TipoComprobante <> "egreso" And arrDatosProducto(16) = "1" And arrDatosProducto(9) - vCantidadTrasladado < txtCantidad.Text Then
                    If MessageBox.Show("No hay existencia suficiente. ¿Desea continuar?", "Control de existencias.", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
                        LimpiaCamposDetalle()
                        txtIdentificador.Focus()
                        Exit Sub
                    End If
                    vSinExistencia = True
                End If
                ' Products with index 20 above zero are packages. Their component existence is
                ' checked for the combined quantity, grid plus entry.
                If CInt(arrDatosProducto(20)) > 0 Then
                    If Not fnVerificaExistenciaPaquete(arrDatosProducto(0), vCantidadTrasladado + txtCantidad.Text) Then
                        LimpiaCamposDetalle()
                        txtIdentificador.Focus()
                        Exit Sub
                    End If
                End If
                ' The minimum warning is asked only if a minimum is set (index 18 not 0).
                ' Answering Yes clears the shared flag.
                If TipoComprobante <> "egreso" And arrDatosProducto(16) = "1" And arrDatosProducto(18) <> 0 And mensajeMinimo Then
                    If MessageBox.Show("Las existencias se pondrán por debajo del mínimo. ¿Desea continuar?", "Control de existencias.", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
                        Exit Sub
                    Else
                        mensajeMinimo = False
                    End If
                End If
                ' Index 28 is compared against the entered price, as the message calls it the
                ' purchase price. A zero value skips the check.
                If arrDatosProducto(28) <> 0 Then
                    If CDbl(arrDatosProducto(28)) > CDbl(txtPrecio.Text) Then
                        If MessageBox.Show("El precio de venta es menor al precio de compra. ¿Desea continuar?", "Control de existencias.", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                            ' When VentasDebajoCosto is "0", a separate authorization dialog must
                            ' set vAutorizadoFactura33. The flag is put back to False afterward,
                            ' so every later below-cost line needs its own authorization.
                            If ContaConfiguracion.VentasDebajoCosto = "0" Then
                                Dim vFormAutoriza As New frmAutorizacionFactura33
                                vFormAutoriza.StartPosition = FormStartPosition.CenterScreen
                                vFormAutoriza.ShowDialog()
                                vFormAutoriza.Dispose()
                                vFormAutoriza = Nothing
                                GC.Collect()
                                If vAutorizadoFactura33 = False Then
                                    vAutorizadoFactura33 = False
                                    Exit Sub
                                End If
                                vAutorizadoFactura33 = False
                            End If
                        Else
                            Exit Sub
                        End If

                    End If
                End If
                ' Reset before the dialog, so a value left by an earlier line cannot satisfy the
                ' required discount reason. The value chosen here is stored in the new row.
                vidMotivoDescuento = 0
                If ContaConfiguracion.PonerMotivoDescuento = "1" Then
                    If txtPorcentajeDescuento.Text > 0 Then
                        Dim vForm As New frmBuscarMotivoDescuento

                        vForm.StartPosition = FormStartPosition.CenterScreen
                        vForm.ShowDialog()
                        vForm.Dispose()
                        vForm = Nothing
                        GC.Collect()

                        If vidMotivoDescuento = 0 Then
                            ShowErrorMessage("El motivo de descuento es requerido.", DatosEmpresa.Nombre)
                            Exit Sub
                        End If


                    End If
                End If
                ' Gas path, example: amount 500, price 20, IEPS 0.5, IVA 16, RetIVA 0. Quantity
                ' 25, IEPS amount 12.5, subtotal 487.5, base 487.5 / 1.16 = 420.26, IVA 67.24,
                ' total 432.76, unit price 432.76 / 25 = 17.3104.
                If esGas = True And (arrDatosProducto(24).Contains("151015")) Then
                    '----Agregado para Gas
                    Dim vCantidad, vPrecio, vIEPS, vBase, vImporte, vSubtotal, vIVA, vRetIva As Double
                    Dim vImporteIEPS, vBaseIVA, vTotal As Double
                    Dim vPrecioSinImpuestos As Double
                    ' In this path txtCantidad holds the money amount, and the quantity is derived
                    ' from it by dividing by the price.
                    vImporte = System.Math.Round(CDbl(txtCantidad.Text), 2)
                    vCantidad = txtCantidad.Text / txtPrecio.Text
                    vIEPS = System.Math.Round(CDbl(txtIEPS.Text), 6)
                    vPrecio = System.Math.Round(CDbl(txtPrecio.Text), 2)
                    vImporteIEPS = System.Math.Round(vCantidad * vIEPS, 2)
                    vSubtotal = System.Math.Round(vImporte - vImporteIEPS, 2)
                    vBase = System.Math.Round(vSubtotal / ((txtIVA.Text / 100) + 1), 2)
                    vIVA = System.Math.Round(vSubtotal - vBase, 2)
                    vBaseIVA = vBase
                    vRetIva = System.Math.Round(vBase * (txtRetIVA.Text / 100), 2)
                    vTotal = System.Math.Round(vBaseIVA + vImporteIEPS + vRetIva, 2)
                    vPrecioSinImpuestos = 0

                    ' Guards the unit price against division by zero when the derived quantity is
                    ' zero.
                    If vCantidad <> 0 Then
                        vPrecioSinImpuestos = (vTotal / vCantidad)
                    End If

                    ' With a withholding, the amount and total are reduced by it, and the unit
                    ' price is recomputed from the base alone instead of the total.
                    If vRetIva <> 0 Then
                        vImporte = vImporte - vRetIva
                        vTotal = vTotal - vRetIva
                        If vCantidad <> 0 Then
                            vPrecioSinImpuestos = (vBaseIVA / vCantidad)
                        Else
                            vPrecioSinImpuestos = 0
                        End If
                    End If
                    ' Rows.Add fills cells by position in column order, so every argument must
                    ' stay aligned with the grid columns. Adding or moving a column shifts all
                    ' values after it.
                    dgDetalle.Rows.Add(arrDatosProducto(0), arrDatosProducto(2), arrDatosProducto(12), arrDatosProducto(3),
                                    vCantidad, vPrecio, vPrecioSinImpuestos,
                                    "0", "0", vImporteIEPS, vBaseIVA,
                                    vTotal, vIVA,
                                    vImporte, arrDatosProducto(7), vRetIva,
                                    "0", "0", "0", "", "", "",
                                    "", "", "", "", "", "", "", 0, "", "", vIEPS, "", arrDatosProducto(24),
                                    txtIVA.Text / 100, txtRetIVA.Text / 100, txtISR.Text / 100, arrDatosProducto(26), "0", "", "", "1",
                                    "", "",
                                    "0", "",
                                    arrDatosProducto(28))
                    ' The gas path refreshes totals with its own routine. The series, lot, size,
                    ' package and red-marking steps below belong only to the other path.
                    ActualizaTotalGas()
                Else
                    ' Percent fields are turned into fractions rounded to six decimals, for
                    ' example "16" becomes 0.16 and "8" becomes 0.08.
                    Dim vDescuento As Double = txtPorcentajeDescuento.Text / 100
                    Dim vCantidad As Double = txtCantidad.Text
                    Dim vPorcientoIEPS As Double = Math.Round(txtPorcientoIEPS.Text / 100, 6)
                    Dim vTasaIVA As Double = Math.Round(txtIVA.Text / 100, 6)
                    Dim vTasaRetIVA As Double = Math.Round(txtRetIVA.Text / 100, 6)
                    Dim vTasaIsr As Double = Math.Round(txtISR.Text / 100, 6)
                    Dim vTasaIMCD As Double = Math.Round(txtIMCD.Text / 100, 6)
                    ' The divisor used below, 1 + IEPS + IVA - withholdings + IVA*IEPS, equals (1
                    ' + IEPS)(1 + IVA) minus the withholding rates, so IVA is also charged on the
                    ' IEPS. For example, IEPS 0.08 and IVA 0.16 give 1.2528.
                    Dim vTasaIepsFraccion As Double = Math.Round(vPorcientoIEPS + vTasaIVA, 6)
                    Dim vTasaRetIsrIvaFraccion As Double = Math.Round(vTasaRetIVA + vTasaIsr + vTasaIMCD, 6)
                    ' Here the entered price already includes taxes and is divided back by the
                    ' divisor. For example, 116 with IVA 0.16 gives 100 without taxes.
                    If ContaConfiguracion.MostrarPreciosConImpuestos = "1" Then
                        Dim vPrecioUnitarioConImpuestos As Double = Math.Round(CDbl(txtPrecio.Text), 6)
                        Dim vPrecioUnitarioConImpuestosConDescuento As Double = Math.Round(vPrecioUnitarioConImpuestos - (vPrecioUnitarioConImpuestos * vDescuento), 6)
                        Dim vPrecioSinImpuestos As Double = Math.Round(vPrecioUnitarioConImpuestos / (1 + vTasaIepsFraccion - vTasaRetIsrIvaFraccion + (vTasaIVA * vPorcientoIEPS)), 6)
                        Dim vTotalPartidaSinImpuestosSinDescuento As Double = Math.Round(vCantidad * vPrecioUnitarioConImpuestos, 6)
                        Dim vTotalPartidaSinImpuestosConDescuento As Double = Math.Round(vCantidad * vPrecioUnitarioConImpuestosConDescuento, 6)
                        ' vBaseIva16 is the base before discount and vBaseIva the base after it;
                        ' their difference, rounded to cents, is the discount in money.
                        Dim vBaseIva16 As Double = Math.Round(vTotalPartidaSinImpuestosSinDescuento / (1 + vTasaIepsFraccion - vTasaRetIsrIvaFraccion + (vTasaIVA * vPorcientoIEPS)), 2)
                        Dim vBaseIva As Double = vTotalPartidaSinImpuestosConDescuento / (1 + vTasaIepsFraccion - vTasaRetIsrIvaFraccion + (vTasaIVA * vPorcientoIEPS))
                        Dim vImporteIeps As Double = vBaseIva * vPorcientoIEPS
                        Dim vImporteIva As Double = (vBaseIva * vTasaIVA) + (vImporteIeps * vTasaIVA)
                        Dim vImporteRetIva As Double = vBaseIva * vTasaRetIVA
                        Dim vImporteIsr As Double = vBaseIva * vTasaIsr
                        Dim vImporteIMCD As Double = vBaseIva * vTasaIMCD
                        Dim vDescuentoPartidaEnPesos As Double = Math.Round(vBaseIva16, 2) - Math.Round(vBaseIva, 2)
                        ' With no discount the two bases differ only by rounding, so the money
                        ' discount is forced to 0 to avoid a stray cent.
                        If vDescuento = 0 Then
                            vDescuentoPartidaEnPesos = 0
                        End If
                        ' The line total is rebuilt from the individually rounded amounts, so it
                        ' matches the sum of the cells written to the row.
                        vTotalPartidaSinImpuestosConDescuento = Math.Round(vBaseIva, 2) + Math.Round(vImporteIva, 2) + Math.Round(vImporteIeps, 2) -
                            Math.Round(vImporteRetIva, 2) - Math.Round(vImporteIsr, 2) - Math.Round(vImporteIMCD, 2)

                        ' Same positional layout as the other rows. Here the money discount is
                        ' rounded AwayFromZero, while the prices-without-taxes path uses
                        ' Math.Round's default midpoint rule.
                        dgDetalle.Rows.Add(arrDatosProducto(0), arrDatosProducto(2), arrDatosProducto(12), arrDatosProducto(3),
                                        vCantidad, vPrecioSinImpuestos, vPrecioUnitarioConImpuestos,
                                        vDescuento, Math.Round(vDescuentoPartidaEnPesos, 2, MidpointRounding.AwayFromZero), Math.Round(vImporteIeps, 2), Math.Round(vBaseIva16, 2),
                                        Math.Round(vBaseIva, 2), Math.Round(vImporteIva, 2),
                                        Math.Round(vTotalPartidaSinImpuestosConDescuento, 2), arrDatosProducto(7), Math.Round(vImporteRetIva, 2),
                                        Math.Round(vImporteIsr, 2), Math.Round(vImporteIMCD, 2), "0", "", "", "",
                                        "", "", "", "", arrDatosProducto(48), "", "", 0, "", "", vPorcientoIEPS, txtDescripcionImpuestoLocal.Text, arrDatosProducto(24),
                                        vTasaIVA, vTasaRetIVA, vTasaIsr, arrDatosProducto(26), arrDatosProducto(20), "", "", arrDatosProducto(47),
                                        vidMotivoDescuento, "",
                                        "0", "",
                                        arrDatosProducto(28))
                    Else
                        ' Prices are entered without taxes. Example: price 100, quantity 2, IVA
                        ' 16, discount 10. Price with taxes 116, discounted 104.4, totals 232 and
                        ' 208.8, bases 200 and 180, IVA 28.8, discount 20, line total 208.8.
                        Dim vPrecioUnitarioSinImpuestos As Double = Math.Round(CDbl(txtPrecio.Text), 6)
                        Dim vPrecioUnitarioConImpuestos As Double = Math.Round(vPrecioUnitarioSinImpuestos * (1 + vTasaIepsFraccion - vTasaRetIsrIvaFraccion + (vTasaIVA * vPorcientoIEPS)), 6)
                        Dim vPrecioUnitarioConImpuestosConDescuento As Double = Math.Round(vPrecioUnitarioConImpuestos - (vPrecioUnitarioConImpuestos * vDescuento), 6)
                        Dim vTotalPartidaSinImpuestosSinDescuento As Double = Math.Round(vCantidad * vPrecioUnitarioConImpuestos, 6)
                        Dim vTotalPartidaSinImpuestosConDescuento As Double = Math.Round(vCantidad * vPrecioUnitarioConImpuestosConDescuento, 6)
                        Dim vBaseIva16 As Double = Math.Round(vTotalPartidaSinImpuestosSinDescuento / (1 + vTasaIepsFraccion - vTasaRetIsrIvaFraccion + (vTasaIVA * vPorcientoIEPS)), 2)
                        Dim vBaseIva As Double = vTotalPartidaSinImpuestosConDescuento / (1 + vTasaIepsFraccion - vTasaRetIsrIvaFraccion + (vTasaIVA * vPorcientoIEPS))
                        Dim vImporteIeps As Double = vBaseIva * vPorcientoIEPS
                        Dim vImporteIva As Double = (vBaseIva * vTasaIVA) + (vImporteIeps * vTasaIVA)
                        Dim vImporteRetIva As Double = vBaseIva * vTasaRetIVA
                        Dim vImporteIsr As Double = vBaseIva * vTasaIsr
                        Dim vImporteIMCD As Double = vBaseIva * vTasaIMCD
                        ' Same rounding-only guard as in the other path: no discount means a money
                        ' discount of 0.
                        Dim vDescuentoPartidaEnPesos As Double = Math.Round(vBaseIva16, 2) - Math.Round(vBaseIva, 2)
                        If vDescuento = 0 Then
                            vDescuentoPartidaEnPesos = 0
                        End If
                        vTotalPartidaSinImpuestosConDescuento = Math.Round(vBaseIva, 2) + Math.Round(vImporteIva, 2) + Math.Round(vImporteIeps, 2) -
                            Math.Round(vImporteRetIva, 2) - Math.Round(vImporteIsr, 2) - Math.Round(vImporteIMCD, 2)

                        ' Unlike the gas row, these rows carry the discount fraction, package flag
                        ' (index 20), index 47/48 values and the chosen discount reason.
                        dgDetalle.Rows.Add(arrDatosProducto(0), arrDatosProducto(2), arrDatosProducto(12), arrDatosProducto(3),
                                        vCantidad, vPrecioUnitarioSinImpuestos, vPrecioUnitarioConImpuestos,
                                        vDescuento, Math.Round(vDescuentoPartidaEnPesos, 2), Math.Round(vImporteIeps, 2),
                                           Math.Round(vBaseIva16, 2), Math.Round(vBaseIva, 2),
                                        Math.Round(vImporteIva, 2),
                                        Math.Round(vTotalPartidaSinImpuestosConDescuento, 2), arrDatosProducto(7), Math.Round(vImporteRetIva, 2),
                                        Math.Round(vImporteIsr, 2), Math.Round(vImporteIMCD, 2), "0", "", "", "",
                                        "", "", "", "", arrDatosProducto(48), "", "", 0, "", "", vPorcientoIEPS, txtDescripcionImpuestoLocal.Text, arrDatosProducto(24),
                                        vTasaIVA, vTasaRetIVA, vTasaIsr, arrDatosProducto(26), arrDatosProducto(20), "", "", arrDatosProducto(47),
                                        vidMotivoDescuento, "",
                                        "0", "",
                                        arrDatosProducto(28))
                    End If

                    Dim vSerie, vLote, vTalla As String
                    ' The last grid row is treated as the one just added. Its series, lot and size
                    ' cells give the current values for the dialogs.
                    Dim vUltimoRenglonAgregado As Integer = dgDetalle.RowCount - 1
                    vSerie = dgDetalle.Rows(vUltimoRenglonAgregado).Cells("clidProductoSeries").Value
                    vLote = dgDetalle.Rows(vUltimoRenglonAgregado).Cells("clidProductoLotes").Value
                    vTalla = dgDetalle.Rows(vUltimoRenglonAgregado).Cells("clidProductoTallas").Value

                    ' Products flagged for series (index 21), lots (index 23) or sizes (index 49)
                    ' show the matching button column and open a capture dialog with the product,
                    ' quantity, row index and current cell value.
                    If CInt(arrDatosProducto(21)) > 0 Then 'Verificar si el producto lleva serie
                        dgDetalle.Columns("clBtnSeries").Visible = True
                        Dim vFormSerie As New frmFacturaDetalleSerie(CInt(arrDatosProducto(0)), CStr(vCantidad), vUltimoRenglonAgregado, vSerie)
                        vFormSerie.StartPosition = FormStartPosition.CenterScreen
                        vFormSerie.ShowDialog()
                    End If
                    If CInt(arrDatosProducto(23)) > 0 Then 'Verificar si el producto lleva lote
                        dgDetalle.Columns("clBtnLotes").Visible = True
                        Dim vFormLote As New frmFacturaDetalleLote(CInt(arrDatosProducto(0)), CStr(vCantidad), vUltimoRenglonAgregado, vLote)
                        vFormLote.StartPosition = FormStartPosition.CenterScreen
                        vFormLote.ShowDialog()
                    End If
                    If CInt(arrDatosProducto(49)) > 0 Then 'Agregado para facturas de ropa
                        dgDetalle.Columns("clBtnTallas").Visible = True
                        Dim vFormTalla As New frmFacturaDetalleTalla(CInt(arrDatosProducto(0)), CStr(vCantidad), vUltimoRenglonAgregado, vTalla)
                        vFormTalla.StartPosition = FormStartPosition.CenterScreen
                        vFormTalla.ShowDialog()
                    End If

                    ' Marks lines accepted despite a stock shortage, using the flag set in the
                    ' shortage prompt.
                    If vSinExistencia Then
                        dgDetalle.Rows(dgDetalle.RowCount - 1).DefaultCellStyle.BackColor = Color.Red
                    End If
                    ' For packages, the component detail is added for the quantity of this entry
                    ' only.
                    If CInt(arrDatosProducto(20)) > 0 Then
                        AgregaDetallePaquete(arrDatosProducto(0), vCantidad)
                    End If
                    ActualizaTotal()
                End If

                ' Runs for both paths once a row was added: the capture fields are cleared and
                ' focus returns to the identifier for the next item.
                LimpiaCamposDetalle()
                txtIdentificador.Focus()
            End If
        Else
            ' Reached only when the quantity is zero. Blank quantities were already turned into
            ' "0" at the top.
            ShowErrorMessage("El valor de cantidad no puede ser ceros", DatosEmpresa.Nombre)
        End If
    End Sub


End Class
