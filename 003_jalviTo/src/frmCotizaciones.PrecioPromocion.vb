' Handles part of a quotation form. It picks a product's promotional price from the cached
' arrDatosProducto, using the price index that fndameidPrecioPromocion returns, and can add taxes
' before writing the price to txtPrecio. It also lets the user choose a work folder and open it,
' paints one grid column red, and reapplies a percentage discount to every detail row. For each
' row it recomputes the subtotal, IEPS, IVA and total, then calls ActualizaTotal. arrDatosProducto
' must hold the current product before fnDamePrecioPromocion reads it.
Imports ClassDatos.ModDatas
Imports CrystalDecisions.CrystalReports.Engine

Partial Public Class frmCotizaciones
    Inherits Telerik.WinControls.UI.ShapedForm

    Private Function fnDamePrecioPromocion(ByVal idProd As String, ByVal cant As String) As String
        Dim IdPrecio As Integer
        Dim PrecioConDesc As Double = 0, Iva, Ieps, PrecioConImps As Double
        ' Index 0 reads position 4 and index 1 reads position 8. Indexes 2 to 4 read positions 13
        ' to 15, and indexes 5 to 19 read positions 29 to 43. Any other index leaves PrecioConDesc
        ' at 0.
        IdPrecio = fndameidPrecioPromocion(idProd, cant)
        If IdPrecio = 0 Then
            PrecioConDesc = arrDatosProducto(4)
        ElseIf IdPrecio = 1 Then
            PrecioConDesc = arrDatosProducto(8)
        ElseIf IdPrecio = 2 Then
            PrecioConDesc = arrDatosProducto(13)
        ElseIf IdPrecio = 3 Then
            PrecioConDesc = arrDatosProducto(14)
        ElseIf IdPrecio = 4 Then
            PrecioConDesc = arrDatosProducto(15)
        ElseIf IdPrecio = 5 Then
            PrecioConDesc = arrDatosProducto(29)
        ElseIf IdPrecio = 6 Then
            PrecioConDesc = arrDatosProducto(30)
        ElseIf IdPrecio = 7 Then
            PrecioConDesc = arrDatosProducto(31)
        ElseIf IdPrecio = 8 Then
            PrecioConDesc = arrDatosProducto(32)
        ElseIf IdPrecio = 9 Then
            PrecioConDesc = arrDatosProducto(33)
        ElseIf IdPrecio = 10 Then
            PrecioConDesc = arrDatosProducto(34)
        ElseIf IdPrecio = 11 Then
            PrecioConDesc = arrDatosProducto(35)
        ElseIf IdPrecio = 12 Then
            PrecioConDesc = arrDatosProducto(36)
        ElseIf IdPrecio = 13 Then
            PrecioConDesc = arrDatosProducto(37)
        ElseIf IdPrecio = 14 Then
            PrecioConDesc = arrDatosProducto(38)
        ElseIf IdPrecio = 15 Then
            PrecioConDesc = arrDatosProducto(39)
        ElseIf IdPrecio = 16 Then
            PrecioConDesc = arrDatosProducto(40)
        ElseIf IdPrecio = 17 Then
            PrecioConDesc = arrDatosProducto(41)
        ElseIf IdPrecio = 18 Then
            PrecioConDesc = arrDatosProducto(42)
        ElseIf IdPrecio = 19 Then
            PrecioConDesc = arrDatosProducto(43)
        Else
        End If
        ' The company IVA rate is scaled by the integer at position 11 and divided by 100, so a
        ' rate of 16 and a value of 1 give 0.16.
        Iva = DatosEmpresaImpuestos.IVA * CInt(arrDatosProducto(11)) / 100
        Ieps = PrecioConDesc * Iva
        ' The base at position 10 plus its own tax share; with 100 and 0.16 this is 116.
        PrecioConImps = arrDatosProducto(10) + arrDatosProducto(10) * Iva
        ' Taxes are added only when the configuration shows prices with taxes and a promotional
        ' index is chosen. With index 0 the price at position 4 is returned as stored.
        If ContaConfiguracion.MostrarPreciosConImpuestos = "1" And IdPrecio <> 0 Then
            PrecioConDesc = Math.Round((PrecioConDesc + Ieps + PrecioConImps), 2)
        End If
        ' The price is written to the textbox as well as returned, both through implicit
        ' conversion to text.
        txtPrecio.Text = PrecioConDesc
        Return PrecioConDesc
    End Function
#Region "Eventos de Controles"
    Private Sub btnDirectorioObra_Click(sender As System.Object, e As System.EventArgs) Handles btnDirectorioObra.Click
        Try
            With FolderBrowserDialog1
                Dim result As New DialogResult
                .Reset()
                .Description = " Seleccionar carpeta  "
                .ShowNewFolderButton = True
                ' An empty textbox starts browsing at the module's default path; otherwise it
                ' starts at the previously chosen folder.
                If String.IsNullOrEmpty(txtDirectorioObra.Text) Then
                    .SelectedPath = ModuleGenerales.RutaArchivos
                Else : .SelectedPath = txtDirectorioObra.Text
                End If
                result = .ShowDialog
                If result = Windows.Forms.DialogResult.OK Then
                    ' The backslash is appended so the stored path always ends with a separator.
                    txtDirectorioObra.Text = .SelectedPath & "\"
                End If
                .Dispose()
            End With
        Catch ex As Exception
            ' Any dialog failure is reported in a message box instead of propagating.
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub txtDirectorioObra_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles txtDirectorioObra.LinkClicked
        ' Explorer is launched only when a folder has been chosen.
        If txtDirectorioObra.Text <> "" Then System.Diagnostics.Process.Start("explorer.exe", txtDirectorioObra.Text)
    End Sub

#End Region

    Private Sub dgProductos_CellFormatting(sender As Object, e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles dgProductos.CellFormatting
        ' Only column index 10 is painted red; all other cells keep their style.
        If e.ColumnIndex = 10 Then
            e.CellStyle.ForeColor = Color.Red
        End If
    End Sub

    Private Sub txtDescuento_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDescuento.KeyPress
        ' Keystrokes are filtered by NumConFracPositivos before reaching the textbox.
        ModuleGenerales.NumConFracPositivos(sender, e)
    End Sub

    Private Sub txtDescuento_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtDescuento.Validating
        Dim i As Integer
        Dim idProducto As Integer
        Dim decCantidad, decDescuento, decIEPS, decPorcientoImpuestos, decIVA, decPorcentajeDescuento, decPorcientoIEPS, decPorcientoIVA, decPrecioConDesc, decPrecioFinal, decPrecioSinImpuestos, decSubTotalConDesc, decSubTotal, decTotal, decImporte As Decimal

        'Validamos que no se introduzcan descuentos negativos ni mayores a 100
        If Val(txtDescuento.Text) < 0 Or Val(txtDescuento.Text) > 100 Then
            ' An out-of-range value is reset to "0" and no row is recalculated.
            txtDescuento.Text = "0"
        Else
            If dgDetalle.RowCount > 0 Then
                ' On No, the rows keep their current discounts.
                If MessageBox.Show("¿Quiere aplicar el descuento a todos los conceptos capturados?", _
                   "Alerta.", _
                   MessageBoxButtons.YesNo, _
                   MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then

                    For i = 0 To dgDetalle.RowCount - 1
                        idProducto = CInt(dgDetalle.Rows(i).Cells("clidproducto").Value)
                        decPorcentajeDescuento = CDec(Val(txtDescuento.Text) / 100)
                        decCantidad = CDec(dgDetalle.Rows(i).Cells("clCantidad").Value)
                        decPrecioFinal = Math.Round(CDec(dgDetalle.Rows(i).Cells("clPrecioFinal").Value), 2)
                        decPrecioConDesc = Math.Round(decPrecioFinal - decPrecioFinal * decPorcentajeDescuento, 2)
                        decPorcientoIEPS = Math.Round(CDec(dgDetalle.Rows(i).Cells("clPorcientoIEPS").Value), 6)
                        decPorcientoIVA = Math.Round(CDec(dgDetalle.Rows(i).Cells("clPorcientoIVA").Value), 6)
                        decPorcientoImpuestos = Math.Round(decPorcientoIEPS + decPorcientoIVA, 6)
                        ' The divisor 1 + IEPS + IVA + IVA×IEPS removes both taxes, with IVA
                        ' charged on price plus IEPS. For rates of 0.08 and 0.16 it is 1.2528, so
                        ' 125.28 becomes 100.
                        decPrecioSinImpuestos = Math.Round(decPrecioFinal / (1 + decPorcientoImpuestos + decPorcientoIVA * decPorcientoIEPS), 6)
                        decImporte = Math.Round(decCantidad * decPrecioFinal, 6)
                        decTotal = Math.Round(decCantidad * decPrecioConDesc, 6)
                        decSubTotal = Math.Round(decImporte / (1 + decPorcientoImpuestos + decPorcientoIVA * decPorcientoIEPS), 2)
                        ' Worked example: quantity 2, final price 125.28 and a 10% discount give a
                        ' discounted price of 112.75 and a total of 225.50. That yields a
                        ' discounted subtotal of about 179.997, IEPS 14.40, IVA 31.10 and a
                        ' discount of 20.00 against the 200.00 subtotal.
                        decSubTotalConDesc = decTotal / (1 + decPorcientoImpuestos + decPorcientoIVA * decPorcientoIEPS)
                        decIEPS = decSubTotalConDesc * decPorcientoIEPS
                        decIVA = decSubTotalConDesc * decPorcientoIVA + decIEPS * decPorcientoIVA
                        decDescuento = decSubTotal - decSubTotalConDesc
                        ' The total is rebuilt from the rounded parts so each row equals the sum
                        ' of its displayed columns; the example gives 180.00 + 31.10 + 14.40 =
                        ' 225.50.
                        decTotal = Math.Round(decSubTotalConDesc, 2) + Math.Round(decIVA, 2) + Math.Round(decIEPS, 2)
                        dgDetalle.Rows(i).Cells("clPorcentajeDescuento").Value = decPorcentajeDescuento
                        dgDetalle.Rows(i).Cells("clDescuento").Value = Math.Round(decDescuento, 2)
                        dgDetalle.Rows(i).Cells("clSubTotalConDesc").Value = Math.Round(decSubTotalConDesc, 2)
                        dgDetalle.Rows(i).Cells("clIVA").Value = Math.Round(decIVA, 2)
                        dgDetalle.Rows(i).Cells("clIEPS").Value = Math.Round(decIEPS, 2)
                        dgDetalle.Rows(i).Cells("clTotal").Value = Math.Round(decTotal, 2)
                        ' Document totals are refreshed after every row, so they stay current even
                        ' if a later row throws.
                        ActualizaTotal()
                    Next i
                End If
            End If
        End If
        ' Focus moves to txtIdentificador in every case, including after a reset.
        txtIdentificador.Focus()
    End Sub

End Class
