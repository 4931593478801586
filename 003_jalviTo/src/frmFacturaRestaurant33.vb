' Captures a restaurant invoice line by line and keeps its totals current. Load fills the
' catalogue combos, then leaving the document-type combo sets dates, currency, series and payment
' defaults from the chosen type. Picking a client sets the use-of-CFDI value. Pressing Enter in
' the identifier box loads a product into arrDatosProducto, which the add button splits into net
' amount, taxes, retentions and discount before adding a grid row. Each add or removal calls
' ActualizaTotal to re-sum the grid. TipoComprobante33 and arrMoneda are shared state that the
' tax, payment-field and amount-in-words logic reads.
Imports DPFP
Imports System.Data.SqlClient
Imports ClassCFDi_RALNEZO_V32
Imports ClassDatos

Partial Public Class frmFacturaRestaurant33
    Inherits Telerik.WinControls.UI.ShapedForm

    ''' <summary>
    ''' Set elsewhere; when true, the close button asks before discarding the form.
    ''' </summary>
    Public HuboCambios As Boolean
    Public EsCFD As Boolean
    ''' <summary>
    ''' When true, Load does not move focus to the document type and cbTipoDocumento_Leave skips all
    ''' of its resets.
    ''' </summary>
    Private Buscando As Boolean
    Public arrDatosCliente As String()
    ''' <summary>
    ''' Product row from fnDatosProducto. Index 0 empty means the lookup found nothing; indexes 7,
    ''' 24, 26 and 27 are checked or copied by btnAgregar_Click.
    ''' </summary>
    Public arrDatosProducto() As String
    Public TipoComprobante As String
    ''' <summary>
    ''' Derived from TipoComprobante. The values "T" and "P" zero the totals and the payment combos,
    ''' and "P" also blocks adding lines.
    ''' </summary>
    Public TipoComprobante33 As String
    ''' <summary>
    ''' Currency data from fnDatosMoneda; items 1 and 2 are passed as text to the amount-in-words
    ''' converters.
    ''' </summary>
    Public arrMoneda() As String

    Public WithEvents cbTipoDocumento As ComboBox
    Public WithEvents lblCantidadLetras As Label
    Friend WithEvents btnBuscarCliente As Telerik.WinControls.UI.RadButton
    Friend WithEvents txtTotal As TextBox
    Friend WithEvents txtTotalIVA As TextBox
    Friend WithEvents txtSubTotal As TextBox
    Friend WithEvents txtSerie As TextBox
    Friend WithEvents PanelDetalle As Telerik.WinControls.UI.RadPanel
    Friend WithEvents txtPrecio As TextBox
    Friend WithEvents txtCantidad As TextBox
    Friend WithEvents txtIdentificador As TextBox
    Friend WithEvents dgDetalle As DataGridView
    Friend WithEvents txtCodigoCliente As TextBox
    Public WithEvents cbFormaPago As ComboBox
    Friend WithEvents txtFolio As TextBox
    Public WithEvents txtFecha As MaskedTextBox
    Friend WithEvents txtFechaSat As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtidEmpresa As Telerik.WinControls.UI.RadTextBox
    Public WithEvents cbMetodoPago As ComboBox
    Public WithEvents cbSerie As ComboBox
    Public WithEvents lblSeleccione As Label
    Friend WithEvents txtIVA As TextBox
    Friend WithEvents txtidCliente As Telerik.WinControls.UI.RadTextBox
    Public WithEvents dgClientes As DataGridView
    Public WithEvents cbMoneda As ComboBox
    Friend WithEvents txtTipoCambio As TextBox
    Friend WithEvents txtPropina As TextBox
    Friend WithEvents btnTimbrar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnEliminar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnGuardar As Telerik.WinControls.UI.RadButton
    Friend WithEvents txtPorcentajeDescuento As TextBox
    Friend WithEvents txtSubTotalSinDescuento As TextBox
    Friend WithEvents txtTotalDescuento As TextBox
    Friend WithEvents txtTotalPropina As TextBox
    Public WithEvents cbCondicionesPago As ComboBox
    Friend WithEvents txtISR As TextBox
    Friend WithEvents txtRetIVA As TextBox
    Friend WithEvents txtTotalISR As TextBox
    Friend WithEvents txtTotalRetIVA As TextBox
    Friend WithEvents txtRutaCertificado As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtLlavePrivada As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtISSH As TextBox
    Friend WithEvents txtTotalISSH As TextBox
    Friend WithEvents btnAgregar As Telerik.WinControls.UI.RadButton
    Public WithEvents cbUsoCfdi As ComboBox
    Friend WithEvents clSubTotalConDesc As DataGridViewTextBoxColumn
    Friend WithEvents clIVA As DataGridViewTextBoxColumn
    Friend WithEvents clTotal As DataGridViewTextBoxColumn
    Friend WithEvents clDescuento As DataGridViewTextBoxColumn
    Friend WithEvents clRetISR As DataGridViewTextBoxColumn
    Friend WithEvents clISSH As DataGridViewTextBoxColumn
    Friend WithEvents Eliminar As DataGridViewButtonColumn

    ''' <summary>
    ''' Rebuilds every total by summing the named grid columns, so the result does not depend on the
    ''' order rows were added or removed. Tip is not part of the grid; it is added only to the grand
    ''' total.
    ''' </summary>
    Private Sub ActualizaTotal()
        Dim SubTotal As Double
        Dim TotalIVA As Double
        Dim Total As Double
        Dim TotalDescuento As Double
        Dim TotalRetIVA As Double
        Dim TotalISR As Double
        Dim TotalISSH As Double
        Dim TotalPropina As Double

        ' TotalPropina is left out of this reset because the next line assigns it from the tip
        ' box.
        SubTotal = 0 : TotalDescuento = 0 : TotalIVA = 0 : TotalRetIVA = 0 : TotalISR = 0 : TotalISSH = 0 : Total = 0
        TotalPropina = CDbl(txtPropina.Text)
        For R As Integer = 0 To dgDetalle.Rows.Count - 1
            SubTotal += CDbl(dgDetalle.Rows(R).Cells("clSubTotalConDesc").Value)
            TotalIVA += CDbl(dgDetalle.Rows(R).Cells("clIVA").Value)
            Total += CDbl(dgDetalle.Rows(R).Cells("clTotal").Value)
            TotalDescuento += CDbl(dgDetalle.Rows(R).Cells("clDescuento").Value)
            TotalRetIVA += CDbl(dgDetalle.Rows(R).Cells("clRetIva").Value)
            TotalISR += CDbl(dgDetalle.Rows(R).Cells("clRetISR").Value)
            TotalISSH += CDbl(dgDetalle.Rows(R).Cells("clISSH").Value)
        Next
        SubTotal = Math.Round(SubTotal, 2)
        TotalIVA = Math.Round(TotalIVA, 2)
        ' Example: lines totalling 232.00 with a tip of 20 give 252.00.
        Total = Math.Round(Total + TotalPropina, 2)
        TotalISSH = Math.Round(TotalISSH, 2)

        ' Types T and P display zeros whatever the grid holds.
        If TipoComprobante33 = "T" Or TipoComprobante33 = "P" Then
            txtTotalRetIVA.Text = Format(0, "c")
            txtTotalISR.Text = Format(0, "c")
            txtSubTotalSinDescuento.Text = Format(0, "c")
            txtSubTotal.Text = Format(0, "c")
            txtTotalIVA.Text = Format(0, "c")
            txtTotal.Text = Format(0, "c")
            txtTotalPropina.Text = Format(0, "c")
            txtTotalDescuento.Text = Format(0, "c")
            txtTotalISSH.Text = Format(0, "c")

        Else
            txtTotalRetIVA.Text = Format(TotalRetIVA, "c")
            txtTotalISR.Text = Format(TotalISR, "c")
            ' The undiscounted subtotal is rebuilt as the discounted net plus the summed line
            ' discounts, e.g. 180 + 20 = 200.
            txtSubTotalSinDescuento.Text = Format(SubTotal + TotalDescuento, "c")
            txtSubTotal.Text = Format(SubTotal, "c")
            txtTotalIVA.Text = Format(TotalIVA, "c")
            txtTotal.Text = Format(Total, "c")
            txtTotalPropina.Text = Format(TotalPropina, "c")
            txtTotalDescuento.Text = Format(TotalDescuento, "c")
            txtTotalISSH.Text = Format(TotalISSH, "c")
        End If

        ' The amount in words is parsed back from the currency-formatted total text after removing
        ' "$" and thousands separators, so it always matches what is displayed.
        If ContaConfiguracion.CantidadLetrasIngles = "1" Then
            lblCantidadLetras.Text = ModuleGenerales.SpellNumber(txtTotal.Text.Replace("$", "").Replace(",", ""), arrMoneda(2), arrMoneda(1)).ToUpper
        Else
            Dim NumeroTextoOBJ As New Numalet
            NumeroTextoOBJ.MascaraSalidaDecimal = "00/100 " & arrMoneda(2)
            NumeroTextoOBJ.SeparadorDecimalSalida = arrMoneda(1) & " "
            lblCantidadLetras.Text = NumeroTextoOBJ.ToCustomCardinal(CDbl(txtTotal.Text.Replace("$", "").Replace(",", ""))).ToUpper
        End If
    End Sub

    ''' <summary>
    ''' Catalogues must be filled before the defaults are assigned, because SelectedValue only takes
    ''' effect on a combo that already holds items.
    ''' </summary>
    Private Sub frmFactura_Load(sender As Object, e As EventArgs) Handles Me.Load
        txtidEmpresa.Text = DatosEmpresa.idEmpresa
        txtLlavePrivada.Text = DatosEmpresaCertificado.LlavePrivada
        txtRutaCertificado.Text = DatosEmpresaCertificado.RutaCertificado
        FillTipoDocumento(cbTipoDocumento)
        FillFormaPago33(cbFormaPago)
        FillMetodoPago33(cbMetodoPago)
        ' The 13 is passed as the length argument, the same way the client search later passes the
        ' length of the client code.
        FillusoCFDi(cbUsoCfdi, 13)
        FillCondicionesPago(cbCondicionesPago)
        FillMonedas(cbMoneda)
        ' The first currency in the list is used until the document type is left, when the
        ' currency is reset to value 1.
        arrMoneda = fnDatosMoneda(cbMoneda.SelectedValue)
        If Not Buscando Then cbTipoDocumento.Focus()
        cbFormaPago.SelectedValue = ContaConfiguracion.idFormaPagoDefault
        cbMetodoPago.SelectedValue = ContaConfiguracion.idMetodoPagoDefault
        cbCondicionesPago.SelectedValue = ContaConfiguracion.idCondicionesPagoDefault
        ' Users without the "cancel invoices" permission cannot use the delete button.
        If DatosUsuario.CancelarFacturas = "0" Then btnEliminar.Enabled = False
        ' Runs once so the total labels and the amount in words are formatted before any line
        ' exists.
        ActualizaTotal()
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        If HuboCambios Then
            If MessageBox.Show("Existen cambios sin guardar." & Chr(13) & "¿Seguro desea salir y perder los cambios?", "Salir", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.Yes Then Me.Close()
        Else
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Choosing a document type starts a new document: currency 1 with rate 1, the server date, a
    ''' SAT-style timestamp, the comprobante type, the series list, and payment fields that depend
    ''' on the type.
    ''' </summary>
    Private Sub cbTipoDocumento_Leave(sender As Object, e As EventArgs) Handles cbTipoDocumento.Leave
        If Not Buscando Then
            cbMoneda.SelectedValue = 1
            arrMoneda = fnDatosMoneda(cbMoneda.SelectedValue)
            txtFecha.Text = FechaServidor
            txtFechaSat.Text = Format(Now, "yyyy-MM-ddTHH:mm:ss")
            txtTipoCambio.Text = 1
            TipoComprobante = fnGetTipoComprobante(cbTipoDocumento.SelectedValue)
            ' Must follow the line above, since the type-33 code is derived from TipoComprobante.
            TipoComprobante33 = fnGetTipoComprobante33(TipoComprobante)
            FillSeries(cbSerie, cbTipoDocumento.SelectedValue)
            EsCFD = fnVerificarSiEsCFD(cbTipoDocumento.SelectedValue)
            If EsCFD Then
                ' The series combo is shown only when there is more than one series to choose
                ' from.
                If cbSerie.Items.Count > 1 Then cbSerie.Visible = True : lblSeleccione.Visible = True Else cbSerie.Visible = False : lblSeleccione.Visible = False
                btnBuscarCliente.Enabled = True
            Else
                txtFolio.Text = ""
                txtSerie.Text = ""
            End If

            ' For types T and P, the payment combos are set to the zero entries and the use of
            ' CFDI to "P01"; all other types get the configured defaults.
            If TipoComprobante33 = "T" Or TipoComprobante33 = "P" Then
                cbFormaPago.SelectedValue = 0
                cbMetodoPago.SelectedValue = "0"
                cbCondicionesPago.SelectedValue = 0
                cbUsoCfdi.SelectedValue = "P01"
            Else
                cbFormaPago.SelectedValue = ContaConfiguracion.idFormaPagoDefault
                cbMetodoPago.SelectedValue = ContaConfiguracion.idMetodoPagoDefault
                cbCondicionesPago.SelectedValue = ContaConfiguracion.idCondicionesPagoDefault
            End If

            ' For type P, the payment fields and the detail panel are locked, matching the rule in
            ' btnAgregar_Click that no lines may be added.
            If TipoComprobante33 = "P" Then
                cbFormaPago.Enabled = False
                cbMetodoPago.Enabled = False
                cbCondicionesPago.Enabled = False
                PanelDetalle.Enabled = False
                cbUsoCfdi.Enabled = False
            Else
                cbFormaPago.Enabled = True
                cbMetodoPago.Enabled = True
                cbCondicionesPago.Enabled = True
                PanelDetalle.Enabled = True
                cbUsoCfdi.Enabled = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' Editing is blocked only when both the stamp and save buttons are disabled.
    ''' </summary>
    Private Sub btnBuscarCliente_Click(sender As Object, e As EventArgs) Handles btnBuscarCliente.Click
        If Not btnTimbrar.Enabled Then
            If Not btnGuardar.Enabled Then
                ShowErrorMessage("Esta factura ya está guardada, no se puede modificar.", DatosEmpresa.Nombre)
                Exit Sub
            End If
        End If
        Dim objCliente As New frmClientes
        objCliente.StartPosition = FormStartPosition.CenterScreen
        ' The search dialog opens with the current client code, and the value it holds on close
        ' replaces that code.
        objCliente.txtRFC.Text = txtCodigoCliente.Text
        objCliente.ShowDialog()
        txtCodigoCliente.Text = objCliente.txtRFC.Text
        arrDatosCliente = fnDatosCliente(objCliente.txtidCliente.Text)
        objCliente.Dispose()

        ' The use-of-CFDI list is refilled according to the length of the client code, then the
        ' client's own stored value (index 30) is chosen unless it is "0".
        FillusoCFDi(cbUsoCfdi, txtCodigoCliente.Text.Length)
        If TipoComprobante33 = "T" Or TipoComprobante33 = "P" Then
            cbUsoCfdi.SelectedValue = "P01"
            cbFormaPago.SelectedValue = 0
            cbMetodoPago.SelectedValue = "0"
            cbCondicionesPago.SelectedValue = 0
        Else
            If Not arrDatosCliente(30).Trim = "0" Then
                cbUsoCfdi.SelectedValue = arrDatosCliente(30)
            Else
                cbUsoCfdi.SelectedValue = ContaConfiguracion.idUsoCFDiDefault
            End If
        End If

        dgClientes.Visible = False
        cbUsoCfdi.Focus()
    End Sub

    ''' <summary>
    ''' Enter loads the product. Focus moves to quantity only when index 0 is not empty, which is
    ''' how a found product is recognised.
    ''' </summary>
    Private Sub txtIdentificador_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtIdentificador.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            arrDatosProducto = fnDatosProducto(txtIdentificador.Text)
            If Not arrDatosProducto(0) = "" Then txtCantidad.Focus()
        End If
    End Sub

    ''' <summary>
    ''' The chosen identifier is only copied into the box; the product is loaded when Enter is
    ''' pressed there.
    ''' </summary>
    Private Sub btnBuscarProducto_Click(sender As Object, e As EventArgs) Handles btnBuscarProducto.Click
        If Not btnGuardar.Enabled Then
            ShowErrorMessage("Esta factura ya está guardada, no se puede modificar.", DatosEmpresa.Nombre)
            Exit Sub
        End If

        If ValidaCamposEncabezado() Then
            Dim objProductos As New frmProductos
            objProductos.StartPosition = FormStartPosition.CenterScreen
            objProductos.ShowDialog()
            txtIdentificador.Text = objProductos.txtIdentificador.Text
            objProductos.Dispose()
            txtIdentificador.Focus()
        Else
            ShowErrorMessage("Información incompleta en los datos de la factura.", DatosEmpresa.Nombre)
        End If
    End Sub

    ''' <summary>
    ''' Filters keys to numbers with fractions and turns Enter into a click on the add button.
    ''' </summary>
    Private Sub txtCantidad_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtCantidad.KeyPress
        ModuleGenerales.NumConFracTextBox(sender, e)
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then btnAgregar.PerformClick()
    End Sub

    ''' <summary>
    ''' Guards run in order: saved invoice, payment type, blank fields defaulted to "0", no product
    ''' loaded, missing key, unit flag "I", a unit text that is not two pipe-separated parts, and
    ''' zero quantity.
    ''' </summary>
    Private Sub btnAgregar_Click(sender As Object, e As EventArgs) Handles btnAgregar.Click
        If Not btnGuardar.Enabled Then
            ShowErrorMessage("Esta factura ya está guardada, no se puede modificar.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        If TipoComprobante33 = "P" Then
            ShowErrorMessage("Este es un CFDi de Pagos. No agregue conceptos el sistema lo hace por usted.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        If String.IsNullOrEmpty(txtIVA.Text) Then txtIVA.Text = "0"
        If String.IsNullOrEmpty(txtPorcentajeDescuento.Text) Then txtPorcentajeDescuento.Text = "0"
        If String.IsNullOrEmpty(txtRetIVA.Text) Then txtRetIVA.Text = "0"
        If String.IsNullOrEmpty(txtISR.Text) Then txtISR.Text = "0"
        If String.IsNullOrEmpty(txtCantidad.Text) Then txtCantidad.Text = "0"
        If String.IsNullOrEmpty(txtISSH.Text) Then txtISSH.Text = "0"
        If arrDatosProducto Is Nothing Then
            ShowErrorMessage("Información incompleta en los datos del producto.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        ' A missing product/service key opens a capture dialog. The product is then read again,
        ' and the add stops if the key is still missing.
        If arrDatosProducto(24) = "" Then
            ShowErrorMessage("Capture clave de productos y servicios.", DatosEmpresa.Nombre)
            Dim objClaveProdServ As New frmCapturaClaveProdServ(arrDatosProducto(0), arrDatosProducto(3))
            objClaveProdServ.StartPosition = FormStartPosition.CenterScreen
            objClaveProdServ.ShowDialog()
            objClaveProdServ.Dispose()
            objClaveProdServ = Nothing
            arrDatosProducto = fnDatosProducto(txtIdentificador.Text)
            If arrDatosProducto(24) = "" Then Exit Sub
        End If

        If arrDatosProducto(27) = "I" Then
            ShowErrorMessage("El concepto no tiene Unidad de medida correcta.", DatosEmpresa.Nombre)
            Exit Sub
        End If

        ' A valid unit splits into exactly two parts, e.g. "A|B"; the whole text is still stored
        ' in the row.
        Dim arrUnidadMedida As String() = arrDatosProducto(7).Split("|"c)

        If Not arrUnidadMedida.Length = 2 Then
            ShowErrorMessage("El concepto no tiene Unidad de medida correcta.", DatosEmpresa.Nombre)
            Exit Sub
        End If

        If CDbl(txtCantidad.Text) = 0 Then
            ShowErrorMessage("El valor de cantidad no puede ser ceros", DatosEmpresa.Nombre)
            Exit Sub
        End If

        If ValidaCamposDetalle() Then

            Dim TasaTotalIVA As Double
            Dim TasaTotalRetIVA As Double

            ' The discount percentage becomes a fraction, e.g. 10 becomes 0.1.
            Dim exp As Double
            exp = CDbl(txtPorcentajeDescuento.Text) / 100
            Dim Cantidad, TasaIVA, TasaRetIVA, TasaRetISR, TasaISSH As Double
            Dim PrecioUnitario_IVA, PrecioUnitarioSIVA_CDesc, PrecioUnitarioSIVA_SDesc, Importe_IVA, Importe_SIVA_CDesc, Importe_SIVA_SDesc As Double

            Cantidad = txtCantidad.Text
            TasaIVA = Math.Round(CDbl(txtIVA.Text) / 100, 6)
            TasaRetIVA = Math.Round(CDbl(txtRetIVA.Text) / 100, 6)
            TasaRetISR = Math.Round(CDbl(txtISR.Text) / 100, 6)
            TasaISSH = Math.Round(CDbl(txtISSH.Text) / 100, 6)
            ' ISSH is grouped with IVA and both retentions are grouped together, so one divisor, 1
            ' + taxes − retentions, turns a tax-inclusive price into a net price.
            TasaTotalIVA = Math.Round(TasaISSH + TasaIVA, 6)
            TasaTotalRetIVA = Math.Round(TasaRetIVA + TasaRetISR, 6)

            PrecioUnitarioSIVA_SDesc = Math.Round(CDbl(txtPrecio.Text), 6)
            PrecioUnitarioSIVA_CDesc = Math.Round(PrecioUnitarioSIVA_SDesc - (PrecioUnitarioSIVA_SDesc * exp), 6)
            ' The entered price includes taxes. Example: price 116 with IVA 16 and nothing else
            ' gives 116 / 1.16 = 100 net per unit.
            PrecioUnitario_IVA = Math.Round(PrecioUnitarioSIVA_SDesc / (1 + TasaTotalIVA - TasaTotalRetIVA), 6)

            Importe_SIVA_SDesc = Math.Round(Cantidad * PrecioUnitarioSIVA_SDesc, 6)
            Importe_SIVA_CDesc = Math.Round(Cantidad * PrecioUnitarioSIVA_CDesc, 6)

            ' The net amount before discount is kept only to measure the discount afterwards.
            Dim Importe_IVA_SDesc As Double = Math.Round(Importe_SIVA_SDesc / (1 + TasaTotalIVA - TasaTotalRetIVA), 2)

            ' Example: quantity 2, price 116, 10% discount. 2 × 104.4 = 208.8 inclusive, and 208.8
            ' / 1.16 = 180 net, giving IVA 28.8 and a discount of 200 − 180 = 20.
            Importe_IVA = Importe_SIVA_CDesc / (1 + TasaTotalIVA - TasaTotalRetIVA)
            Dim MontoIVA, MontoRetIVA, MontoRetISR, MontoISSH As Double
            MontoIVA = Importe_IVA * TasaIVA
            MontoRetIVA = Importe_IVA * TasaRetIVA
            MontoRetISR = Importe_IVA * TasaRetISR
            MontoISSH = Math.Round(Importe_IVA * TasaISSH, 6)

            Dim Descuento As Double = Math.Round(Importe_IVA_SDesc, 2) - (Math.Round(Importe_IVA, 2))

            ' With no discount percentage the discount is forced to zero, so rounding differences
            ' never show up as a discount.
            If exp = 0 Then Descuento = 0
            ' Ajuste is the cent difference between the rounded inclusive amount and the sum of
            ' its rounded parts. It is placed on IVA so that net + IVA + ISSH − retentions equals
            ' the line total exactly; in the 116 example it is 0.
            Dim Ajuste As Double = Math.Round(Importe_SIVA_CDesc, 2) - (Math.Round(Importe_IVA, 2) + Math.Round(MontoIVA, 2) + Math.Round(MontoISSH, 2) - Math.Round(MontoRetIVA, 2) - Math.Round(MontoRetISR, 2))

            If Not Ajuste = 0 Then
                MontoIVA = MontoIVA + Ajuste
            End If

            ' Values are given by position, so their order must match the grid's column order;
            ' ActualizaTotal reads them back by column name.
            dgDetalle.Rows.Add(arrDatosProducto(0), arrDatosProducto(2), arrDatosProducto(3), Cantidad, PrecioUnitario_IVA, Math.Round(Importe_IVA, 2), Math.Round(MontoIVA, 2), Math.Round(Importe_SIVA_CDesc, 2), arrDatosProducto(7), "", exp, Math.Round(Descuento, 2), Math.Round(MontoRetIVA, 2), Math.Round(MontoRetISR, 2), Math.Round(MontoISSH, 2), TasaIVA, arrDatosProducto(24), TasaRetIVA, TasaRetISR, arrDatosProducto(26))

            ActualizaTotal()
            ' Fields are cleared only after a row is added, so a rejected line keeps its inputs
            ' for correction.
            LimpiaCamposDetalle()
            txtIdentificador.Focus()
        Else
            ShowErrorMessage("Información incompleta en los datos del producto.", DatosEmpresa.Nombre)
        End If
    End Sub

    Private Sub txtDescuento_KeyPress(sender As Object, e As KeyPressEventArgs)
        ModuleGenerales.NumConFracPositivos(sender, e)
    End Sub

    ''' <summary>
    ''' Same number filter as quantity, and Enter adds the line straight from the discount box.
    ''' </summary>
    Private Sub txtPorcentajeDescuento_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtPorcentajeDescuento.KeyPress
        ModuleGenerales.NumConFracPositivos(sender, e)
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then btnAgregar.PerformClick()
    End Sub

    Private Sub dgDetalle_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgDetalle.CellContentClick
        ' Header clicks report index −1 and are ignored.
        If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Exit Sub
        If dgDetalle.Columns(e.ColumnIndex).Name = "Eliminar" Then
            ' Removing a row is followed right away by a recount, so the totals always match the
            ' rows shown.
            dgDetalle.Rows.RemoveAt(e.RowIndex)
            ActualizaTotal()
        End If
    End Sub
End Class
