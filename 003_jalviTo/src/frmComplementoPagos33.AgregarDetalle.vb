' Lets the user pick an invoice from a pop-up grid, checks the details they enter, adds them as a
' detail row of a payment, deletes a whole payment, and saves a payment header with its details.
' Choosing a row in dgFacturas, by click or by Enter and then leaving the grid, copies its Total,
' SaldoPendiente, Serie, idFactura, UUID and Folio into the entry fields and hides the grid.
' btnAgregarDetalle_Click validates those fields, uses UUIDExiste to reject duplicates, appends a
' row to dgPagosDetalle, calls ActualizaTotalPagado and resets the fields. GuardarPago runs the
' header stored procedure and the statements returned by GuardarDetalle in one SqlTransaction, so
' the detail statements run only after the header's new id is known.
Imports System.Data.SqlClient
Imports ClassDatos

Partial Public Class frmComplementoPagos33
    Inherits Telerik.WinControls.UI.ShapedForm

    ''' <summary>
    ''' A click on the header row arrives with RowIndex -1, so only real rows are copied.
    ''' SaldoPendiente becomes the suggested paid amount, so 1234.5 shows as "1234.50", while Total
    ''' uses the current culture's currency format. Focus moves to the payment method box even when
    ''' the header is clicked.
    ''' </summary>
    Private Sub dgFacturas_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgFacturas.CellContentClick
        Dim RowIndex As Integer
        RowIndex = e.RowIndex
        If RowIndex >= 0 Then

            '//Actualizar los datos del grid en la parte superior del registro
            txtTotalFactura.Text = Format(sender.Rows(RowIndex).Cells("Total").Value, "c")
            txtImpPagado.Text = Format(CDbl(sender.Rows(RowIndex).Cells("SaldoPendiente").Value), "0.00")
            txtSerie.Text = sender.Rows(RowIndex).Cells("Serie").Value
            txtidFacturaRelacionada.Text = sender.Rows(RowIndex).Cells("idFactura").Value
            txtUUID.Text = sender.Rows(RowIndex).Cells("UUID").Value
            txtFolio.Text = sender.Rows(RowIndex).Cells("Folio").Value

        End If

        cbMetodoPagoDR.Focus()
    End Sub
    ''' <summary>
    ''' When the grid gains focus it selects the first row and puts the current cell in column index
    ''' 1, so keyboard work starts at the top. This needs at least two columns.
    ''' </summary>
    Private Sub dgFacturas_Enter(sender As Object, e As EventArgs) Handles dgFacturas.Enter
        If dgFacturas.RowCount > 0 Then
            dgFacturas.Rows(0).Selected = True
            dgFacturas.CurrentCell = dgFacturas.Rows(0).Cells(1)
        End If
    End Sub
    ''' <summary>
    ''' Marking Enter as handled stops the grid from moving to the next row. Without it, the row
    ''' read later in dgFacturas_Leave would be one row below the one the user chose.
    ''' </summary>
    Private Sub dgFacturas_KeyDown(sender As Object, e As KeyEventArgs) Handles dgFacturas.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Focus moves on key release, after KeyDown has suppressed the grid's own Enter handling.
    ''' Leaving the grid then fires dgFacturas_Leave, which copies the selected row.
    ''' </summary>
    Private Sub dgFacturas_KeyUp(sender As Object, e As KeyEventArgs) Handles dgFacturas.KeyUp
        If e.KeyCode = Keys.Enter Then

            cbMetodoPagoDR.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Copies the row of the first selected cell, the same way a click does. The grid is hidden
    ''' whenever it loses focus, whether or not a row was copied.
    ''' </summary>
    Private Sub dgFacturas_Leave(sender As Object, e As EventArgs) Handles dgFacturas.Leave
        If dgFacturas.RowCount > 0 Then
            If dgFacturas.SelectedCells.Count > 0 Then
                Dim RowIndex As Integer
                RowIndex = dgFacturas.SelectedCells(0).RowIndex
                If RowIndex >= 0 Then

                    '//Actualizar los datos del grid en la parte superior del registro
                    txtTotalFactura.Text = Format(sender.Rows(RowIndex).Cells("Total").Value, "c")
                    txtImpPagado.Text = Format(CDbl(sender.Rows(RowIndex).Cells("SaldoPendiente").Value), "0.00")
                    txtSerie.Text = sender.Rows(RowIndex).Cells("Serie").Value
                    txtidFacturaRelacionada.Text = sender.Rows(RowIndex).Cells("idFactura").Value
                    txtUUID.Text = sender.Rows(RowIndex).Cells("UUID").Value
                    txtFolio.Text = sender.Rows(RowIndex).Cells("Folio").Value
                End If
            End If
        End If

        dgFacturas.Visible = False
    End Sub
    ''' <summary>
    ''' All the detail input boxes share this handler, so entering any of them closes the invoice
    ''' grid.
    ''' </summary>
    Private Sub ComboBox2_Enter(sender As Object, e As EventArgs) Handles txtTipoCambioDR.Enter, cbMonedaDR.Enter, cbMetodoPagoDR.Enter, txtNumParcialidad.Enter, txtImpSaldoAnt.Enter, txtImpPagado.Enter, txtImpSaldoInsoluto.Enter
        dgFacturas.Visible = False
    End Sub

    Private Sub btnAgregarDetalle_Click(sender As Object, e As EventArgs) Handles btnAgregarDetalle.Click
        ' Blank boxes are set to "0" so that the CDbl calls and numeric comparisons below get a
        ' number. A blank total takes the paid amount, which lets the paid-versus-total check
        ' pass.
        If txtTipoCambioDR.Text = "" Then txtTipoCambioDR.Text = "0"
        If txtImpPagado.Text = "" Then txtImpPagado.Text = "0"
        If txtNumParcialidad.Text = "" Then txtNumParcialidad.Text = "0"
        If txtImpSaldoAnt.Text = "" Then txtImpSaldoAnt.Text = "0"
        If txtImpSaldoInsoluto.Text = "" Then txtImpSaldoInsoluto.Text = "0"
        If txtTotalFactura.Text = "" Then txtTotalFactura.Text = txtImpPagado.Text

        ' Each check that fails shows a message, puts focus on the field at fault and exits
        ' without adding a row. Checks run in order, so only the first problem is reported.
        If CDbl(txtImpPagado.Text) = 0 Then
            datos.ShowErrorMessage("Pagado no puede ser ceros", DatosEmpresa.Nombre)
            txtImpPagado.Focus()
            Exit Sub
        End If
        ' For example, a payment of 1500 against an invoice total of 1200 is refused.
        If CDbl(txtImpPagado.Text) > CDbl(txtTotalFactura.Text) Then
            datos.ShowErrorMessage("El importe pagado no puede ser mayor que el total de la factura.", DatosEmpresa.Nombre)
            txtImpPagado.Focus()
            Exit Sub
        End If
        ' "0" is the combo value that means nothing has been chosen, both here and for the payment
        ' method.
        If cbMonedaDR.SelectedValue = "0" Then
            datos.ShowErrorMessage("Debe capturar la moneda.", DatosEmpresa.Nombre)
            cbMonedaDR.Focus()
            Exit Sub
        End If

        If cbMetodoPagoDR.SelectedValue = "0" Then
            datos.ShowErrorMessage("Debe capturar el método de pago", DatosEmpresa.Nombre)
            cbMetodoPagoDR.Focus()
            Exit Sub
        End If

        ' With PPD, the installment number and the previous balance must be non-zero, and the
        ' unpaid balance is not checked. With any other method, all three must be zero. The text
        ' is compared with 0 as a number.
        If cbMetodoPagoDR.SelectedValue = "PPD" Then
            If txtNumParcialidad.Text = 0 Then
                datos.ShowErrorMessage("Debe capturar el número de parcialidad", DatosEmpresa.Nombre)
                txtNumParcialidad.Focus()
                Exit Sub
            End If

            If txtImpSaldoAnt.Text = 0 Then
                datos.ShowErrorMessage("Debe capturar el saldo anterior", DatosEmpresa.Nombre)
                txtImpSaldoAnt.Focus()
                Exit Sub
            End If
        Else
            If txtNumParcialidad.Text <> 0 Then
                datos.ShowErrorMessage("El numero de parcialidad debe ser cero ya que no es PPD.", DatosEmpresa.Nombre)
                txtNumParcialidad.Focus()
                Exit Sub
            End If
            If txtImpSaldoAnt.Text <> 0 Then
                datos.ShowErrorMessage("El saldo anterior debe ser cero ya que no es PPD.", DatosEmpresa.Nombre)
                txtImpSaldoAnt.Focus()
                Exit Sub
            End If
            If txtImpSaldoInsoluto.Text <> 0 Then
                datos.ShowErrorMessage("El saldo insoluto debe ser cero ya que no es PPD.", DatosEmpresa.Nombre)
                txtImpSaldoInsoluto.Focus()
                Exit Sub
            End If
        End If

        ' A UUID already in the detail grid is refused, so each related invoice appears at most
        ' once per payment.
        If UUIDExiste(txtUUID.Text) Then
            datos.ShowErrorMessage("Este comprobante ya está agregado.", DatosEmpresa.Nombre)
            txtFolio.Focus()
            Exit Sub
        End If

        ' The thirteen values are placed by position, so their order must match the column order
        ' of dgPagosDetalle.
        dgPagosDetalle.Rows.Add(
                        txtidComplementoPago.Text,
                           txtidFacturaRelacionada.Text,
                           txtUUID.Text,
                           txtSerie.Text,
                           txtFolio.Text,
                           cbMonedaDR.SelectedValue,
                           txtTipoCambioDR.Text,
                           cbMetodoPagoDR.SelectedValue,
                           txtNumParcialidad.Text,
                           txtImpSaldoAnt.Text,
                           txtImpPagado.Text,
                           txtImpSaldoInsoluto.Text,
                           txtTotalFactura.Text
                        )

        ' The total is refreshed after the new row is added, so it includes that row.
        ActualizaTotalPagado()

        ' The fields return to their starting values, with MXN as the default currency, and focus
        ' returns to the folio for the next invoice.
        txtidFacturaRelacionada.Text = "0"
        txtUUID.Text = ""
        txtSerie.Text = ""
        txtFolio.Text = ""
        cbMonedaDR.SelectedValue = "MXN"
        txtTipoCambioDR.Text = "0"
        cbMetodoPagoDR.SelectedValue = "0"
        txtNumParcialidad.Text = "0"
        txtImpSaldoAnt.Text = "0"
        txtImpPagado.Text = "0"
        txtImpSaldoInsoluto.Text = "0"
        txtTotalFactura.Text = Format(0, "c")

        txtFolio.Select()
    End Sub
    ''' <summary>
    ''' Scans every row of dgPagosDetalle and compares its clUUID cell with the given UUID. The loop
    ''' does not stop at the first match, but the result is True if any row matches.
    ''' </summary>
    Private Function UUIDExiste(ByVal vuuid As String) As Boolean
        Dim Existe As Boolean = False
        Dim Fila As Integer
        Dim VUUID1 As String


        For Fila = 0 To dgPagosDetalle.RowCount - 1

            VUUID1 = dgPagosDetalle.Rows(Fila).Cells("clUUID").Value

            If VUUID1 = vuuid Then
                Existe = True
            End If

        Next

        Return Existe
    End Function
    ''' <summary>
    ''' Only clicks on the clEliminarPago column of a real row act. The payment is deleted from
    ''' FacturasComplementoPagos and its row is removed from the grid.
    ''' </summary>
    Private Sub dgPagos_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgPagos.CellContentClick
        If e.RowIndex >= 0 AndAlso dgPagos.Columns(e.ColumnIndex).Name = "clEliminarPago" Then
            Dim idPago As String = sender.Rows(e.RowIndex).Cells("clidComplementoPago").Value
            Dim idPagoNumerico As Integer
            ' The id is parsed to an Integer before it is joined into the SQL text. If parsing
            ' fails, idPagoNumerico stays 0.
            Integer.TryParse(idPago, idPagoNumerico)
            EjecutarQuerySinResultados("Delete from FacturasComplementoPagos Where idComplementoPago = " & idPagoNumerico.ToString())
            dgPagos.Rows.RemoveAt(e.RowIndex)

            txtidComplementoPago.Text = ""
            txtFecha.Text = ""
            cbFormaPago.SelectedValue = "0"
            cbMoneda.SelectedValue = "MXN"
            txtTipoCambio.Text = "0"
            txtMonto.Text = "0"
            txtNumOperacion.Text = ""
            txtRfcEmisorCtaOrd.Text = ""
            txtNomBancoOrdExt.Text = ""
            txtCtaOrdenante.Text = ""
            txtRfcEmisorCtaBen.Text = ""
            txtCtaBeneficiario.Text = ""
            cbTipoCadenaPago.SelectedValue = "0"
            txtCertPago.Text = ""
            txtCadPago.Text = ""

            txtSelloPago.Text = ""

            ' Setting RowCount to 0 removes every detail row. The total is then recomputed from
            ' the empty grid.
            dgPagosDetalle.RowCount = 0
            ActualizaTotalPagado()
        End If
    End Sub
    ''' <summary>
    ''' Returns True only after the header and all detail statements have committed. The user is
    ''' told the outcome in every case.
    ''' </summary>
    Public Function GuardarPago() As Boolean
        Dim Correcto As Boolean = False
        Dim idComplementoPago As Integer = 0

        Using vConn As New SqlConnection(StringConection)
            vConn.Open()

            Using command As SqlCommand = vConn.CreateCommand

                Dim commandString As String = ""
                'BEGIN TRANSACTION
                Dim Trans As SqlTransaction = vConn.BeginTransaction()

                command.Connection = vConn
                ' SqlClient requires every command on a connection with an open transaction to be
                ' enlisted in it, or ExecuteNonQuery throws.
                command.Transaction = Trans

                With command
                    .CommandType = CommandType.StoredProcedure
                    ' A timeout of 0 makes the command wait with no limit.
                    .CommandTimeout = 0
                    .CommandText = "SPInsertComplementoPago"
                    .Parameters.AddWithValue("@idFactura", vidFact)
                    .Parameters.AddWithValue("@idFormaPago", cbFormaPago.SelectedValue)
                    .Parameters.AddWithValue("@Moneda", cbMoneda.SelectedValue)
                    .Parameters.AddWithValue("@FechaPago", FechaISOconHora(txtFecha.Text))
                    .Parameters.AddWithValue("@NumOperacion", txtNumOperacion.Text)
                    ' The "$" and "," are removed from currency-formatted text, so "$1,234.50" is
                    ' sent as "1234.50".
                    .Parameters.AddWithValue("@Monto", txtMonto.Text.Replace("$", "").Replace(",", ""))
                    .Parameters.AddWithValue("@TipoCambio", txtTipoCambio.Text.Replace("$", "").Replace(",", ""))
                    .Parameters.AddWithValue("@RfcEmisorCtaOrd", txtRfcEmisorCtaOrd.Text)
                    .Parameters.AddWithValue("@NomBancoOrdExt", txtNomBancoOrdExt.Text)
                    .Parameters.AddWithValue("@CtaOrdenante", txtCtaOrdenante.Text)
                    .Parameters.AddWithValue("@RfcEmisorCtaBen", txtRfcEmisorCtaBen.Text)
                    .Parameters.AddWithValue("@CtaBeneficiario", txtCtaBeneficiario.Text)
                    .Parameters.AddWithValue("@TipoCadenaPago", cbTipoCadenaPago.SelectedValue)
                    .Parameters.AddWithValue("@CertPago", txtCertPago.Text)
                    .Parameters.AddWithValue("@CadPago", txtCadPago.Text)
                    .Parameters.AddWithValue("@SelloPago", txtSelloPago.Text)
                    ' The stored procedure returns the new header id through this output
                    ' parameter. The detail statements need that id.
                    Dim Param1 As New SqlParameter("@idComplementoPago", SqlDbType.Int)
                    Param1.Direction = ParameterDirection.Output
                    command.Parameters.Add(Param1)

                    command.ExecuteNonQuery()
                    'ALMACENAMOS EL ID A USAR EN EL DETALLE 
                    idComplementoPago = command.Parameters("@idComplementoPago").Value.ToString
                    ' The new id is also shown in the form, so it stays available after saving.
                    txtidComplementoPago.Text = idComplementoPago

                End With

                'GUARDAMOS EL DETALLE 
                Dim CommandList As ArrayList = GuardarDetalle(idComplementoPago)

                ' The same command and transaction are reused to run each detail statement as
                ' plain text.
                command.CommandType = CommandType.Text

                ' If any detail statement fails, the rollback also undoes the header insert, so
                ' header and details are saved together or not at all.
                Try
                    For Each I In CommandList
                        commandString = I.ToString
                        command.CommandText = commandString.ToString
                        command.ExecuteNonQuery()
                    Next

                    '' * COMMIT TRANSACTION
                    Trans.Commit()
                    Correcto = True
                Catch ex As Exception
                    MessageBox.Show(ex.Message)
                    Trans.Rollback()
                Finally
                    ' The Finally block shows success only when Correcto was set after the commit.
                    ' Otherwise it shows a generic error after the exception message.
                    If Correcto Then
                        datos.ShowMessage("Pago guardado correctamente. ", DatosEmpresa.Nombre)
                    Else
                        MsgBox("Error en el proceso")
                    End If
                    If vConn.State = ConnectionState.Open Then vConn.Close()
                End Try
            End Using
        End Using

        Return Correcto
    End Function
End Class
