''' <summary>
''' The client and product look-ups and the VAT sum by rate of the split invoice, as in the core
''' invoice screen.
''' </summary>
Partial Class frmDividirFactura33

    ''' <summary>The client's data (fnLeerDatosCliente33); shows the client's name and discount.</summary>
    Public Function fnDatosCliente(ByVal idCli As String) As String()
        Dim arrCte() As String = fnLeerDatosCliente33(idCli)
        If arrCte(0) <> "" Then
            lblNombreCliente.Text = arrCte(3)
            txtDescuento.Text = arrCte(23)
            txtidCliente.Text = arrCte(0)
        End If
        Return arrCte
    End Function

    ''' <summary>The product's data (fnLeerDatosProducto33); fills the price from the client's price list.</summary>
    Public Function fnDatosProducto(ByVal idProd As String) As String()
        Dim arrProd() As String = fnLeerDatosProducto33(idProd)
        If arrProd(0) = "" Then Return arrProd
        lblNombreProducto.Text = arrProd(3)
        txtPorcentajeDescuento.Text = If(Val(arrProd(25)) <> 0, arrProd(25), If(txtDescuento.Text = "", "0", txtDescuento.Text))
        arrProd(4) = fnPrecioLista33(arrProd, If(arrDatosCliente Is Nothing, "0", arrDatosCliente(20)))
        txtPrecio.Text = arrProd(4)
        txtIVA.Text = Val(DatosEmpresaImpuestos.IVA) * Val(arrProd(11))
        Return arrProd
    End Function

    ''' <summary>The VAT of the lines taxed at this rate; -1 when the sum is negative.</summary>
    Private Function dameImporteIVA(ByVal Tasa As Double) As Double
        Dim dTot As Double = 0.0
        For indice As Integer = 0 To dgDetalle.Rows.Count - 1
            If Val(dgDetalle.Rows(indice).Cells("clExento").Value) = 0 And Val(dgDetalle.Rows(indice).Cells("clPorcientoIVA").Value) = Tasa Then
                dTot += Val(dgDetalle.Rows(indice).Cells("clIVA").Value)
            End If
        Next
        Return If(dTot >= 0, dTot, -1)
    End Function

End Class
