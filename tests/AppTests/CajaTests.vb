Imports System.Reflection
Imports jalviTo
Imports Xunit

''' <summary>
''' Point of sale (area POS), the till's secondary dialogs and the area's reports: the price
''' checker (F3), the administrator's Ctrl+A authorization of a discount, a line's quantity edited,
''' the ticket report (menu Tickets); and the rules they rest on. The data and the till's dialog
''' helpers are PuntoVentaTests' own.
''' </summary>
<Collection("Programa")>
Public Class CajaTests
    Implements IDisposable

    Private ReadOnly pv As PuntoVentaTests

    Public Sub New(ByVal programa As Programa)
        pv = New PuntoVentaTests(programa)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        pv.Dispose()
    End Sub

    ''' <summary>Runs one of a form's own event handlers, as the key or click it handles does.</summary>
    Private Shared Sub Evento(ByVal form As Form, ByVal handler As String, ByVal args As EventArgs)
        form.GetType().GetMethod(handler, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).
            Invoke(form, New Object() {form, args})
    End Sub

    ''' <summary>Puts a product on the ticket as the cashier does: its code, Enter, the quantity, Agregar.</summary>
    Private Shared Sub Agregar(ByVal venta As frmPuntodeVenta, ByVal codigo As String, ByVal cantidad As String)
        venta.txtIdentificador.Text = codigo
        Evento(venta, "txtIdentificador_KeyPress", New KeyPressEventArgs(ChrW(13)))
        venta.txtCantidad.Text = cantidad
        Dialogos.Cerrando(Sub() venta.btnAgregar.PerformClick())
    End Sub

    <Fact>
    Public Sub ElVerificadorDePreciosMuestraPrecioYExistenciaOAvisaQueNoExiste()
        Dim idTipoDocumento As Integer
        Dim codigo As String = pv.Sembrar(idTipoDocumento)
        Dim producto As String = CStr(pv.Leer("SELECT Producto FROM Productos WHERE Identificador = @p0", codigo))
        Dim vistos As New List(Of String)
        Using caja As New frmContenedorPuntoVenta
            caja.Show()
            Application.DoEvents()
            Dim venta As frmPuntodeVenta = caja.VentaActiva
            PuntoVentaTests.Modales(Sub() Evento(venta, "frmPuntodeVenta_KeyUp", New KeyEventArgs(Keys.F3)),
                PuntoVentaTests.Con(Of frmVerificadorPrecios)(
                    Sub(v)
                        v.txtIdentificador.Text = codigo
                        Evento(v, "txtIdentificador_KeyPress", New KeyPressEventArgs(ChrW(13)))
                        vistos.AddRange({v.lblProducto.Text, v.lblPrecio.Text, v.lblExistencia.Text})
                        v.txtIdentificador.Text = "NO-" & codigo
                        Evento(v, "txtIdentificador_KeyPress", New KeyPressEventArgs(ChrW(13)))
                        vistos.AddRange({v.lblProducto.Text, v.lblPrecio.Text})
                    End Sub))
        End Using
        Assert.Equal({producto, Format(11.6, "c"), "Existencia: 20", "Producto no encontrado", ""}, vistos.ToArray())
    End Sub

    <Fact>
    Public Sub ElDescuentoSoloLoDaUnAdministradorAutorizadoConCtrlA()
        Dim idTipoDocumento As Integer
        Dim codigo As String = pv.Sembrar(idTipoDocumento)
        Using caja As New frmContenedorPuntoVenta
            caja.Show()
            Application.DoEvents()
            Dim venta As frmPuntodeVenta = caja.VentaActiva
            venta.cbTipoDocumento.SelectedValue = idTipoDocumento
            Dim ctrlA As Action = Sub() Evento(venta, "txtCantidad_KeyUp", New KeyEventArgs(Keys.Control Or Keys.A))
            Dim autorizando = Function(password As String) PuntoVentaTests.Con(Of frmAutorizacionPuntoVenta)(
                Sub(a)
                    a.UsernameTextBox.Text = "a"
                    a.PasswordTextBox.Text = password
                    Dialogos.Cerrando(Sub() a.btnAceptar.PerformClick())
                End Sub)
            Assert.False(venta.txtPorcentajeDescuento.Enabled)
            PuntoVentaTests.Modales(ctrlA, autorizando("mal"))
            Assert.False(venta.txtPorcentajeDescuento.Enabled)
            Assert.False(venta.vAutorizadoPuntoVenta)

            PuntoVentaTests.Modales(ctrlA, autorizando("a"))
            Assert.True(venta.txtPorcentajeDescuento.Enabled)
            venta.txtIdentificador.Text = codigo
            Evento(venta, "txtIdentificador_KeyPress", New KeyPressEventArgs(ChrW(13)))
            venta.txtCantidad.Text = "2"
            venta.txtPorcentajeDescuento.Text = "10"
            Dialogos.Cerrando(Sub() venta.btnAgregar.PerformClick())
            Assert.Equal(Format(18, "c"), venta.txtTotal.Text)
            PuntoVentaTests.Modales(Sub() venta.btnGuardar.PerformClick(), PuntoVentaTests.Cobrando(Nothing))
        End Using
        Assert.Equal(18.0, CDbl(pv.Leer("SELECT Total FROM Facturas WHERE idTipoDocumento = @p0", idTipoDocumento)), 2)
    End Sub

    <Fact>
    Public Sub LaCantidadDeUnRenglonSeEditaYEnCerosSeRechaza()
        Dim idTipoDocumento As Integer
        Dim codigo As String = pv.Sembrar(idTipoDocumento)
        Dim permiso As String = DatosUsuario.PtoVentaPrecio
        DatosUsuario.PtoVentaPrecio = "1"
        Try
            Using caja As New frmContenedorPuntoVenta
                caja.Show()
                Application.DoEvents()
                Dim venta As frmPuntodeVenta = caja.VentaActiva
                venta.cbTipoDocumento.SelectedValue = idTipoDocumento
                Agregar(venta, codigo, "2")
                Dim dobleClic As Action = Sub() Evento(venta, "dgDetalle_CellContentDoubleClick",
                                                     New DataGridViewCellEventArgs(venta.dgDetalle.Columns("clCantidad").Index, 0))
                Dim editando = Function(cantidad As String) PuntoVentaTests.Con(Of frmEditarArticuloPuntoVenta)(
                    Sub(d)
                        d.txtCantidad.Text = cantidad
                        d.btnAceptar.PerformClick()
                    End Sub)
                Dim dialogos = PuntoVentaTests.Modales(dobleClic, editando("0"))
                Assert.Contains("La cantidad no puede ser ceros", dialogos)
                Assert.Equal(Format(20, "c"), venta.txtTotal.Text)

                PuntoVentaTests.Modales(dobleClic, editando("3"))
                Assert.Equal(3.0, CDbl(venta.dgDetalle.Rows(0).Cells("clCantidad").Value))
                Assert.Equal(Format(30, "c"), venta.txtTotal.Text)
            End Using
        Finally
            DatosUsuario.PtoVentaPrecio = permiso
        End Try
    End Sub

    ''' <summary>The rows a report's preview shows (the viewer's grid).</summary>
    Private Shared Function Vista(ByVal visor As Control) As DataGridView
        Return visor.Controls.OfType(Of DataGridView)().Single()
    End Function

    <Fact>
    Public Sub ElReporteDeTicketsBuscaPorFolioSumaLaSeleccionYSeImprime()
        Dim idTipoDocumento As Integer
        Dim codigo As String = pv.Sembrar(idTipoDocumento)
        Dim idFactura As Integer = pv.VenderTicket(idTipoDocumento, codigo, "2")
        pv.VenderTicket(idTipoDocumento, codigo, "1")
        Dim folio As String = CStr(pv.Leer("SELECT Folio FROM Facturas WHERE idFactura = @p0", idFactura))
        Dim reporte As frmReporteTicketReimprimir = jalviTo.My.MyProject.Forms.frmReporteTicketReimprimir
        Try
            reporte.Show()
            Application.DoEvents()
            reporte.cbTipoDocumento.SelectedValue = idTipoDocumento
            Assert.Empty(Dialogos.Cerrando(Sub() reporte.btnBuscar.PerformClick()))
            Assert.Equal(2, reporte.dgFacturas.Rows.Count)
            reporte.txtFolioInicial.Text = folio
            Assert.Empty(Dialogos.Cerrando(Sub() reporte.btnBuscar.PerformClick()))
            Dim fila As DataGridViewRow = reporte.dgFacturas.Rows.Cast(Of DataGridViewRow)().Single()
            Assert.Equal(idFactura, CInt(fila.Cells("idFactura").Value))
            Assert.Equal(Format(0, "c"), reporte.txtTotal.Text)
            fila.Selected = True
            Assert.Equal(Format(20, "c"), reporte.txtTotal.Text)

            Dim impresos As New List(Of Object)
            PuntoVentaTests.Modales(Sub() reporte.btnImprimir.PerformClick(),
                PuntoVentaTests.Con(Of frmImprimirReporteVentasPeriodo)(
                    Sub(i) impresos.AddRange(Vista(i.crVentasPeriodo).Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells("idFactura").Value))))
            Assert.Equal({CObj(idFactura)}, impresos.Select(Function(x) CObj(CInt(x))).ToArray())
        Finally
            reporte.Close()
        End Try
    End Sub

End Class
