' Validates and saves a customer tax document from this form, then builds stock-update SQL from
' its detail grid. The save handler checks the fields in a fixed order and stops at the first
' failure, showing a message and moving focus to the bad control. The rules depend on
' TipoComprobante33, the client's credit data in arrDatosCliente, the RFC format and internet
' access. Only after every check passes does it validate the header, recompute the total and save,
' then enable the follow-up buttons. ActualizaExistencias returns one EXEC statement per grid row
' and leaves running them to the caller.
Imports System.Globalization
Imports System.Text
Imports ClassDatos

Partial Public Class frmFacturaAduana33
    Inherits Telerik.WinControls.UI.ShapedForm

    ''' <summary>
    ''' When nonzero while EsCFD is False, saving is refused, so a note or ticket cannot be made
    ''' from another one.
    ''' </summary>
    Public vidNotaVenta As Integer
    ''' <summary>
    ''' Reset to False only after a successful save.
    ''' </summary>
    Public HuboCambios As Boolean
    ''' <summary>
    ''' Decides whether the stamp button is enabled after saving.
    ''' </summary>
    Public EsCFD As Boolean
    ''' <summary>
    ''' Client record as strings: index 0 empty means no client is chosen, index 21 holds the
    ''' balance and index 22 the credit limit, both converted to Double.
    ''' </summary>
    Public arrDatosCliente() As String
    ''' <summary>
    ''' Document type letter: "I" and "E" require payment form and method, while "T" and "P" forbid
    ''' them; "P" also allows an empty grid and opens the payment complement.
    ''' </summary>
    Public TipoComprobante33 As String

    Public WithEvents cbTipoDocumento As System.Windows.Forms.ComboBox
    Friend WithEvents txtTotal As System.Windows.Forms.TextBox
    Friend WithEvents txtidFactura As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents btnEliminar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnImprimir As Telerik.WinControls.UI.RadButton
    Friend WithEvents txtDescuento As System.Windows.Forms.TextBox
    Friend WithEvents txtIdentificador As System.Windows.Forms.TextBox
    Friend WithEvents dgDetalle As System.Windows.Forms.DataGridView
    Friend WithEvents txtCodigoCliente As System.Windows.Forms.TextBox
    Public WithEvents cbFormaPago As System.Windows.Forms.ComboBox
    Public WithEvents txtFecha As System.Windows.Forms.MaskedTextBox
    Friend WithEvents btnGuardar As Telerik.WinControls.UI.RadButton
    Public WithEvents cbMetodoPago As System.Windows.Forms.ComboBox
    Friend WithEvents btnTimbrar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnCobros As Telerik.WinControls.UI.RadButton
    Public WithEvents cbCondicionesPago As System.Windows.Forms.ComboBox
    Public WithEvents cbUsoCfdi As System.Windows.Forms.ComboBox
    Friend WithEvents clidProducto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clCantidad As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btnAduana As Telerik.WinControls.UI.RadButton

    ''' <summary>
    ''' Runs the checks in order; each failing branch returns without saving, so nothing is written
    ''' until all checks pass.
    ''' </summary>
    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        Dim IdMes As String
        If vidNotaVenta <> 0 And EsCFD = False Then
            datos.ShowErrorMessage("No se debe elaborar una nota/ticket a partir de otra. Selecciones tipo de doumento diferente", DatosEmpresa.Nombre)
            Exit Sub
        End If

        ' An empty discount becomes "0" so later numeric use of the field has a value.
        If txtDescuento.Text = "" Then
            txtDescuento.Text = "0"
        End If

        If cbTipoDocumento.SelectedValue = 0 Then
            MessageBox.Show("Debe seleccionar el tipo de documento.", "Información incompleta.", MessageBoxButtons.OK, MessageBoxIcon.Error)
            cbTipoDocumento.Focus()
        ElseIf (TipoComprobante33 = "T" Or TipoComprobante33 = "P") And cbFormaPago.SelectedValue <> 0 Then
            MessageBox.Show("Forma de pago no aplica para Traslados o Pagos.", "Información incompleta.", MessageBoxButtons.OK, MessageBoxIcon.Error)
            cbFormaPago.Focus()
        ElseIf (TipoComprobante33 = "I" Or TipoComprobante33 = "E") And cbFormaPago.SelectedValue = 0 Then
            MessageBox.Show("Debe seleccionar el forma de pago.", "Información incompleta.", MessageBoxButtons.OK, MessageBoxIcon.Error)
            cbFormaPago.Focus()
        ElseIf (TipoComprobante33 = "T" Or TipoComprobante33 = "P") And cbMetodoPago.SelectedValue <> "0" Then
            MessageBox.Show("Método de pago no aplica para Traslados o Pagos.", "Información incompleta.", MessageBoxButtons.OK, MessageBoxIcon.Error)
            cbMetodoPago.Focus()
        ElseIf (TipoComprobante33 = "I" Or TipoComprobante33 = "E") And cbMetodoPago.SelectedValue = "0" Then
            MessageBox.Show("Debe seleccionar el método de pago.", "Información incompleta.", MessageBoxButtons.OK, MessageBoxIcon.Error)
            cbMetodoPago.Focus()
        ElseIf (TipoComprobante33 = "T" Or TipoComprobante33 = "P") And cbCondicionesPago.SelectedValue <> 0 Then
            MessageBox.Show("Condiciones de pago no aplica para Traslados o Pagos.", "Información incompleta.", MessageBoxButtons.OK, MessageBoxIcon.Error)
            cbCondicionesPago.Focus()
        Else
            ' The credit check runs only when a client is set and the conditions text mentions
            ' credit or layaway, in upper case with or without the accent.
            If arrDatosCliente(0) <> "" AndAlso (cbCondicionesPago.Text.ToUpper.Contains("CREDITO") Or cbCondicionesPago.Text.ToUpper.Contains("CRÉDITO") Or cbCondicionesPago.Text.ToUpper.Contains("APARTADO")) Then
                Dim LimiteCredito As Double = arrDatosCliente(22)
                Dim Saldo As Double = arrDatosCliente(21)
                ' A limit of 0 means no limit and skips the check. Example: balance 8000, total
                ' 3000 and limit 10000 give 11000 > 10000, so saving is blocked.
                If LimiteCredito <> 0 Then
                    ' Removes "$" and thousands commas before conversion, e.g. "$1,234.50" becomes
                    ' 1234.50.
                    Dim Monto As Double = txtTotal.Text.Replace("$", "").Replace(",", "")
                    If Saldo + Monto > LimiteCredito Then
                        datos.ShowErrorMessage("Monto de la factura excede Límite de crédito." & vbNewLine &
                                               "Límte de crédito= " & Format(LimiteCredito, "c") & vbNewLine &
                                               "Saldo= " & Format(Saldo, "c"), DatosEmpresa.Nombre)
                        Exit Sub
                    End If
                End If
            End If
            If cbUsoCfdi.SelectedValue = "0" Then
                MessageBox.Show("Debe seleccionar uso del CFDi", "Información incompleta.", MessageBoxButtons.OK,
                                MessageBoxIcon.Error)
                cbUsoCfdi.Focus()
            ElseIf arrDatosCliente(0) = "" Then
                MessageBox.Show("Debe seleccionar el cliente.", "Información incompleta.", MessageBoxButtons.OK, MessageBoxIcon.Error)
                txtCodigoCliente.Focus()
            ElseIf dgDetalle.RowCount = 0 And TipoComprobante33 <> "P" Then
                MessageBox.Show("Debe agregar al comprobante a menos un concepto. " & vbNewLine & "Presione el botón Agregar al carrito.", "Información incompleta.", MessageBoxButtons.OK, MessageBoxIcon.Error)
                txtIdentificador.Focus()
            ElseIf LimiteMaximo > 0 And LimiteMaximo < txtTotal.Text.Replace("$", "").Replace(",", "") Then
                MessageBox.Show("El monto excede el limite autorizado.", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ElseIf Not RegularExpressions.Regex.IsMatch(txtCodigoCliente.Text, "^[A-ZÑ&]{3,4}[0-9]{2}[0-1][0-9][0-3][0-9][A-Z0-9][A-Z0-9][0-9A-Z]$") Then
                MessageBox.Show("Teclee un RFC valido", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
                txtCodigoCliente.Focus()
            ElseIf IsConnectionAvailable() = False Then
                datos.ShowErrorMessage("No hay conexion a internet, reintente cuando se solucione el problema.", DatosEmpresa.Nombre)
            Else
                IdMes = fnMesActual(txtFecha.Text)
                Cursor.Current = Cursors.WaitCursor
                ' Header validation comes first, then ActualizaTotal, so GuardarFactura saves the
                ' recomputed total.
                If ValidaCamposEncabezado() = True Then
                    ActualizaTotal()
                    If GuardarFactura() = True Then
                        HuboCambios = False
                        btnAduana.Enabled = True
                        btnCobros.Enabled = True

                        btnGuardar.Enabled = False
                        ' Delete is enabled only for users whose CancelarFacturas flag is "1".
                        If DatosUsuario.CancelarFacturas = "1" Then
                            btnEliminar.Enabled = True
                        Else
                            btnEliminar.Enabled = False
                        End If
                        btnImprimir.Enabled = True
                        If EsCFD = False Then
                            btnTimbrar.Enabled = False
                        Else
                            btnTimbrar.Enabled = True
                        End If
                        If TipoComprobante33 = "P" Then
                            ' The payment complement is opened with the id of the document just
                            ' saved. It is disposed after ShowDialog because closing a modal form
                            ' does not free it.
                            Dim frmComplPago As New frmComplementoPagos33(txtidFactura.Text)
                            frmComplPago.StartPosition = FormStartPosition.CenterScreen
                            frmComplPago.ShowDialog()
                            frmComplPago.Dispose()
                        End If
                    Else
                        datos.ShowErrorMessage("Error al guardar la " & cbTipoDocumento.Text, DatosEmpresa.Nombre)
                    End If
                Else
                    datos.ShowErrorMessage("Información incompleta en los datos de la " & cbTipoDocumento.Text, DatosEmpresa.Nombre)
                End If
                ' The cursor is reset here on both save outcomes. Earlier validation branches
                ' never set the wait cursor.
                Cursor.Current = Cursors.Default
            End If
        End If
    End Sub

    ''' <summary>
    ''' Builds one stored procedure call per grid row with the given operation code and returns the
    ''' list. Nothing is run here, so the caller decides when and whether to execute them.
    ''' </summary>
    Private Function ActualizaExistencias(Operacion As Integer) As ArrayList
        Dim vsql As String = ""
        Dim vidProducto As Integer
        Dim vCantidad As String
        Dim arrayIDSQL As ArrayList = New ArrayList
        For i As Integer = 0 To dgDetalle.Rows.Count - 1
            vidProducto = dgDetalle.Rows(i).Cells("clidProducto").Value
            vCantidad = dgDetalle.Rows(i).Cells("clCantidad").Value
            ' The quantity loses its commas and is parsed and printed in invariant culture, so the
            ' SQL always uses a dot decimal. Example: id 15, "1,250.5", operation 1 gives "EXEC
            ' SPActualizaExistencias  15,1250.5,1,0.00;". A non-numeric quantity makes
            ' Decimal.Parse throw.
            vsql = "EXEC SPActualizaExistencias  " & vidProducto & "," & Decimal.Parse(vCantidad.Replace(",", ""), NumberStyles.Number, CultureInfo.InvariantCulture).ToString(CultureInfo.InvariantCulture) & "," & Operacion & ",0.00;"
            arrayIDSQL.Add(vsql)
        Next i

        Return arrayIDSQL
    End Function
End Class
