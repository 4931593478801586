' Builds and saves a tax receipt from a client, header combos and a grid of line items, for the
' receipt kind held in TipoComprobante33 ("I", "E", "T" or "P"). Adding a line takes a
' tax-inclusive unit price and the IVA and retention rates, works back to pre-tax amounts, appends
' a grid row and refreshes the totals through ActualizaTotal. Saving runs a chain of checks that
' depend on the receipt kind, writes the certificate's private key to a file, calls GuardarFactura
' and then locks the form. After a save, btnGuardar stays disabled, and the add and delete
' handlers read that as the sign that the receipt can no longer change.
Imports System.IO
Imports System.Data.OleDb
Imports Telerik.WinControls
Imports ClassDatos

Partial Public Class frmFacturaNotaria33
    Inherits Telerik.WinControls.UI.ShapedForm

    ''' <summary>
    ''' Set back to False after a successful save.
    ''' </summary>
    Public HuboCambios As Boolean

    ''' <summary>
    ''' Chooses the button state after a save: when True, btnTimbrar is enabled; when False, it
    ''' stays disabled.
    ''' </summary>
    Public EsCFD As Boolean
    ''' <summary>
    ''' Client record read by index: 0 is the code (empty means no client), 21 the current balance
    ''' and 22 the credit limit used in the save checks.
    ''' </summary>
    Public arrDatosCliente() As String
    ''' <summary>
    ''' Product record read by index: 0, 2, 3 and 12 go into the grid, 7 must be a "unit|unit" pair,
    ''' 24 is the product/service key, 26 goes into the last grid column, and a value of "I" at 27
    ''' blocks the add.
    ''' </summary>
    Public arrDatosProducto() As String
    ''' <summary>
    ''' The messages read "I" and "E" as Ingresos/Egresos and "T" and "P" as Traslados/Pagos; for
    ''' "P" the system adds the lines itself.
    ''' </summary>
    Public TipoComprobante33 As String

    Public WithEvents cbTipoDocumento As System.Windows.Forms.ComboBox
    Friend WithEvents btnAgregar As Telerik.WinControls.UI.RadButton
    Friend WithEvents txtPorcentajeDescuento As System.Windows.Forms.TextBox
    Friend WithEvents txtTotal As System.Windows.Forms.TextBox
    Friend WithEvents txtidFacturaNotaria As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtPrecio As System.Windows.Forms.TextBox
    Friend WithEvents txtCantidad As System.Windows.Forms.TextBox
    Friend WithEvents txtIdentificador As System.Windows.Forms.TextBox
    Friend WithEvents dgDetalle As System.Windows.Forms.DataGridView
    Friend WithEvents txtCodigoCliente As System.Windows.Forms.TextBox
    Public WithEvents txtFecha As System.Windows.Forms.MaskedTextBox
    Friend WithEvents btnGuardar As Telerik.WinControls.UI.RadButton
    Friend WithEvents txtRetIVA As System.Windows.Forms.TextBox
    Friend WithEvents txtISR As System.Windows.Forms.TextBox
    Friend WithEvents txtIVA As System.Windows.Forms.TextBox
    Friend WithEvents btnTimbrar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnCobros As Telerik.WinControls.UI.RadButton
    Friend WithEvents txtIMCD As System.Windows.Forms.TextBox
    Friend WithEvents btnProvision As Telerik.WinControls.UI.RadButton
    Public WithEvents cbMetodoPago As System.Windows.Forms.ComboBox
    Public WithEvents cbFormaPago As System.Windows.Forms.ComboBox
    Public WithEvents cbCondicionesPago As System.Windows.Forms.ComboBox
    Friend WithEvents Eliminar As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents clComplemento As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents txtTipoRelacion As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents btnComplementos As Telerik.WinControls.UI.RadButton

    Private Sub btnAgregar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAgregar.Click
        ' A disabled btnGuardar means the receipt is already saved, so lines can no longer be
        ' added.
        If btnGuardar.Enabled = False Then
            datos.ShowErrorMessage("Esta factura ya está guardada, no se puede modificar.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        If TipoComprobante33 = "P" Then
            datos.ShowErrorMessage("Este es un CFDi de Pagos. No agregue conceptos el sistema lo hace por usted.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        If String.IsNullOrEmpty(txtCantidad.Text) Then
            ' An empty quantity becomes "0", so it fails the zero check below with a message
            ' instead of failing in CDbl.
            txtCantidad.Text = "0"
        End If

        ' A missing product/service key opens the capture dialog; the product is then read again,
        ' and the add stops if the key is still missing.
        If arrDatosProducto(24) = "" Then
            datos.ShowErrorMessage("Capture clave de productos y servicios.", DatosEmpresa.Nombre)


            Dim frmNvo As New frmCapturaClaveProdServ(arrDatosProducto(0), arrDatosProducto(3))
            frmNvo.StartPosition = FormStartPosition.CenterScreen
            frmNvo.ShowDialog()
            frmNvo.Dispose()
            frmNvo = Nothing
            ' Reloads the product by the identifier still in the text box, so a key entered in the
            ' dialog is picked up.
            arrDatosProducto = fnLeerDatosProducto33(txtIdentificador.Text.Trim)
            If arrDatosProducto(24) = "" Then Exit Sub

        End If

        If arrDatosProducto(27) = "I" Then
            datos.ShowErrorMessage("El concepto no tiene Unidad de medida correcta.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        ' The unit field must split into exactly two parts on "|"; "H87|Pieza" passes, while
        ' "Pieza" or "a|b|c" is rejected.
        Dim unidades() As String = arrDatosProducto(7).Split("|")
        If unidades.Length <> 2 Then
            datos.ShowErrorMessage("El concepto no tiene Unidad de medida correcta.", DatosEmpresa.Nombre)
            Exit Sub
        End If

        If CDbl(txtCantidad.Text) = 0 Then
            datos.ShowErrorMessage("El valor de cantidad no puede ser ceros", DatosEmpresa.Nombre)
            Exit Sub
        End If

        If ValidaCamposDetalle() = True Then

            ' The discount is turned into a fraction: 10 becomes 0.10.
            Dim porcentajeDescuento As Double = (txtPorcentajeDescuento.Text / 100)
            Dim Cantidad As Double = txtCantidad.Text

            Dim ValorUnitario As Double = Math.Round(CDbl(txtPrecio.Text), 6)

            Dim ValorUnitarioConDescuento As Double = Math.Round(ValorUnitario - (ValorUnitario * porcentajeDescuento), 6)

            Dim porcentajeIVA As Double = Math.Round(CDbl(txtIVA.Text) / 100, 6)
            Dim porcentajeRetencionIVA As Double = Math.Round(CDbl(txtRetIVA.Text) / 100, 6)
            Dim porcentajeRetencionISR As Double = Math.Round(CDbl(txtISR.Text) / 100, 6)
            Dim porcentajeRetencionIMCD As Double = Math.Round(CDbl(txtIMCD.Text) / 100, 6)

            Dim tasa As Double = Math.Round(porcentajeIVA, 6)
            Dim tasaRet As Double = Math.Round(porcentajeRetencionIVA + porcentajeRetencionISR + porcentajeRetencionIMCD, 6)

            ' The price includes IVA and has retentions taken out, so it is divided by (1 + IVA −
            ' retentions). With a price of 116, IVA 16 and no retentions: 116 / 1.16 = 100. With
            ' ISR 10 and a price of 106: 106 / 1.06 = 100.
            Dim ValorUnitarioSinIVA As Double = Math.Round(ValorUnitario / (1 + tasa - tasaRet), 6)
            Dim PrecioCantidad As Double = Math.Round(Cantidad * ValorUnitario, 6)
            Dim MontoDescuento As Double = Math.Round(Cantidad * ValorUnitarioConDescuento, 6)

            ' Example with quantity 2, price 116, 10% discount and IVA 16: PrecioCantidad = 232
            ' and subtotal = 200; MontoDescuento = 2 × 104.4 = 208.8, the discounted line total.
            Dim subtotal As Double = Math.Round(PrecioCantidad / (1 + tasa - tasaRet), 6)
            ' Continuing the example: base = 208.8 / 1.16 = 180, and iva = 180 × 0.16 = 28.8.
            ' Every retention is a rate times this same base.
            Dim baseImpuestos As Double = MontoDescuento / (1 + tasa - tasaRet)
            Dim iva As Double = baseImpuestos * porcentajeIVA

            Dim montoretivaDP As Double = baseImpuestos * porcentajeRetencionIVA
            Dim montoretivaISR As Double = baseImpuestos * porcentajeRetencionISR
            Dim montoIMCD As Double = baseImpuestos * porcentajeRetencionIMCD



            ' Pre-tax amount before discount minus pre-tax amount after discount, which is 200 −
            ' 180 = 20 in the example.
            Dim montoTotalConDescuentosConIVA As Double = subtotal - baseImpuestos


            ' The column order must match the grid layout. Money amounts are rounded to 2
            ' decimals, while rates are stored as fractions (0.16, not 16). The empty string fills
            ' the complement column.
            dgDetalle.Rows.Add(arrDatosProducto(0), arrDatosProducto(2), arrDatosProducto(12), arrDatosProducto(3), Cantidad, ValorUnitarioSinIVA, ValorUnitario, porcentajeDescuento, Math.Round(montoTotalConDescuentosConIVA, 2), Math.Round(subtotal, 2), Math.Round(baseImpuestos, 2), Math.Round(iva, 2), Math.Round(MontoDescuento, 2), arrDatosProducto(7), Math.Round(montoretivaDP, 2), Math.Round(montoretivaISR, 2), Math.Round(montoIMCD, 2), "", arrDatosProducto(24), porcentajeIVA, porcentajeRetencionIVA, porcentajeRetencionISR, arrDatosProducto(26))

            ' Totals are recomputed from the grid rows before the capture fields are cleared for
            ' the next item.
            ActualizaTotal()
            LimpiaCamposDetalle()
            txtIdentificador.Focus()
        Else
            datos.ShowErrorMessage("Información incompleta en los datos del concepto.", DatosEmpresa.Nombre)
        End If
    End Sub

    Private Sub txtDescuento_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs)
        NumConFracPositivos(sender, e)
    End Sub

    Private Sub txtPorcentajeDescuento_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles txtPorcentajeDescuento.KeyPress
        NumConFracPositivos(sender, e)
        ' Pressing Enter in the discount field adds the line, as if the add button had been
        ' clicked.
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            btnAgregar.PerformClick()
        End If
    End Sub

    Private Sub dgDetalle_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgDetalle.CellContentClick
        ' Rows can be deleted only before saving, and only from data rows (a header click gives
        ' RowIndex −1).
        If dgDetalle.Columns(e.ColumnIndex).Name = "Eliminar" AndAlso e.RowIndex >= 0 AndAlso btnGuardar.Enabled Then
            dgDetalle.Rows.RemoveAt(e.RowIndex)
            ActualizaTotal()
        End If

        ' The complement dialog opens modally for any data row, whether or not the receipt is
        ' saved.
        If dgDetalle.Columns(e.ColumnIndex).Name = "clComplemento" Then
            If e.RowIndex >= 0 Then
                Dim index As Integer = e.RowIndex

                Dim frmNvo As New frmComplementoNotaria33
                frmNvo.StartPosition = FormStartPosition.CenterScreen
                frmNvo.ShowDialog()

            End If
        End If
    End Sub

    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click

        ' A value of 0 means no document type has been chosen.
        If cbTipoDocumento.SelectedValue = 0 Then
            MessageBox.Show("Debe seleccionar el tipo de documento.", "Información incompleta.", MessageBoxButtons.OK, MessageBoxIcon.Error)
            cbTipoDocumento.Focus()
            Exit Sub
        End If

        ' "0" means no relation type. The checks that follow allow 01/02 only outside T and P, 03
        ' only outside E and P, 05 only for T, and 06 only outside T and P.
        If txtTipoRelacion.Text.Trim <> "0" Then
            If (TipoComprobante33 = "T" Or TipoComprobante33 = "P") _
                    And (txtTipoRelacion.Text.Trim = "01" Or txtTipoRelacion.Text.Trim = "02") Then
                MessageBox.Show("Las claves 01 y 02 no aplica para Traslados o Pagos.", "Error tipo relación.", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            If (TipoComprobante33 = "E" Or TipoComprobante33 = "P") And txtTipoRelacion.Text.Trim = "03" Then
                MessageBox.Show("La clave 03 no aplica para Egresos o Pagos.", "Error tipo relación.", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            If TipoComprobante33 <> "T" And txtTipoRelacion.Text.Trim = "05" Then
                MessageBox.Show("La clave 05 solo aplica para Traslados.", "Error tipo relación.", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            If (TipoComprobante33 = "T" Or TipoComprobante33 = "P") And txtTipoRelacion.Text.Trim = "06" Then
                MessageBox.Show("La clave 06 solo aplica para Ingresos y Egresos.", "Error tipo relación.", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
        End If

        If (TipoComprobante33 = "T" Or TipoComprobante33 = "P") And cbFormaPago.SelectedValue <> 0 Then
            MessageBox.Show("Forma de pago no aplica para Traslados o Pagos.", "Información incompleta.", MessageBoxButtons.OK, MessageBoxIcon.Error)
            cbFormaPago.Focus()
            Exit Sub
        End If

        If (TipoComprobante33 = "I" Or TipoComprobante33 = "E") And cbFormaPago.SelectedValue = 0 Then
            MessageBox.Show("Debe seleccionar el forma de pago.", "Información incompleta.", MessageBoxButtons.OK, MessageBoxIcon.Error)
            cbFormaPago.Focus()
            Exit Sub
        End If

        If (TipoComprobante33 = "T" Or TipoComprobante33 = "P") And cbMetodoPago.SelectedValue <> "0" Then
            MessageBox.Show("Método de pago no aplica para Traslados o Pagos.", "Información incompleta.", MessageBoxButtons.OK, MessageBoxIcon.Error)
            cbMetodoPago.Focus()
            Exit Sub
        End If

        If (TipoComprobante33 = "I" Or TipoComprobante33 = "E") And cbMetodoPago.SelectedValue = "0" Then
            MessageBox.Show("Debe seleccionar el método de pago.", "Información incompleta.", MessageBoxButtons.OK, MessageBoxIcon.Error)
            cbMetodoPago.Focus()
            Exit Sub
        End If


        If (TipoComprobante33 = "T" Or TipoComprobante33 = "P") And cbCondicionesPago.SelectedValue <> 0 Then
            MessageBox.Show("Condiciones de pago no aplica para Traslados o Pagos.", "Información incompleta.", MessageBoxButtons.OK, MessageBoxIcon.Error)
            cbCondicionesPago.Focus()
            Exit Sub
        End If

        ' The credit check runs only for a chosen client whose condition text mentions credit or
        ' layaway. A limit of 0 skips it. Example: limit 10,000, balance 8,000 and total 2,500
        ' give 10,500 > 10,000, so the save is blocked.
        If arrDatosCliente(0) <> "" AndAlso (cbCondicionesPago.Text.ToUpper.Contains("CREDITO") Or cbCondicionesPago.Text.ToUpper.Contains("CRÉDITO") Or cbCondicionesPago.Text.ToUpper.Contains("APARTADO")) Then
            Dim limitedecredito As Double = CDbl(arrDatosCliente(22))
            Dim saldo As Double = CDbl(arrDatosCliente(21))

            If limitedecredito <> 0 Then
                ' The total is read back from the formatted text box by removing "$" and thousands
                ' commas.
                Dim total As Double = CDbl(txtTotal.Text.Replace("$", "").Replace(",", ""))
                If saldo + total > limitedecredito Then
                    datos.ShowErrorMessage("Monto de la factura excede Límite de crédito." & vbNewLine & _
                                           "Límte de crédito= " & Format(limitedecredito, "c") & vbNewLine & _
                                           "Saldo= " & Format(saldo, "c"), DatosEmpresa.Nombre)

                    Exit Sub
                End If

            End If
        End If

        If arrDatosCliente(0) = "" Then
            MessageBox.Show("Debe seleccionar el cliente.", "Información incompleta.", MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtCodigoCliente.Focus()
            Exit Sub
        End If

        ' LimiteMaximo is active only when it is positive; a total above it blocks the save.
        If LimiteMaximo > 0 And LimiteMaximo < CDbl(txtTotal.Text.Replace("$", "").Replace(",", "")) Then
            MessageBox.Show("El monto excede el limite autorizado.", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        ' The whole field must be an RFC: 3–4 letters, a six-digit date, then three alphanumerics.
        If (System.Text.RegularExpressions.Regex.IsMatch(txtCodigoCliente.Text, "^[A-ZÑ&]{3,4}[0-9]{2}[0-1][0-9][0-3][0-9][A-Z0-9][A-Z0-9][0-9A-Z]$") = False) Then
            MessageBox.Show("Teclee un RFC valido", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtCodigoCliente.Focus()
            Exit Sub
        End If

        ' A Pagos receipt may be saved with no lines, since its lines are not entered by hand.
        If dgDetalle.RowCount = 0 And TipoComprobante33 <> "P" Then
            MessageBox.Show("Debe agregar al comprobante a menos un concepto. " & vbNewLine & _
                            "Presione el botón Agregar al carrito.", "Información incompleta.", MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtIdentificador.Focus()
            Exit Sub
        End If
        ' Checked before any key file is written, so an early exit here leaves nothing on disk.
        If IsConnectionAvailable() = False Then
            datos.ShowErrorMessage("No hay conexion a internet, reintente cuando se solucione el problema.", DatosEmpresa.Nombre)
            Exit Sub
        End If


        Dim archivo As StreamWriter
        ' The key file is deleted and rewritten so it always holds the current certificate's
        ' private key. It is deleted again when the save ends, so it is not left behind.
        If IO.File.Exists(RutaAplicacion & "pkey.key.pem") Then
            IO.File.Delete(RutaAplicacion & "pkey.key.pem")
        End If
        If Not IO.File.Exists(RutaAplicacion & "pkey.key.pem") Then
            archivo = New StreamWriter(RutaAplicacion & "pkey.key.pem")
            Try
                archivo.Write(DatosEmpresaCertificado.LlavePrivada)
                archivo.Close()
            Finally
                If Not archivo Is Nothing Then
                    archivo.Dispose()
                End If
            End Try
        End If


        Dim mes As String = fnMesActual(txtFecha.Text)
        ' The wait cursor is shown while validation and GuardarFactura run, and is reset after the
        ' key file is removed.
        Cursor.Current = Cursors.WaitCursor
        If ValidaCamposEncabezado() = True Then

            ' Totals are recomputed once more so the saved header matches the grid.
            ActualizaTotal()
            If GuardarFactura() Then
                HuboCambios = False
                'OK
                btnCobros.Enabled = True
                ' Disabling btnGuardar is what makes the add and delete handlers refuse later
                ' changes.
                btnGuardar.Enabled = False
                btnProvision.Enabled = False
                btnComplementos.Enabled = True

                If EsCFD = False Then
                    btnTimbrar.Enabled = False
                    btnCobros.Enabled = True
                Else

                    btnTimbrar.Enabled = True

                End If

                ' For a Pagos receipt, the payment complement is captured right after the save,
                ' keyed by the id in txtidFacturaNotaria.
                If TipoComprobante33 = "P" Then


                    Dim frmNuevoC As New frmComplementoPagos33(txtidFacturaNotaria.Text)
                    frmNuevoC.StartPosition = FormStartPosition.CenterScreen
                    frmNuevoC.ShowDialog()
                    frmNuevoC.Dispose()

                End If
            Else
                'Tube problemas al guardar el documento
                datos.ShowErrorMessage("Error al guardar la " + cbTipoDocumento.Text, DatosEmpresa.Nombre)
            End If
        Else
            datos.ShowErrorMessage("Información incompleta en los datos de la " + cbTipoDocumento.Text, DatosEmpresa.Nombre)
        End If
        ' Reached after both a successful and a failed validation or save, so the key file is
        ' removed in either case.
        IO.File.Delete(RutaAplicacion & "pkey.key.pem")
        Cursor.Current = Cursors.Default

    End Sub

End Class
