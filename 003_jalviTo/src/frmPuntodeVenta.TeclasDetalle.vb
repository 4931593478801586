' Handles keystrokes in the point-of-sale detail grid. Enter runs the add button, "+" and "-"
' change the current row's quantity, and the digits 1 to 9 pick one of the product's price levels.
' Changing the quantity of a package row also rebuilds the item rows that follow it. For "+", "-"
' and any digit, the row's price may be replaced by a promotion price, its subtotal, discount,
' IVA, IEPS and total cells are recomputed, and the form total is refreshed. Product data comes as
' a positional array from fnDatosProducto, so every index used here must match that layout.
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports ClassCFDi_RALNEZO_V32
Imports Newtonsoft.Json
Imports ClassCFDiv33
Imports ThoughtWorks.QRCode.Codec
Partial Public Class frmPuntodeVenta
    Inherits Form

    Private Sub dgDetalle_KeyPress(sender As Object, e As KeyPressEventArgs) Handles dgDetalle.KeyPress


        ' Enter is turned into a click on the add button, so the grid never handles Enter on its
        ' own.
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then 'Para que no marque error con la tecla enter
            btnAgregar.PerformClick()
        End If

        If e.KeyChar = "+" Or e.KeyChar = "-" Or e.KeyChar = "1" Or e.KeyChar = "2" Or e.KeyChar = "3" Or e.KeyChar = "4" Or e.KeyChar = "5" Or e.KeyChar = "6" Or e.KeyChar = "7" Or e.KeyChar = "8" Or e.KeyChar = "9" Then
            ' The sender is used as the grid itself. Everything below acts on its current row,
            ' read by column name.
            Dim rowIndex As Integer = sender.CurrentRow.Index
            Dim clidProducto As Integer = sender.Rows(rowIndex).Cells("clidProducto").Value
            vTienePresentacion = sender.Rows(rowIndex).Cells("clPresentacion").Value
            Dim clesPaquete As Integer = sender.Rows(rowIndex).Cells("clesPaquete").Value
            ' The product data is loaded first by the row's own product id. The package rebuild
            ' below uses that id.
            arrDatosProducto = fnDatosProducto(clidProducto)
            Dim vCantidad As Double = 0

            If e.KeyChar = "+" Then
                Dim clCantidad As Double = CDbl(sender.Rows(rowIndex).Cells("clCantidad").Value)
                If rowIndex >= 0 Then

                    clCantidad += 1

                    ' The new quantity is checked against the final stock column. If stock would
                    ' go below zero and the configuration disallows negative sales, a message is
                    ' shown and the handler leaves before the quantity or totals change.
                    If (CDbl(sender.Rows(rowIndex).Cells("clExistenciaFinal").Value) - clCantidad) < 0 And ContaConfiguracion.PermiteVentaNegativos = 0 Then
                        If (MessageBox.Show("La cantidad a vender es mayor a la existencia (" & sender.Rows(rowIndex).Cells("clExistenciaFinal").Value & ")", "Control de existencias.")) Then
                            Exit Sub
                        End If

                    End If
                    sender.Rows(rowIndex).Cells("clCantidad").Value = clCantidad
                    ' A package line is followed by its item rows, marked "-1". The run of rows
                    ' with that mark right after it is removed and the items are added again for
                    ' the new quantity.
                    If clesPaquete > 0 Then
                        ' The selection is cleared first so that only the run of "-1" item rows is
                        ' selected and then removed. Rows the user had already selected would
                        ' otherwise be deleted as well.
                        dgDetalle.ClearSelection()
                        For i As Integer = (rowIndex + 1) To sender.Rows.Count - 1
                            If sender.Rows(i).Cells("clesPaquete").Value = "-1" Then
                                sender.Rows(i).Selected = True
                            Else
                                Exit For
                            End If
                        Next
                        For Each row As DataGridViewRow In dgDetalle.SelectedRows
                            ' Each removed item row is also passed by product id to
                            ' EliminaTicketPendienteDetalle, except when the company RFC equals
                            ' this fixed value.
                            If ModuleGenerales.DatosEmpresa.RFC <> "EXA010101AB1" Then
                                EliminaTicketPendienteDetalle(sender.Rows(row.Index).Cells("clidProducto").Value)
                            End If
                            dgDetalle.Rows.Remove(row)

                        Next
                        ' The item rows are added again for the new package quantity, anchored at
                        ' the package row's index.
                        EditarArticuloAgregaDetallePaquete(clidProducto, clCantidad, rowIndex)
                    End If
                End If
            End If


            If e.KeyChar = "-" Then
                Dim clCantidad As Double = CDbl(sender.Rows(rowIndex).Cells("clCantidad").Value)
                If rowIndex >= 0 Then

                    clCantidad -= 1
                    ' A decrease only applies when the result is at least 1. At quantity 1 the
                    ' cell stays as it is, but the price and totals below are still recomputed.
                    If clCantidad >= 1 Then
                        sender.Rows(rowIndex).Cells("clCantidad").Value = clCantidad
                        If clesPaquete > 0 Then
                            dgDetalle.ClearSelection()
                            For i As Integer = (rowIndex + 1) To sender.Rows.Count - 1
                                If sender.Rows(i).Cells("clesPaquete").Value = "-1" Then
                                    sender.Rows(i).Selected = True
                                Else
                                    Exit For
                                End If
                            Next
                            For Each row As DataGridViewRow In dgDetalle.SelectedRows
                                If ModuleGenerales.DatosEmpresa.RFC <> "EXA010101AB1" Then
                                    EliminaTicketPendienteDetalle(sender.Rows(row.Index).Cells("clidProducto").Value)
                                End If
                                dgDetalle.Rows.Remove(row)

                            Next
                            EditarArticuloAgregaDetallePaquete(clidProducto, clCantidad, rowIndex)
                        End If


                    End If
                End If

            End If

            ' When the row holds a presentation id, the product data is reloaded for that id.
            ' Pricing then uses the presentation's data instead of the base product's.
            If vTienePresentacion <> 0 Then
                clidProducto = vTienePresentacion
            End If
            arrDatosProducto = fnDatosProducto(clidProducto)

            ' Example: company IVA 16, field 11 equal to 1 and field 10 equal to 100 give vIVA =
            ' 0.16 and vImporteNetoIVA = 116. Both values feed fnDamePrecioConImpuestos.
            Dim vIVA As Double = ModuleGenerales.DatosEmpresaImpuestos.IVA * CInt(arrDatosProducto(11)) / 100
            Dim vImporteNetoIVA As Double

            vImporteNetoIVA = arrDatosProducto(10) + (arrDatosProducto(10) * vIVA)


            ' The digit keys only pick a price when this configuration value is "1". Key 1 copies
            ' field 4 directly. Keys 2 to 9 pass fields 8, 13, 14, 15, 29, 30, 31 and 32 through
            ' fnDamePrecioConImpuestos.
            If ContaConfiguracion.PrecioPorNumero = "1" Then
                If e.KeyChar = "1" Then
                    sender.Rows(rowIndex).Cells("clPrecioFinal").Value = arrDatosProducto(4)
                End If

                If e.KeyChar = "2" Then 'Importe por volumen definido redondeado
                    Dim vPrecio As String = fnDamePrecioConImpuestos(vIVA, vImporteNetoIVA, arrDatosProducto(8))
                    sender.Rows(rowIndex).Cells("clPrecioFinal").Value = vPrecio
                End If
                If e.KeyChar = "3" Then
                    Dim vPrecio As String = fnDamePrecioConImpuestos(vIVA, vImporteNetoIVA, arrDatosProducto(13))
                    sender.Rows(rowIndex).Cells("clPrecioFinal").Value = vPrecio
                End If
                If e.KeyChar = "4" Then
                    Dim vPrecio As String = fnDamePrecioConImpuestos(vIVA, vImporteNetoIVA, arrDatosProducto(14))
                    sender.Rows(rowIndex).Cells("clPrecioFinal").Value = vPrecio
                End If
                If e.KeyChar = "5" Then
                    Dim vPrecio As String = fnDamePrecioConImpuestos(vIVA, vImporteNetoIVA, arrDatosProducto(15))
                    sender.Rows(rowIndex).Cells("clPrecioFinal").Value = vPrecio
                End If

                If e.KeyChar = "6" Then
                    Dim vPrecio As String = fnDamePrecioConImpuestos(vIVA, vImporteNetoIVA, arrDatosProducto(29))
                    sender.Rows(rowIndex).Cells("clPrecioFinal").Value = vPrecio
                End If
                If e.KeyChar = "7" Then
                    Dim vPrecio As String = fnDamePrecioConImpuestos(vIVA, vImporteNetoIVA, arrDatosProducto(30))
                    sender.Rows(rowIndex).Cells("clPrecioFinal").Value = vPrecio
                End If
                If e.KeyChar = "8" Then
                    Dim vPrecio As String = fnDamePrecioConImpuestos(vIVA, vImporteNetoIVA, arrDatosProducto(31))
                    sender.Rows(rowIndex).Cells("clPrecioFinal").Value = vPrecio
                End If
                If e.KeyChar = "9" Then
                    Dim vPrecio As String = fnDamePrecioConImpuestos(vIVA, vImporteNetoIVA, arrDatosProducto(32))
                    sender.Rows(rowIndex).Cells("clPrecioFinal").Value = vPrecio
                End If

            End If

            ' The quantity is read again from the cell, so it reflects a "+" or "-" applied above.
            ' For a digit key it is the unchanged quantity.
            vCantidad = sender.Rows(rowIndex).Cells("clCantidad").Value

            Dim vPrecioConPromocion As Decimal = 0
            ' A positive field 45 means the product has a promotion. The promotion price for the
            ' current quantity then overrides any price chosen by a digit key.
            If CInt(arrDatosProducto(45)) > 0 Then

                vPrecioConPromocion = fnDamePrecioPromocion(arrDatosProducto(0), vCantidad)

                dgDetalle.Rows(rowIndex).Cells("clPrecioFinal").Value = vPrecioConPromocion

            End If


            Dim PorDesc As Decimal
            ' The discount is used as a fraction of the price: 0.1 takes off 10 percent.
            PorDesc = dgDetalle.Rows(rowIndex).Cells("clPorcentajeDescuento").Value


            Dim clCantDevuelta As Decimal = vCantidad
            Dim vPrecioVal As Decimal
            Dim Desc As Decimal
            Dim vSubTotalSinDesc As Decimal
            Dim vPrecioStr As Decimal

            Dim subtotal As Decimal
            Dim descuento As Decimal
            Dim iva_concepto As Decimal
            Dim ieps_concepto As Decimal
            Dim subtotal_sinIeps As Decimal
            Dim pivaieps As Decimal
            Dim tasa_iva As Decimal
            Dim tasa_ieps As Decimal

            vPrecioConPromocion = System.Math.Round(CDbl(dgDetalle.Rows(rowIndex).Cells("clPrecioFinal").Value), 2)
            ' Desc holds the unit price after the discount, not the discount amount.
            Desc = System.Math.Round(vPrecioConPromocion - (vPrecioConPromocion * PorDesc), 2)
            tasa_ieps = System.Math.Round(CDec(dgDetalle.Rows(rowIndex).Cells("clPorcientoIEPS").Value), 6)
            tasa_iva = System.Math.Round(CDec(dgDetalle.Rows(rowIndex).Cells("clPorcientoIVA").Value), 6)

            pivaieps = System.Math.Round(tasa_ieps + tasa_iva, 6)
            ' The divisor 1 + IEPS + IVA + IVA×IEPS equals (1 + IEPS)(1 + IVA), so IVA is charged
            ' on the price that already includes IEPS. With IEPS 0.08 and IVA 0.16 it is 1.2528.
            vPrecioVal = System.Math.Round(vPrecioConPromocion / (1 + pivaieps + (tasa_iva * tasa_ieps)), 6)
            vSubTotalSinDesc = System.Math.Round(clCantDevuelta * vPrecioConPromocion, 6)
            vPrecioStr = System.Math.Round(clCantDevuelta * Desc, 6)
            ' Worked example with price 116, IVA 0.16, no IEPS, quantity 2 and discount 0.1.
            ' Subtotal = 232 / 1.16 = 200. The discounted amount is 2 × 104.4 = 208.8, so
            ' subtotal_sinIeps = 180 and IVA = 28.8.
            subtotal = System.Math.Round(vSubTotalSinDesc / (1 + pivaieps + (tasa_iva * tasa_ieps)), 2)
            subtotal_sinIeps = vPrecioStr / (1 + pivaieps + (tasa_iva * tasa_ieps))
            ieps_concepto = subtotal_sinIeps * tasa_ieps
            iva_concepto = (subtotal_sinIeps * tasa_iva) + (ieps_concepto * tasa_iva)
            ' The discount amount is the net subtotal before the discount minus the net subtotal
            ' after it. In the example that is 200 − 180 = 20.
            descuento = subtotal - subtotal_sinIeps
            ' The row total is the sum of the rounded parts (180 + 28.8 + 0 = 208.8 in the
            ' example). This keeps it equal to the displayed net, IVA and IEPS cells.
            vPrecioStr = System.Math.Round(subtotal_sinIeps, 2) + System.Math.Round(iva_concepto, 2) + System.Math.Round(ieps_concepto, 2)
            dgDetalle.Rows(rowIndex).Cells("clSubTotalSinDesc").Value = System.Math.Round(subtotal, 2)
            dgDetalle.Rows(rowIndex).Cells("clDescuento").Value = System.Math.Round(descuento, 2)
            dgDetalle.Rows(rowIndex).Cells("clSubTotalConDesc").Value = System.Math.Round(subtotal_sinIeps, 2)
            dgDetalle.Rows(rowIndex).Cells("clIVA").Value = System.Math.Round(iva_concepto, 2)
            dgDetalle.Rows(rowIndex).Cells("clIEPS").Value = System.Math.Round(ieps_concepto, 2)

            dgDetalle.Rows(rowIndex).Cells("clTotal").Value = System.Math.Round(vPrecioStr, 2)


            ' The form total is refreshed only after every cell of the row has been updated, so it
            ' picks up the new values.
            ActualizaTotal()

        End If
    End Sub

End Class
