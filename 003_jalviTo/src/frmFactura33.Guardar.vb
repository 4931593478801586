' Validates and saves an invoice, ticket or transfer when the Save button is clicked, then
' switches the form into its post-save state. The checks run in a fixed order: document-type
' rules, payment fields, the customer's overdue days and credit limit, CFDI use, customer and RFC,
' detail rows, the price limit and connectivity. Any failure shows a message and leaves without
' saving. The handler relies on shared form state such as arrDatosCliente, TipoComprobante33 and
' EsCFD. It reads fnDiasVencidos' Int32.MinValue result as a failed query rather than a number of
' days.
Imports ClassDatos

Partial Public Class frmFactura33
    Inherits Telerik.WinControls.UI.ShapedForm

    ''' <summary>
    ''' Cleared after a successful save, marking the form's contents as persisted.
    ''' </summary>
    Public HuboCambios As Boolean
    ''' <summary>
    ''' Selects CFD rules: it decides whether a prior sale note is required and whether stamping is
    ''' enabled after saving.
    ''' </summary>
    Public EsCFD As Boolean

    Friend WithEvents txtTotal As System.Windows.Forms.TextBox
    Friend WithEvents btnEliminar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnImprimir As Telerik.WinControls.UI.RadButton
    Friend WithEvents txtDescuento As System.Windows.Forms.TextBox
    Friend WithEvents txtCodigoCliente As System.Windows.Forms.TextBox
    Public WithEvents cbFormaPago As System.Windows.Forms.ComboBox
    Public WithEvents txtFecha As System.Windows.Forms.MaskedTextBox
    Public WithEvents cbMetodoPago As System.Windows.Forms.ComboBox
    Friend WithEvents btnTimbrar As Telerik.WinControls.UI.RadButton
    Friend WithEvents txtRutaXML As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents btnCobros As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnOtrosDatos As Telerik.WinControls.UI.RadButton
    Public WithEvents cbCondicionesPago As System.Windows.Forms.ComboBox
    Friend WithEvents btnComplementos As Telerik.WinControls.UI.RadButton
    Public WithEvents cbComisionista As System.Windows.Forms.ComboBox
    Public WithEvents cbUsoCfdi As System.Windows.Forms.ComboBox
    Friend WithEvents btnAddendas As Telerik.WinControls.UI.RadButton

    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        ' VB's And does not short-circuit, so every operand is evaluated. A CFD with no sale note
        ' is rejected only when the configuration flag is "1", and a non-CFD document built from
        ' an existing note is always rejected.
        If vidNotaVenta = "0" And EsCFD = True And ContaConfiguracion.FacturarNotasVenta = "1" Then 'Bandera que se agrego para bloquear las facturas sin nota de venta
            datos.ShowErrorMessage("No es posible elaborar factura sin Nota de venta previa.", DatosEmpresa.Nombre)
            Exit Sub

        ElseIf vidNotaVenta <> "0" And EsCFD = False Then
            datos.ShowErrorMessage("No se debe elaborar una nota/ticket a partir de otra. Seleccione tipo de documento diferente.", DatosEmpresa.Nombre)
            Exit Sub
        End If

        ' An empty discount is normalised to "0" before the totals are recomputed below.
        If txtDescuento.Text = "" Then txtDescuento.Text = "0"
        Dim diasVigencia As Int32
        Dim diasTranscurridos As Int32
        Dim limiteCredito As Double
        Dim saldo As Double
        Dim totalFactura As Double
        ' Only the first failing condition in this chain is reported. Transfers (T) and payments
        ' (P) must leave payment form, method and conditions at 0. Income (I) and expense (E)
        ' documents require both a payment form and a payment method.
        If cbTipoDocumento.SelectedValue = 0 Then ' No se selecciono un tipo de documento
            MessageBox.Show("Debe seleccionar el tipo de documento.", "Información incompleta.", MessageBoxButtons.OK, MessageBoxIcon.Error)
            cbTipoDocumento.Focus()
            Exit Sub
        ElseIf (TipoComprobante33 = "T" Or TipoComprobante33 = "P") And cbFormaPago.SelectedValue <> 0 Then 'Traslado
            MessageBox.Show("Forma de pago no aplica para Traslados o Pagos.", "Información incompleta.", MessageBoxButtons.OK, MessageBoxIcon.Error)
            cbFormaPago.Focus()
            Exit Sub
        ElseIf (TipoComprobante33 = "I" Or TipoComprobante33 = "E") And cbFormaPago.SelectedValue = 0 Then
            MessageBox.Show("Debe seleccionar el forma de pago.", "Información incompleta.", MessageBoxButtons.OK, MessageBoxIcon.Error)
            cbFormaPago.Focus()
            Exit Sub
        ElseIf (TipoComprobante33 = "T" Or TipoComprobante33 = "P") And cbMetodoPago.SelectedValue <> "0" Then
            MessageBox.Show("Método de pago no aplica para Traslados o Pagos.", "Información incompleta.", MessageBoxButtons.OK, MessageBoxIcon.Error)
            cbMetodoPago.Focus()
            Exit Sub
        ElseIf (TipoComprobante33 = "I" Or TipoComprobante33 = "E") And cbMetodoPago.SelectedValue = "0" Then
            MessageBox.Show("Debe seleccionar el método de pago.", "Información incompleta.", MessageBoxButtons.OK, MessageBoxIcon.Error)
            cbMetodoPago.Focus()
            Exit Sub
        ElseIf (TipoComprobante33 = "T" Or TipoComprobante33 = "P") And cbCondicionesPago.SelectedValue <> 0 Then
            MessageBox.Show("Condiciones de pago no aplica para Traslados o Pagos.", "Información incompleta.", MessageBoxButtons.OK, MessageBoxIcon.Error)
            cbCondicionesPago.Focus()
            Exit Sub
        ElseIf TipoComprobante33 = "I" Or TipoComprobante33 = "E" Then
            If cbMetodoPago.SelectedValue = "PPD" And cbFormaPago.SelectedValue <> "99" Then
                MessageBox.Show("Cuando se tiene el valor PPD en el campo MetodoPago se debe registrar la clave 99 en el campo FormaPago.", "Información incompleta.", MessageBoxButtons.OK, MessageBoxIcon.Error)
                cbFormaPago.Focus()
                Exit Sub
            End If
        End If


        ' The overdue check applies only when a customer is loaded and the upper-cased conditions
        ' text mentions credit (with or without accent) or a layaway.
        If arrDatosCliente(0) <> "" AndAlso (cbCondicionesPago.Text.ToUpper.Contains("CREDITO") Or cbCondicionesPago.Text.ToUpper.Contains("CRÉDITO") Or cbCondicionesPago.Text.ToUpper.Contains("APARTADO")) Then 'Validacion de limite de credito -- - - - - - - - 
            ' The value goes through CDbl first so decimal text such as "30.0" converts; CInt then
            ' rounds it.
            diasVigencia = CInt(CDbl(arrDatosCliente(19))) ' Dias de vigencia
            diasTranscurridos = fnDiasVencidos(arrDatosCliente(0))
            ' A validity of zero turns the overdue check off. Example: validity 30 with the oldest
            ' unpaid invoice 45 days old gives 30 - 45 = -15, which blocks the save; at 20 days it
            ' gives 10 and passes.
            If diasVigencia <> 0 Then
                ' The failure sentinel is tested first; subtracting Int32.MinValue below would
                ' otherwise raise an overflow.
                If diasTranscurridos = Int32.MinValue Then
                    datos.ShowErrorMessage("No fue posible consultar el saldo vencido del cliente.", DatosEmpresa.Nombre)
                    Exit Sub
                End If
                If diasVigencia - diasTranscurridos < 0 Then
                    datos.ShowErrorMessage("Cliente con saldo vencido por más de " & vbCrLf & diasVigencia & " días " & vbCrLf, DatosEmpresa.Nombre)
                    Exit Sub
                End If
            End If
        End If

        ' The credit-limit check uses the same customer and conditions test as the overdue check.
        If arrDatosCliente(0) <> "" AndAlso (cbCondicionesPago.Text.ToUpper.Contains("CREDITO") Or cbCondicionesPago.Text.ToUpper.Contains("CRÉDITO") Or cbCondicionesPago.Text.ToUpper.Contains("APARTADO")) Then 'Validacion de limite de credito -- - - - - - - - 
            limiteCredito = CDbl(arrDatosCliente(22)) 'Limite de crédito
            saldo = 0 'Saldo del cliente

            saldo = fnSaldoCliente(arrDatosCliente(0)) 'Saldo del cliente a la fecha
            ' A limit of zero means no limit. Example: balance 8,000 plus total "$2,500.00" (read
            ' as 2500) is 10,500, which exceeds a 10,000 limit and blocks the save.
            If limiteCredito <> 0 Then
                ' The currency sign and thousands separators are stripped from the displayed total
                ' before conversion.
                totalFactura = CDbl(txtTotal.Text.Replace("$", "").Replace(",", "")) ' Monto de la factura
                If saldo + totalFactura > limiteCredito Then
                    datos.ShowErrorMessage("Monto de la factura excede Límite de crédito." & vbCrLf & "Límte de crédito= " & Format(limiteCredito, "c") & vbCrLf & "Saldo= " & Format(saldo, "c"), DatosEmpresa.Nombre)
                    Exit Sub
                End If
            End If
        End If
        If cbUsoCfdi.SelectedValue = "0" Then
            MessageBox.Show("Debe seleccionar uso del CFDi", "Información incompleta.", MessageBoxButtons.OK, MessageBoxIcon.Error)
            cbUsoCfdi.Focus()
            Exit Sub
        End If
        ' With no agent selected, the value defaults to 0 so later code reads a value.
        If cbComisionista.SelectedValue Is Nothing Then cbComisionista.SelectedValue = 0
        If arrDatosCliente(0) = "" Then 'No se selecciono un cliente
            MessageBox.Show("Debe seleccionar el cliente.", "Información incompleta.", MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtCodigoCliente.Focus()
            Exit Sub
        ElseIf dgDetalle.RowCount = 0 And TipoComprobante33 <> "P" Then
            MessageBox.Show("Debe agregar al comprobante a menos un concepto. " & vbCrLf & "Presione el botón Agregar al carrito.", "Información incompleta.", MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtIdentificador.Focus()
            Exit Sub
        ElseIf LimiteMaximo > 0 And LimiteMaximo < CDbl(txtTotal.Text.Replace("$", "").Replace(",", "")) Then 'Se validan los precios 
            MessageBox.Show("El monto excede el limite autorizado.", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        ElseIf Not System.Text.RegularExpressions.Regex.IsMatch(txtCodigoCliente.Text, "^[A-ZÑ&]{3,4}[0-9]{2}[0-1][0-9][0-3][0-9][A-Z0-9][A-Z0-9][0-9A-Z]$") Then 'TXTRFC
            MessageBox.Show("Teclee un RFC valido", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtCodigoCliente.Focus()
            Exit Sub
        ElseIf Not IsConnectionAvailable() Then
            datos.ShowErrorMessage("No hay conexion a internet, reintente cuando se solucione el problema.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        Dim sRutaCFD As String = fnMesActual(txtFecha.Text)
        Cursor.Current = Cursors.WaitCursor
        ' Totals are recomputed, using the gas variant when esGas is set, immediately before
        ' GuardarFactura persists the document.
        If ValidaCamposEncabezado() = True Then
            If esGas Then
                ActualizaTotalGas()
            Else
                ActualizaTotal()
            End If
            If GuardarFactura() = True Then
                ' If any detail row has product 2465 or 2851, one rental contract is created for
                ' the saved invoice; Exit For keeps it to a single contract.
                For iC As Integer = 0 To dgDetalle.RowCount - 1 'Validar contrato
                    If CInt(dgDetalle.Rows(iC).Cells("clidProducto").Value) = 2465 Or CInt(dgDetalle.Rows(iC).Cells("clidProducto").Value) = 2851 Then
                        CrearContratoRentaAnual(txtidFactura.Text)
                        Exit For
                    End If
                Next
                ' After a save, Save is disabled, Cancel follows the user's permission flag, and
                ' Stamp is enabled only for CFD documents.
                HuboCambios = False
                btnCobros.Enabled = True
                btnGuardar.Enabled = False
                If DatosUsuario.CancelarFacturas = "1" Then btnEliminar.Enabled = True Else btnEliminar.Enabled = False
                btnImprimir.Enabled = True
                btnAddendas.Enabled = True
                btnComplementos.Enabled = True
                btnOtrosDatos.Visible = TipoComprobante = "traslado"

                If EsCFD = False Then
                    btnTimbrar.Enabled = False
                Else
                    btnTimbrar.Enabled = True
                End If

                ' For payment documents, the payment-complement form opens modally with the new
                ' invoice id and is disposed once it closes.
                If TipoComprobante33 = "P" Then
                    Dim AbrirFactura As New frmComplementoPagos33(txtidFactura.Text)
                    AbrirFactura.StartPosition = FormStartPosition.CenterScreen
                    AbrirFactura.ShowDialog()
                    AbrirFactura.Dispose()
                End If

                ' Transfer documents also write an XML file to the path in txtRutaXML. Success and
                ' failure are both reported through ShowErrorMessage.
                If cbTipoDocumento.Text.ToUpper = "TRASPASOS" Then
                    Dim sRutaXML As String = txtRutaXML.Text
                    Dim resultadoXML As Boolean = False
                    resultadoXML = CrearArchivoXML(sRutaXML)
                    If resultadoXML Then
                        datos.ShowErrorMessage("XML de " & cbTipoDocumento.Text & " creado correctamente.", DatosEmpresa.Nombre)
                    Else
                        datos.ShowErrorMessage("Error al crear XML de  " & cbTipoDocumento.Text, DatosEmpresa.Nombre)
                    End If
                End If
            Else
                datos.ShowErrorMessage("Error al guardar la " & cbTipoDocumento.Text, DatosEmpresa.Nombre)
            End If

        Else
            datos.ShowErrorMessage("Información incompleta en los datos de la " & cbTipoDocumento.Text, DatosEmpresa.Nombre)
        End If
        ' Every path after the wait cursor is set reaches this line unless an exception escapes.
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Returns the age in days of the customer's oldest active income invoice that still has an
    ''' unpaid amount. MAX picks the oldest because the age is measured against the current date.
    ''' With no such invoice it returns 0; if the query fails, Int32.MinValue.
    ''' </summary>
    Private Function fnDiasVencidos(ByVal idCli As String) As Int32

        ' The connection is opened outside the Try. A connection failure therefore propagates to
        ' the caller instead of returning Int32.MinValue.
        Using vCnx As New SqlClient.SqlConnection(StringConection)
            vCnx.Open()
            Using vCmd As SqlClient.SqlCommand = vCnx.CreateCommand()
                Dim str As String = ""
                vCmd.Connection = vCnx
                Try 'Encontrar los dias transcurridos del cliente
                    ' An invoice counts as unpaid when its Total exceeds what
                    ' dbo.fnFacturaTotalCobrado reports as collected. Only status 'A' invoices of
                    ' an 'ingreso' document type qualify.
                    vCmd.CommandText = "select  max(DATEDIFF(day, fecha, getdate())) " _
                        & "from facturas F, Tipodocumento TD Where (Total - dbo.fnFacturaTotalCobrado(idfactura) >0) and Estatus ='A' And F.idTipoDocumento=TD.idTipodocumento and TD.Tipocomprobante ='ingreso' AND idCliente = @idCliente"
                    ' The customer id is passed as a parameter rather than concatenated into the
                    ' SQL.
                    vCmd.Parameters.AddWithValue("@idCliente", idCli)
                    Dim vResultado As Object = vCmd.ExecuteScalar()
                    ' MAX yields NULL when no invoice matches. Returning 0 then lets the caller's
                    ' check pass, because validity minus 0 is never negative.
                    If vResultado Is Nothing OrElse IsDBNull(vResultado) Then Return 0
                    Return CInt(vResultado)
                Catch ex As Exception
                    ' Any query or conversion error becomes the sentinel the caller checks before
                    ' doing arithmetic.
                    Return Int32.MinValue
                Finally
                    ' The connection is closed here, and the enclosing Using also disposes it.
                    If vCnx.State = ConnectionState.Open Then vCnx.Close()
                End Try
            End Using
        End Using
    End Function
End Class
