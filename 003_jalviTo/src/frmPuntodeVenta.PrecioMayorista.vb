' Handles point-of-sale form events for the product panel, the wholesale price switch, the
' recharge dialog and the next-payment date field. Toggling chkMayorista walks every row of
' dgDetalle and fetches either the wholesale or the regular unit price through
' fmDamePrecioMayorista or fmDamePrecioVenta. It then recomputes each row's discount, IEPS, IVA
' and totals, and calls ActualizaTotal once all rows are rewritten. Both price lookups use the
' same query shape and pass their result through fnPrecioConIVA. Both return 0 when the product is
' missing or the lookup fails.
Imports System
Imports System.Data
Imports System.Data.SqlClient
Imports ClassDatos.datos
Imports System.Drawing.Printing
Imports System.Xml.Serialization
Imports System.Security
Imports System.Security.Principal
Imports System.Web.Services.Protocols

Partial Public Class frmPuntodeVenta
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents so the Handles clauses below can attach to these controls' events.
    ''' </summary>
    Public WithEvents dgPanelProductos As System.Windows.Forms.DataGridView
    Friend WithEvents txtCantidadPanel As System.Windows.Forms.TextBox
    Friend WithEvents clPanelEliminar As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents chkMayorista As CheckBox
    Public WithEvents txtFechaProximoPago As MaskedTextBox

    Private Sub btnRestarProducto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRestarProducto.Click
        ' Lowers the panel quantity by one but never takes it below 1; a value of 1 or less is
        ' left unchanged.
        If CDbl(txtCantidadPanel.Text) > 1 Then
            txtCantidadPanel.Text = CDbl(txtCantidadPanel.Text) - 1
        End If

    End Sub
    Private Sub dgPanelProductos_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgPanelProductos.CellContentClick
        ' Only a click in the clPanelEliminar button column deletes the row; clicks in any other
        ' column are ignored.
        If (Me.dgPanelProductos.Columns(e.ColumnIndex).Name = "clPanelEliminar") Then
            Me.dgPanelProductos.Rows.RemoveAt(e.RowIndex)
        End If
    End Sub

    Private Sub chkMayorista_CheckedChanged(sender As Object, e As EventArgs) Handles chkMayorista.CheckedChanged
        ' With no detail rows there is nothing to reprice, so neither ActualizaTotal nor the focus
        ' change runs.
        If dgDetalle.RowCount > 0 Then
            If chkMayorista.Checked Then

                ' Each row is repriced from the database price, keeping the row's own discount
                ' fraction, quantity and tax rates. Worked example: quantity 2, database price
                ' 125.28, discount 0.10, IEPS 0.08 and IVA 0.16 give a discounted unit price of
                ' 112.75, and line amounts of 250.56 before discount and 225.50 after.
                For fila As Integer = 0 To dgDetalle.RowCount - 1

                    Dim Identificador As Integer = dgDetalle.Rows(fila).Cells("clidProducto").Value

                    Dim vPrecioFinal As Double = fmDamePrecioMayorista(Identificador)

                    Dim PocentajeDesc As Decimal = dgDetalle.Rows(fila).Cells("clPorcentajeDescuento").Value

                    Dim cantproducto As Decimal = dgDetalle.Rows(fila).Cells("clCantidad").Value

                    Dim vPrecioInicial As Decimal = Math.Round(vPrecioFinal, 2)

                    ' The discount is a fraction applied to the unit price, so 0.10 takes 10
                    ' percent off: 125.28 - 12.528 rounds to 112.75.
                    Dim vDescuento As Decimal = Math.Round((vPrecioInicial - (vPrecioInicial * PocentajeDesc)), 2)

                    Dim PorcientoIEPS As Decimal = Math.Round(CDec(dgDetalle.Rows(fila).Cells("clPorcientoIEPS").Value), 6)
                    Dim PorcientoIVA As Decimal = Math.Round(CDec(dgDetalle.Rows(fila).Cells("clPorcientoIVA").Value), 6)

                    Dim PorcientoImpuestos As Decimal = Math.Round(PorcientoIEPS + PorcientoIVA, 6)
                    ' The divisor 1 + IEPS + IVA + IVA*IEPS equals (1 + IEPS)(1 + IVA), because
                    ' IVA is charged on the base plus IEPS; with 0.08 and 0.16 it is 1.2528.
                    Dim preciounitarioimp As Decimal = Math.Round(vPrecioInicial / (1 + PorcientoImpuestos + (PorcientoIVA * PorcientoIEPS)), 6)

                    Dim ImporteInicail As Decimal = Math.Round(cantproducto * vPrecioInicial, 6)
                    Dim ImporteConDesc As Decimal = Math.Round(cantproducto * vDescuento, 6)

                    ' Dividing the tax-inclusive amounts by that factor strips the taxes: 250.56 /
                    ' 1.2528 = 200.00. The discounted amount, 225.50 / 1.2528 ≈ 179.9968, is kept
                    ' unrounded so the tax amounts below come from the exact base.
                    Dim ImporteSinImpuestos As Decimal = Math.Round(ImporteInicail / (1 + PorcientoImpuestos + (PorcientoIVA * PorcientoIEPS)), 2)
                    Dim ImporteSinImpuestosDesc As Decimal = ImporteConDesc / (1 + PorcientoImpuestos + (PorcientoIVA * PorcientoIEPS))
                    Dim vIEPS As Decimal = ImporteSinImpuestosDesc * PorcientoIEPS
                    ' IVA covers both the base and the IEPS already added: 179.9968 × 0.16 +
                    ' 14.3997 × 0.16 ≈ 31.10.
                    Dim vIva As Decimal = ImporteSinImpuestosDesc * PorcientoIVA + (vIEPS * PorcientoIVA)
                    Dim DescuentoFinal As Decimal = ImporteSinImpuestos - ImporteSinImpuestosDesc
                    ' The total is rebuilt from the three separately rounded parts, 180.00 + 31.10
                    ' + 14.40 = 225.50, so the shown total equals the sum of the shown columns.
                    ImporteConDesc = Math.Round(ImporteSinImpuestosDesc, 2) + Math.Round(vIva, 2) + Math.Round(vIEPS, 2)

                    Dim vTara As String = dgDetalle.Rows(fila).Cells("clTara").Value
                    'Establece los valores

                    dgDetalle.Rows(fila).Cells("clSubTotalSinDesc").Value = Math.Round(ImporteSinImpuestos, 2)
                    ' clPrecioFinal receives the looked-up price before discount, while
                    ' clPrecioInicial receives the discounted unit price. The discount column
                    ' holds the pre-tax difference, 200.00 - 179.9968 = 20.00 in the example.
                    dgDetalle.Rows(fila).Cells("clPrecioFinal").Value = vPrecioFinal
                    dgDetalle.Rows(fila).Cells("clPrecioInicial").Value = vDescuento
                    dgDetalle.Rows(fila).Cells("clDescuento").Value = Math.Round(DescuentoFinal, 2)
                    dgDetalle.Rows(fila).Cells("clSubTotalConDesc").Value = Math.Round(ImporteSinImpuestosDesc, 2)
                    dgDetalle.Rows(fila).Cells("clIVA").Value = Math.Round(vIva, 2)
                    dgDetalle.Rows(fila).Cells("clIEPS").Value = Math.Round(vIEPS, 2)
                    dgDetalle.Rows(fila).Cells("clTotal").Value = Math.Round(ImporteConDesc, 2)

                Next

            Else

                ' Same calculation as the wholesale branch, with the regular sale price as the
                ' source.
                For fila As Integer = 0 To dgDetalle.RowCount - 1

                    Dim Identificador As Integer = dgDetalle.Rows(fila).Cells("clidProducto").Value

                    Dim vPrecioFinal As Double = fmDamePrecioVenta(Identificador)

                    Dim PocentajeDesc As Decimal = dgDetalle.Rows(fila).Cells("clPorcentajeDescuento").Value

                    Dim cantproducto As Decimal = dgDetalle.Rows(fila).Cells("clCantidad").Value

                    Dim vPrecioInicial As Decimal = Math.Round(vPrecioFinal, 2)

                    Dim vDescuento As Decimal = Math.Round((vPrecioInicial - (vPrecioInicial * PocentajeDesc)), 2)

                    Dim PorcientoIEPS As Decimal = Math.Round(CDec(dgDetalle.Rows(fila).Cells("clPorcientoIEPS").Value), 6)
                    Dim PorcientoIVA As Decimal = Math.Round(CDec(dgDetalle.Rows(fila).Cells("clPorcientoIVA").Value), 6)

                    Dim PorcientoImpuestos As Decimal = Math.Round(PorcientoIEPS + PorcientoIVA, 6)
                    Dim preciounitarioimp As Decimal = Math.Round(vPrecioInicial / (1 + PorcientoImpuestos + (PorcientoIVA * PorcientoIEPS)), 6)

                    Dim ImporteInicail As Decimal = Math.Round(cantproducto * vPrecioInicial, 6)
                    Dim ImporteConDesc As Decimal = Math.Round(cantproducto * vDescuento, 6)

                    Dim ImporteSinImpuestos As Decimal = Math.Round(ImporteInicail / (1 + PorcientoImpuestos + (PorcientoIVA * PorcientoIEPS)), 2)
                    Dim ImporteSinImpuestosDesc As Decimal = ImporteConDesc / (1 + PorcientoImpuestos + (PorcientoIVA * PorcientoIEPS))
                    Dim vIEPS As Decimal = ImporteSinImpuestosDesc * PorcientoIEPS
                    Dim vIva As Decimal = ImporteSinImpuestosDesc * PorcientoIVA + (vIEPS * PorcientoIVA)
                    Dim DescuentoFinal As Decimal = ImporteSinImpuestos - ImporteSinImpuestosDesc
                    ImporteConDesc = Math.Round(ImporteSinImpuestosDesc, 2) + Math.Round(vIva, 2) + Math.Round(vIEPS, 2)
                    Dim vTara As String = dgDetalle.Rows(fila).Cells("clTara").Value
                    'Establece los valores

                    dgDetalle.Rows(fila).Cells("clSubTotalSinDesc").Value = Math.Round(ImporteSinImpuestos, 2)
                    dgDetalle.Rows(fila).Cells("clPrecioFinal").Value = vPrecioFinal
                    dgDetalle.Rows(fila).Cells("clPrecioInicial").Value = vDescuento
                    dgDetalle.Rows(fila).Cells("clDescuento").Value = Math.Round(DescuentoFinal, 2)
                    dgDetalle.Rows(fila).Cells("clSubTotalConDesc").Value = Math.Round(ImporteSinImpuestosDesc, 2)
                    dgDetalle.Rows(fila).Cells("clIVA").Value = Math.Round(vIva, 2)
                    dgDetalle.Rows(fila).Cells("clIEPS").Value = Math.Round(vIEPS, 2)
                    dgDetalle.Rows(fila).Cells("clTotal").Value = Math.Round(ImporteConDesc, 2)

                Next

            End If

            ' Runs once after all rows are rewritten; focus then goes back to txtIdentificador.
            ActualizaTotal()

            txtIdentificador.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Returns the tax-inclusive wholesale price for one product, or 0 when no row matches or any
    ''' error occurs.
    ''' </summary>
    Private Function fmDamePrecioMayorista(ByVal vidProd As Integer) As Double
        fmDamePrecioMayorista = 0.0

        Using cnSával As New SqlConnection(StringConection)

            Try

                Using cmdSával As New SqlCommand
                    With cmdSával

                        .CommandType = CommandType.Text
                        ' The join on Monedas means a product whose idMoneda has no currency row
                        ' yields no row and a price of 0. Negative AplicaIVA values are read as 0,
                        ' and null prices or IEPS rates are read as 0.
                        .CommandText = "Select isnull(PrecioMayorista,0) as PrecioMayorista, CASE WHEN AplicaIVA < 0 THEN 0 ELSE AplicaIva END as AplicaIVA, isnull(PorcientoIEPS,0) as PorcientoIEPS , M.Abreviatura  FROM Productos P, Monedas M WHERE P.idMoneda= M.idMoneda and idProducto = @idProd "
                        .Parameters.AddWithValue("@idProd", vidProd)
                        .Connection = cnSával
                        .Connection.Open()

                        Using drSával As SqlDataReader = .ExecuteReader


                            ' Read is called before HasRows is checked; when the product does not
                            ' exist, HasRows is False and the function keeps its initial 0.
                            drSával.Read()

                            If drSával.HasRows Then

                                ' AplicaIVA multiplies the company IVA rate: a rate of 16 with
                                ' AplicaIVA 1 gives the fraction 0.16, and AplicaIVA 0 means no
                                ' IVA applies. IEPS is likewise turned from a percentage into a
                                ' fraction on the next line.
                                Dim vPorcientoIVA As Double = (DatosEmpresaImpuestos.IVA * CInt(drSával.Item("AplicaIVA"))) / 100

                                Dim vPorcientoIEPS As Double = (drSával.Item("PorcientoIEPS") / 100)

                                Dim preciomultIEPS As Double = CDbl(drSával.Item("PrecioMayorista")) * CDbl(txtPorcientoIEPS.Text)

                                ' The base price, both tax fractions and the currency abbreviation
                                ' go to fnPrecioConIVA, and its result is the returned price.
                                fmDamePrecioMayorista = fnPrecioConIVA(CDbl(drSával.Item("PrecioMayorista")), vPorcientoIVA, vPorcientoIEPS, CStr(drSával.Item("Abreviatura")))
                            End If
                        End Using
                    End With
                End Using

            Catch ex As Exception

                ' Any failure to connect, query or convert gives a price of 0 instead of raising
                ' an error, and the user is shown the error message.
                fmDamePrecioMayorista = 0.0
                ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)

            Finally
                ' Closes the connection only if it was opened; a failure before Open leaves
                ' nothing to close.
                If cnSával.State = ConnectionState.Open Then
                    cnSával.Close()
                End If
            End Try

        End Using
    End Function
    ''' <summary>
    ''' Mirrors fmDamePrecioMayorista but reads the regular Precio column, with the same 0 result
    ''' for a missing product or a failed lookup.
    ''' </summary>
    Private Function fmDamePrecioVenta(ByVal vidProd As Integer) As Double

        fmDamePrecioVenta = 0.0

        Using cnSával As New SqlConnection(StringConection)

            Try

                Using cmdSával As New SqlCommand
                    With cmdSával

                        .CommandType = CommandType.Text
                        .CommandText = "Select isnull(Precio,0) as Precio, CASE WHEN AplicaIVA < 0 THEN 0 ELSE AplicaIva END as AplicaIVA, isnull(PorcientoIEPS,0) as PorcientoIEPS , M.Abreviatura FROM Productos P, Monedas M WHERE P.idMoneda= M.idMoneda and idProducto = @idProd "
                        .Parameters.AddWithValue("@idProd", vidProd)
                        .Connection = cnSával
                        .Connection.Open()

                        Using drSával As SqlDataReader = .ExecuteReader

                            drSával.Read()

                            If drSával.HasRows Then

                                Dim vPorcientoIVA As Double = (DatosEmpresaImpuestos.IVA * CInt(drSával.Item("AplicaIVA"))) / 100

                                Dim vPorcientoIEPS As Double = (drSával.Item("PorcientoIEPS") / 100)

                                Dim preciomultIEPS As Double = CDbl(drSával.Item("Precio")) * CDbl(txtPorcientoIEPS.Text)

                                fmDamePrecioVenta = fnPrecioConIVA(CDbl(drSával.Item("Precio")), vPorcientoIVA, vPorcientoIEPS, CStr(drSával.Item("Abreviatura")))
                            End If
                        End Using
                    End With
                End Using

            Catch ex As Exception

                fmDamePrecioVenta = 0.0
                ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)

            Finally
                If cnSával.State = ConnectionState.Open Then
                    cnSával.Close()
                End If

            End Try

        End Using
    End Function
    Private Sub btnRecargas_Click(sender As System.Object, e As System.EventArgs) Handles btnRecargas.Click
        ' The recharge capture form is shown modally, so the code after ShowDialog runs only once
        ' the user closes it, and the form is disposed right after.
        Dim capturaRecarga As New frmRecargasCaptura
        capturaRecarga.StartPosition = FormStartPosition.CenterScreen
        capturaRecarga.ShowDialog()
        capturaRecarga.Dispose()

        capturaRecarga = Nothing

        GC.Collect()
    End Sub

    Private Sub txtFechaProximoPago_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFechaProximoPago.Leave

        Dim fechitaaux As DateTime

        ' An untouched mask trims down to its separators, so an empty field skips validation
        ' entirely.
        If txtFechaProximoPago.Text.Trim <> "/  /" Then

            Try
                'Si tiene algo escrito
                If txtFechaProximoPago.Text.Trim.Replace(" ", "").Length = 10 Then
                    ' Only text that is ten characters long once spaces are removed, as in the
                    ' dd/mm/yyyy form, reaches CDate. CDate reads it with the current culture and
                    ' throws on an impossible date, which the Catch turns into the same message.
                    fechitaaux = CDate(txtFechaProximoPago.Text)
                Else
                    'Si no tiene 10 digitos, no es una fecha válida, regresar al foco y no proseguir
                    ShowErrorMessage("Formato de fecha no válido.", DatosEmpresa.Nombre)
                    ' Focus is sent back to the field so the date can be corrected before moving
                    ' on.
                    txtFechaProximoPago.Focus()
                    Exit Sub
                End If

            Catch ex As Exception
                'Si no es una fecha correcta, regresar al foco y no proseguir
                ShowErrorMessage("Formato de fecha no válido.", DatosEmpresa.Nombre)
                txtFechaProximoPago.Focus()
            End Try

            ' Validation ends here whether or not the date parsed; nothing further runs for a
            ' filled field.
            Exit Sub 'No proseguir
        End If


    End Sub
End Class
