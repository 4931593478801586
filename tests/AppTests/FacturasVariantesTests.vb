Imports jalviTo
Imports Xunit

''' <summary>
''' Area FAC (variants): the invoice screens built on the core invoice, driven through their forms
''' with the core tests' catalog rows, client and product.
''' </summary>
<Collection("Programa")>
Public Class FacturasVariantesTests
    Implements IDisposable

    Private ReadOnly fac As FacturacionTests

    Public Sub New(ByVal programa As Programa)
        fac = New FacturacionTests(programa)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        fac.Dispose()
    End Sub

    <Fact>
    Public Sub SplitInvoiceTakesItsClientFromTheCatalogAndSavesWithTheNextFolio()
        Dim d As FacturacionTests.Datos = fac.Sembrar()
        Using frm As New frmDividirFactura33
            frm.Show()
            Application.DoEvents()
            frm.cbTipoDocumento.SelectedValue = d.idTipoDocumento
            FacturacionTests.Manejador(frm, "cbTipoDocumento_Leave", EventArgs.Empty)
            ' No line is taken before the client is chosen.
            Assert.Equal({"Información incompleta en los datos de la factura."}, FacturacionTests.Mensajes(Sub() frm.btnAgregar.PerformClick()))
            frm.txtCodigoCliente.Text = d.RFC
            ' The client is picked in the catalog that Buscar cliente opens: search by the RFC, click its row.
            FacturacionTests.Mensajes(Sub() frm.btnBuscarCliente.PerformClick(), enDialogo:=Sub(f)
                                                                                               Dim catalogo As frmClientes = CType(f, frmClientes)
                                                                                               catalogo.btnBuscar.PerformClick()
                                                                                               FacturacionTests.Manejador(catalogo, "dgClientes_CellClick", New DataGridViewCellEventArgs(1, 0), catalogo.dgClientes)
                                                                                           End Sub)
            frm.cbUsoCfdi.SelectedValue = "G03"
            frm.txtIdentificador.Text = d.Identificador
            frm.txtCantidad.Text = "3"
            frm.txtIVA.Text = "16"
            Assert.Empty(FacturacionTests.Mensajes(Sub() frm.btnAgregar.PerformClick()))
            frm.cbFormaPago.SelectedValue = "01"
            frm.cbMetodoPago.SelectedValue = "PUE"
            Assert.Equal({"Guardado correctamente."}, FacturacionTests.Mensajes(Sub() frm.btnGuardar.PerformClick()))
            Dim idFactura As Integer = CInt(frm.txtidFactura.Text)
            ' The product's price (100) is taken when its line is added: 3 x 100 plus 16% VAT.
            Assert.Equal(348D, CDec(fac.Leer("SELECT Total FROM Facturas WHERE idFactura = @p0", idFactura)))
            Assert.Equal(1, CInt(fac.Leer("SELECT Folio FROM Facturas WHERE idFactura = @p0", idFactura)))
            Assert.Equal(1, CInt(fac.Leer("SELECT UltimoFolioUsado FROM EmpresaFolios WHERE idTipoDocumento = @p0", d.idTipoDocumento)))
            Assert.Equal(d.Identificador, fac.Leer("SELECT IdentificadorProducto FROM FacturasDetalle WHERE idFactura = @p0", idFactura))
        End Using
    End Sub

End Class
